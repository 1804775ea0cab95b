Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the double-clicked available preset into the selected slot of the selected song, then
    ''' refreshes that slot's label with the preset's name.
    ''' </summary>
    Private Sub List_AvPreset_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_AvPreset.MouseDoubleClick
        Dim SelectedSong As Integer = List_Song.SelectedIndex
        Dim SelectedPresetInSong As Integer = List_PresetInSong.SelectedIndex
        Dim SelectedAvPreset As Integer = List_AvPreset.SelectedIndex
        Dim AsciTxt_Receive As Integer = 0
        Dim P_Asci_Text As String = ""
        Dim P_Send_Text As String = ""
        ' With no song, slot or preset selected there is nothing to fill.
        If SelectedSong < 0 Or SelectedPresetInSong < 0 Or SelectedAvPreset < 0 Then Exit Sub
        ' Splits the flat preset index into two 7-bit parts for the memory image. For example,
        ' index 300 gives Bnk 2 and Prst 44.
        Dim Bnk As Integer = SelectedAvPreset \ 128
        Dim Prst As Integer = SelectedAvPreset Mod 128

        ' Song rows start at row 361. Each preset slot in a song takes 8 bytes: byte 0 holds the
        ' bank and byte 1 the preset.
        SysExBuffer(SelectedSong + 361, SelectedPresetInSong * 8) = Bnk
        SysExBuffer(SelectedSong + 361, SelectedPresetInSong * 8 + 1) = Prst
        ' PresetInSong mirrors the slot, so a later lookup does not have to rebuild the index from
        ' Bnk and Prst.
        PresetInSong(SelectedPresetInSong) = SelectedAvPreset

        Prst = 0
        ' Prst is reused as the character counter. Its preset value has already been stored above.
        For Prst = 0 To 11
            ' A preset's name is the 12 bytes at offsets 112 to 123 of its row. Any byte outside
            ' 32 to 125 is shown as a space.
            AsciTxt_Receive = SysExBuffer(SelectedAvPreset, 112 + Prst)
            If AsciTxt_Receive > 31 And AsciTxt_Receive < 126 Then
                P_Asci_Text = Chr(AsciTxt_Receive)
            Else
                P_Asci_Text = " "
            End If
            P_Send_Text = P_Send_Text & P_Asci_Text
        Next Prst
        List_PresetInSong.Items.Item(SelectedPresetInSong) = " PRST" & SelectedPresetInSong + 1 & " : " & P_Send_Text
        P_Asci_Text = ""
        P_Send_Text = ""
    End Sub

    Private Sub List_SongInSet_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_SongInSet.MouseClick
        Dim SelectedSongInSet As Integer = List_SongInSet.SelectedIndex
        ' Relies on SongInSet having the same number of slots as List_SongInSet has items.
        List_AvSong.SelectedIndex = SongInSet(SelectedSongInSet)
    End Sub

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
    ''' Titles are stored as exactly 8 bytes each in row 501, at offset ire0 * 8. Indexes 0 to 9
    ''' fill offsets 0 to 79.
    ''' </summary>
    Public Sub WriteIaTitle(ByVal ire0 As Integer)
        Dim AsciTxt_Receive As Integer
        ' Text longer than 8 characters is cut back in the box itself, so the box, the label and
        ' the stored bytes all agree.
        If Len(SelectIaTitle_TxtBox(ire0).Text) > 8 Then
            SelectIaTitle_TxtBox(ire0).Text = Mid(SelectIaTitle_TxtBox(ire0).Text, 1, 8)
        End If
        ' The trailing spaces make sure Mid finds a character at all 8 positions, even when the
        ' box is empty. Unused positions are stored as 32.
        Dim tempTitle As String = RTrim(SelectIaTitle_TxtBox(ire0).Text) & "                "
        Dim Moji_Asci As String = ""
        For ire1 = 1 To 8
            AsciTxt_Receive = Asc(Mid(tempTitle, ire1, 1))
            ' Characters outside 32 to 125 are stored as a space, which keeps every stored byte
            ' below 128.
            If AsciTxt_Receive < 32 Or AsciTxt_Receive > 125 Then
                AsciTxt_Receive = 32
            End If
            SysExBuffer(501, ire0 * 8 + ire1 - 1) = AsciTxt_Receive
        Next ire1
        SelectIa_Label(ire0).Text = SelectIaTitle_TxtBox(ire0).Text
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
    ''' Program change titles take 8 bytes each at offsets 0 to 31 of row 500. They follow the same
    ''' truncate, pad and filter rules as WriteIaTitle.
    ''' </summary>
    Public Sub WritePcTitle(ByVal ire0 As Integer)
        Dim AsciTxt_Receive As Integer
        If Len(SelectPcTitle_TxtBox(ire0).Text) > 8 Then
            SelectPcTitle_TxtBox(ire0).Text = Mid(SelectPcTitle_TxtBox(ire0).Text, 1, 8)
        End If
        Dim tempTitle As String = RTrim(SelectPcTitle_TxtBox(ire0).Text) & "                "
        Dim Moji_Asci As String = ""
        For ire1 = 1 To 8
            AsciTxt_Receive = Asc(Mid(tempTitle, ire1, 1))
            If AsciTxt_Receive < 32 Or AsciTxt_Receive > 125 Then
                AsciTxt_Receive = 32
            End If
            SysExBuffer(500, ire0 * 8 + ire1 - 1) = AsciTxt_Receive
        Next ire1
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
    ''' Control change titles share row 500 with the program change titles, starting at offset 64.
    ''' Indexes 0 to 3 fill offsets 64 to 95.
    ''' </summary>
    Public Sub WriteCcTitle(ByVal ire0 As Integer)
        Dim AsciTxt_Receive As Integer
        If Len(SelectCcTitle_TxtBox(ire0).Text) > 8 Then
            SelectCcTitle_TxtBox(ire0).Text = Mid(SelectCcTitle_TxtBox(ire0).Text, 1, 8)
        End If
        Dim tempTitle As String = RTrim(SelectCcTitle_TxtBox(ire0).Text) & "                "
        Dim Moji_Asci As String = ""
        For ire1 = 1 To 8
            AsciTxt_Receive = Asc(Mid(tempTitle, ire1, 1))
            If AsciTxt_Receive < 32 Or AsciTxt_Receive > 125 Then
                AsciTxt_Receive = 32
            End If
            SysExBuffer(500, ire0 * 8 + 64 + ire1 - 1) = AsciTxt_Receive
        Next ire1
    End Sub

    Private Sub List_AvSong_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_AvSong.MouseDoubleClick
        Dim SelectedSet As Integer = List_Set.SelectedIndex
        Dim SelectedSongInSet As Integer = List_SongInSet.SelectedIndex
        Dim SelectedAvSong As Integer = List_AvSong.SelectedIndex
        Dim AsciTxt_Receive As Integer = 0
        Dim S_Asci_Text As String = ""
        Dim S_Send_Text As String = ""
        ' With no set, slot or song selected there is nothing to fill.
        If SelectedSet < 0 Or SelectedSongInSet < 0 Or SelectedAvSong < 0 Then Exit Sub

        ' Set rows start at row 460. Each slot is one byte holding the song index.
        SysExBuffer(SelectedSet + 460, SelectedSongInSet) = SelectedAvSong
        SongInSet(SelectedSongInSet) = SelectedAvSong

        Dim sg12 = 0
        For sg12 = 0 To 11
            ' A song's name is the 12 bytes at offsets 48 to 59 of its row (361 plus the song
            ' index).
            AsciTxt_Receive = SysExBuffer(SelectedAvSong + 361, 48 + sg12)
            If AsciTxt_Receive > 31 And AsciTxt_Receive < 126 Then
                S_Asci_Text = Chr(AsciTxt_Receive)
            Else
                S_Asci_Text = " "
            End If
            S_Send_Text = S_Send_Text & S_Asci_Text
        Next sg12

        ' Slot numbers are padded to two digits to match the labels built in ComboBox_Ini, for
        ' example " SONG 07".
        If SelectedSongInSet < 9 Then
            List_SongInSet.Items.Item(SelectedSongInSet) = " SONG 0" & SelectedSongInSet + 1 & " : " & S_Send_Text
        Else
            List_SongInSet.Items.Item(SelectedSongInSet) = " SONG " & SelectedSongInSet + 1 & " : " & S_Send_Text
        End If
        S_Asci_Text = ""
        S_Send_Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text is converted to a row number. Text that is not a number makes this conversion
        ' throw.
        Dim dist As Integer = TextBox1.Text
        Dim hex0 As String = ""
        Dim hex1 As String = ""
        Dim hex2 As String = ""
        Dim hex3 As String = ""
        ' Dumps the first 128 bytes of the row, 16 per group. Each entry is a three-digit decimal
        ' offset and an at-least-two-digit hex value, for example "005:0A".
        For ire1 = 0 To 7
            For ire2 = 0 To 15
                Dim step1 As Integer = ire1 * 16 + ire2
                If step1 < 10 Then
                    If Len(Hex(SysExBuffer(dist, step1))) = 1 Then
                        hex0 = hex0 & "00" & step1 & ":0" & Hex(SysExBuffer(dist, step1)) & "   "
                    Else
                        hex0 = hex0 & "00" & step1 & ":" & Hex(SysExBuffer(dist, step1)) & "   "
                    End If
                ElseIf step1 >= 10 And step1 <= 99 Then
                    If Len(Hex(SysExBuffer(dist, step1))) = 1 Then
                        hex0 = hex0 & "0" & step1 & ":0" & Hex(SysExBuffer(dist, step1)) & "   "
                    Else
                        hex0 = hex0 & "0" & step1 & ":" & Hex(SysExBuffer(dist, step1)) & "   "
                    End If
                Else
                    If Len(Hex(SysExBuffer(dist, step1))) = 1 Then
                        hex0 = hex0 & step1 & ":0" & Hex(SysExBuffer(dist, step1)) & "   "
                    Else
                        hex0 = hex0 & step1 & ":" & Hex(SysExBuffer(dist, step1)) & "   "
                    End If
                End If
            Next ire2
        Next ire1
        RichTextBox1.Text = hex0
    End Sub

    Private Sub L1ChkBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L5ChkBox.Click, L4ChkBox.Click, L3ChkBox.Click, L2ChkBox.Click, L1ChkBox.Click
        Dim IaCheck(5) As Integer
        For ire0 = 0 To 4
            If SelectIa_ChkBox(ire0).Checked = True Then
                IaCheck(ire0) = 1
            Else
                IaCheck(ire0) = 0
            End If
        Next ire0
        ' Byte 0 of the preset row packs the five loop check boxes, with box 0 as bit 0 up to box
        ' 4 as bit 4. For example, boxes 0 and 2 checked give 1 + 4 = 5.
        SysExBuffer(List_Preset.SelectedIndex, 0) = IaCheck(0) * 1 + IaCheck(1) * 2 + IaCheck(2) * 4 + IaCheck(3) * 8 + IaCheck(4) * 16
    End Sub

    Private Sub OLCkBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ChkBox.Click, C2ChkBox.Click, C1ChkBox.Click, F1ChkBox.Click, F2ChkBox.Click
        Dim IaCheck(4) As Integer

        For ire0 = 0 To 4
            If SelectIa_ChkBox(ire0 + 5).Checked = True Then
                IaCheck(ire0) = 1
            Else
                IaCheck(ire0) = 0
            End If
        Next ire0
        ' Byte 1 packs check boxes 5 to 9 the same way, with box 5 as bit 0. The largest value is
        ' 31.
        SysExBuffer(List_Preset.SelectedIndex, 1) = IaCheck(0) * 1 + IaCheck(1) * 2 + IaCheck(2) * 4 + IaCheck(3) * 8 + IaCheck(4) * 16
    End Sub


    ''' <summary>
    ''' Items are added in ascending order, so an item's index is the value it stands for. Adding,
    ''' removing or reordering entries shifts every value after them.
    ''' </summary>
    Public Sub ComboBox_Ini()
        'PRESET/GLOBAL
        BpmPSel_CmbBox.Items.Add("PST")
        BpmPSel_CmbBox.Items.Add("GLB")
        ' MSB, LSB, number and value lists hold 0 to 127 at indexes 0 to 127. The program number
        ' is shown as 1 to 128 but its index is still 0 to 127.
        For ire0 = 0 To 127
            For ire1 = 0 To 3
                SelectPcMsb_CmbBox(ire1).Items.Add(ire0)
                SelectPcLsb_CmbBox(ire1).Items.Add(ire0)
                SelectPcNum_CmbBox(ire1).Items.Add(ire0 + 1)
                SelectCcNum_CmbBox(ire1).Items.Add(ire0)
                SelectCcVal_CmbBox(ire1).Items.Add(ire0)
            Next ire1
        Next ire0
        ' "OFF" lands at index 128, just above the 7-bit range.
        For ire0 = 0 To 3
            SelectPcMsb_CmbBox(ire0).Items.Add("OFF")
            SelectPcLsb_CmbBox(ire0).Items.Add("OFF")
            SelectPcNum_CmbBox(ire0).Items.Add("OFF")
            SelectCcNum_CmbBox(ire0).Items.Add("OFF")
        Next ire0
        ' Channels 1 to 16 sit at indexes 0 to 15.
        For ire0 = 1 To 16
            For ire1 = 0 To 3
                SelectPcCh_CmbBox(ire1).Items.Add(ire0)
                SelectCcCh_CmbBox(ire1).Items.Add(ire0)
            Next ire1
        Next ire0
        ' BPM 40 to 209 sits at indexes 0 to 169, so the index equals BPM minus 40. "OFF" is at
        ' index 170.
        For ire0 = 40 To 209
            BpmPBpm_CmbBox.Items.Add(ire0)
        Next ire0
        BpmPBpm_CmbBox.Items.Add("OFF")
        'Global Ctrl Change
        For ire0 = 0 To 127
            For ire1 = 0 To 10
                SelectGCcNum_CmbBox(ire1).Items.Add(ire0)
                SelectGCcVOn_CmbBox(ire1).Items.Add(ire0)
                SelectGCcVOff_CmbBox(ire1).Items.Add(ire0)
            Next ire1
        Next ire0
        For ire1 = 0 To 10
            SelectGCcNum_CmbBox(ire1).Items.Add("OFF")
            SelectGCcVOn_CmbBox(ire1).Items.Add("OFF")
            SelectGCcVOff_CmbBox(ire1).Items.Add("OFF")
        Next ire1
        For ire2 = 1 To 16
            For ire1 = 0 To 10
                SelectGCcCh_CmbBox(ire1).Items.Add(ire2)
            Next ire1
            MidiInCh_CmbBox.Items.Add(ire2)
        Next ire2
        'Midi In CH
        MidiInCh_CmbBox.Items.Add("--")
        'Midi Out Thru
        MidiOutThru_CmbBox.Items.Add("OUT")
        MidiOutThru_CmbBox.Items.Add("THRU")
        'Utility
        UtilOpMode_CmbBox.Items.Add("PRESET")
        UtilOpMode_CmbBox.Items.Add("SONG")
        For ire0 = 1 To 40
            UtilOpMode_CmbBox.Items.Add("SET " & ire0)
        Next ire0
        UtilClickless_CmbBox.Items.Add("OFF")
        UtilClickless_CmbBox.Items.Add("ON")
        For ire0 = 1 To 90
            UtilMaxBankNum_CmbBox.Items.Add(ire0)
        Next ire0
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
        For ire0 = 1 To 90
            For ire1 = 1 To 4
                If ire0 < 10 Then
                    PresetCopy_CmbBox.Items.Add(" BK0" & ire0 & " PRST" & ire1)
                Else
                    PresetCopy_CmbBox.Items.Add(" BK" & ire0 & " PRST" & ire1)
                End If
            Next ire1
        Next ire0
        PresetCopy_CmbBox.Items.Add(" GLOB PRST")
        ' 99 songs occupy rows 361 to 459, so set rows begin at row 460.
        For ire0 = 1 To 99
            If ire0 < 10 Then
                SongCopy_CmbBox.Items.Add(" SONG 0" & ire0)
            Else
                SongCopy_CmbBox.Items.Add(" SONG " & ire0)
            End If
        Next ire0
        For ire0 = 1 To 40
            If ire0 < 10 Then
                SetCopy_CmbBox.Items.Add(" SET 0" & ire0)
            Else
                SetCopy_CmbBox.Items.Add(" SET " & ire0)
            End If
        Next ire0
        'SONG
        For ire0 = 40 To 209
            BpmSBpm_CmbBox.Items.Add(ire0)
        Next ire0
        ' After BPM 40 to 209, "PST" is at index 170 and "GLB" at index 171.
        BpmSBpm_CmbBox.Items.Add("PST")
        BpmSBpm_CmbBox.Items.Add("GLB")

    End Sub

    'BIT TEST

    Public Sub BitTest(ByVal ire0 As Integer, ByVal ire1 As Integer)
        Dim BitMask(7) As Integer
        BitMask(0) = 1
        BitMask(1) = 2
        BitMask(2) = 4
        BitMask(3) = 8
        BitMask(4) = 16
        BitMask(5) = 32
        BitMask(6) = 64
        BitMask(7) = 128
        If (ire0 And BitMask(ire1)) = BitMask(ire1) Then
            BitTestRetuen = 1
        Else
            BitTestRetuen = 0
        End If
    End Sub

    'BIT SET
    Public Sub BitSet(ByVal ire0 As Integer, ByVal ire1 As Integer)
        Dim BitMask(7) As Integer
        BitMask(0) = 1
        BitMask(1) = 2
        BitMask(2) = 4
        BitMask(3) = 8
        BitMask(4) = 16
        BitMask(5) = 32
        BitMask(6) = 64
        BitMask(7) = 128
        BitTest(ire0, ire1)
        If BitTestRetuen = 0 Then
            BitResult = ire0 + BitMask(ire1)
        Else
            BitResult = ire0
        End If
    End Sub

    'BIT CLEAR
    Public Sub BitClear(ByVal ire0 As Integer, ByVal ire1 As Integer)
        Dim BitMask(7) As Integer
        BitMask(0) = 1
        BitMask(1) = 2
        BitMask(2) = 4
        BitMask(3) = 8
        BitMask(4) = 16
        BitMask(5) = 32
        BitMask(6) = 64
        BitMask(7) = 128
        BitTest(ire0, ire1)
        If BitTestRetuen = 1 Then
            BitResult = ire0 - BitMask(ire1)
        Else
            BitResult = ire0
        End If
    End Sub

    'CHANGE CHECK
    Public Sub SysExChange()
        ChangeCheck = 0
        For ck0 = 0 To 511
            For ck1 = 0 To 127
                If SysExBuffer(ck0, ck1) <> SysExBufferOld(ck0, ck1) Then
                    ChangeCheck = 1
                End If
            Next ck1
        Next ck0
    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        ' ProgressBar.Increment stops at Maximum, so extra ticks do not overflow the bar.
        ProgressBar4.Increment(10)
        IniDisplay += 1
        ' The splash ends after 15 ticks. Only then are the editing controls made visible.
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
        ' Show is modeless, so Form1 would still take input. Disabling the tabs and menu blocks
        ' edits while Form2 is open.
        Form2.Show()
        Form2.TopMost = True
        TabControl1.Enabled = False
        MenuStrip1.Enabled = False
    End Sub
End Class
