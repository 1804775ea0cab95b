Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports SelreRio.mdlmidi
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SetTitleNumber As System.Windows.Forms.Label
    Friend WithEvents TxtSetTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        'SET PICTBOX2
        PictureBox2.Image = My.Resources.loading_img_me
        PictureBox2.Top = 70
        PictureBox2.Left = 110
        Timer9.Start()
        'SET PROGRESSBAR4
        ProgressBar4.Top = 460
        ProgressBar4.Left = 260
        ProgressBar4.Value = 0
        Me.ProgressBar4.BringToFront()

        PictureBox1.Visible = False
        MenuStrip1.Visible = False

        Label137.Visible = False
        Label138.Visible = False
        MINComboBox.Visible = False
        MOUTComboBox.Visible = False
        TabControl1.Visible = False
        'CLEAR MIDI NAME ARRAY
        For i = 0 To 100
            GB_MIDI_Input(i) = ""
            GB_MIDI_Output(i) = ""
        Next
        'CLEAR COMBOBOX
        MINComboBox.Items.Clear()
        MOUTComboBox.Items.Clear()

        'SEARCH DEVICE
        MidiInputDeviceComboSet(MINComboBox)
        MidiOutputDeviceComboSet(MINComboBox)

        'SET COMBOBOX
        MINComboBox.Items.Clear()
        MOUTComboBox.Items.Clear()
        MINComboBox.Items.Add("None")
        MOUTComboBox.Items.Add("None")
        For i = 0 To 10
            If (Trim(GB_MIDI_Input(i)) <> "") Then
                MINComboBox.Items.Add(GB_MIDI_Input(i))
            End If
            If (Trim(GB_MIDI_Output(i)) <> "") Then
                MOUTComboBox.Items.Add(GB_MIDI_Output(i))
            End If
        Next i
        If (MINComboBox.Items.Count > 1) And (MOUTComboBox.Items.Count > 1) Then
            'SET MIDI IN / OUT DEVICE NAME
            MidiInDeviceNameSet(MINComboBox.Items(1))
            MidiOutDeviceNameSet(MOUTComboBox.Items(1))
        Else
            If (MINComboBox.Items.Count > 1) Then
                MidiInDeviceNameSet(MINComboBox.Items(1))
                MidiOutDeviceNameSet(MOUTComboBox.Items(0))
            Else
            End If
        End If

        MOUTComboBox.Text = NameOutputDevice
        MINComboBox.Text = NameInputDevice
        MidiInDeviceNameSet(NameInputDevice)
        MidiOutDeviceNameSet(NameOutputDevice)

        MINComboBox.Text = "None"
        MOUTComboBox.Text = "None"
        ' The Text settings above go through the combos' SelectedIndexChanged, which locks a combo
        ' set to a device; the user picks the devices, so both stay open until then.
        MINComboBox.Enabled = True
        MOUTComboBox.Enabled = True

        PictureBox1.Image = My.Resources.editorme

        SaveToolStripMenuItem.Enabled = False

        List_Preset.Enabled = False
        List_Song.Enabled = False
        List_AvPreset.Enabled = False
        List_PresetInSong.Enabled = False

        List_Set.Enabled = False
        List_SongInSet.Enabled = False
        List_AvSong.Enabled = False

        'SET CHECKBOX ARRAY
        SelectIa_ChkBox = New CheckBox() {L1ChkBox, L2ChkBox, L3ChkBox, L4ChkBox, L5ChkBox, F1ChkBox, F2ChkBox, C1ChkBox, C2ChkBox, C3ChkBox}

        'SET COBMBOBOX ARRAY
        SelectPcCh_CmbBox = New ComboBox() {Pc1Ch_CmbBox, Pc2Ch_CmbBox, Pc3Ch_CmbBox, Pc4Ch_CmbBox}

        SelectPcMsb_CmbBox = New ComboBox() {Pc1Msb_CmbBox, Pc2Msb_CmbBox, Pc3Msb_CmbBox, Pc4Msb_CmbBox}

        SelectPcLsb_CmbBox = New ComboBox() {Pc1Lsb_CmbBox, Pc2Lsb_CmbBox, Pc3Lsb_CmbBox, Pc4Lsb_CmbBox}

        SelectPcNum_CmbBox = New ComboBox() {Pc1Num_CmbBox, Pc2Num_CmbBox, Pc3Num_CmbBox, Pc4Num_CmbBox}

        SelectCcCh_CmbBox = New ComboBox() {Cc1Ch_CmbBox, Cc2Ch_CmbBox, Cc3Ch_CmbBox, Cc4Ch_CmbBox}

        SelectCcNum_CmbBox = New ComboBox() {Cc1Num_CmbBox, Cc2Num_CmbBox, Cc3Num_CmbBox, Cc4Num_CmbBox}

        SelectCcVal_CmbBox = New ComboBox() {Cc1Val_CmbBox, Cc2Val_CmbBox, Cc3Val_CmbBox, Cc4Val_CmbBox}

        SelectBpmP_CmbBox = New ComboBox() {BpmPSel_CmbBox, BpmPBpm_CmbBox}

        SelectGCcCh_CmbBox = New ComboBox() {CcL1Ch_CmbBox, CcL2Ch_CmbBox, CcL3Ch_CmbBox, CcL4Ch_CmbBox, CcL5Ch_CmbBox, CcF1Ch_CmbBox, CcF2Ch_CmbBox, CcC1Ch_CmbBox, CcC2Ch_CmbBox, CcC3Ch_CmbBox, CcMTCh_CmbBox}

        SelectGCcNum_CmbBox = New ComboBox() {CcL1Num_CmbBox, CcL2Num_CmbBox, CcL3Num_CmbBox, CcL4Num_CmbBox, CcL5Num_CmbBox, CcF1Num_CmbBox, CcF2Num_CmbBox, CcC1Num_CmbBox, CcC2Num_CmbBox, CcC3Num_CmbBox, CcMTNum_CmbBox}

        SelectGCcVOn_CmbBox = New ComboBox() {CcL1VOn_CmbBox, CcL2VOn_CmbBox, CcL3VOn_CmbBox, CcL4VOn_CmbBox, CcL5VOn_CmbBox, CcF1VOn_CmbBox, CcF2VOn_CmbBox, CcC1VOn_CmbBox, CcC2VOn_CmbBox, CcC3VOn_CmbBox, CcMTVOn_CmbBox}

        SelectGCcVOff_CmbBox = New ComboBox() {CcL1VOff_CmbBox, CcL2VOff_CmbBox, CcL3VOff_CmbBox, CcL4VOff_CmbBox, CcL5VOff_CmbBox, CcF1VOff_CmbBox, CcF2VOff_CmbBox, CcC1VOff_CmbBox, CcC2VOff_CmbBox, CcC3VOff_CmbBox, CcMTVOff_CmbBox}

        SelectUtilMenu_CmbBox = New ComboBox() {UtilOpMode_CmbBox, UtilClickless_CmbBox, UtilMaxBankNum_CmbBox, UtilLpOnMute_CmbBox, UtilDupPcSend_CmbBox, UtilTempoSyncWith_CmbBox, UtilTempoSyncTime_CmbBox, UtilDisplayBpm_CmbBox, UtilGlobalPreset_CmbBox, UtilSpillOver_CmbBox, UtilFs1_CmbBox, UtilFs2_CmbBox, UtilGroupSelect_CmbBox}


        'SET TEXTBOX ARRAY
        SelectIaTitle_TxtBox = New TextBox() {L1TextBox, L2TextBox, L3TextBox, L4TextBox, L5TextBox, F1TextBox, F2TextBox, C1TextBox, C2TextBox, C3TextBox}

        SelectPcTitle_TxtBox = New TextBox() {PC1TextBox, PC2TextBox, PC3TextBox, PC4TextBox}

        SelectCcTitle_TxtBox = New TextBox() {CC1TextBox, CC2TextBox, CC3TextBox, CC4TextBox}

        'SET LBL ARRAY
        SelectIa_Label = New Label() {Ia01Label, Ia02Label, Ia03Label, Ia04Label, Ia05Label, Ia06Label, Ia07Label, Ia08Label, Ia09Label, Ia10Label}

        'SET COMBOBOX ARRAY
        ComboBox_Ini()
        'INITIAL FILE
        InitialLoad()
        'INITIAL DISPLAY
        InitialDisplay()

        TabControl1.TabPages.Remove(TabPage5)
        SysExType = 0

    End Sub

    'MIDI IN DEVICE NAME SELECT CHANGED
    Private Sub MINComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MINComboBox.SelectedIndexChanged
        'SET MIDI IN DEVICE NAME
        MidiInDeviceNameSet(MINComboBox.Text)
        If (MINComboBox.SelectedIndex >= 1) Then
            MINComboBox.Enabled = False
        End If
    End Sub

    'MIDI OUT DEVICE NAME SELECT CHANGED
    Private Sub MOUTComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOUTComboBox.SelectedIndexChanged
        'SET MIDI OUT DEVICE NAME
        MidiOutDeviceNameSet(MOUTComboBox.Text)
        If (MOUTComboBox.SelectedIndex >= 1) Then
            MOUTComboBox.Enabled = False
        End If
    End Sub

    'MIDI OUT
    Public Sub SendMidiMessageLong(ByVal hMidi As Integer, ByVal bArr As Byte())
        ' The header and the message stay in unmanaged memory until the device is done with them.
        Dim pHdr As IntPtr = NewMidiHdr(bArr.Length)
        Marshal.Copy(bArr, 0, Marshal.ReadIntPtr(pHdr), bArr.Length)
        midiOutPrepareHeader(hMidi, pHdr, MIDIHDR_SIZE)
        midiOutLongMsg(hMidi, pHdr, MIDIHDR_SIZE)
        Do While midiOutUnprepareHeader(hMidi, pHdr, MIDIHDR_SIZE) = MIDIERR_STILLPLAYING
            Threading.Thread.Sleep(1)
        Loop
        FreeMidiHdr(pHdr)
    End Sub

    'NEW CLICKED
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Dim answer As Integer
        Dim choice As Integer

        SysExChange()

        If (ChangeCheck = 0) And (SysExType = 0) Then
            choice = 0
        Else
            answer = MsgBox("                       Do you want to save?", MsgBoxStyle.YesNoCancel, "WARNING")
            Select Case answer
                Case vbYes
                    choice = 1
                Case vbNo
                    choice = 2
                Case vbCancel
                    choice = 3
            End Select
        End If
        If (choice = 0) Or (choice = 2) Then
            '特に何もしないNOが押された時また何もしないユーザーがのばあい
            NewTool()
        Else
            If (choice = 1) Then
                SaveAsTool()
                NewTool()
            Else
                'CANCEL CLICK
                Exit Sub
            End If
        End If

    End Sub

    Public Sub NewTool()
        InitialLoad()
        InitialDisplay()
        SysExType = 0
    End Sub

    'SAVE CLICKED
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        MakeOutputFile()
        'OVER WRITE INPUT FILE
        File.WriteAllBytes(OpenFileName, OutBuffer)
    End Sub

    'SELVONEX-MEに送る場合
    Private Sub ToSELVONEXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToSELVONEXToolStripMenuItem.Click
        If (MOUTComboBox.SelectedIndex = 0) Then
            MessageBox.Show("    Select a MIDI OUT device !!!", "ERROR")
            Exit Sub
        End If
        If (MsgBox("The SELVONEX-ME must be in SETUP->UTILITY->MIDI SYSEX DATA." & vbCrLf & "The SELVONEX-ME data will be changed. Do you want to continue?", MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.No) Then Exit Sub

        'make outbuffer
        MakeOutputFile()
        Form4.Show()
        Form4.TopMost = True
        TabControl1.Enabled = False
        MenuStrip1.Enabled = False

    End Sub

    'SELVONEX-MEから持ってくる場合
    Private Sub FromSELVONEXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromSELVONEXToolStripMenuItem.Click

        If (MOUTComboBox.SelectedIndex = 0 Or MINComboBox.SelectedIndex = 0) Then
            MessageBox.Show("     Select a MIDI IN / OUT device !!!", "ERROR")
            Exit Sub
        End If
        SysExChange()
        If ChangeCheck = 1 Then
            If (MsgBox("The SELVONEX-ME must be in SETUP->UTILITY->MIDI SYSEX DATA." & vbCrLf & "The current edit will be changed. Do you want to continue?", MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.No) Then Exit Sub
            FromME_MIDI()
        Else
            If (MsgBox("The SELVONEX-ME must be in SETUP->UTILITY->MIDI SYSEX DATA." & vbCrLf & "Do you want to continue?", MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.No) Then Exit Sub
            FromME_MIDI()
        End If
    End Sub

    Public Sub FromME_MIDI()
        Form5.Show()
        Form5.TopMost = True
        TabControl1.Enabled = False
        MenuStrip1.Enabled = False
    End Sub

    'EXIT CLICKED
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim answer As Integer
        Dim choice As Integer

        SysExChange()

        If (ChangeCheck = 0) And (SysExType = 0) Then
            choice = 0
        Else
            answer = MsgBox("                       Do you want to save?", MsgBoxStyle.YesNoCancel, "WARNING")
            Select Case answer
                Case vbYes
                    choice = 1
                Case vbNo
                    choice = 2
                Case vbCancel
                    choice = 3
            End Select
        End If
        If (choice = 0) Or (choice = 2) Then
            '特に何もしないNOが押された時また何もしないユーザーがのばあい
            ExitTool()
        Else
            If (choice = 1) Then
                SaveAsTool()
                ExitTool()
            Else
                'CANCEL CLICK
                Exit Sub
            End If
        End If

    End Sub

    Public Sub ExitTool()
        'PROGRAM TERMINATE
        Me.Close()
    End Sub

    'SAVE AS CLICKED
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click

        SaveAsTool()

    End Sub

    Public Sub SaveAsTool()
        Dim dlg As New SaveFileDialog()
        dlg.Filter = "SysEx files (*.syx)|*.syx"
        If dlg.ShowDialog() = DialogResult.OK Then
            MakeOutputFile()
            File.WriteAllBytes(dlg.FileName, OutBuffer)
            OpenFileName = dlg.FileName
            SaveToolStripMenuItem.Enabled = True
        End If
    End Sub

    'OPEN CLICKED
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim dlg As New OpenFileDialog()
        dlg.Filter = "SysEx files (*.syx)|*.syx"
        If dlg.ShowDialog() = DialogResult.OK Then OpenTool(dlg.FileName)
    End Sub

    Public Sub OpenTool(ByVal fileName As String)
        If Not LoadDump(File.ReadAllBytes(fileName)) Then
            MessageBox.Show("    This file is not a dump !!!", "ERROR")
            Exit Sub
        End If
        Array.Copy(SysExBuffer, SysExBufferOld, SysExBuffer.Length)
        SysExType = 0
        OpenFileName = fileName
        SaveToolStripMenuItem.Enabled = True
        InitialDisplay()
    End Sub

    'THE IMAGE AS ONE DUMP: 512 ROW MESSAGES OF 138 BYTES (HEADER, ROW \ 128, ROW MOD 128, 128 DATA BYTES, F7)
    Public Sub MakeOutputFile()
        ReDim OutBuffer(512 * 138 - 1)
        For row As Integer = 0 To 511
            For i As Integer = 0 To 6
                OutBuffer(row * 138 + i) = IxySysExHeader(i)
            Next
            OutBuffer(row * 138 + 7) = row \ 128
            OutBuffer(row * 138 + 8) = row Mod 128
            For i As Integer = 0 To 127
                OutBuffer(row * 138 + 9 + i) = SysExBuffer(row, i)
            Next
            OutBuffer(row * 138 + 137) = &HF7
        Next
    End Sub

    'A WHOLE DUMP FILLS SysExBuffer; ANYTHING ELSE LEAVES IT AS IT WAS
    Public Function LoadDump(ByVal dump As Byte()) As Boolean
        If dump.Length <> 512 * 138 Then Return False
        For row As Integer = 0 To 511
            For i As Integer = 0 To 6
                If dump(row * 138 + i) <> IxySysExHeader(i) Then Return False
            Next
            If dump(row * 138 + 7) <> row \ 128 Or dump(row * 138 + 8) <> row Mod 128 Or dump(row * 138 + 137) <> &HF7 Then Return False
        Next
        For row As Integer = 0 To 511
            For i As Integer = 0 To 127
                SysExBuffer(row, i) = dump(row * 138 + 9 + i)
            Next
        Next
        Return True
    End Function

    'UPDATE FIRMWARE CLICKED
    Private Sub UpdateFirmwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateFirmwareToolStripMenuItem.Click
        If (MOUTComboBox.SelectedIndex = 0) Then
            MessageBox.Show("    Select a MIDI OUT device !!!", "ERROR")
            Exit Sub
        End If
        Dim dlg As New OpenFileDialog()
        dlg.Filter = "Firmware (*.syx)|*.syx"
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        If (MsgBox("The firmware of the device will be replaced. Do you want to continue?", MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.No) Then Exit Sub

        OutBuffer = File.ReadAllBytes(dlg.FileName)
        Form4.Show()
        Form4.TopMost = True
        TabControl1.Enabled = False
        MenuStrip1.Enabled = False
    End Sub

End Class
