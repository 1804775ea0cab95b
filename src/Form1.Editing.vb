' Event handlers on the form that turn combo-box picks and title edits into bytes of SysExBuffer,
' a table addressed as row then byte offset. Preset rows are addressed directly by preset index,
' song rows at 361 plus the song index and set rows at 460 plus the set index; the global CC
' entries and the MIDI In and Out/Thru bytes use row 510 and the utility settings use row 511.
' Global CC and utility edits first update the shadow arrays GlobalCc and Utility, then copy them
' into the buffer, so each later edit rebuilds from those arrays. Clicking a preset, song or set
' list loads its title into a text box, each key release trims it to 12 characters and writes it
' back to the row, and the matching list labels are refreshed. A copy combo stores the target
' index, and its button copies a whole 128-byte row from the current selection to that target
' after a Yes answer.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Global CC Initialize"
    ' ************************************************************************
    Private Sub CcC3VOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC3VOn_CmbBox.SelectedIndexChanged
        ' Each handler passes its entry and field. Entry 9 is the group these 3V combos edit,
        ' field 2 being the on value and field 3 the off value.
        GlobalCcChanged(9, 2)
    End Sub

    Private Sub CcC3VOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcC3VOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(9, 3)
    End Sub

    Private Sub CcMTCh_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcMTCh_CmbBox.SelectedIndexChanged
        ' Entry 10 is written to bytes 40 to 43 of row 510, and field 0 is its channel.
        GlobalCcChanged(10, 0)
    End Sub
    Private Sub CcMTNum_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcMTNum_CmbBox.SelectedIndexChanged
        GlobalCcChanged(10, 1)
    End Sub
    Private Sub CcMTVOn_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcMTVOn_CmbBox.SelectedIndexChanged
        GlobalCcChanged(10, 2)
    End Sub
    Private Sub CcMTVOff_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CcMTVOff_CmbBox.SelectedIndexChanged
        GlobalCcChanged(10, 3)
    End Sub
    ''' <summary>
    ''' Rebuilds one global CC entry, its row of GlobalCc, after one of its four combos changed,
    ''' then writes the packed bytes into row 510.
    ''' </summary>
    Public Sub GlobalCcChanged(ByVal entry As Integer, ByVal field As Integer)

        '+++++++++++++++++++++++++++++++++++++++++++
        ' Edit_Name        GlobalCcChanged()
        ' 2011.04.25
        ' 機能：グローバルCC編集SysEx得
        '+++++++++++++++++++++++++++++++++++++++++++
        Dim channel As Integer
        Dim number As Integer
        Dim onValue As Integer
        Dim offValue As Integer
        Dim channelByte As Integer
        Dim numberByte As Integer
        Dim onByte As Integer
        Dim offByte As Integer

        ' Only the given field (0 channel, 1 number, 2 on value, 3 off value) comes from
        ' its combo. The other three keep the values already in GlobalCc.
        If field = 0 Then
            ' SelectGCcCh_CmbBox and the three arrays below are combo arrays indexed by entry, so
            ' one routine serves every entry.
            channel = SelectGCcCh_CmbBox(entry).SelectedIndex
            number = GlobalCc(entry, 1)
            onValue = GlobalCc(entry, 2)
            offValue = GlobalCc(entry, 3)
        ElseIf field = 1 Then
            channel = GlobalCc(entry, 0)
            number = SelectGCcNum_CmbBox(entry).SelectedIndex
            onValue = GlobalCc(entry, 2)
            offValue = GlobalCc(entry, 3)
        ElseIf field = 2 Then
            channel = GlobalCc(entry, 0)
            number = GlobalCc(entry, 1)
            onValue = SelectGCcVOn_CmbBox(entry).SelectedIndex
            offValue = GlobalCc(entry, 3)
        Else
            channel = GlobalCc(entry, 0)
            number = GlobalCc(entry, 1)
            onValue = GlobalCc(entry, 2)
            offValue = SelectGCcVOff_CmbBox(entry).SelectedIndex
        End If

        ' All four values are written back so GlobalCc stays current for the next call, which
        ' takes three of them from here.
        GlobalCc(entry, 0) = channel
        GlobalCc(entry, 1) = number
        GlobalCc(entry, 2) = onValue
        GlobalCc(entry, 3) = offValue

        'FSのBit配置変換
        channelByte = channel
        numberByte = number
        onByte = onValue
        offByte = offValue

        ' An index of 128 or more is sent as a flag rather than a value. Its bit (4 for number, 5
        ' for on value, 6 for off value) is set in the channel byte, and its own byte becomes 0.
        ' BitSet and BitClear leave their result in BitResult, which is read back after each call.
        ' Example: channel 2, number 128, on 127, off 0 gives the channel byte 2 with bit 4 set
        ' and bits 5 and 6 cleared, then the bytes 0, 127 and 0.
        If number >= 128 Then
            BitSet(channelByte, 4)
            channelByte = BitResult
            numberByte = 0
        Else : BitClear(channelByte, 4)
            channelByte = BitResult
        End If

        ' Same rule for the on value, using bit 5. Every branch also clears the bit when it does
        ' not apply, so a flag left from an earlier edit does not persist.
        If onValue >= 128 Then
            BitSet(channelByte, 5)
            channelByte = BitResult
            onByte = 0
        Else : BitClear(channelByte, 5)
            channelByte = BitResult
        End If

        ' Same rule for the off value, using bit 6.
        If offValue >= 128 Then
            BitSet(channelByte, 6)
            channelByte = BitResult
            offByte = 0
        Else : BitClear(channelByte, 6)
            channelByte = BitResult
        End If

        ' Each entry owns four consecutive bytes starting at entry times 4. Entry 9 fills bytes 36
        ' to 39, and entry 10 fills bytes 40 to 43.
        SysExBuffer(510, (entry * 4)) = channelByte
        SysExBuffer(510, (entry * 4) + 1) = numberByte
        SysExBuffer(510, (entry * 4) + 2) = onByte
        SysExBuffer(510, (entry * 4) + 3) = offByte
    End Sub
