''' <summary>
''' File menu: New, Open, Save As, Save and Exit (jobs 9, 10, 11 and 13), through the dialogs.
''' </summary>
Public Class FileTests
    Public Sub New()
        ' Every test begins from a fresh image, so edits from earlier tests cannot reach the saved
        ' file.
        Run(Sub() Main.NewTool())
    End Sub

    <Fact>
    Public Sub SaveAsNewOpenAndSaveKeepTheEdits()
        Dim dump As String = Path.Combine(Dir, "a.syx")
        ' Deleting the file first means the Save As dialog finds nothing to overwrite. The three
        ' answers then meet the dialogs in the order Save As, WARNING, Open.
        File.Delete(dump)
        Answer("Save", dump)
        Answer("No")
        Answer("Open", dump)
        Run(Sub()
                Type(Main.TxtPresetTitle, "SAVED")
                Main.Pc1Num_CmbBox.SelectedIndex = 10
                Main.SaveAsToolStripMenuItem.PerformClick()
                ' After Save As, Save is enabled. The later Save writes to the same file without
                ' opening a dialog, which is why no answer is queued for it.
                Assert.True(Main.SaveToolStripMenuItem.Enabled)
                Main.NewToolStripMenuItem.PerformClick()
                Assert.Equal("BK01 PRST1", Main.TxtPresetTitle.Text.Trim())
                Main.OpenToolStripMenuItem.PerformClick()
                Assert.Equal({"SAVED", "11"}, {Main.TxtPresetTitle.Text, Main.Pc1Num_CmbBox.Text})
                Assert.Equal(" BK01 PRST1 : SAVED", Main.List_Preset.Items(0))
            End Sub)
        Assert.Equal({"Save As", "WARNING", "Open"}, Seen.Skip(Seen.Count - 3))

        ' The dump: 512 row messages of 138 bytes, header, row \ 128, row Mod 128, data, F7.
        Dim bytes As Byte() = File.ReadAllBytes(dump)
        ' 512 rows times 138 bytes: each row has 9 header bytes, 128 data bytes and F7.
        Assert.Equal(70656, bytes.Length)
        ' Row 259 starts at 259*138. Its header ends with 259 \ 128 = 2 and 259 Mod 128 = 3.
        Assert.Equal(New Byte() {&HF0, 0, &H21, 6, 0, 7, &H7F, 2, 3}, bytes.Skip(259 * 138).Take(9))
        Assert.Equal(&HF7, bytes(259 * 138 + 137))
        ' Row 0's data starts at byte 9, so its title is at 9 + 112.
        Assert.Equal("SAVED", Text.Encoding.ASCII.GetString(bytes, 9 + 112, 5))

        Answer("Open", dump)
        Run(Sub()
                Type(Main.TxtPresetTitle, "SECOND")
                Main.SaveToolStripMenuItem.PerformClick()
                Main.NewTool()
                Main.OpenToolStripMenuItem.PerformClick()
                Assert.Equal("SECOND", Main.TxtPresetTitle.Text)
                ' An opened file counts as unchanged.
                Main.SysExChange()
                Assert.Equal(0, ChangeCheck)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenRefusesAFileThatIsNotOneWholeDumpAndKeepsTheImage()
        Dim dump As String = Path.Combine(Dir, "rows.syx")
        Run(Sub()
                Type(Main.TxtPresetTitle, "KEPT")
                Main.MakeOutputFile()
            End Sub)
        ' Rows 1 and 2 swapped: every message is whole, but the rows are out of order.
        Dim swapped As Byte() = CType(OutBuffer.Clone(), Byte())
        Array.Copy(OutBuffer, 138, swapped, 276, 138)
        Array.Copy(OutBuffer, 276, swapped, 138, 138)
        ' The first file is one byte short of 70656. The second has the right length but rows out
        ' of order. Each must be refused with an ERROR box answered "OK".
        For Each bad As Byte() In {OutBuffer.Take(70655).ToArray(), swapped}
            File.WriteAllBytes(dump, bad)
            Answer("Open", dump)
            Answer("OK")
            Run(Sub()
                    Main.OpenToolStripMenuItem.PerformClick()
                    Assert.Equal("KEPT", Main.TxtPresetTitle.Text)
                    ' The image itself, not only the text box, still holds the title typed before
                    ' the open.
                    Assert.Equal("KEPT", Bytes(0, 112, 4))
                End Sub)
            Assert.Equal("ERROR", Seen.Last())
        Next
    End Sub

    <Fact>
    Public Sub ExitAsksToSaveAnEditedImageAndCancelKeepsTheWindow()
        ' "Cancel" answers the WARNING box that Exit opens for the unsaved set title.
        Answer("Cancel")
        Run(Sub()
                Type(Main.TxtSetTitle, "UNSAVED")
                Main.ExitToolStripMenuItem.PerformClick()
                Assert.True(Main.Visible And Not Main.IsDisposed)
            End Sub)
        Assert.Equal("WARNING", Seen.Last())
    End Sub

    <Fact>
    Public Sub ExitClosesAnUneditedEditorWithoutAsking()
        ' The module's name is spelled out because the local seen hides UI.Seen. A new Form1 has
        ' no edits, so no dialog may open and the count must not move.
        Dim seen As Integer = UI.Seen.Count
        Run(Sub()
                Dim editor As New Form1()
                editor.Show()
                editor.ExitToolStripMenuItem.PerformClick()
                Assert.True(editor.IsDisposed)
            End Sub)
        Assert.Equal(seen, UI.Seen.Count)
    End Sub
End Class
