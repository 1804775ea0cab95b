''' <summary>
''' Asks the device on MIDI OUT for its dump and reads it on MIDI IN. The image changes only when
''' the whole dump has come.
''' </summary>
Public Class Form5
    Private hMidiIn As Integer
    Private hMidiOut As Integer
    ' Kept in a field so that the callback winmm holds is not collected.
    Private InProc As MidiInProc = AddressOf MidiInCallback
    Private InHeaders As New List(Of IntPtr)
    Private Received As New List(Of Byte)
    Private RowCount As Integer
    Private Stopping As Boolean

    Private Sub Form5_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ProgressBar1.Maximum = 512
        If midiInOpen(hMidiIn, Array.IndexOf(GB_MIDI_Input, NameInputDevice), InProc, IntPtr.Zero, CALLBACK_FUNCTION) <> 0 Then
            Label1.Text = "Cannot open " & NameInputDevice
            Exit Sub
        End If
        ' Four buffers of 256 bytes, each large enough for one row message.
        For i As Integer = 0 To 3
            Dim pHdr As IntPtr = NewMidiHdr(256)
            midiInPrepareHeader(hMidiIn, pHdr, MIDIHDR_SIZE)
            midiInAddBuffer(hMidiIn, pHdr, MIDIHDR_SIZE)
            InHeaders.Add(pHdr)
        Next
        midiInStart(hMidiIn)
        If midiOutOpen(hMidiOut, Array.IndexOf(GB_MIDI_Output, NameOutputDevice), IntPtr.Zero, IntPtr.Zero, 0) <> 0 Then
            Label1.Text = "Cannot open " & NameOutputDevice
            Exit Sub
        End If
        Label1.Text = "Receiving from " & NameInputDevice & " ..."
        ' The dump request.
        Form1.SendMidiMessageLong(hMidiOut, New Byte() {&HF0, &H0, &H21, &H6, &H0, &H7, &H7F, &HF7})
        Timer1.Start()
    End Sub

    ' Called by winmm on its own thread with each filled buffer, which goes back to the device.
    Private Sub MidiInCallback(ByVal hMidi As Integer, ByVal wMsg As Integer, ByVal dwInstance As IntPtr, ByVal dwParam1 As IntPtr, ByVal dwParam2 As IntPtr)
        If wMsg <> MIM_LONGDATA Then Exit Sub
        Dim hdr As MIDIHDR = CType(Marshal.PtrToStructure(dwParam1, GetType(MIDIHDR)), MIDIHDR)
        Dim msg(hdr.dwBytesRecorded - 1) As Byte
        Marshal.Copy(hdr.lpData, msg, 0, msg.Length)
        SyncLock Received
            If msg.Length = 138 And RowCount < 512 Then
                Received.AddRange(msg)
                RowCount += 1
            End If
            If Not Stopping Then midiInAddBuffer(hMidi, dwParam1, MIDIHDR_SIZE)
        End SyncLock
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        SyncLock Received
            ProgressBar1.Value = RowCount
            If RowCount < 512 Then Exit Sub
        End SyncLock
        Timer1.Stop()
        CloseDevices()
        If Form1.LoadDump(Received.ToArray()) Then
            SysExType = 1
            Form1.InitialDisplay()
            Label1.Text = "Completed."
        Else
            Label1.Text = "The device did not send a dump."
        End If
    End Sub

    Private Sub CloseDevices()
        SyncLock Received
            Stopping = True
        End SyncLock
        If hMidiIn <> 0 Then
            midiInReset(hMidiIn)
            For Each pHdr As IntPtr In InHeaders
                midiInUnprepareHeader(hMidiIn, pHdr, MIDIHDR_SIZE)
                FreeMidiHdr(pHdr)
            Next
            InHeaders.Clear()
            midiInClose(hMidiIn)
            hMidiIn = 0
        End If
        If hMidiOut <> 0 Then midiOutClose(hMidiOut)
        hMidiOut = 0
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Stop()
        CloseDevices()
        Form1.TabControl1.Enabled = True
        Form1.MenuStrip1.Enabled = True
        Me.Close()
    End Sub
End Class