#End Region

#Region "Global MIDI Initialize"

    'Midi In/Thru/Out初期化
    Private Sub MidiInCh_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MidiInCh_CmbBox.SelectedIndexChanged
        ' The MIDI In channel index is kept in MidiInCh and mirrored to byte 126 of row 510, past
        ' the four-byte CC entries.
        MidiInCh = MidiInCh_CmbBox.SelectedIndex
        SysExBuffer(510, 126) = MidiInCh
    End Sub
    Private Sub MidiOutThru_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MidiOutThru_CmbBox.SelectedIndexChanged
        ' The Out/Thru choice goes to byte 127, the last byte of the 128-byte row.
        MidiOutThru = MidiOutThru_CmbBox.SelectedIndex
        SysExBuffer(510, 127) = MidiOutThru
    End Sub

#End Region

#Region "Utility Initialize"
    ' ************************************************************************
    Private Sub UtilOpMode_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilOpMode_CmbBox.SelectedIndexChanged
        ' The number passed is at once the index into SelectUtilMenu_CmbBox, the index into
        ' Utility and the byte offset in row 511. Example: group select passes 12 and lands in
        ' byte 12.
        UtilityChanged(0)
    End Sub

    Private Sub UtilClickless_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilClickless_CmbBox.SelectedIndexChanged
        UtilityChanged(1)
    End Sub
    '=================
    Private Sub UtilMaxBankNum_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilMaxBankNum_CmbBox.SelectedIndexChanged
        UtilityChanged(2)
    End Sub
    '==================
    Private Sub UtilLpOnMute_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilLpOnMute_CmbBox.SelectedIndexChanged
        UtilityChanged(3)
    End Sub
    Private Sub UtilDupPcSend_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilDupPcSend_CmbBox.SelectedIndexChanged
        UtilityChanged(4)
    End Sub

    Private Sub UtilTempoSyncWith_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilTempoSyncWith_CmbBox.SelectedIndexChanged
        UtilityChanged(5)
    End Sub

    Private Sub UtilTempoSyncTime_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilTempoSyncTime_CmbBox.SelectedIndexChanged
        UtilityChanged(6)
    End Sub
    Private Sub UtilDisplayBpm_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilDisplayBpm_CmbBox.SelectedIndexChanged
        UtilityChanged(7)
    End Sub
    Private Sub UtilGlobalPreset_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilGlobalPreset_CmbBox.SelectedIndexChanged
        UtilityChanged(8)
    End Sub
    Private Sub UtilSpillOver_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilSpillOver_CmbBox.SelectedIndexChanged
        UtilityChanged(9)
    End Sub
    Private Sub UtilFs1_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilFs1_CmbBox.SelectedIndexChanged
        UtilityChanged(10)
    End Sub
    Private Sub UtilFs2_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilFs2_CmbBox.SelectedIndexChanged
        UtilityChanged(11)
    End Sub
    Private Sub UtilGroupSelect_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilGroupSelect_CmbBox.SelectedIndexChanged
        UtilityChanged(12)
    End Sub

    ''' <summary>
    ''' Stores all 13 utility values and takes only the given setting from its combo. Row 511,
    ''' bytes 0 to 12, is rewritten as one block.
    ''' </summary>
    Public Sub UtilityChanged(ByVal setting As Integer)

        '+++++++++++++++++++++++++++++++++++++++++++
        ' Edit_Name        UtilityChanged()
        ' 2011.04.25
        ' 機能：Utility編集SysEx得
        '+++++++++++++++++++++++++++++++++++++++++++
        Dim i1 As Integer
        ' Declared with upper bound 13, so the array has 14 slots, but only 0 to 12 are used.
        Dim values(13) As Integer

        ' A full snapshot is built first: the changed setting comes from its combo and the other
        ' twelve from Utility.
        For i1 = 0 To 12
            If i1 = setting Then
                values(i1) = SelectUtilMenu_CmbBox(i1).SelectedIndex
            Else
                values(i1) = Utility(i1)
            End If

        Next i1

        ' Utility is refreshed so the next call, which reads the other settings from it, sees this
        ' change.
        For i1 = 0 To 12
            Utility(i1) = values(i1)
        Next

        ' All thirteen bytes are rewritten each time, even though only one value changed.
        For i1 = 0 To 12
            SysExBuffer(511, i1) = values(i1)
        Next
    End Sub
