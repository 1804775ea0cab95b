' Moves values both ways between SysExBuffer, a byte image with one row per preset, song and set
' plus fixed rows for names and global data, and the form's lists, check boxes and combo boxes.
' The Display_ routines read the selected preset's row, or rows 510 and 511, into cache arrays
' such as PresetPc, PresetCc, PresetBpm and GlobalCc, and then show the combo item whose index
' equals each value. The ...Changed routines go the other way: they take one edited combo's index,
' merge it with the cached fields and write the bytes back. A value of 128 does not fit a data
' byte, so a flag bit stands for the extra 128. Edits therefore depend on the caches having been
' filled by the matching Display_ routine for the same selected preset.
Option Strict On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the selected preset's switch pattern on ten check boxes: bits 0–4 of byte 0 drive
    ''' boxes 0–4 and bits 0–4 of byte 1 drive boxes 5–9. All boxes are cleared first because the
    ''' loops below only ever check boxes. For example, byte 0 = 5 has bits 0 and 2 set, so boxes 0
    ''' and 2 are checked.
    ''' </summary>
    Sub Display_Combination()
        Dim bit_Data() As Integer = New Integer() {1, 2, 4, 8, 16, 32}
        Dim i As Integer

        For i = 0 To 9
            SelectIa_ChkBox(i).Checked = False
        Next

        'Ia Bank Message
        Dim ia_Bit As Integer
        ia_Bit = SysExBuffer(List_Preset.SelectedIndex, 0)
        For i = 0 To 4
            ' A bit counts as set only when the masked value equals the mask, so 5 And 4 = 4 is
            ' set while 5 And 2 = 0 is not.
            Dim bitResult As Boolean = (ia_Bit And bit_Data(i)) = bit_Data(i)
            If bitResult = True Then SelectIa_ChkBox(i).Checked = True
        Next

        'Ib Bank Message
        ia_Bit = SysExBuffer(List_Preset.SelectedIndex, 1)
        ' Same test on byte 1, offset by 5 so the second bank lands on boxes 5–9.
        For i = 0 To 4
            Dim bitResult As Boolean = (ia_Bit And bit_Data(i)) = bit_Data(i)
            If bitResult = True Then SelectIa_ChkBox(i + 5).Checked = True
        Next
    End Sub

    ''' <summary>
    ''' Loads eight 8-byte slots from byte 32 of the selected preset row into PresetPc and shows the
    ''' first four. Each slot holds channel, number, MSB and LSB at offsets 0–3 and a flag byte at
    ''' offset 7. Bits 0–2 of the flag byte mean the number, MSB or LSB is 128. The combo item index
    ''' equals the value, so those combos need an item at index 128.
    ''' </summary>
    Sub Display_PresetPc()
        Dim i, j, cPc_Addr As Integer

        For i = 0 To 7
            ' Slot i starts at 32 + 8i, so slot 0 starts at byte 32 and slot 7 at byte 88.
            cPc_Addr = (i * 8) + 32
            For j = 0 To 3
                PresetPc(i, j) = SysExBuffer(List_Preset.SelectedIndex, cPc_Addr + j)
            Next
        Next

        For i = 0 To 7
            ' This is the slot's flag byte, 39 for slot 0 and 47 for slot 1. Bits 0–2 belong to
            ' the PC fields and bit 3 to the CC number read by Display_PresetCc.
            cPc_Addr = (i * 8) + 39
            ' BitTest reports through BitTestReturn, which is read right after each call before
            ' the next test overwrites it.
            BitTest(SysExBuffer(List_Preset.SelectedIndex, cPc_Addr), 0)
            If BitTestReturn = 1 Then
                ' When the flag is set, the field is exactly 128 whatever its data byte holds.
                PresetPc(i, 1) = 128
            Else
                ' When the flag is clear, a data byte of 128 or more is brought back below 128, so
                ' the value is only 128 when the flag says so.
                If PresetPc(i, 1) >= 128 Then PresetPc(i, 1) = PresetPc(i, 1) - 128 Else PresetPc(i, 1) = PresetPc(i, 1)
            End If
            BitTest(SysExBuffer(List_Preset.SelectedIndex, cPc_Addr), 1)
            If BitTestReturn = 1 Then
                PresetPc(i, 2) = 128
            Else
                If PresetPc(i, 2) >= 128 Then PresetPc(i, 2) = PresetPc(i, 2) - 128 Else PresetPc(i, 2) = PresetPc(i, 2)
            End If
            BitTest(SysExBuffer(List_Preset.SelectedIndex, cPc_Addr), 2)
            If BitTestReturn = 1 Then
                PresetPc(i, 3) = 128
            Else
                If PresetPc(i, 3) >= 128 Then PresetPc(i, 3) = PresetPc(i, 3) - 128 Else PresetPc(i, 3) = PresetPc(i, 3)
            End If
        Next

        ' Only slots 0–3 have combo boxes. Slots 4–7 are loaded into PresetPc but are not shown.
        For i = 0 To 3
            SelectPcCh_CmbBox(i).Text = CStr(SelectPcCh_CmbBox(i).Items(PresetPc(i, 0)))
            SelectPcNum_CmbBox(i).Text = CStr(SelectPcNum_CmbBox(i).Items(PresetPc(i, 1)))
            SelectPcMsb_CmbBox(i).Text = CStr(SelectPcMsb_CmbBox(i).Items(PresetPc(i, 2)))
            SelectPcLsb_CmbBox(i).Text = CStr(SelectPcLsb_CmbBox(i).Items(PresetPc(i, 3)))
        Next
    End Sub

    ''' <summary>
    ''' Same scheme for the CC part of each slot: channel, number and value sit at 36 + 8i to 38 +
    ''' 8i, right after the slot's four PC bytes. Bit 3 of the shared flag byte at 39 + 8i means the
    ''' number is 128. For example, slot 2 reads bytes 52–54 and flag byte 55. The value field has
    ''' no flag and is shown as stored.
    ''' </summary>
    Sub Display_PresetCc()
        Dim i, j, cCc_Addr As Integer

        For i = 0 To 7
            cCc_Addr = (i * 8) + 36
            For j = 0 To 2
                PresetCc(i, j) = SysExBuffer(List_Preset.SelectedIndex, cCc_Addr + j)
            Next
        Next

        For i = 0 To 7
            cCc_Addr = (i * 8) + 39
            BitTest(SysExBuffer(List_Preset.SelectedIndex, cCc_Addr), 3)
            If BitTestReturn = 1 Then
                PresetCc(i, 1) = 128
            Else
                If PresetCc(i, 1) >= 128 Then PresetCc(i, 1) = PresetCc(i, 1) - 128 Else PresetCc(i, 1) = PresetCc(i, 1)
            End If
        Next

        For i = 0 To 3
            SelectCcCh_CmbBox(i).Text = CStr(SelectCcCh_CmbBox(i).Items(PresetCc(i, 0)))
            SelectCcNum_CmbBox(i).Text = CStr(SelectCcNum_CmbBox(i).Items(PresetCc(i, 1)))
            SelectCcVal_CmbBox(i).Text = CStr(SelectCcVal_CmbBox(i).Items(PresetCc(i, 2)))
        Next
    End Sub

    ''' <summary>
    ''' Reads byte 5 (select), byte 6 (tempo high part) and byte 7 (tempo low part) of the selected
    ''' preset, repairing them in SysExBuffer before use. Bytes 5 and 6 become 0 or 1. A low part of
    ''' 128 or more, or a tempo below 40 with no high part, is reset to 120. The tempo is byte 7 +
    ''' 128 × byte 6, so 1 and 22 give 150, which selects combo item 110 because item 0 is 40.
    ''' </summary>
    Sub Display_PresetBpm()
        If SysExBuffer(List_Preset.SelectedIndex, 5) >= 1 Then SysExBuffer(List_Preset.SelectedIndex, 5) = 1
        If SysExBuffer(List_Preset.SelectedIndex, 6) >= 1 Then SysExBuffer(List_Preset.SelectedIndex, 6) = 1
        ' Both statements after Then belong to the single-line If, so the high part is cleared
        ' only when the low part is reset to 120.
        If SysExBuffer(List_Preset.SelectedIndex, 7) >= 128 Then SysExBuffer(List_Preset.SelectedIndex, 6) = 0 : SysExBuffer(List_Preset.SelectedIndex, 7) = 120
        If SysExBuffer(List_Preset.SelectedIndex, 6) = 0 And SysExBuffer(List_Preset.SelectedIndex, 7) < 40 Then SysExBuffer(List_Preset.SelectedIndex, 7) = 120
        PresetBpm(0) = SysExBuffer(List_Preset.SelectedIndex, 5)
        PresetBpm(1) = SysExBuffer(List_Preset.SelectedIndex, 7)
        If SysExBuffer(List_Preset.SelectedIndex, 6) = 1 Then PresetBpm(1) = PresetBpm(1) + 128
        BpmPSel_CmbBox.Text = CStr(BpmPSel_CmbBox.Items(PresetBpm(0)))
        ' After the repairs the tempo is between 40 and 255, so the index runs from 0 up to 215
        ' and the combo must hold that many items.
        BpmPBpm_CmbBox.Text = CStr(BpmPBpm_CmbBox.Items(PresetBpm(1) - 40))
    End Sub

    ''' <summary>
    ''' Reads 11 global CC entries of four bytes each (channel, number, on value, off value) from
    ''' bytes 0–43 of row 510. It then reads the MIDI input channel and the output/thru setting from
    ''' bytes 126 and 127. Bits 4, 5 and 6 of an entry's channel byte each add 128 to the number, on
    ''' value and off value. They are removed from the channel so it can index its combo.
    ''' </summary>
    Sub Display_GlobalCc()
        Dim i, j, k, iGcc_Addr As Integer

        j = 0
        iGcc_Addr = 0
        ' j runs from 0 to 10 while iGcc_Addr steps once per byte, so entry j covers bytes 4j to
        ' 4j + 3.
        Do While j <= 10
            For k = 0 To 3
                GlobalCc(j, k) = SysExBuffer(510, iGcc_Addr)
                iGcc_Addr = iGcc_Addr + 1
            Next
            j = j + 1
        Loop

        For i = 0 To 10
            BitTest(GlobalCc(i, 0), 4)
            ' Example: a channel byte of 18 has bit 4 set, so the channel becomes 2 and a number
            ' byte of 5 becomes 133. The < 128 check keeps a value already at 128 or more from
            ' being raised a second time.
            If BitTestReturn = 1 And GlobalCc(i, 1) < 128 Then
                GlobalCc(i, 0) = GlobalCc(i, 0) - 16
                GlobalCc(i, 1) = GlobalCc(i, 1) + 128
            End If
            BitTest(GlobalCc(i, 0), 5)
            If BitTestReturn = 1 And GlobalCc(i, 2) < 128 Then
                GlobalCc(i, 0) = GlobalCc(i, 0) - 32
                GlobalCc(i, 2) = GlobalCc(i, 2) + 128
            End If
            BitTest(GlobalCc(i, 0), 6)
            If BitTestReturn = 1 And GlobalCc(i, 3) < 128 Then
                GlobalCc(i, 0) = GlobalCc(i, 0) - 64
                GlobalCc(i, 3) = GlobalCc(i, 3) + 128
            End If

            SelectGCcCh_CmbBox(i).Text = CStr(SelectGCcCh_CmbBox(i).Items(GlobalCc(i, 0)))
            SelectGCcNum_CmbBox(i).Text = CStr(SelectGCcNum_CmbBox(i).Items(GlobalCc(i, 1)))
            SelectGCcVOn_CmbBox(i).Text = CStr(SelectGCcVOn_CmbBox(i).Items(GlobalCc(i, 2)))
            SelectGCcVOff_CmbBox(i).Text = CStr(SelectGCcVOff_CmbBox(i).Items(GlobalCc(i, 3)))
        Next

        MidiInCh = SysExBuffer(510, 126)
        MidiOutThru = SysExBuffer(510, 127)
        ' Only indexes 0–16 and 0–1 are shown. A byte outside that range leaves the combo text as
        ' it was.
        If MidiInCh < 17 Then MidiInCh_CmbBox.Text = CStr(MidiInCh_CmbBox.Items(MidiInCh))
        If MidiOutThru < 2 Then MidiOutThru_CmbBox.Text = CStr(MidiOutThru_CmbBox.Items(MidiOutThru))
    End Sub

    ''' <summary>
    ''' Copies the first 13 bytes of row 511 into Utility and shows, for each one, the item at that
    ''' index in its menu combo. Each byte must therefore be a valid item index of its combo.
    ''' </summary>
    Sub Display_Utility()
        Dim i As Integer

        For i = 0 To 12
            Utility(i) = SysExBuffer(511, i)
        Next

        For i = 0 To 12
            SelectUtilMenu_CmbBox(i).Text = CStr(SelectUtilMenu_CmbBox(i).Items(Utility(i)))
        Next
    End Sub

    ''' <summary>
    ''' Fills every list and name box, the global CC and utility combos from SysExBuffer, then
    ''' selects and shows the first preset, song and set and their first slots as the list clicks do.
    ''' </summary>
    Public Sub InitialDisplay()
        Dim i As Integer

        List_Preset.Items.Clear()
        List_AvPreset.Items.Clear()
        List_Song.Items.Clear()
        List_AvSong.Items.Clear()
        List_Set.Items.Clear()
        For i = 0 To 359
            ' Bank and slot come from the row index at 4 presets per bank, so row 6 reads BK02
            ' PRST3. The name is bytes 112–123 of the row.
            List_Preset.Items.Add(" BK" & Format(i \ 4 + 1, "00") & " PRST" & CStr(i Mod 4 + 1) & " : " & RTrim(RowText(i, 112, 12)))
            ' List_AvPreset gets the same 360 entries but not the global preset added next, so its
            ' indexes match List_Preset only from 0 to 359.
            List_AvPreset.Items.Add(List_Preset.Items(i))
        Next
        List_Preset.Items.Add(" GLOB PRST  : " & RTrim(RowText(360, 112, 12)))
        For i = 0 To 98
            ' Song n lives in row 360 + n, with its name at bytes 48–59.
            List_Song.Items.Add(" SONG " & Format(i + 1, "00") & " : " & RTrim(RowText(i + 361, 48, 12)))
            List_AvSong.Items.Add(List_Song.Items(i))
        Next
        For i = 0 To 39
            ' Set rows start at 460, so set 1 is row 460 and set 40 is row 499.
            List_Set.Items.Add(" SET " & Format(i + 1, "00") & " : " & RTrim(RowText(i + 460, 48, 12)))
        Next

        ' Names: L1-C3 in row 501, PC1-PC4 and CC1-CC4 in row 500, 8 characters each.
        For i = 0 To 9
            SelectIaTitle_TxtBox(i).Text = RTrim(RowText(501, i * 8, 8))
            ' The label copies the trimmed text box value, so both show the same name.
            SelectIa_Label(i).Text = SelectIaTitle_TxtBox(i).Text
        Next
        For i = 0 To 3
            SelectPcTitle_TxtBox(i).Text = RTrim(RowText(500, i * 8, 8))
            ' The CC names follow the PC names 64 bytes further along row 500, so CC1 is bytes
            ' 64–71 and CC4 is bytes 88–95.
            SelectCcTitle_TxtBox(i).Text = RTrim(RowText(500, i * 8 + 64, 8))
        Next

        ' Global and utility controls do not depend on any list selection, so they are filled
        ' before the lists are enabled and selected.
        Display_GlobalCc()
        Display_Utility()

        List_Preset.Enabled = True
        List_Song.Enabled = True
        List_AvPreset.Enabled = True
        List_PresetInSong.Enabled = True
        List_Set.Enabled = True
        List_SongInSet.Enabled = True
        List_AvSong.Enabled = True

        ' Each list is given index 0 and its click handler is called directly, so the first entry
        ' is shown without user input. The handlers receive Nothing as event data and cannot rely
        ' on it.
        List_Preset.SelectedIndex = 0
        List_Preset_MouseClick(List_Preset, Nothing)
        List_Song.SelectedIndex = 0
        List_Song_MouseClick(List_Song, Nothing)
        List_Set.SelectedIndex = 0
        List_Set_MouseClick(List_Set, Nothing)
    End Sub

    ''' <summary>
    ''' The 4 preset slots of the selected song: bank (byte 0) and preset (byte 1) of each 8-byte
    ''' slot give the preset index bank * 128 + preset. The first slot is then selected and shown.
    ''' </summary>
    Sub Display_PresetInSong()
        For i As Integer = 0 To 3
            ' Example: bank byte 2 and preset byte 5 give row 261, which is then used directly as
            ' the row for the name.
            PresetInSong(i) = SysExBuffer(List_Song.SelectedIndex + 361, i * 8) * 128 + SysExBuffer(List_Song.SelectedIndex + 361, i * 8 + 1)
            ' Items are only added here, so List_PresetInSong has to be empty before each call for
            ' these four slots to be its only entries.
            List_PresetInSong.Items.Add(" PRST" & CStr(i + 1) & " : " & RowText(PresetInSong(i), 112, 12))
        Next
        ' Selecting slot 0 and calling its handler shows that slot's preset straight away.
        List_PresetInSong.SelectedIndex = 0
        List_PresetInSong_MouseClick(List_PresetInSong, Nothing)
    End Sub

    ''' <summary>
    ''' The 40 song slots of the selected set, one song index per byte. The first slot is then
    ''' selected and shown.
    ''' </summary>
    Sub Display_SongInSet()
        For i As Integer = 0 To 39
            ' A stored song index s names row s + 361, so 0 is the first song row.
            SongInSet(i) = SysExBuffer(List_Set.SelectedIndex + 460, i)
            List_SongInSet.Items.Add(" SONG " & Format(i + 1, "00") & " : " & RowText(SongInSet(i) + 361, 48, 12))
        Next
        List_SongInSet.SelectedIndex = 0
        List_SongInSet_MouseClick(List_SongInSet, Nothing)
    End Sub

    ''' <summary>
    ''' The text of a name in the image; a byte outside 32 to 125 reads as a space.
    ''' </summary>
    Private Function RowText(ByVal row As Integer, ByVal start As Integer, ByVal length As Integer) As String
        Dim text As String = ""
        For i As Integer = start To start + length - 1
            ' &H1F and &H7E are exclusive bounds, which gives 32 to 125. Zero padding and any
            ' other byte become spaces, which InitialDisplay strips with RTrim.
            If SysExBuffer(row, i) > &H1F And SysExBuffer(row, i) < &H7E Then text &= Chr(SysExBuffer(row, i)) Else text &= " "
        Next
        Return text
    End Function

    ''' <summary>
    ''' Each PC combo handler passes its slot (0–3 for PC1–PC4) and field (0 channel, 1 number, 2
    ''' MSB, 3 LSB) to PcChanged.
    ''' </summary>
    Private Sub Pc1Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc1Ch_CmbBox.SelectedIndexChanged
        PcChanged(0, 0)
    End Sub
    Private Sub Pc1Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc1Num_CmbBox.SelectedIndexChanged
        PcChanged(0, 1)
    End Sub
    Private Sub Pc1Msb_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc1Msb_CmbBox.SelectedIndexChanged
        PcChanged(0, 2)
    End Sub
    Private Sub Pc1Lsb_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc1Lsb_CmbBox.SelectedIndexChanged
        PcChanged(0, 3)
    End Sub
    Private Sub Pc2Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc2Ch_CmbBox.SelectedIndexChanged
        PcChanged(1, 0)
    End Sub
    Private Sub Pc2Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc2Num_CmbBox.SelectedIndexChanged
        PcChanged(1, 1)
    End Sub
    Private Sub Pc2Msb_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc2Msb_CmbBox.SelectedIndexChanged
        PcChanged(1, 2)
    End Sub
    Private Sub Pc2Lsb_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc2Lsb_CmbBox.SelectedIndexChanged
        PcChanged(1, 3)
    End Sub
    Private Sub Pc3Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc3Ch_CmbBox.SelectedIndexChanged
        PcChanged(2, 0)
    End Sub
    Private Sub Pc3Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc3Num_CmbBox.SelectedIndexChanged
        PcChanged(2, 1)
    End Sub
    Private Sub Pc3Msb_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc3Msb_CmbBox.SelectedIndexChanged
        PcChanged(2, 2)
    End Sub
    Private Sub Pc3Lsb_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc3Lsb_CmbBox.SelectedIndexChanged
        PcChanged(2, 3)
    End Sub
    Private Sub Pc4Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc4Ch_CmbBox.SelectedIndexChanged
        PcChanged(3, 0)
    End Sub
    Private Sub Pc4Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc4Num_CmbBox.SelectedIndexChanged
        PcChanged(3, 1)
    End Sub
    Private Sub Pc4Msb_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc4Msb_CmbBox.SelectedIndexChanged
        PcChanged(3, 2)
    End Sub

    Private Sub Pc4Lsb_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Pc4Lsb_CmbBox.SelectedIndexChanged
        PcChanged(3, 3)
    End Sub

    ''' <summary>
    ''' Merges one edited field into the slot's cached PresetPc row and writes all four fields back
    ''' to the selected preset row of SysExBuffer. The untouched fields come from PresetPc, so
    ''' Display_PresetPc must have run for this preset; otherwise values from another preset are
    ''' written.
    ''' </summary>
    Sub PcChanged(ByVal slot As Integer, ByVal field As Integer)
        Dim iPcCh, iPcNum, iPcMsb, iPcLsb As Integer

        If field = 0 Then
            iPcCh = SelectPcCh_CmbBox(slot).SelectedIndex
            iPcNum = PresetPc(slot, 1)
            iPcMsb = PresetPc(slot, 2)
            iPcLsb = PresetPc(slot, 3)
        ElseIf field = 1 Then
            iPcCh = PresetPc(slot, 0)
            iPcNum = SelectPcNum_CmbBox(slot).SelectedIndex
            iPcMsb = PresetPc(slot, 2)
            iPcLsb = PresetPc(slot, 3)
        ElseIf field = 2 Then
            iPcCh = PresetPc(slot, 0)
            iPcNum = PresetPc(slot, 1)
            iPcMsb = SelectPcMsb_CmbBox(slot).SelectedIndex
            iPcLsb = PresetPc(slot, 3)
        Else
            iPcCh = PresetPc(slot, 0)
            iPcNum = PresetPc(slot, 1)
            iPcMsb = PresetPc(slot, 2)
            iPcLsb = SelectPcLsb_CmbBox(slot).SelectedIndex
        End If

        'Update
        PresetPc(slot, 0) = iPcCh
        PresetPc(slot, 1) = iPcNum
        PresetPc(slot, 2) = iPcMsb
        PresetPc(slot, 3) = iPcLsb

        'Update Array
        Dim pcaddr As Integer = (slot * 8) + 32
        ' The channel has no flag bit and is stored directly.
        SysExBuffer(List_Preset.SelectedIndex, pcaddr) = CByte(iPcCh)
        ' A value of 128 or more is stored as a 0 data byte plus a set flag bit, which
        ' Display_PresetPc reads back as 128. Example: slot 2 writes bytes 48–51, with its flag
        ' byte at 55.
        If iPcNum >= 128 Then
            SysExBuffer(List_Preset.SelectedIndex, pcaddr + 1) = 0
            ' The bit operation's result comes back in BitResult and is stored into the flag byte
            ' after each branch. The next operation then starts from the updated byte, so bits
            ' already handled, and the CC flag in bit 3, are kept.
            BitSet(SysExBuffer(List_Preset.SelectedIndex, pcaddr + 7), 0)

        Else
            SysExBuffer(List_Preset.SelectedIndex, pcaddr + 1) = CByte(iPcNum)
            BitClear(SysExBuffer(List_Preset.SelectedIndex, pcaddr + 7), 0)
        End If
        SysExBuffer(List_Preset.SelectedIndex, pcaddr + 7) = CByte(BitResult)
        If iPcMsb >= 128 Then
            SysExBuffer(List_Preset.SelectedIndex, pcaddr + 2) = 0
            BitSet(SysExBuffer(List_Preset.SelectedIndex, pcaddr + 7), 1)
        Else
            SysExBuffer(List_Preset.SelectedIndex, pcaddr + 2) = CByte(iPcMsb)
            BitClear(SysExBuffer(List_Preset.SelectedIndex, pcaddr + 7), 1)
        End If
        SysExBuffer(List_Preset.SelectedIndex, pcaddr + 7) = CByte(BitResult)
        If iPcLsb >= 128 Then
            SysExBuffer(List_Preset.SelectedIndex, pcaddr + 3) = 0
            BitSet(SysExBuffer(List_Preset.SelectedIndex, pcaddr + 7), 2)
        Else
            SysExBuffer(List_Preset.SelectedIndex, pcaddr + 3) = CByte(iPcLsb)
            BitClear(SysExBuffer(List_Preset.SelectedIndex, pcaddr + 7), 2)
        End If
        SysExBuffer(List_Preset.SelectedIndex, pcaddr + 7) = CByte(BitResult)
    End Sub

    ''' <summary>
    ''' Each CC combo handler passes its slot (0–3) and field (0 channel, 1 number, 2 value) to
    ''' CcChanged.
    ''' </summary>
    Private Sub Cc1Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc1Ch_CmbBox.SelectedIndexChanged
        CcChanged(0, 0)
    End Sub
    Private Sub Cc1Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc1Num_CmbBox.SelectedIndexChanged
        CcChanged(0, 1)
    End Sub
    Private Sub Cc1Val_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc1Val_CmbBox.SelectedIndexChanged
        CcChanged(0, 2)
    End Sub
    Private Sub Cc2Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc2Ch_CmbBox.SelectedIndexChanged
        CcChanged(1, 0)
    End Sub
    Private Sub Cc2Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc2Num_CmbBox.SelectedIndexChanged
        CcChanged(1, 1)
    End Sub
    Private Sub Cc2Val_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc2Val_CmbBox.SelectedIndexChanged
        CcChanged(1, 2)
    End Sub
    Private Sub Cc3Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc3Ch_CmbBox.SelectedIndexChanged
        CcChanged(2, 0)
    End Sub
    Private Sub Cc3Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc3Num_CmbBox.SelectedIndexChanged
        CcChanged(2, 1)
    End Sub
    Private Sub Cc3Val_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc3Val_CmbBox.SelectedIndexChanged
        CcChanged(2, 2)
    End Sub
    Private Sub Cc4Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc4Ch_CmbBox.SelectedIndexChanged
        CcChanged(3, 0)
    End Sub
    Private Sub Cc4Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc4Num_CmbBox.SelectedIndexChanged
        CcChanged(3, 1)
    End Sub
    Private Sub Cc4Val_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cc4Val_CmbBox.SelectedIndexChanged
        CcChanged(3, 2)
    End Sub

    ''' <summary>
    ''' Works like PcChanged for CC slots. A number of 128 uses bit 3 of the byte at ccAddr + 3,
    ''' which is also the PC slot's flag byte, so bits 0–2 there must be kept.
    ''' </summary>
    Sub CcChanged(ByVal slot As Integer, ByVal field As Integer)
        Dim iCcCh, iCcNum, iCcVal As Integer

        If field = 0 Then
            iCcCh = SelectCcCh_CmbBox(slot).SelectedIndex
            iCcNum = PresetCc(slot, 1)
            iCcVal = PresetCc(slot, 2)
        ElseIf field = 1 Then
            iCcCh = PresetCc(slot, 0)
            iCcNum = SelectCcNum_CmbBox(slot).SelectedIndex
            iCcVal = PresetCc(slot, 2)
        Else
            iCcCh = PresetCc(slot, 0)
            iCcNum = PresetCc(slot, 1)
            iCcVal = SelectCcVal_CmbBox(slot).SelectedIndex
        End If

        'Update
        PresetCc(slot, 0) = iCcCh
        PresetCc(slot, 1) = iCcNum
        PresetCc(slot, 2) = iCcVal

        'Update Array
        Dim ccAddr As Integer = (slot * 8) + 36
        ' ccAddr is 36 + 8 × slot, so slot 3 writes bytes 60–62 with its flag at byte 63.
        SysExBuffer(List_Preset.SelectedIndex, ccAddr) = CByte(iCcCh)
        If iCcNum >= 128 Then
            SysExBuffer(List_Preset.SelectedIndex, ccAddr + 1) = 0
            BitSet(SysExBuffer(List_Preset.SelectedIndex, ccAddr + 3), 3)
        Else
            SysExBuffer(List_Preset.SelectedIndex, ccAddr + 1) = CByte(iCcNum)
            BitClear(SysExBuffer(List_Preset.SelectedIndex, ccAddr + 3), 3)
        End If
        SysExBuffer(List_Preset.SelectedIndex, ccAddr + 3) = CByte(BitResult)
        ' The value field has no flag bit, so its combo index goes straight into the byte.
        SysExBuffer(List_Preset.SelectedIndex, ccAddr + 2) = CByte(iCcVal)
    End Sub

    ''' <summary>
    ''' The two tempo combos pass field 0 for the select and field 1 for the tempo.
    ''' </summary>
    Private Sub BpmPSel_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BpmPSel_CmbBox.SelectedIndexChanged
        PresetBpmChanged(0)
    End Sub
    Private Sub BpmPBpm_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BpmPBpm_CmbBox.SelectedIndexChanged
        PresetBpmChanged(1)
    End Sub

    ''' <summary>
    ''' Field 0 is the select and 1 is the tempo. The tempo is combo index + 40, split into byte 6 (1
    ''' when 128 or more) and byte 7 (the rest), e.g. 150 gives 1 and 22. Byte 5 holds only 0 or 1,
    ''' and any select index other than 1 is stored as 0.
    ''' </summary>
    Sub PresetBpmChanged(ByVal field As Integer)
        Dim iPBpmArray(2) As Integer

        'Update
        If field = 0 Then
            ' The edited field is read from SelectBpmP_CmbBox entry 0 or 1. The other field comes
            ' from the PresetBpm cache filled by Display_PresetBpm.
            iPBpmArray(0) = SelectBpmP_CmbBox(0).SelectedIndex
            iPBpmArray(1) = PresetBpm(1)
        Else
            iPBpmArray(0) = PresetBpm(0)
            iPBpmArray(1) = SelectBpmP_CmbBox(1).SelectedIndex + 40
        End If
        PresetBpm(0) = iPBpmArray(0)
        PresetBpm(1) = iPBpmArray(1)

        'Update Array
        If iPBpmArray(0) = 1 Then
            SysExBuffer(List_Preset.SelectedIndex, 5) = 1
        Else
            SysExBuffer(List_Preset.SelectedIndex, 5) = 0
        End If
        ' Example: 200 gives byte 6 = 1 and byte 7 = 72, while 120 gives 0 and 120.
        If iPBpmArray(1) >= 128 Then
            SysExBuffer(List_Preset.SelectedIndex, 6) = 1
            SysExBuffer(List_Preset.SelectedIndex, 7) = CByte(iPBpmArray(1) - 128)
        Else
            SysExBuffer(List_Preset.SelectedIndex, 6) = 0
            SysExBuffer(List_Preset.SelectedIndex, 7) = CByte(iPBpmArray(1))
        End If
    End Sub

    ''' <summary>
    ''' The global CC handlers map L1–L5 to entries 0–4, F1–F2 to 5–6 and C1–C3 to 7–9. They pass
    ''' field 0 for channel, 1 for number, 2 for on value and 3 for off value to GlobalCcChanged.
    ''' </summary>
    Private Sub CcL1Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL1Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(0, 0)
    End Sub
    Private Sub CcL1Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL1Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(0, 1)
    End Sub
    Private Sub CcL1VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL1VOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(0, 2)
    End Sub
    Private Sub CcL1VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL1VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(0, 3)
    End Sub
    Private Sub CcL2Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL2Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(1, 0)
    End Sub
    Private Sub CcL2Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL2Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(1, 1)
    End Sub
    Private Sub CcL2VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL2VOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(1, 2)
    End Sub
    Private Sub CcL2VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL2VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(1, 3)
    End Sub
    Private Sub CcL3Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL3Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(2, 0)
    End Sub
    Private Sub CcL3Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL3Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(2, 1)
    End Sub
    Private Sub CcL3VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL3VOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(2, 2)
    End Sub
    Private Sub CcL3VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL3VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(2, 3)
    End Sub
    Private Sub CcL4Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL4Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(3, 0)
    End Sub
    Private Sub CcL4Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL4Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(3, 1)
    End Sub
    Private Sub CcL4VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL4VOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(3, 2)
    End Sub
    Private Sub CcL4VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL4VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(3, 3)
    End Sub
    Private Sub CcL5Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL5Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(4, 0)
    End Sub
    Private Sub CcL5Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL5Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(4, 1)
    End Sub
    Private Sub CcL5VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL5VOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(4, 2)
    End Sub
    Private Sub CcL5VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcL5VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(4, 3)
    End Sub
    ''' <summary>
    ''' F1 is entry 5, whose four bytes sit at 20–23 of row 510.
    ''' </summary>
    Private Sub CcF1Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcF1Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(5, 0)
    End Sub
    Private Sub CcF1Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcF1Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(5, 1)
    End Sub
    Private Sub CcF1VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcF1VOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(5, 2)
    End Sub
    Private Sub CcF1VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcF1VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(5, 3)
    End Sub
    Private Sub CcF2Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcF2Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(6, 0)
    End Sub
    Private Sub CcF2Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcF2Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(6, 1)
    End Sub
    Private Sub CcF2VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcF2VOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(6, 2)
    End Sub
    Private Sub CcF2VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcF2VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(6, 3)
    End Sub
    ''' <summary>
    ''' C1 is entry 7, read by Display_GlobalCc from bytes 28–31 of row 510.
    ''' </summary>
    Private Sub CcC1Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC1Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(7, 0)
    End Sub
    Private Sub CcC1Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC1Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(7, 1)
    End Sub
    Private Sub CcC1VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC1VOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(7, 2)
    End Sub
    Private Sub CcC1VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC1VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(7, 3)
    End Sub
    Private Sub CcC2Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC2Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(8, 0)
    End Sub
    Private Sub CcC2Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC2Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(8, 1)
    End Sub
    Private Sub CcC2VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC2VOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(8, 2)
    End Sub
    Private Sub CcC2VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC2VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(8, 3)
    End Sub
    ''' <summary>
    ''' C3 is entry 9, whose four bytes sit at 36–39 of row 510.
    ''' </summary>
    Private Sub CcC3Ch_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC3Ch_CmbBox.SelectedIndexChanged
        GlobalCcChanged(9, 0)
    End Sub
    Private Sub CcC3Num_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC3Num_CmbBox.SelectedIndexChanged
        GlobalCcChanged(9, 1)
    End Sub

End Class
