' Builds a default 512-row by 128-byte image in the two-dimensional SysExBuffer, copies it into
' SysExBufferOld, and stops a set of combo boxes from taking typed characters. InitialLoad fills
' the rows in bands. Rows 0-360 share a 32-byte prefix and a numbered title field. Rows 361-459
' and 460-499 carry two-digit numbered titles. Rows 500-501 are tiled with 8-byte name blocks, and
' rows 502-511 hold fixed patterns or zeros. Within each band, later writes overwrite bytes set by
' earlier fills, so the order of the loops decides the final contents.
Imports System.Drawing.Drawing2D
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' The first 7 bytes of every row message of a dump.
    Dim IxySysExHeader() As Integer = {&HF0, &H0, &H21, &H6, &H0, &H7, &H7F}

    '************** Initial Setting ************************* 
    Public Sub InitialLoad()
        ' These local templates feed InitialLoad: IxySysExParmChange supplies bytes 0-31 of rows
        ' 0-360, the three 12-entry title arrays fill name fields, IxySongSlot is repeated six
        ' times in each of rows 361-459, and the three 8-entry Str arrays are tiled across rows
        ' 500 and 501. Each loop reads its template by offset, so a template's length must match
        ' the bounds of the loop that reads it.
        Dim IxySysExParmChange() As Integer = {&H0, &H0, &H0, &H0, &H0, &H1, &H0, &H78, &H0, &H1, &H2, &H3, &H4, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0}
        Dim IxyPresetTitle() As Integer = {&H20, &H20, &H42, &H4B, &H20, &H20, &H20, &H50, &H52, &H53, &H54, &H20}
        Dim IxyGlobalPresetTitle() As Integer = {&H20, &H47, &H4C, &H4F, &H42, &H41, &H4C, &H20, &H50, &H52, &H53, &H54}
        Dim IxySongTitle() As Integer = {&H20, &H20, &H20, &H20, &H20, &H20, &H53, &H4F, &H4E, &H47, &H20, &H20}
        Dim IxySongSlot() As Integer = {&H0, &H0, &H0, &H78, &H0, &H0, &H0, &H0}
        Dim IxyUtilityRow() As Integer = {&H0, &H1, &H59, &H0, &H1, &H1, &H0, &H0, &H1, &H0, &H0, &H0, &H0, &H0, &H0, &H0}
        Dim StrPC As Integer() = {&H50, &H43, &H20, &H2E, &H4E, &H41, &H4D, &H45}       '"PC .NAME
        Dim StrCC As Integer() = {&H43, &H43, &H20, &H2E, &H4E, &H41, &H4D, &H45}       '"CC .NAME
        Dim StrNone As Integer() = {&H20, &H20, &H20, &H2E, &H4E, &H41, &H4D, &H45}     '"   .NAME

        ' IntI always walks rows and IntX byte offsets. IntY and IntZ take a different meaning in
        ' each band (group number, row counter, digit counter), and each band sets them afresh
        ' before reading them.
        Dim IntI, IntX, IntY, IntZ As Integer

        ' All 361 rows from 0 to 360 share one layout, built by filling ranges and then
        ' overwriting single bytes inside them.
        For IntI = 0 To 360
            For IntX = 0 To 31
                SysExBuffer(IntI, IntX) = IxySysExParmChange(IntX)
            Next IntX

            ' Both branches zero bytes 32-38 first. Rows 0-127 then store their own index in byte
            ' 33 and &HE in byte 39, while rows 128-360 leave byte 33 at zero and store &HF in
            ' byte 39.
            If IntI <= 127 Then
                For IntX = 32 To 38
                    SysExBuffer(IntI, IntX) = 0
                Next IntX

                ' IntI is at most 127 in this branch, so Mod 128 leaves it unchanged; row 5 stores
                ' 5.
                SysExBuffer(IntI, 33) = IntI Mod 128
                SysExBuffer(IntI, 39) = &HE
            Else
                For IntX = 32 To 38
                    SysExBuffer(IntI, IntX) = 0
                Next IntX

                SysExBuffer(IntI, 39) = &HF
            End If

            ' This clearing must come before the two marker loops and the title write, because
            ' they overwrite bytes inside 40-127.
            For IntX = 40 To 127
                SysExBuffer(IntI, IntX) = 0
            Next IntX

            ' Writes 1 through 7 at every eighth byte from 40: IntX = 1 lands on byte 40 and IntX
            ' = 7 on byte 88.
            For IntX = 1 To 7
                SysExBuffer(IntI, IntX * 8 + 32) = IntX
            Next IntX

            ' Puts &HF at bytes 47, 55, 63, 71, 79, 87 and 95, seven writes in all.
            For IntX = 47 To 95 Step 8
                SysExBuffer(IntI, IntX) = &HF
            Next IntX

            ' Rows 0-359 get a numbered name in bytes 112-123; row 360 gets the fixed
            ' IxyGlobalPresetTitle text.
            If IntI < 360 Then
                For IntX = 112 To 123
                    SysExBuffer(IntI, IntX) = IxyPresetTitle(IntX - 112)
                Next IntX

                ' IntY is a 1-based group number covering four rows, written as two ASCII digits
                ' at bytes 116-117, and byte 123 holds the 1-based position within the group. For
                ' row 13, 13\4+1 = 4 gives &H30,&H34, and 13 Mod 4 = 1 gives &H32. The highest
                ' group, at row 359, is 90, so two digits always suffice.
                IntY = IntI \ 4 + 1
                SysExBuffer(IntI, 116) = (IntY \ 10) + &H30
                SysExBuffer(IntI, 117) = (IntY Mod 10) + &H30
                SysExBuffer(IntI, 123) = (IntI Mod 4) + &H31
            Else
                For IntX = 112 To 123
                    SysExBuffer(IntI, IntX) = IxyGlobalPresetTitle(IntX - 112)
                Next IntX
            End If
        Next IntI

        ' Rows 361-459 number themselves 1 to 99 in IntZ; row 372 gets IntZ = 12.
        For IntI = 361 To 459
            IntZ = IntI - 360

            ' Bytes 0-47 become six back-to-back copies of the 8-entry IxySongSlot.
            For IntX = 0 To 5
                For IntY = 0 To 7
                    SysExBuffer(IntI, IntX * 8 + IntY) = IxySongSlot(IntY)
                Next IntY
            Next IntX

            For IntX = 48 To 59
                SysExBuffer(IntI, IntX) = IxySongTitle(IntX - 48)
            Next IntX

            ' Replaces the last two title bytes with IntZ as two ASCII digits; for row 372 that is
            ' &H31,&H32. IntZ never exceeds 99, so a third digit is never needed.
            SysExBuffer(IntI, 58) = (IntZ \ 10) + &H30
            SysExBuffer(IntI, 59) = (IntZ Mod 10) + &H30
            For IntX = 60 To 127
                SysExBuffer(IntI, IntX) = 0
            Next IntX
        Next IntI

        ' Rows 460-499 are numbered 1 to 40 in IntY: row 460 is 1 and row 499 is 40.
        For IntI = 460 To 499
            IntY = IntI - 459

            ' Each of bytes 0-47 holds its own offset, so byte 0 is 0 and byte 47 is 47.
            For IntX = 0 To 47
                SysExBuffer(IntI, IntX) = IntX
            Next IntX

            ' Bytes 48-59 are first filled with &H20, then bytes 55-57 get three fixed values and
            ' bytes 58-59 the two-digit IntY.
            For IntX = 48 To 59
                SysExBuffer(IntI, IntX) = &H20
            Next IntX

            SysExBuffer(IntI, 55) = &H53
            SysExBuffer(IntI, 56) = &H45
            SysExBuffer(IntI, 57) = &H54
            ' For row 499, IntY = 40 writes &H34 then &H30.
            SysExBuffer(IntI, 58) = (IntY \ 10) + &H30
            SysExBuffer(IntI, 59) = (IntY Mod 10) + &H30
            For IntX = 60 To 127
                SysExBuffer(IntI, IntX) = 0
            Next IntX
        Next IntI

        ' Row 500 holds eight StrPC copies in bytes 0-63. Byte 2 of each copy is replaced by a
        ' counter that is incremented before it is written, so the copies carry &H31 through &H38.
        IntZ = &H30
        For IntX = 0 To 63 Step 8
            For IntY = 0 To 7
                SysExBuffer(500, IntX + IntY) = StrPC(IntY)
            Next IntY

            IntZ = IntZ + 1
            SysExBuffer(500, IntX + 2) = IntZ
        Next IntX

        ' Bytes 64-127 repeat the same scheme with StrCC. The counter restarts here, so these
        ' eight copies also carry &H31 through &H38.
        IntZ = &H30
        For IntX = 0 To 63 Step 8
            For IntY = 0 To 7
                SysExBuffer(500, 64 + IntX + IntY) = StrCC(IntY)
            Next IntY

            IntZ = IntZ + 1
            SysExBuffer(500, 64 + IntX + 2) = IntZ
        Next IntX

        ' Row 501 is first tiled with sixteen StrNone copies, which cover all 128 bytes.
        For IntX = 0 To 127 Step 8
            For IntY = 0 To 7
                SysExBuffer(501, IntX + IntY) = StrNone(IntY)
            Next IntY
        Next IntX


        ' Bytes 1 and 2 of the first eleven 8-byte copies (offsets 8k+1 and 8k+2 for k = 0 to 10)
        ' get fixed pairs. Copies 11-15, at bytes 88-127, keep the StrNone content.
        SysExBuffer(501, 1) = &H4C
        SysExBuffer(501, 2) = &H31
        SysExBuffer(501, 9) = &H4C
        SysExBuffer(501, 10) = &H32
        SysExBuffer(501, 17) = &H4C
        SysExBuffer(501, 18) = &H33
        SysExBuffer(501, 25) = &H4C
        SysExBuffer(501, 26) = &H34
        SysExBuffer(501, 33) = &H4C
        SysExBuffer(501, 34) = &H35
        SysExBuffer(501, 41) = &H46
        SysExBuffer(501, 42) = &H31
        SysExBuffer(501, 49) = &H46
        SysExBuffer(501, 50) = &H32
        SysExBuffer(501, 57) = &H43
        SysExBuffer(501, 58) = &H31
        SysExBuffer(501, 65) = &H43
        SysExBuffer(501, 66) = &H32
        SysExBuffer(501, 73) = &H43
        SysExBuffer(501, 74) = &H33
        SysExBuffer(501, 81) = &H4D
        SysExBuffer(501, 82) = &H54

        ' Rows 502-509 are entirely zero.
        For IntI = 502 To 509
            For IntX = 0 To 127
                SysExBuffer(IntI, IntX) = 0
            Next IntX
        Next IntI

        ' Row 510 repeats the four-byte pattern &H10, 0, &H7F, 0 thirty times over bytes 0-119.
        ' With a step of 4 the last start is 116, so bytes 120-127 are cleared in a separate loop.
        For IntX = 0 To 116 Step 4
            SysExBuffer(510, IntX) = &H10
            SysExBuffer(510, IntX + 1) = 0
            SysExBuffer(510, IntX + 2) = &H7F
            SysExBuffer(510, IntX + 3) = 0
        Next IntX

        For IntX = 120 To 127
            SysExBuffer(510, IntX) = 0
        Next IntX
        ' Row 511 takes the 16-byte IxyUtilityRow block, then zeros for the rest.
        For IntX = 0 To 15
            SysExBuffer(511, IntX) = IxyUtilityRow(IntX)
        Next IntX

        For IntX = 16 To 127
            SysExBuffer(511, IntX) = 0
        Next IntX

        ' Runs after every write above, so SysExBuffer and SysExBufferOld hold identical contents
        ' when InitialLoad returns. Moving this loop earlier would leave the copy holding partly
        ' built rows.
        For IntI = 0 To 511
            For IntX = 0 To 127
                SysExBufferOld(IntI, IntX) = SysExBuffer(IntI, IntX)
            Next IntX
        Next IntI

    End Sub
    '************** COMPOSITION INIT COMPLETE *************************