#End Region

#Region "Tempo Initialize"

    Private Sub BpmSBpm_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BpmSBpm_CmbBox.SelectedIndexChanged
        Dim song As Integer
        Dim slot As Integer
        Dim bpm As Integer

        ' The song row is song plus 361, and the preset slot picks an 8-byte block in that row
        ' whose bytes 2 and 3 hold the BPM.
        song = List_Song.SelectedIndex
        slot = List_PresetInSong.SelectedIndex
        '+++++++++++++++++++++++++++++++++++++++++++
        ' Edit_Name        BpmSBpm_CmbBox_SelectedIndexChanged()
        ' 2011.04.25
        ' 機能：プリセットBPM
        '+++++++++++++++++++++++++++++++++++++++++++
        bpm = BpmSBpm_CmbBox.SelectedIndex
        ' Combo index 0 stands for 40 BPM, so the index is offset by 40. Example: index 100 means
        ' 140 BPM. The click handler at the end subtracts the same 40.
        bpm = bpm + 40

        '2012.03.15
        If bpm >= &H80 Then
            SysExBuffer(song + 361, (slot * 8) + 2) = 1
            SysExBuffer(song + 361, (slot * 8) + 3) = bpm - 128
        Else
            SysExBuffer(song + 361, (slot * 8) + 2) = 0
            SysExBuffer(song + 361, (slot * 8) + 3) = bpm
        End If

    End Sub

#End Region

