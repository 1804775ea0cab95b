''' <summary>
''' Start, presets, names, songs, sets, global, utility and About (jobs 1 and 3 to 8 and 16).
''' </summary>
Public Class EditorTests
    ''' <summary>
    ''' Each test gets a new instance of this class, but UI.Main is one form shared by all tests.
    ''' NewTool and the first tab give every test the same starting image and view.
    ''' </summary>
    Public Sub New()
        Run(Sub()
                Main.NewTool()
                Main.TabControl1.SelectedTab = Main.TabPage1
            End Sub)
    End Sub

    <Fact>
    Public Sub StartShowsTheMainWindowWithEveryListFilledAndTheFirstItemsShown()
        Run(Sub()
                Assert.True(Main.MenuStrip1.Visible And Main.TabControl1.Visible And Not Main.PictureBox2.Visible)
                Assert.NotNull(Main.PictureBox1.Image)
                Assert.Equal({"File", "Dump/Load", "Help"}, Main.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text))
                ' There are 361 preset rows. The last one, at index 360, is the global preset,
                ' which the available-preset list leaves out: hence 360 there. There are 99 songs
                ' and 40 sets.
                Assert.Equal({361, 360, 99, 99, 40}, {Main.List_Preset.Items.Count, Main.List_AvPreset.Items.Count, Main.List_Song.Items.Count, Main.List_AvSong.Items.Count, Main.List_Set.Items.Count})
                Assert.Equal(" BK01 PRST1 :   BK01 PRST1", Main.List_Preset.Items(0))
                Assert.Equal(" BK90 PRST4 :   BK90 PRST4", Main.List_AvPreset.Items(359))
                Assert.Equal(" GLOB PRST  :  GLOBAL PRST", Main.List_Preset.Items(360))
                Assert.Equal(" SONG 99 :       SONG99", Main.List_AvSong.Items(98))
                Assert.Equal(" SET 40 :        SET40", Main.List_Set.Items(39))
                ' Every list starts with its first item selected, so the edit controls show preset
                ' 0, song 0, set 0 and their first slots.
                Assert.Equal({0, 0, 0, 0, 0}, {Main.List_Preset.SelectedIndex, Main.List_Song.SelectedIndex, Main.List_PresetInSong.SelectedIndex, Main.List_Set.SelectedIndex, Main.List_SongInSet.SelectedIndex})
                Assert.Equal("BK01 PRST1", Main.TxtPresetTitle.Text.Trim())
                Assert.Equal("GLB", Main.BpmPSel_CmbBox.Text)
                Assert.Equal("120", Main.BpmPBpm_CmbBox.Text)
                ' Number combos show index plus one. Index 0 shows "1" and stores 0; index 10
                ' stores 10 and shows "11", as the preset test finds.
                Assert.Equal({"1", "OFF"}, {Main.Pc1Num_CmbBox.Text, Main.Pc1Msb_CmbBox.Text})
                Assert.Equal(" PRST1 :   BK01 PRST1", Main.List_PresetInSong.Items(0))
                Assert.Equal(" SONG 40 :       SONG40", Main.List_SongInSet.Items(39))
                Assert.Equal(" L1.NAME", Main.L1TextBox.Text)
                Assert.Equal(" L1.NAME", Main.Ia01Label.Text)
                Assert.Equal("PC1.NAME", Main.PC1TextBox.Text)
                Assert.Equal("CC4.NAME", Main.CC4TextBox.Text)
                Assert.Equal("90", Main.UtilMaxBankNum_CmbBox.Text)
                ' Nothing was edited, so the display wrote nothing into the image.
                Main.SysExChange()
                Assert.Equal(0, ChangeCheck)
            End Sub)
    End Sub

    <Fact>
    Public Sub PresetEditsAreWrittenAndShownAgainAndCopyCopiesThePreset()
        Run(Sub()
                ' Preset list index 5 edits image row 5. Four presets make a bank, so row 5 is
                ' bank 2, preset 2: (2-1)*4 + (2-1) = 5.
                ClickItem(Main.List_Preset, 5)
                Main.Pc1Num_CmbBox.SelectedIndex = 10
                Main.Cc2Val_CmbBox.SelectedIndex = 99
                Main.BpmPBpm_CmbBox.SelectedIndex = 100
                Raise(Main.L2ChkBox, "OnClick", EventArgs.Empty)
                Raise(Main.C1ChkBox, "OnClick", EventArgs.Empty)
                Type(Main.TxtPresetTitle, "LEAD")
                ' BPM index 100 shows 140, stored as a pair of 7-bit bytes: 140 = 1*128 + 12 gives
                ' bytes 6 and 7 the values 1 and 12. Clicking L2 and C1 sets byte 0 to 2 and byte
                ' 1 to 4.
                Assert.Equal({10, 99, 1, 12, 2, 4}, {SysExBuffer(5, 33), SysExBuffer(5, 46), SysExBuffer(5, 6), SysExBuffer(5, 7), SysExBuffer(5, 0), SysExBuffer(5, 1)})
                ' The title takes bytes 112 to 123 and is padded with spaces to all 12.
                Assert.Equal("LEAD        ", Bytes(5, 112, 12))
                Assert.Equal(" BK02 PRST2 : LEAD", Main.List_Preset.Items(5))
                ' A title edit rewrites the item in both preset lists at once.
                Assert.Equal(" BK02 PRST2 : LEAD", Main.List_AvPreset.Items(5))

                ' Showing another preset and coming back proves the controls are refilled from the
                ' image, not left holding the earlier edits.
                ClickItem(Main.List_Preset, 0)
                Assert.Equal({"1", "120", "BK01 PRST1"}, {Main.Pc1Num_CmbBox.Text, Main.BpmPBpm_CmbBox.Text, Main.TxtPresetTitle.Text.Trim()})
                Assert.False(Main.L2ChkBox.Checked)
                ClickItem(Main.List_Preset, 5)
                ' TitleNumber shows the title's length against its 12-character room: "LEAD" gives
                ' "4 / 12 ".
                Assert.Equal({"11", "99", "140", "LEAD", "4 / 12 "}, {Main.Pc1Num_CmbBox.Text, Main.Cc2Val_CmbBox.Text, Main.BpmPBpm_CmbBox.Text, Main.TxtPresetTitle.Text, Main.TitleNumber.Text})
                Assert.True(Main.L2ChkBox.Checked And Main.C1ChkBox.Checked And Not Main.L1ChkBox.Checked)
            End Sub)

        ' The answer is queued before Run. The copy opens a modal question, which the UI timer
        ' answers while PerformClick waits inside the dialog's loop; Run then checks that the
        ' queue is empty.
        Answer("Yes")
        Run(Sub()
                Main.PresetCopy_CmbBox.SelectedIndex = 7
                Main.PresetCopy_Btn.PerformClick()
                ' The copy takes the whole 128-byte row, title included. Index 7 is row 7, which
                ' is bank 2, preset 4 by the four-per-bank rule.
                Assert.Equal(Bytes(5, 0, 128), Bytes(7, 0, 128))
                Assert.Equal(" BK02 PRST4 : LEAD", Main.List_Preset.Items(7))
            End Sub)
    End Sub

    <Fact>
    Public Sub ANumberOffIsFlaggedInTheSlotsFlagByteAndClearedAgain()
        Run(Sub()
                ' Rows 0-127 start with MSB, LSB and CC number OFF: bits 1, 2 and 3 of the flag byte.
                Main.Pc2Num_CmbBox.SelectedIndex = 5
                Main.Pc2Lsb_CmbBox.SelectedIndex = 7
                ' The flag byte starts at &HE (bits 1, 2 and 3). Setting the LSB clears bit 2,
                ' leaving &HA with MSB and CC number still OFF; setting the number does not touch
                ' the flags.
                Assert.Equal({5, 7, &HA}, {SysExBuffer(0, 41), SysExBuffer(0, 43), SysExBuffer(0, 47)})
                ' Index 128 is OFF: the number byte becomes 0 and bit 0 is set. Setting the CC
                ' number then clears bit 3, so the flags become 1 + 2 = &H3.
                Main.Pc2Num_CmbBox.SelectedIndex = 128
                Main.Cc2Num_CmbBox.SelectedIndex = 5
                Assert.Equal({0, 5, &H3}, {SysExBuffer(0, 41), SysExBuffer(0, 45), SysExBuffer(0, 47)})
            End Sub)
    End Sub

    <Fact>
    Public Sub ATitleKeepsTwelveCharactersAndStoresOthersThanAsciiAsSpaces()
        Run(Sub()
                ' "Ärger mit Amps" has 14 characters. The box keeps the first 12, and the Ä is
                ' written to byte 112 as a space.
                Type(Main.TxtPresetTitle, "Ärger mit Amps")
                Assert.Equal("Ärger mit Am", Main.TxtPresetTitle.Text)
                Assert.Equal(" rger mit Am", Bytes(0, 112, 12))
                ' Name boxes keep 8 characters, so "Überdrive" loses its last letter. The Ü is
                ' stored as a space, at offset 16, the third 8-byte name of row 501.
                Type(Main.L3TextBox, "Überdrive")
                Assert.Equal(" berdriv", Bytes(501, 16, 8))
            End Sub)
    End Sub

    <Fact>
    Public Sub NamesAreWrittenToTheirRowsAndLabelsFollow()
        Run(Sub()
                Type(Main.L1TextBox, "DRIVE")
                Type(Main.C3TextBox, "DELAY")
                Type(Main.PC2TextBox, "AMP")
                Type(Main.CC4TextBox, "WAH")
                ' Row 501 holds the L and C names, 8 bytes each, space padded. L1 is at offset 0
                ' and C3 at offset 72, the tenth name, which matches Ia10Label.
                Assert.Equal("DRIVE   ", Bytes(501, 0, 8))
                Assert.Equal("DELAY   ", Bytes(501, 72, 8))
                ' The labels show the typed name without the padding that the image holds.
                Assert.Equal({"DRIVE", "DELAY"}, {Main.Ia01Label.Text, Main.Ia10Label.Text})
                ' Row 500 holds the PC and CC names the same way: PC2 at offset 8 and CC4 at
                ' offset 88, the twelfth name.
                Assert.Equal("AMP     ", Bytes(500, 8, 8))
                Assert.Equal("WAH     ", Bytes(500, 88, 8))
            End Sub)
    End Sub

    <Fact>
    Public Sub SongSlotsTakeAvailablePresetsWithTheirTempoAndCopyCopiesTheSong()
        Run(Sub()
                ' Tab 3 is the song tab, so the double-click below is routed to the song slots.
                Main.TabControl1.SelectedTab = Main.TabPage3
                ' A song click selects and shows its first slot, which then takes the edits.
                ClickItem(Main.List_Song, 2)
                ClickItem(Main.List_AvPreset, 300, "OnMouseDoubleClick")
                Main.BpmSBpm_CmbBox.SelectedIndex = 100
                Type(Main.TxtSongTitle, "OPENER")
                ' Song list index 2 is row 363, since songs begin at row 361. Slot 0 stores preset
                ' 300 as 2*128 + 44 in bytes 0 and 1, and BPM 140 as 1, 12 in bytes 2 and 3.
                Assert.Equal({2, 44, 1, 12}, {SysExBuffer(363, 0), SysExBuffer(363, 1), SysExBuffer(363, 2), SysExBuffer(363, 3)})
                Assert.Equal("OPENER      ", Bytes(363, 48, 12))
                Assert.Equal(" SONG 03 : OPENER", Main.List_Song.Items(2))
                Assert.Equal(" SONG 03 : OPENER", Main.List_AvSong.Items(2))

                ClickItem(Main.List_Song, 0)
                ' Song 0's first slot still holds preset 0 at 120 BPM, so nothing leaked from the
                ' edited song.
                Assert.Equal({0, 120}, {Main.List_AvPreset.SelectedIndex, SongBpm})
                ClickItem(Main.List_Song, 2)
                Assert.Equal("OPENER", Main.TxtSongTitle.Text)
                ' Preset 300 is bank 76, preset 1, because 300 = 75*4 + 0.
                Assert.Equal(" PRST1 :   BK76 PRST1", Main.List_PresetInSong.Items(0))
                Assert.Equal({"300", "140"}, {CStr(Main.List_AvPreset.SelectedIndex), Main.BpmSBpm_CmbBox.Text})
                ClickItem(Main.List_PresetInSong, 1)
                ' Clicking slot 1 moves the available-preset selection and SongBpm to that slot's
                ' own entries.
                Assert.Equal({PresetInSong(1), 120}, {Main.List_AvPreset.SelectedIndex, SongBpm})
                ' With no slot selected, a double-clicked preset goes nowhere.
                Dim song As String = Bytes(363, 0, 128)
                ' No slot is selected from here on.
                Main.List_PresetInSong.SelectedIndex = -1
                ClickItem(Main.List_AvPreset, 7, "OnMouseDoubleClick")
                Assert.Equal(song, Bytes(363, 0, 128))
            End Sub)

        Answer("Yes")
        Run(Sub()
                Main.SongCopy_CmbBox.SelectedIndex = 4
                Main.SongCopy_Btn.PerformClick()
                ' Song copy index 4 targets row 361 + 4 = 365 and copies all 128 bytes of row 363.
                Assert.Equal(Bytes(363, 0, 128), Bytes(365, 0, 128))
                Assert.Equal(" SONG 05 : OPENER", Main.List_Song.Items(4))
            End Sub)
    End Sub

    <Fact>
    Public Sub SetSlotsTakeAvailableSongsAndCopyCopiesTheSet()
        Run(Sub()
                ' Tab 7 is the set tab, so available songs go into set slots.
                Main.TabControl1.SelectedTab = Main.TabPage7
                ' A set click selects and shows its first slot, which then takes the song.
                ClickItem(Main.List_Set, 1)
                ClickItem(Main.List_AvSong, 20, "OnMouseDoubleClick")
                Type(Main.TxtSetTitle, "GIG")
                ' Sets begin at row 460, so set index 1 is row 461. Each set slot is one byte
                ' holding the song index, 20 here.
                Assert.Equal(20, SysExBuffer(461, 0))
                Assert.Equal("GIG         ", Bytes(461, 48, 12))
                Assert.Equal(" SET 02 : GIG", Main.List_Set.Items(1))

                ClickItem(Main.List_Set, 0)
                Assert.Equal(" SONG 01 :       SONG01", Main.List_SongInSet.Items(0))
                ClickItem(Main.List_Set, 1)
                Assert.Equal("GIG", Main.TxtSetTitle.Text)
                ' The item shows slot 01 holding song 21, which is the stored index 20 plus one.
                Assert.Equal(" SONG 01 :       SONG21", Main.List_SongInSet.Items(0))
                Assert.Equal(20, Main.List_AvSong.SelectedIndex)
                ClickItem(Main.List_SongInSet, 3)
                ' Slot 3 was never edited. It still holds song index 3, and clicking it selects
                ' that song in the available list.
                Assert.Equal(3, Main.List_AvSong.SelectedIndex)
                Dim setRow As String = Bytes(461, 0, 128)
                Main.List_SongInSet.SelectedIndex = -1
                ClickItem(Main.List_AvSong, 7, "OnMouseDoubleClick")
                Assert.Equal(setRow, Bytes(461, 0, 128))
            End Sub)

        Answer("Yes")
        Run(Sub()
                Main.SetCopy_CmbBox.SelectedIndex = 6
                Main.SetCopy_Btn.PerformClick()
                ' Set copy index 6 is row 460 + 6 = 466.
                Assert.Equal(Bytes(461, 0, 128), Bytes(466, 0, 128))
            End Sub)
    End Sub

    <Fact>
    Public Sub GlobalCcAndMidiSettingsAreWrittenToRow510AndShownAgain()
        Run(Sub()
                ' Each global CC entry takes bytes for channel, number, on value and off value.
                ' For L1 that reads channel 0 (shown "1"), number 20 and on value &H7F.
                Main.CcL1Num_CmbBox.SelectedIndex = 20
                Main.CcMTVOff_CmbBox.SelectedIndex = 128
                Main.CcMTCh_CmbBox.SelectedIndex = 2
                Main.MidiInCh_CmbBox.SelectedIndex = 16
                Main.MidiOutThru_CmbBox.SelectedIndex = 1
                ' A value of 128 (OFF) goes out as 0 with its flag in the channel byte: bit 4 for the
                ' number, bit 6 for the off value.
                Assert.Equal({0, 20, &H7F}, {SysExBuffer(510, 0), SysExBuffer(510, 1), SysExBuffer(510, 2)})
                ' The MT channel byte &H52 is channel 2 (shown "3") plus &H10 for the number OFF
                ' and &H40 for the off value OFF: 2 + 16 + 64 = 82.
                Assert.Equal({&H52, 0, &H7F, 0}, {SysExBuffer(510, 40), SysExBuffer(510, 41), SysExBuffer(510, 42), SysExBuffer(510, 43)})
                ' The MIDI settings take the last two bytes of row 510. Index 16 shows "--", and
                ' index 1 shows "THRU".
                Assert.Equal({16, 1}, {SysExBuffer(510, 126), SysExBuffer(510, 127)})

                ' InitialDisplay refills every control from the image, so the checks that follow
                ' read back what was stored.
                Main.InitialDisplay()
                Assert.Equal({"1", "20", "127", "0"}, {Main.CcL1Ch_CmbBox.Text, Main.CcL1Num_CmbBox.Text, Main.CcL1VOn_CmbBox.Text, Main.CcL1VOff_CmbBox.Text})
                Assert.Equal({"3", "OFF", "127", "OFF"}, {Main.CcMTCh_CmbBox.Text, Main.CcMTNum_CmbBox.Text, Main.CcMTVOn_CmbBox.Text, Main.CcMTVOff_CmbBox.Text})
                Assert.Equal({"--", "THRU"}, {Main.MidiInCh_CmbBox.Text, Main.MidiOutThru_CmbBox.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub UtilitySettingsAreWrittenToRow511AndShownAgain()
        Run(Sub()
                Main.UtilOpMode_CmbBox.SelectedIndex = 3
                Main.UtilGroupSelect_CmbBox.SelectedIndex = 2
                ' Row 511 stores the operation mode in byte 0 and the group select in byte 12. The
                ' other eleven bytes are expected at their values after NewTool.
                Assert.Equal({3, 1, &H59, 0, 1, 1, 0, 0, 1, 0, 0, 0, 2}, Enumerable.Range(0, 13).Select(Function(i) CInt(SysExBuffer(511, i))))
                Main.InitialDisplay()
                Assert.Equal({"SET 2", "C1 TO C3", "SEND"}, {Main.UtilOpMode_CmbBox.Text, Main.UtilGroupSelect_CmbBox.Text, Main.UtilDupPcSend_CmbBox.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensOverTheLockedEditorAndItsButtonFreesIt()
        Run(Sub()
                ' The steps carry on past this click, so the About form is not shown modally.
                ' Main's tab control and menu are disabled instead.
                Main.AboutToolStripMenuItem1.PerformClick()
                Dim about As Form2 = SelreRio.My.MyProject.Forms.Form2
                Assert.True(about.Visible)
                Assert.False(Main.TabControl1.Enabled Or Main.MenuStrip1.Enabled)
                about.Button1.PerformClick()
                Assert.True(about.IsDisposed)
                Assert.True(Main.TabControl1.Enabled And Main.MenuStrip1.Enabled)
            End Sub)
    End Sub
End Class
