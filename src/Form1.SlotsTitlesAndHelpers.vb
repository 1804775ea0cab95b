' Assigns presets to song slots and songs to set slots, stores typed titles and checkbox flags,
' and drives the startup display, all by reading and writing the shared two-dimensional
' SysExBuffer. Its rows hold presets, songs (from row 361), sets (from row 460) and two title
' tables (rows 500 and 501). The list double-click handlers write the chosen item into the
' selected slot, update the PresetInSong or SongInSet cache, and then relabel the slot from the
' stored name bytes. Title textboxes feed three writer methods that clip the text to 8 characters
' and store space-padded printable codes. BitTest, BitSet and BitClear pass their results through
' the shared fields BitTestReturn and BitResult, so callers must read those fields right after
' each call. SysExChange compares SysExBuffer with SysExBufferOld to set ChangeCheck.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub List_AvPreset_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_AvPreset.MouseDoubleClick
        Dim SelectedSong As Integer = List_Song.SelectedIndex
        Dim SelectedPresetInSong As Integer = List_PresetInSong.SelectedIndex
        Dim SelectedAvPreset As Integer = List_AvPreset.SelectedIndex
        ' With no song, slot or preset selected there is nothing to fill.
        If SelectedSong < 0 Or SelectedPresetInSong < 0 Or SelectedAvPreset < 0 Then Exit Sub
        ' A flat preset index is split into a bank and a position within that bank. For example,
        ' index 300 gives bank 2 (300 \ 128) and preset 44 (300 Mod 128).
        Dim Bnk As Integer = SelectedAvPreset \ 128
        Dim Prst As Integer = SelectedAvPreset Mod 128

        ' Each preset slot of a song takes 8 columns in the song's row (song index + 361). Slot 2
        ' writes the bank to column 16 and the preset to column 17.
        SysExBuffer(SelectedSong + 361, SelectedPresetInSong * 8) = Bnk
        SysExBuffer(SelectedSong + 361, SelectedPresetInSong * 8 + 1) = Prst
        ' The flat index is also cached in PresetInSong, keeping the cache in step with the two
        ' bytes just written.
        PresetInSong(SelectedPresetInSong) = SelectedAvPreset

        ' A preset's name is the 12 bytes at offsets 112 to 123 of its row.
        Dim title As String = RowText(SelectedAvPreset, 112, 12)
        ' The + binds tighter than &, so slot index 2 is labeled " PRST3 : " followed by the name.
        List_PresetInSong.Items.Item(SelectedPresetInSong) = " PRST" & SelectedPresetInSong + 1 & " : " & title
    End Sub

    Private Sub List_SongInSet_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_SongInSet.MouseClick
        Dim SelectedSongInSet As Integer = List_SongInSet.SelectedIndex
        ' Selects, in the available-song list, the song cached in SongInSet for the clicked slot.
        ' This relies on SongInSet staying in step with the buffer, which
        ' List_AvSong_MouseDoubleClick maintains.
        List_AvSong.SelectedIndex = SongInSet(SelectedSongInSet)
    End Sub

    ''' <summary>
    ''' Each of the ten title boxes passes a fixed index, so this order decides which 8-byte field
    ''' of row 501 a box writes.
    ''' </summary>
    Private Sub L1TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles L1TextBox.KeyUp
        WriteIaTitle(0)
    End Sub
    Private Sub L2TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles L2TextBox.KeyUp
        WriteIaTitle(1)
    End Sub
    Private Sub L3TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles L3TextBox.KeyUp
        WriteIaTitle(2)
    End Sub
    Private Sub L4TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles L4TextBox.KeyUp
        WriteIaTitle(3)
    End Sub
    Private Sub L5TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles L5TextBox.KeyUp
        WriteIaTitle(4)
    End Sub
    Private Sub F1TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles F1TextBox.KeyUp
        WriteIaTitle(5)
    End Sub
    Private Sub F2TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles F2TextBox.KeyUp
        WriteIaTitle(6)
    End Sub
    Private Sub C1TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C1TextBox.KeyUp
        WriteIaTitle(7)
    End Sub
    Private Sub C2TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C2TextBox.KeyUp
        WriteIaTitle(8)
    End Sub
    Private Sub C3TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C3TextBox.KeyUp
        WriteIaTitle(9)
    End Sub

    ''' <summary>
    ''' Titles are stored as exactly 8 bytes each in row 501, at offset index * 8. Indexes 0 to 9
    ''' fill offsets 0 to 79.
    ''' </summary>
    Public Sub WriteIaTitle(ByVal index As Integer)
        Dim code As Integer
        ' Longer text is cut back to 8 characters in the box itself, so the box, the label set
        ' below and the stored bytes all show the same title.
        If Len(SelectIaTitle_TxtBox(index).Text) > 8 Then
            SelectIaTitle_TxtBox(index).Text = Mid(SelectIaTitle_TxtBox(index).Text, 1, 8)
        End If
        ' Trailing spaces are dropped and 16 spaces appended so that positions 1 to 8 always
        ' exist, even for empty text. An empty box stores eight 32 codes, and "AB" stores 65, 66
        ' and six 32s.
        Dim tempTitle As String = RTrim(SelectIaTitle_TxtBox(index).Text) & "                "
        For position = 1 To 8
            code = Asc(Mid(tempTitle, position, 1))
            ' Codes outside 32 to 125 are stored as a space, so a tab or a tilde (126) becomes 32.
            If code < 32 Or code > 125 Then
                code = 32
            End If
            ' position starts at 1 because Mid is 1-based. Subtracting 1 maps it to columns index
            ' * 8 through index * 8 + 7.
            SysExBuffer(501, index * 8 + position - 1) = code
        Next position
        ' Only the IA titles are copied to a label; WritePcTitle and WriteCcTitle update the
        ' buffer alone.
        SelectIa_Label(index).Text = SelectIaTitle_TxtBox(index).Text
    End Sub

    Private Sub PC1TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PC1TextBox.KeyUp
        WritePcTitle(0)
    End Sub
    Private Sub PC2TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PC2TextBox.KeyUp
        WritePcTitle(1)
    End Sub
    Private Sub PC3TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PC3TextBox.KeyUp
        WritePcTitle(2)
    End Sub
    Private Sub PC4TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PC4TextBox.KeyUp
        WritePcTitle(3)
    End Sub

    ''' <summary>
    ''' Uses the same clipping, padding and filtering as WriteIaTitle, but writes into row 500 at
    ''' columns index * 8, so indexes 0 to 3 fill columns 0 to 31.
    ''' </summary>
    Public Sub WritePcTitle(ByVal index As Integer)
        Dim code As Integer
        If Len(SelectPcTitle_TxtBox(index).Text) > 8 Then
            SelectPcTitle_TxtBox(index).Text = Mid(SelectPcTitle_TxtBox(index).Text, 1, 8)
        End If
        Dim tempTitle As String = RTrim(SelectPcTitle_TxtBox(index).Text) & "                "
        For position = 1 To 8
            code = Asc(Mid(tempTitle, position, 1))
            If code < 32 Or code > 125 Then
                code = 32
            End If
            SysExBuffer(500, index * 8 + position - 1) = code
        Next position
    End Sub


    Private Sub CC1TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CC1TextBox.KeyUp
        WriteCcTitle(0)
    End Sub
    Private Sub CC2TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CC2TextBox.KeyUp
        WriteCcTitle(1)
    End Sub
    Private Sub CC3TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CC3TextBox.KeyUp
        WriteCcTitle(2)
    End Sub
    Private Sub CC4TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CC4TextBox.KeyUp
        WriteCcTitle(3)
    End Sub

    ''' <summary>
    ''' Shares row 500 with the PC titles but is shifted by 64 columns, so the two tables never
    ''' overlap. Index 2 writes columns 80 to 87, and indexes 0 to 3 fill columns 64 to 95.
    ''' </summary>
    Public Sub WriteCcTitle(ByVal index As Integer)
        Dim code As Integer
        If Len(SelectCcTitle_TxtBox(index).Text) > 8 Then
            SelectCcTitle_TxtBox(index).Text = Mid(SelectCcTitle_TxtBox(index).Text, 1, 8)
        End If
        Dim tempTitle As String = RTrim(SelectCcTitle_TxtBox(index).Text) & "                "
        For position = 1 To 8
            code = Asc(Mid(tempTitle, position, 1))
            If code < 32 Or code > 125 Then
                code = 32
            End If
            SysExBuffer(500, index * 8 + 64 + position - 1) = code
        Next position
    End Sub

    Private Sub List_AvSong_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_AvSong.MouseDoubleClick
        Dim SelectedSet As Integer = List_Set.SelectedIndex
        Dim SelectedSongInSet As Integer = List_SongInSet.SelectedIndex
        Dim SelectedAvSong As Integer = List_AvSong.SelectedIndex
        ' With no set, slot or song selected there is nothing to fill.
        If SelectedSet < 0 Or SelectedSongInSet < 0 Or SelectedAvSong < 0 Then Exit Sub

        ' A set's row is its index + 460, with one column per song slot holding the song's index.
        ' SongInSet mirrors the same value for the slot click handler.
        SysExBuffer(SelectedSet + 460, SelectedSongInSet) = SelectedAvSong
        SongInSet(SelectedSongInSet) = SelectedAvSong

        ' A song's own row is its index + 361, the same row the preset double-click writes slot
        ' bytes into. Its name is the 12 bytes starting at offset 48.
        Dim title As String = RowText(SelectedAvSong + 361, 48, 12)

        ' Slot numbers are zero-padded to two digits: index 8 shows "SONG 09" and index 9 shows
        ' "SONG 10".
        If SelectedSongInSet < 9 Then
            List_SongInSet.Items.Item(SelectedSongInSet) = " SONG 0" & SelectedSongInSet + 1 & " : " & title
        Else
            List_SongInSet.Items.Item(SelectedSongInSet) = " SONG " & SelectedSongInSet + 1 & " : " & title
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The row number is converted from the textbox text implicitly, so non-numeric text raises
        ' a conversion error before any dump is built.
        Dim row As Integer = TextBox1.Text
        Dim dump As String = ""
        ' Eight groups of 16 cover columns 0 to 127. Each entry is a three-digit decimal offset, a
        ' colon, a two-digit hex value and three spaces.
        For group = 0 To 7
            For column = 0 To 15
                Dim offset As Integer = group * 16 + column
                ' The branches differ only in padding. Offset 5 holding 10 gives "005:0A", offset
                ' 42 holding 200 gives "042:C8", and offset 100 holding 7 gives "100:07".
                If offset < 10 Then
                    If Len(Hex(SysExBuffer(row, offset))) = 1 Then
                        dump = dump & "00" & offset & ":0" & Hex(SysExBuffer(row, offset)) & "   "
                    Else
                        dump = dump & "00" & offset & ":" & Hex(SysExBuffer(row, offset)) & "   "
                    End If
                ElseIf offset >= 10 And offset <= 99 Then
                    If Len(Hex(SysExBuffer(row, offset))) = 1 Then
                        dump = dump & "0" & offset & ":0" & Hex(SysExBuffer(row, offset)) & "   "
                    Else
                        dump = dump & "0" & offset & ":" & Hex(SysExBuffer(row, offset)) & "   "
                    End If
                Else
                    If Len(Hex(SysExBuffer(row, offset))) = 1 Then
                        dump = dump & offset & ":0" & Hex(SysExBuffer(row, offset)) & "   "
                    Else
                        dump = dump & offset & ":" & Hex(SysExBuffer(row, offset)) & "   "
                    End If
                End If
            Next column
        Next group
        RichTextBox1.Text = dump
    End Sub

    Private Sub L1ChkBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L5ChkBox.Click, L4ChkBox.Click, L3ChkBox.Click, L2ChkBox.Click, L1ChkBox.Click
        Dim IaCheck(5) As Integer
        For box = 0 To 4
            If SelectIa_ChkBox(box).Checked = True Then
                IaCheck(box) = 1
            Else
                IaCheck(box) = 0
            End If
        Next box
        ' The five boxes SelectIa_ChkBox 0 to 4 are packed as bits 0 to 4 into column 0 of the row
        ' at List_Preset.SelectedIndex. With the first and third boxes checked, the byte is 1 + 4
        ' = 5.
        SysExBuffer(List_Preset.SelectedIndex, 0) = IaCheck(0) * 1 + IaCheck(1) * 2 + IaCheck(2) * 4 + IaCheck(3) * 8 + IaCheck(4) * 16
    End Sub

    Private Sub F1ChkBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ChkBox.Click, C2ChkBox.Click, C1ChkBox.Click, F1ChkBox.Click, F2ChkBox.Click
        Dim IaCheck(4) As Integer

        For box = 0 To 4
            If SelectIa_ChkBox(box + 5).Checked = True Then
                IaCheck(box) = 1
            Else
                IaCheck(box) = 0
            End If
        Next box
        ' Boxes 5 to 9 go into column 1 the same way, with box 5 as bit 0 (value 1) and box 9 as
        ' bit 4 (value 16).
        SysExBuffer(List_Preset.SelectedIndex, 1) = IaCheck(0) * 1 + IaCheck(1) * 2 + IaCheck(2) * 4 + IaCheck(3) * 8 + IaCheck(4) * 16
    End Sub


    ''' <summary>
    ''' Items.Add appends, so each item's position is fixed by the order below, and a second call
    ''' would duplicate every entry.
    ''' </summary>
    Public Sub ComboBox_Ini()
        'PRESET/GLOBAL
        BpmPSel_CmbBox.Items.Add("PST")
        BpmPSel_CmbBox.Items.Add("GLB")
        ' In the MIDI value boxes the index equals the value for 0 to 127, with "OFF" appended at
        ' index 128. The PC number box shows value + 1, so index 0 reads 1.
        For value = 0 To 127
            For box = 0 To 3
                SelectPcMsb_CmbBox(box).Items.Add(value)
                SelectPcLsb_CmbBox(box).Items.Add(value)
                SelectPcNum_CmbBox(box).Items.Add(value + 1)
                SelectCcNum_CmbBox(box).Items.Add(value)
                SelectCcVal_CmbBox(box).Items.Add(value)
            Next box
        Next value
        For box = 0 To 3
            SelectPcMsb_CmbBox(box).Items.Add("OFF")
            SelectPcLsb_CmbBox(box).Items.Add("OFF")
            SelectPcNum_CmbBox(box).Items.Add("OFF")
            SelectCcNum_CmbBox(box).Items.Add("OFF")
        Next box
        ' Channels 1 to 16 sit at indexes 0 to 15.
        For channel = 1 To 16
            For box = 0 To 3
                SelectPcCh_CmbBox(box).Items.Add(channel)
                SelectCcCh_CmbBox(box).Items.Add(channel)
            Next box
        Next channel
        ' Tempos 40 to 209 occupy indexes 0 to 169 (index = bpm - 40), with "OFF" at index 170.
        For bpm = 40 To 209
            BpmPBpm_CmbBox.Items.Add(bpm)
        Next bpm
        BpmPBpm_CmbBox.Items.Add("OFF")
        'Global Ctrl Change
        For value = 0 To 127
            ' The eleven global CC rows (boxes 0 to 10) get the same layout: values 0 to 127, then
            ' "OFF".
            For box = 0 To 10
                SelectGCcNum_CmbBox(box).Items.Add(value)
                SelectGCcVOn_CmbBox(box).Items.Add(value)
                SelectGCcVOff_CmbBox(box).Items.Add(value)
            Next box
        Next value
        For box = 0 To 10
            SelectGCcNum_CmbBox(box).Items.Add("OFF")
            SelectGCcVOn_CmbBox(box).Items.Add("OFF")
            SelectGCcVOff_CmbBox(box).Items.Add("OFF")
        Next box
        For channel = 1 To 16
            For box = 0 To 10
                SelectGCcCh_CmbBox(box).Items.Add(channel)
            Next box
            ' The MIDI input channel box gets channels 1 to 16 here, then "--" at index 16.
            MidiInCh_CmbBox.Items.Add(channel)
        Next channel
        'Midi In CH
        MidiInCh_CmbBox.Items.Add("--")
        'Midi Out Thru
        MidiOutThru_CmbBox.Items.Add("OUT")
        MidiOutThru_CmbBox.Items.Add("THRU")
        'Utility
        UtilOpMode_CmbBox.Items.Add("PRESET")
        UtilOpMode_CmbBox.Items.Add("SONG")
        ' The operating modes are PRESET at index 0 and SONG at index 1, with set n at index n +
        ' 1.
        For setNumber = 1 To 40
            UtilOpMode_CmbBox.Items.Add("SET " & setNumber)
        Next setNumber
        UtilClickless_CmbBox.Items.Add("OFF")
        UtilClickless_CmbBox.Items.Add("ON")
        For bank = 1 To 90
            UtilMaxBankNum_CmbBox.Items.Add(bank)
        Next bank
        UtilLpOnMute_CmbBox.Items.Add("NO ASSIGN")
        UtilLpOnMute_CmbBox.Items.Add("LOOP1")
        UtilLpOnMute_CmbBox.Items.Add("LOOP2")
        UtilLpOnMute_CmbBox.Items.Add("LOOP3")
        UtilLpOnMute_CmbBox.Items.Add("LOOP4")
        UtilLpOnMute_CmbBox.Items.Add("LOOP5")
        UtilDupPcSend_CmbBox.Items.Add("NO SEND")
        UtilDupPcSend_CmbBox.Items.Add("SEND")
        UtilTempoSyncWith_CmbBox.Items.Add("OFF")
        UtilTempoSyncWith_CmbBox.Items.Add("MTC")
        UtilTempoSyncWith_CmbBox.Items.Add("F1")
        UtilTempoSyncWith_CmbBox.Items.Add("MTC+F1")
        UtilTempoSyncTime_CmbBox.Items.Add("1 BAR")
        UtilTempoSyncTime_CmbBox.Items.Add("2 BARS")
        UtilTempoSyncTime_CmbBox.Items.Add("CONTINUE")
        UtilDisplayBpm_CmbBox.Items.Add("OFF")
        UtilDisplayBpm_CmbBox.Items.Add("ON")
        UtilGlobalPreset_CmbBox.Items.Add("DISABLE")
        UtilGlobalPreset_CmbBox.Items.Add("ENABLE")
        UtilGroupSelect_CmbBox.Items.Add("NO ASSIGN")
        UtilGroupSelect_CmbBox.Items.Add("C1 TO C2")
        UtilGroupSelect_CmbBox.Items.Add("C1 TO C3")
        UtilSpillOver_CmbBox.Items.Add("NO ASSIGN")
        UtilSpillOver_CmbBox.Items.Add("LOOP1")
        UtilSpillOver_CmbBox.Items.Add("LOOP2")
        UtilSpillOver_CmbBox.Items.Add("LOOP3")
        UtilSpillOver_CmbBox.Items.Add("LOOP4")
        UtilSpillOver_CmbBox.Items.Add("LOOP5")
        UtilFs1_CmbBox.Items.Add("LATCHED")
        UtilFs1_CmbBox.Items.Add("MOMENTARY")
        UtilFs1_CmbBox.Items.Add("REV LATCH")
        UtilFs2_CmbBox.Items.Add("LATCHED")
        UtilFs2_CmbBox.Items.Add("MOMENTARY")
        UtilFs2_CmbBox.Items.Add("REV LATCH")
        'Item Copy
        For bank = 1 To 90
            ' Copy targets are listed bank by bank, four presets each. Bank b preset p sits at
            ' index (b - 1) * 4 + p - 1, and the global preset follows at index 360.
            For preset = 1 To 4
                If bank < 10 Then
                    PresetCopy_CmbBox.Items.Add(" BK0" & bank & " PRST" & preset)
                Else
                    PresetCopy_CmbBox.Items.Add(" BK" & bank & " PRST" & preset)
                End If
            Next preset
        Next bank
        PresetCopy_CmbBox.Items.Add(" GLOB PRST")
        For song = 1 To 99
            If song < 10 Then
                SongCopy_CmbBox.Items.Add(" SONG 0" & song)
            Else
                SongCopy_CmbBox.Items.Add(" SONG " & song)
            End If
        Next song
        For setNumber = 1 To 40
            If setNumber < 10 Then
                SetCopy_CmbBox.Items.Add(" SET 0" & setNumber)
            Else
                SetCopy_CmbBox.Items.Add(" SET " & setNumber)
            End If
        Next setNumber
        'SONG
        For bpm = 40 To 209
            ' Song tempo reuses the 40 to 209 layout but ends with "PST" at index 170 and "GLB" at
            ' index 171 instead of "OFF".
            BpmSBpm_CmbBox.Items.Add(bpm)
        Next bpm
        BpmSBpm_CmbBox.Items.Add("PST")
        BpmSBpm_CmbBox.Items.Add("GLB")

    End Sub

    'BIT TEST

    Public Sub BitTest(ByVal value As Integer, ByVal bit As Integer)
        ' The result comes back through the shared BitTestReturn field, not a return value, so the
        ' caller must read it before another bit routine overwrites it. bit must be 0 to 7, or
        ' indexing BitMask throws.
        Dim BitMask(7) As Integer
        BitMask(0) = 1
        BitMask(1) = 2
        BitMask(2) = 4
        BitMask(3) = 8
        BitMask(4) = 16
        BitMask(5) = 32
        BitMask(6) = 64
        BitMask(7) = 128
        ' Example: value 5 with bit 2 gives 5 And 4 = 4, so BitTestReturn is 1; value 5 with bit 1
        ' gives 0.
        If (value And BitMask(bit)) = BitMask(bit) Then
            BitTestReturn = 1
        Else
            BitTestReturn = 0
        End If
    End Sub

    'BIT SET
    Public Sub BitSet(ByVal value As Integer, ByVal bit As Integer)
        Dim BitMask(7) As Integer
        BitMask(0) = 1
        BitMask(1) = 2
        BitMask(2) = 4
        BitMask(3) = 8
        BitMask(4) = 16
        BitMask(5) = 32
        BitMask(6) = 64
        BitMask(7) = 128
        ' Adding the mask only when the bit is clear works like a bitwise Or. Value 5 with bit 1
        ' gives 7, while value 7 with bit 1 stays 7. BitTestReturn is left holding the bit's
        ' earlier state.
        BitTest(value, bit)
        If BitTestReturn = 0 Then
            BitResult = value + BitMask(bit)
        Else
            BitResult = value
        End If
    End Sub

    'BIT CLEAR
    Public Sub BitClear(ByVal value As Integer, ByVal bit As Integer)
        Dim BitMask(7) As Integer
        BitMask(0) = 1
        BitMask(1) = 2
        BitMask(2) = 4
        BitMask(3) = 8
        BitMask(4) = 16
        BitMask(5) = 32
        BitMask(6) = 64
        BitMask(7) = 128
        ' Subtracting the mask only when the bit is set clears it. Value 7 with bit 1 gives 5,
        ' while value 5 with bit 1 stays 5.
        BitTest(value, bit)
        If BitTestReturn = 1 Then
            BitResult = value - BitMask(bit)
        Else
            BitResult = value
        End If
    End Sub

    'CHANGE CHECK
    Public Sub SysExChange()
        ' ChangeCheck ends as 1 if any of the 512 × 128 cells differs from SysExBufferOld, and 0
        ' otherwise. The scan continues past the first difference, so every cell is visited.
        ChangeCheck = 0
        For row = 0 To 511
            For column = 0 To 127
                If SysExBuffer(row, column) <> SysExBufferOld(row, column) Then
                    ChangeCheck = 1
                End If
            Next column
        Next row
    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        ' Each tick advances the bar by 10 and increments IniDisplay. Once IniDisplay reaches 15,
        ' the timer stops and the splash picture and bar are replaced by the main controls.
        ProgressBar4.Increment(10)
        IniDisplay += 1
        If IniDisplay >= 15 Then
            Timer9.Stop()
            PictureBox2.Visible = False
            ProgressBar4.Visible = False
            PictureBox1.Visible = True
            MenuStrip1.Visible = True
            Label137.Visible = True
            Label138.Visible = True
            MINComboBox.Visible = True
            MOUTComboBox.Visible = True
            TabControl1.Visible = True
        End If
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        ' Form2 is shown modeless and kept on top, and the main tab control and menu are disabled
        ' while it is shown.
        Form2.Show()
        Form2.TopMost = True
        TabControl1.Enabled = False
        MenuStrip1.Enabled = False
    End Sub
End Class