#Region "Preset Initialize"

    Private Sub PresetCopy_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PresetCopy_CmbBox.SelectedIndexChanged
        ' Only remembers the target. The copy itself waits for the button.
        PresetCopy = PresetCopy_CmbBox.SelectedIndex
    End Sub

    Private Sub PresetCopy_Btn_Click(sender As System.Object, e As System.EventArgs) Handles PresetCopy_Btn.Click

        Dim doCopy As Integer
        Dim IsOK As Integer
        Dim sourceIdx As Integer
        Dim msg As String

        ' The source is the preset currently selected in List_Preset.
        sourceIdx = List_Preset.SelectedIndex
        msg = "           Do you really want to copy?"

        ' MsgBox returns 6 for Yes and 7 for No, so subtracting vbYes leaves 0 for Yes. doCopy = 0
        ' means copy.
        IsOK = (MsgBox(msg, MsgBoxStyle.YesNo, "WARNING") - vbYes)

        ' A YesNo box can only return Yes or No, so IsOK is 0 or 1 here.
        Select Case IsOK
            Case 0
                doCopy = 0
            Case 1
                doCopy = 1
        End Select
        If doCopy = 0 Then
            ' Copies all 128 bytes of the preset row, including the title bytes at 112 to 123.
            For i As Integer = 0 To 127
                SysExBuffer(PresetCopy, i) = SysExBuffer(sourceIdx, i)
            Next
            ' The label shows bank as index \ 4 + 1 and preset as index Mod 4 + 1. Below 36 the
            ' bank has one digit, so "0" is padded in. Example: 35 gives BK09 PRST4, and 37 gives
            ' BK10 PRST2. The title comes from the text box, which holds the title of the last
            ' clicked preset.
            If PresetCopy <= 35 Then
                List_Preset.Items(PresetCopy) = " BK0" & CStr((PresetCopy \ 4) + 1) & " PRST" & CStr((PresetCopy Mod 4) + 1) & " : " & TxtPresetTitle.Text
                List_AvPreset.Items(PresetCopy) = " BK0" & CStr((PresetCopy \ 4) + 1) & " PRST" & CStr((PresetCopy Mod 4) + 1) & " : " & TxtPresetTitle.Text
            ElseIf PresetCopy >= 36 And PresetCopy < 360 Then
                List_Preset.Items(PresetCopy) = " BK" & CStr((PresetCopy \ 4) + 1) & " PRST" & CStr((PresetCopy Mod 4) + 1) & " : " & TxtPresetTitle.Text
                List_AvPreset.Items(PresetCopy) = " BK" & CStr((PresetCopy \ 4) + 1) & " PRST" & CStr((PresetCopy Mod 4) + 1) & " : " & TxtPresetTitle.Text
            Else
                ' Indexes of 360 and up are labelled as global presets and updated only in
                ' List_Preset, not in List_AvPreset.
                List_Preset.Items(PresetCopy) = " GLOB PRST  : " & TxtPresetTitle.Text
            End If

            ' PresetInSong holds the preset index of each of the current song's four slots. Any
            ' slot using the target is relabelled, except for global indexes.
            For i As Integer = 0 To 3
                If PresetInSong(i) = PresetCopy Then
                    If PresetCopy < 360 Then
                        List_PresetInSong.Items(i) = " PRST" & CStr(i + 1) & " : " & TxtPresetTitle.Text
                    End If
                End If
            Next

        End If

    End Sub

    'プリセットNoが変更されたとき処理を実施
    Private Sub List_Preset_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles List_Preset.MouseClick
        Dim preset As Integer
        ' PresetNumber is set before the Display_ routines run for the newly clicked preset.
        preset = List_Preset.SelectedIndex
        PresetNumber = preset
        Display_Combination()
        Display_PresetPc()
        Display_PresetCc()
        Display_PresetBpm()

        'プリセットタイトル表示
        TxtPresetTitle.Text = ""
        ' The text box was emptied just before because PresetTitleChange appends to it with &=.
        PresetTitleChange(preset)
        SelectBit = 0
    End Sub

    'プリセットタイトル初期化
    Public Sub PresetTitleChange(ByVal preset As Integer)

        '+++++++++++++++++++++++++++++++++++++++++++
        ' Edit_Name        PresetTitleChange()
        ' 2011.04.25
        ' 機能：プリセットタイトル変更
        '+++++++++++++++++++++++++++++++++++++++++++
        'プリセットタイトル取得
        ' Preset titles are 12 bytes at offsets 112 to 123 of the preset row.

        TxtPresetTitle.Text &= RTrim(RowText(preset, 112, 12))

        ' Shows the loaded title's length against the 12-byte limit.
        TitleNumber.Text = CStr(Len(TxtPresetTitle.Text)) & " / 12 "

    End Sub


    Private Sub TxtPresetTitle_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtPresetTitle.TextChanged

    End Sub


    Private Sub TxtPresetTitle_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtPresetTitle.KeyUp
        '+++++++++++++++++++++++++++++++++++++++++++
        ' 2011.04.25
        ' 機能：プリセットタイトル文字列長チェック
        '+++++++++++++++++++++++++++++++++++++++++++
        If Len(TxtPresetTitle.Text) > 12 Then
            ' A title holds only 12 bytes, so anything longer is cut back before the count and the
            ' write.
            TxtPresetTitle.Text = Mid(TxtPresetTitle.Text, 1, 12)

        End If

        TitleNumber.Text = CStr(Len(TxtPresetTitle.Text)) & " / 12 "
        ' Writing on every key release keeps the buffer and list labels in step with each
        ' keystroke.
        WritePresetTitle()
    End Sub

    Private Sub TxtPresetTitle_GotFocus(sender As Object, e As System.EventArgs) Handles TxtPresetTitle.GotFocus

        'プリセットタイトルの文字列が書かれているときは、末尾にカーソルを移動
        TxtPresetTitle.SelectionStart = Len(TxtPresetTitle.Text)
    End Sub

    ''' <summary>
    ''' Writes the text box title into bytes 112 to 123 of the selected preset's row, then refreshes
    ''' its labels in the preset lists and in any song slot that uses it.
    ''' </summary>
    Public Sub WritePresetTitle()

        '+++++++++++++++++++++++++++++++++++++++++++
        ' Edit_Name        WritePresetTitle()
        ' 2011.04.25
        ' 機能：Preset Title書込
        '+++++++++++++++++++++++++++++++++++++++++++

        Dim preset As Integer
        ' Sixteen spaces are appended so that Mid at positions 1 to 12 always returns a character.
        ' Example: "ABC" is written as A, B, C and then nine spaces.
        Dim paddedTitle As String
        Dim code As Integer
        Dim position As Integer

        preset = List_Preset.SelectedIndex

        'プリセットタイトル文字列取得
        paddedTitle = RTrim(TxtPresetTitle.Text) & "                "

        PresetNumber = List_Preset.SelectedIndex

        For position = 1 To 12
            code = Asc(Mid(paddedTitle, position, 1))

            ' Any code outside 20h to 7Dh, such as a tab or "~" (7Eh), is stored as a space, so
            ' each byte stays printable and below 128.
            If code < &H20 Or code > &H7D Then
                code = &H20
            End If

            'タイトル文字デジット書込
            SysExBuffer(preset, 112 + position - 1) = code

        Next position

        'プリセットタイトル表示書込
        If List_Preset.SelectedIndex <= 35 Then
            ' Same labelling rules as in the preset copy: one-digit banks get a "0", and indexes
            ' of 360 and up are shown only in List_Preset.
            List_Preset.Items(List_Preset.SelectedIndex) = " BK0" & CStr((preset \ 4) + 1) & " PRST" & CStr((preset Mod 4) + 1) & " : " & TxtPresetTitle.Text
            List_AvPreset.Items(List_Preset.SelectedIndex) = " BK0" & CStr((preset \ 4) + 1) & " PRST" & CStr((preset Mod 4) + 1) & " : " & TxtPresetTitle.Text
        ElseIf List_Preset.SelectedIndex >= 36 And List_Preset.SelectedIndex < 360 Then
            List_Preset.Items(List_Preset.SelectedIndex) = " BK" & CStr((preset \ 4) + 1) & " PRST" & CStr((preset Mod 4) + 1) & " : " & TxtPresetTitle.Text
            List_AvPreset.Items(List_Preset.SelectedIndex) = " BK" & CStr((preset \ 4) + 1) & " PRST" & CStr((preset Mod 4) + 1) & " : " & TxtPresetTitle.Text
        Else
            List_Preset.Items(List_Preset.SelectedIndex) = " GLOB PRST  : " & TxtPresetTitle.Text
        End If

        ' Relabels each slot of the current song that points at this preset, skipping global
        ' indexes as the copy does.
        For y As Integer = 0 To 3
            If PresetInSong(y) = List_Preset.SelectedIndex Then
                If List_Preset.SelectedIndex < 360 Then

                    List_PresetInSong.Items(y) = " PRST" & CStr(y + 1) & " : " & TxtPresetTitle.Text
                End If

            End If
        Next y

    End Sub

