''' <summary>
''' Sends OutBuffer (a dump, or a firmware file) to the chosen MIDI OUT device, one SysEx message
''' (F0 ... F7) at a time.
''' </summary>
Public Class Form4
    Private Sub Form4_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Dim hMidiOut As Integer
        Dim start As Integer = 0

        Button1.Enabled = False
        Label1.Text = "Sending to " & NameOutputDevice & " ..."
        ProgressBar1.Maximum = OutBuffer.Length
        ' Repaints the label and progress bar now, because the loop below runs on the UI thread
        ' without pumping messages.
        Me.Refresh()
        ' The device index is the name's position in GB_MIDI_Output; any nonzero result is a
        ' failure.
        If midiOutOpen(hMidiOut, Array.IndexOf(GB_MIDI_Output, NameOutputDevice), IntPtr.Zero, IntPtr.Zero, 0) <> 0 Then
            Label1.Text = "Cannot open " & NameOutputDevice
        Else
            For i As Integer = 0 To OutBuffer.Length - 1
                If OutBuffer(i) = &HF0 Then start = i
                If OutBuffer(i) = &HF7 Then
                    ' The message runs from the last F0 through this F7, both included: an F0 at
                    ' 10 and an F7 at 17 give 8 bytes.
                    Dim msg(i - start) As Byte
                    Array.Copy(OutBuffer, start, msg, 0, msg.Length)
                    Form1.SendMidiMessageLong(hMidiOut, msg)
                    ProgressBar1.Value = i + 1
                    ProgressBar1.Refresh()
                End If
            Next
            midiOutClose(hMidiOut)
            Label1.Text = "Completed."
        End If
        Button1.Enabled = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Turns the main form's tabs and menu back on before this form closes.
        Form1.TabControl1.Enabled = True
        Form1.MenuStrip1.Enabled = True
        Me.Close()
    End Sub
End Class