#Region "ComboBoxes KeyPress Events"

    ''' <summary>
    ''' Setting Handled to True in KeyPress keeps typed characters from being processed by the
    ''' listed combo boxes. Every handler in this region does the same for its own group of boxes.
    ''' </summary>
    Private Sub MINComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MINComboBox.KeyPress, MOUTComboBox.KeyPress
        e.Handled = True
    End Sub

    ' ********************************************************************************************************
    Private Sub Pc1Ch_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Pc1Ch_CmbBox.KeyPress, Pc4Ch_CmbBox.KeyPress, Pc3Ch_CmbBox.KeyPress, Pc2Ch_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Pc1Num_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Pc1Num_CmbBox.KeyPress, Pc4Num_CmbBox.KeyPress, Pc3Num_CmbBox.KeyPress, Pc2Num_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Pc1Msb_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Pc1Msb_CmbBox.KeyPress, Pc4Msb_CmbBox.KeyPress, Pc3Msb_CmbBox.KeyPress, Pc2Msb_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Pc1Lsb_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Pc1Lsb_CmbBox.KeyPress, Pc4Lsb_CmbBox.KeyPress, Pc3Lsb_CmbBox.KeyPress, Pc2Lsb_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Cc1Ch_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cc1Ch_CmbBox.KeyPress, Cc2Ch_CmbBox.KeyPress, Cc3Ch_CmbBox.KeyPress, Cc4Ch_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Cc1Num_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cc1Num_CmbBox.KeyPress, Cc2Num_CmbBox.KeyPress, Cc3Num_CmbBox.KeyPress, Cc4Num_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Cc1Val_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cc1Val_CmbBox.KeyPress, Cc2Val_CmbBox.KeyPress, Cc3Val_CmbBox.KeyPress, Cc4Val_CmbBox.KeyPress
        e.Handled = True
    End Sub
    ' ********************************************************************************************************

    ' ********************************************************************************************************
    Private Sub BpmPSel_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BpmPBpm_CmbBox.KeyPress, BpmPSel_CmbBox.KeyPress, BpmSBpm_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub PresetCopy_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PresetCopy_CmbBox.KeyPress, SongCopy_CmbBox.KeyPress, SetCopy_CmbBox.KeyPress
        e.Handled = True
    End Sub
    ' ********************************************************************************************************

    ' ********************************************************************************************************
    Private Sub CcL1Ch_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CcL1Ch_CmbBox.KeyPress, CcL2Ch_CmbBox.KeyPress, CcL3Ch_CmbBox.KeyPress, CcL4Ch_CmbBox.KeyPress, CcL5Ch_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub CcL1Num_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CcL1Num_CmbBox.KeyPress, CcL2Num_CmbBox.KeyPress, CcL3Num_CmbBox.KeyPress, CcL4Num_CmbBox.KeyPress, CcL5Num_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub CcL1VOn_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CcL1VOn_CmbBox.KeyPress, CcL2VOn_CmbBox.KeyPress, CcL3VOn_CmbBox.KeyPress, CcL5VOn_CmbBox.KeyPress, CcL4VOn_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub CcL1VOff_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CcL1VOff_CmbBox.KeyPress, CcL2VOff_CmbBox.KeyPress, CcL3VOff_CmbBox.KeyPress, CcL5VOff_CmbBox.KeyPress, CcL4VOff_CmbBox.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' This one handler also covers the three CcC boxes, not only the CcF ones its name suggests.
    ''' </summary>
    Private Sub CcF1Ch_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CcF1Ch_CmbBox.KeyPress, CcF2Ch_CmbBox.KeyPress, CcC3Ch_CmbBox.KeyPress, CcC2Ch_CmbBox.KeyPress, CcC1Ch_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub CcF1Num_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CcF1Num_CmbBox.KeyPress, CcF2Num_CmbBox.KeyPress, CcC3Num_CmbBox.KeyPress, CcC2Num_CmbBox.KeyPress, CcC1Num_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub CcF1VOn_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CcF1VOn_CmbBox.KeyPress, CcF2VOn_CmbBox.KeyPress, CcC3VOn_CmbBox.KeyPress, CcC2VOn_CmbBox.KeyPress, CcC1VOn_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub CcF1VOff_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CcF1VOff_CmbBox.KeyPress, CcF2VOff_CmbBox.KeyPress, CcC3VOff_CmbBox.KeyPress, CcC2VOff_CmbBox.KeyPress, CcC1VOff_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub CcMt_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CcMTCh_CmbBox.KeyPress, CcMTNum_CmbBox.KeyPress, CcMTVOn_CmbBox.KeyPress, CcMTVOff_CmbBox.KeyPress
        e.Handled = True
    End Sub
    ' ********************************************************************************************************

    Private Sub MidiInCh_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MidiOutThru_CmbBox.KeyPress, MidiInCh_CmbBox.KeyPress
        e.Handled = True
    End Sub

    ' ********************************************************************************************************
    Private Sub UtilOpMode_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UtilOpMode_CmbBox.KeyPress, UtilLpOnMute_CmbBox.KeyPress, UtilTempoSyncWith_CmbBox.KeyPress, UtilDupPcSend_CmbBox.KeyPress, UtilMaxBankNum_CmbBox.KeyPress, UtilClickless_CmbBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub UtilTempoSyncTime_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UtilDisplayBpm_CmbBox.KeyPress, UtilGlobalPreset_CmbBox.KeyPress, UtilFs2_CmbBox.KeyPress, UtilFs1_CmbBox.KeyPress, UtilSpillOver_CmbBox.KeyPress, UtilTempoSyncTime_CmbBox.KeyPress
        e.Handled = True
    End Sub
    ' ********************************************************************************************************

    ' ********************************************************************************************************
    Private Sub UtilGroupSelect_CmbBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UtilGroupSelect_CmbBox.KeyPress
        e.Handled = True
    End Sub
#End Region


End Class