#End Region

#Region "Song Initialize"

#Region "List Control"
    Private Sub List_Song_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles List_Song.MouseClick
        'Song No　変更処理
        Dim song As Integer
        ' SongNumber follows the list selection before the title and slot list are reloaded.
        song = List_Song.SelectedIndex
        SongNumber = song

        'ソングタイトルの初期化
        TxtSongTitle.Text = ""
        ' The text box was cleared first because SongTitleChange appends to it.
        SongTitleChange(song)
        ' The slot list is emptied before Display_PresetInSong runs for the newly selected song.
        List_PresetInSong.Items.Clear()
        Display_PresetInSong()

    End Sub

    'ソングタイトル初期化
    Public Sub SongTitleChange(ByVal song As Integer)

        '+++++++++++++++++++++++++++++++++++++++++++
        ' Edit_Name        SongTitleChange()
        ' 2011.04.25
        ' 機能：ソングタイトル変更
        '+++++++++++++++++++++++++++++++++++++++++++
        'ソングタイトル取得
        ' Song rows start at 361 and set rows at 460, so song indexes must stay below 99 to
        ' avoid the set rows. Song and set titles both sit at offsets 48 to 59.
        TxtSongTitle.Text &= RTrim(RowText(song + 361, 48, 12))

        ' Shows the title length against the 12-character limit.
        SongTitleNumber.Text = CStr(Len(TxtSongTitle.Text)) & " / 12 "

    End Sub

    Private Sub TxtSongTitle_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtSongTitle.TextChanged

    End Sub

    Private Sub TxtSongTitle_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtSongTitle.KeyUp

        '+++++++++++++++++++++++++++++++++++++++++++
        ' 2011.04.25
        ' 機能：ソングタイトル文字列長チェック
        '+++++++++++++++++++++++++++++++++++++++++++
        If Len(TxtSongTitle.Text) > 12 Then
            ' Cut to 12 characters, matching the 12 title bytes at offsets 48 to 59.
            TxtSongTitle.Text = Mid(TxtSongTitle.Text, 1, 12)

        End If

        SongTitleNumber.Text = CStr(Len(TxtSongTitle.Text)) & " / 12 "


        ' Writes to the buffer on each key release, as the preset title does.
        WriteSongTitle()
    End Sub

    Private Sub TxtSongTitle_GotFocus(sender As Object, e As System.EventArgs) Handles TxtSongTitle.GotFocus

        'ソングタイトルの文字列が書かれているときは、末尾にカーソルを移動
        TxtSongTitle.SelectionStart = Len(TxtSongTitle.Text)
    End Sub

    '曲名テキストデータ書込
    Public Sub WriteSongTitle()

        '+++++++++++++++++++++++++++++++++++++++++++
        ' Edit_Name        WriteSongTitle()
        ' 2011.04.25
        ' 機能：Song Title書込
        '+++++++++++++++++++++++++++++++++++++++++++

        Dim song As Integer
        ' Padded with spaces as in WritePresetTitle, so short titles fill all 12 bytes with
        ' spaces.
        Dim paddedTitle As String
        Dim code As Integer
        Dim position As Integer

        song = List_Song.SelectedIndex

        'ソングタイトル文字列取得
        paddedTitle = RTrim(TxtSongTitle.Text) & "                "

        SongNumber = List_Song.SelectedIndex

        For position = 1 To 12
            code = Asc(Mid(paddedTitle, position, 1))

            ' Characters outside 20h to 7Dh become spaces, the same rule as for preset titles.
            If code < &H20 Or code > &H7D Then
                code = &H20
            End If

            'タイトル文字デジット書込
            SysExBuffer(song + 361, 48 + position - 1) = code

        Next position

        'ソングタイトル表示書込
        If List_Song.SelectedIndex < 9 Then
            ' Song numbers are shown with two digits. An index below 9 gets a leading "0", so
            ' index 8 shows SONG 09 and index 9 shows SONG 10.
            List_Song.Items(List_Song.SelectedIndex) = " SONG 0" & CStr(song + 1) & " : " & TxtSongTitle.Text
            List_AvSong.Items(List_Song.SelectedIndex) = " SONG 0" & CStr(song + 1) & " : " & TxtSongTitle.Text
        Else
            List_Song.Items(List_Song.SelectedIndex) = " SONG " & CStr(song + 1) & " : " & TxtSongTitle.Text
            List_AvSong.Items(List_Song.SelectedIndex) = " SONG " & CStr(song + 1) & " : " & TxtSongTitle.Text
        End If

        ' SongInSet holds the song index of each of the current set's 40 slots, and every slot
        ' using this song is relabelled.
        For y As Integer = 0 To 39
            If SongInSet(y) = List_Song.SelectedIndex Then
                If List_Song.SelectedIndex < 9 Then
                    List_SongInSet.Items(y) = " SONG 0" & CStr(song + 1) & " : " & TxtSongTitle.Text
                Else
                    List_SongInSet.Items(y) = " SONG " & CStr(song + 1) & " : " & TxtSongTitle.Text
                End If

            End If
        Next y
    End Sub
