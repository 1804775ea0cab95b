''' <summary>
''' MIDI devices, send, receive and Update Firmware (jobs 2, 12, 14 and 15), with the stand-in for
''' winmm and the device.
''' </summary>
Public Class MidiTests
    Public Sub New()
        Run(Sub() Main.NewTool())
    End Sub

    ' Picks a device in a MIDI combo by its place, 0 being "None", as the user does.
    Private Shared Sub Pick(ByVal combo As ComboBox, ByVal index As Integer)
        ' Setting SelectedIndex runs the combo's selection handlers just as a user's pick does.
        combo.SelectedIndex = index
    End Sub

    <Fact>
    Public Sub TheCombosListNoneAndTheSystemsDevicesAndAPickedDeviceIsKeptAndLocked()
        Run(Sub()
                Pick(Main.MINComboBox, 0)
                Pick(Main.MOUTComboBox, 0)
                ' Item 0 is "None", and the system's devices follow it. This test expects exactly
                ' one device.
                Assert.Equal({"None", "MIDI stand-in"}, Main.MINComboBox.Items.Cast(Of String))
                Assert.Equal({"None", "MIDI stand-in"}, Main.MOUTComboBox.Items.Cast(Of String))
                Assert.Equal({"None", "None"}, {NameInputDevice, NameOutputDevice})
                Pick(Main.MOUTComboBox, 1)
                Assert.Equal("MIDI stand-in", NameOutputDevice)
                ' Once a device is picked, the combo is locked, so the pick cannot change while it
                ' is in use.
                Assert.False(Main.MOUTComboBox.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SendAndReceiveNeedTheirDevicesAndBringTheEditBack()
        ' Two ERROR boxes are expected. Send needs an output device, and receive needs an input
        ' device; each attempt below lacks the one it needs.
        Answer("OK")
        Answer("OK")
        Run(Sub()
                Pick(Main.MINComboBox, 1)
                Pick(Main.MOUTComboBox, 0)
                Main.ToSELVONEXToolStripMenuItem.PerformClick()
                Pick(Main.MINComboBox, 0)
                Pick(Main.MOUTComboBox, 1)
                Main.FromSELVONEXToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal({"ERROR", "ERROR"}, Seen.Skip(Seen.Count - 2))

        Dim sender As Form4 = Nothing
        ' "Yes" answers the question before sending. Form4 then runs on while the test polls its
        ' label through WaitUntil.
        Answer("Yes")
        Run(Sub()
                Pick(Main.MINComboBox, 1)
                Type(Main.TxtPresetTitle, "ON DEVICE")
                Main.ToSELVONEXToolStripMenuItem.PerformClick()
                sender = SelreRio.My.MyProject.Forms.Form4
            End Sub)
        WaitUntil(Function() sender.Label1.Text = "Completed.")
        Run(Sub()
                ' The progress bar ends at 70656, the byte length of a whole dump.
                Assert.Equal(70656, sender.ProgressBar1.Value)
                sender.Button1.PerformClick()
                Assert.True(Main.TabControl1.Enabled And Main.MenuStrip1.Enabled)
            End Sub)
        ' The environment variable names the image file set under Dir at start-up. Row 0's title
        ' sits at offset 112 there, so the file begins with row 0's data bytes.
        Dim image As Byte() = File.ReadAllBytes(Environment.GetEnvironmentVariable("MIDI_STANDIN_IMAGE"))
        Assert.Equal("ON DEVICE", Text.Encoding.ASCII.GetString(image, 112, 9))

        Dim receiver As Form5 = Nothing
        Answer("Yes")
        Run(Sub()
                ' NewTool clears the edit first. The title can then only come back from the
                ' device.
                Main.NewTool()
                Main.FromSELVONEXToolStripMenuItem.PerformClick()
                receiver = SelreRio.My.MyProject.Forms.Form5
                ' The editor stays disabled while receiving and is enabled again only by Form5's
                ' button.
                Assert.False(Main.TabControl1.Enabled)
            End Sub)
        WaitUntil(Function() receiver.Label1.Text = "Completed.")
        Run(Sub()
                Assert.Equal({"ON DEVICE", " BK01 PRST1 : ON DEVICE"}, {Main.TxtPresetTitle.Text, CStr(Main.List_Preset.Items(0))})
                Assert.Equal(1, SysExType)
                receiver.Button1.PerformClick()
                Assert.True(receiver.IsDisposed And Main.TabControl1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateFirmwareSendsEachMessageOfTheFileToMidiOut()
        Dim firmware As String = Path.Combine(Dir, "firmware.syx")
        Dim log As String = Environment.GetEnvironmentVariable("MIDI_STANDIN_LOG")
        ' The file holds three messages of 6, 4 and 5 bytes. The log must equal them end to end,
        ' so each must be sent whole and in order.
        Dim messages As Byte() = {&HF0, &H7D, 1, 2, 3, &HF7, &HF0, &H7D, 4, &HF7, &HF0, &H7D, 5, 6, &HF7}
        File.WriteAllBytes(firmware, messages)
        Answer("OK")
        Run(Sub()
                Pick(Main.MOUTComboBox, 0)
                ' With output at "None", Update Firmware stops at the ERROR box before any file
                ' dialog.
                Main.UpdateFirmwareToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal("ERROR", Seen.Last())

        Dim sender As Form4 = Nothing
        ' The log is deleted first so that only this run's messages are compared.
        File.Delete(log)
        Answer("Open", firmware)
        Answer("Yes")
        Run(Sub()
                Pick(Main.MOUTComboBox, 1)
                Main.UpdateFirmwareToolStripMenuItem.PerformClick()
                sender = SelreRio.My.MyProject.Forms.Form4
            End Sub)
        WaitUntil(Function() sender.Label1.Text = "Completed.")
        Run(Sub() sender.Button1.PerformClick())
        Assert.Equal(messages, File.ReadAllBytes(log))
    End Sub
End Class