#End Region

#Region "Copy Control"
    Private Sub SongCopy_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SongCopy_CmbBox.SelectedIndexChanged
        ' Only remembers the target song index. The copy button reads it.
        SongCopy = SongCopy_CmbBox.SelectedIndex

    End Sub

    Private Sub SongCopy_Btn_Click(sender As System.Object, e As System.EventArgs) Handles SongCopy_Btn.Click

        Dim doCopy As Integer
        Dim IsOK As Integer
        Dim sourceIdx As Integer
        Dim msg As String

        sourceIdx = List_Song.SelectedIndex
        msg = "           Do you really want to copy?"

        IsOK = (MsgBox(msg, MsgBoxStyle.YesNo, "WARNING") - vbYes)

        Select Case IsOK
            Case 0
                doCopy = 0
            Case 1
                doCopy = 1
        End Select
        If doCopy = 0 Then
            For i As Integer = 0 To 127
                ' Copies the whole 128-byte song row, with both indexes offset by 361. This
                ' includes the title bytes and each slot's BPM bytes.
                SysExBuffer(SongCopy + 361, i) = SysExBuffer(sourceIdx + 361, i)
            Next

            If SongCopy < 9 Then
                ' The new label uses the title in TxtSongTitle, which shows the song last clicked
                ' in List_Song.
                List_Song.Items(SongCopy) = " SONG 0" & CStr(SongCopy + 1) & " : " & TxtSongTitle.Text
                List_AvSong.Items(SongCopy) = " SONG 0" & CStr(SongCopy + 1) & " : " & TxtSongTitle.Text
            Else
                List_Song.Items(SongCopy) = " SONG " & CStr(SongCopy + 1) & " : " & TxtSongTitle.Text
                List_AvSong.Items(SongCopy) = " SONG " & CStr(SongCopy + 1) & " : " & TxtSongTitle.Text
            End If

            ' Relabels slots of the current set that use the target song, with the same two-digit
            ' numbering.
            For i As Integer = 0 To 39
                If SongInSet(i) = SongCopy Then
                    If SongCopy < 9 Then
                        List_SongInSet.Items(i) = " SONG 0" & CStr(SongCopy + 1) & " : " & TxtSongTitle.Text
                    Else
                        List_SongInSet.Items(i) = " SONG " & CStr(SongCopy + 1) & " : " & TxtSongTitle.Text
                    End If
                End If
            Next

        End If

    End Sub

#End Region

#End Region

#Region "Set Initialize"

#Region "CopyControl"
    Private Sub SetCopy_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SetCopy_CmbBox.SelectedIndexChanged
        ' Only remembers the target set index for the copy button.
        SetCopy = SetCopy_CmbBox.SelectedIndex
    End Sub

    Private Sub SetCopy_Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetCopy_Btn.Click

        Dim doCopy As Integer
        Dim IsOK As Integer
        Dim sourceIdx As Integer
        Dim msg As String

        sourceIdx = List_Set.SelectedIndex
        msg = "           Do you really want to copy?"

        IsOK = (MsgBox(msg, MsgBoxStyle.YesNo, "WARNING") - vbYes)

        Select Case IsOK
            Case 0
                doCopy = 0
            Case 1
                doCopy = 1
        End Select
        If doCopy = 0 Then
            For i As Integer = 0 To 127
                ' Set rows start at 460, so both indexes are offset by 460 and all 128 bytes are
                ' copied.
                SysExBuffer(SetCopy + 460, i) = SysExBuffer(sourceIdx + 460, i)
            Next

            ' Set labels use the same two-digit numbering as songs, but exist only in List_Set.
            If SetCopy < 9 Then
                List_Set.Items(SetCopy) = " SET 0" & CStr(SetCopy + 1) & " : " & TxtSetTitle.Text
            Else
                List_Set.Items(SetCopy) = " SET " & CStr(SetCopy + 1) & " : " & TxtSetTitle.Text
            End If
        End If
    End Sub
#End Region

    Private Sub TxtSetTitle_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtSetTitle.TextChanged

    End Sub

    Private Sub TxtSetTitle_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtSetTitle.KeyUp

        '+++++++++++++++++++++++++++++++++++++++++++
        ' 2011.04.25
        ' 機能：セットタイトル文字列長チェック
        '+++++++++++++++++++++++++++++++++++++++++++
        If Len(TxtSetTitle.Text) > 12 Then
            ' Trimmed to 12 characters, the length of the set title bytes at 48 to 59.
            TxtSetTitle.Text = Mid(TxtSetTitle.Text, 1, 12)

        End If

        SetTitleNumber.Text = CStr(Len(TxtSetTitle.Text)) & " / 12 "


        ' Writes to the set row on each key release.
        WriteSetTitle()
    End Sub

    Private Sub TxtSetTitle_GotFocus(sender As Object, e As System.EventArgs) Handles TxtSetTitle.GotFocus

        'セットタイトルの文字列が書かれているときは、末尾にカーソルを移動
        TxtSetTitle.SelectionStart = Len(TxtSetTitle.Text)
    End Sub

    'セット名テキストデータ書込
    Public Sub WriteSetTitle()

        '+++++++++++++++++++++++++++++++++++++++++++
        ' Edit_Name        WriteSetTitle()
        ' 2011.04.25
        ' 機能：Set Title書込
        '+++++++++++++++++++++++++++++++++++++++++++

        Dim setIndex As Integer
        Dim paddedTitle As String
        Dim code As Integer
        Dim position As Integer

        ' The set row is setIndex plus 460, the same offset SetTitleChange reads from.
        setIndex = List_Set.SelectedIndex

        'セットタイトル文字列取得
        paddedTitle = RTrim(TxtSetTitle.Text) & "                "

        SetNumber = List_Set.SelectedIndex

        For position = 1 To 12
            code = Asc(Mid(paddedTitle, position, 1))

            ' Codes outside 20h to 7Dh are stored as spaces, as for preset and song titles.
            If code < &H20 Or code > &H7D Then
                code = &H20
            End If

            'タイトル文字デジット書込
            SysExBuffer(setIndex + 460, 48 + position - 1) = code

        Next position

        'セットタイトル表示書込
        If List_Set.SelectedIndex < 9 Then
            ' Only List_Set is relabelled. Set titles are not shown in any other list here.
            List_Set.Items(List_Set.SelectedIndex) = " SET 0" & CStr(setIndex + 1) & " : " & TxtSetTitle.Text
        Else
            List_Set.Items(List_Set.SelectedIndex) = " SET " & CStr(setIndex + 1) & " : " & TxtSetTitle.Text
        End If
    End Sub

    Private Sub List_Set_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles List_Set.MouseClick
        'Set No　変更処理
        Dim setIndex As Integer
        ' SetNumber follows the clicked set before the title and song slots are reloaded.
        setIndex = List_Set.SelectedIndex
        SetNumber = setIndex

        'セットタイトルの初期化
        TxtSetTitle.Text = ""
        ' TxtSetTitle was emptied just before because SetTitleChange appends to it.
        SetTitleChange(setIndex)
        ' The slot list is emptied before Display_SongInSet runs for the newly selected set.
        List_SongInSet.Items.Clear()
        Display_SongInSet()
    End Sub

    'セットタイトル初期化
    Public Sub SetTitleChange(ByVal setIndex As Integer)

        '+++++++++++++++++++++++++++++++++++++++++++
        ' Edit_Name        SetTitleChange()
        ' 2011.04.25
        ' 機能：セットタイトル変更
        '+++++++++++++++++++++++++++++++++++++++++++
        'セットタイトル取得
        TxtSetTitle.Text &= RTrim(RowText(setIndex + 460, 48, 12))

        ' Shows the title length against the 12-character limit.
        SetTitleNumber.Text = CStr(Len(TxtSetTitle.Text)) & " / 12 "

    End Sub
#End Region

#Region "PresetBpmInitialize"
    'Preset in Song
    ' BPM_S_BPM Preset in Song BPM SET
    Private Sub List_PresetInSong_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles List_PresetInSong.MouseClick

        Dim song As Integer
        Dim slot As Integer
        Dim bpmHigh As Integer
        Dim bpmLow As Integer

        song = List_Song.SelectedIndex
        slot = List_PresetInSong.SelectedIndex
        ' Selects in List_AvPreset the preset used by the clicked slot.
        List_AvPreset.SelectedIndex = PresetInSong(slot)
        bpmHigh = SysExBuffer(song + 361, (slot * 8) + 2)
        bpmLow = SysExBuffer(song + 361, (slot * 8) + 3)
        ' Rebuilds the BPM from the two bytes the BPM combo wrote. Example: high 1 and low 12 give
        ' 1 times 128 plus 12, which is 140.
        SongBpm = bpmHigh * &H80 + bpmLow

        ' Subtracting 40 undoes the combo offset. Example: 140 BPM shows the combo item at index
        ' 100.
        BpmSBpm_CmbBox.Text = CStr(BpmSBpm_CmbBox.Items(SongBpm - 40))

    End Sub
#End Region
End Class
