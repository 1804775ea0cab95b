Imports System
Imports System.Threading
Imports System.Threading.Thread
Imports System.Windows.Forms
Imports System.IO
Imports System.Drawing


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdateFirmwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToSELVONEXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromSELVONEXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MINComboBox = New System.Windows.Forms.ComboBox()
        Me.MOUTComboBox = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PresetCopy_Btn = New System.Windows.Forms.Button()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.PresetCopy_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PresetBpmPanel = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.BpmPSel_CmbBox = New System.Windows.Forms.ComboBox()
        Me.BpmPBpm_CmbBox = New System.Windows.Forms.ComboBox()
        Me.PCcTabControl = New System.Windows.Forms.TabControl()
        Me.PcTabPage = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PC4TextBox = New System.Windows.Forms.TextBox()
        Me.PC3TextBox = New System.Windows.Forms.TextBox()
        Me.PC2TextBox = New System.Windows.Forms.TextBox()
        Me.PC1TextBox = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PCCHLabel = New System.Windows.Forms.Label()
        Me.Pc1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc1Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc1Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc2Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc2Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc3Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc3Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc3Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc3Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc4Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc4Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc4Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc4Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcTabPage = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CC4TextBox = New System.Windows.Forms.TextBox()
        Me.CC3TextBox = New System.Windows.Forms.TextBox()
        Me.CC2TextBox = New System.Windows.Forms.TextBox()
        Me.CC1TextBox = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Cc1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc1Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc2Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc3Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc3Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc3Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc4Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc4Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc4Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.PresetTitlePanel = New System.Windows.Forms.Panel()
        Me.TxtPresetTitle = New System.Windows.Forms.TextBox()
        Me.TitleNumber = New System.Windows.Forms.Label()
        Me.ListPresetLabel = New System.Windows.Forms.Label()
        Me.CombinationLabel = New System.Windows.Forms.Label()
        Me.PresetIaPanel = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.C3TextBox = New System.Windows.Forms.TextBox()
        Me.C2TextBox = New System.Windows.Forms.TextBox()
        Me.C1TextBox = New System.Windows.Forms.TextBox()
        Me.F2TextBox = New System.Windows.Forms.TextBox()
        Me.F1TextBox = New System.Windows.Forms.TextBox()
        Me.L5TextBox = New System.Windows.Forms.TextBox()
        Me.L4TextBox = New System.Windows.Forms.TextBox()
        Me.L3TextBox = New System.Windows.Forms.TextBox()
        Me.L2TextBox = New System.Windows.Forms.TextBox()
        Me.L1TextBox = New System.Windows.Forms.TextBox()
        Me.C3ChkBox = New SelreRio.newCheckBox()
        Me.C2ChkBox = New SelreRio.newCheckBox()
        Me.C1ChkBox = New SelreRio.newCheckBox()
        Me.F1ChkBox = New SelreRio.newCheckBox()
        Me.L5ChkBox = New SelreRio.newCheckBox()
        Me.L4ChkBox = New SelreRio.newCheckBox()
        Me.F2ChkBox = New SelreRio.newCheckBox()
        Me.L3ChkBox = New SelreRio.newCheckBox()
        Me.L2ChkBox = New SelreRio.newCheckBox()
        Me.L1ChkBox = New SelreRio.newCheckBox()
        Me.IA2Label = New System.Windows.Forms.Label()
        Me.IA1Label = New System.Windows.Forms.Label()
        Me.PresetTitleLabel = New System.Windows.Forms.Label()
        Me.List_Preset = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Ia01Label = New System.Windows.Forms.Label()
        Me.CcL1VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL1VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.CcL2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL5Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL4VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL5Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL4VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL5VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL4Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL5VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL4Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL3VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL3VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL3Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL3Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL2VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL2VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Ia02Label = New System.Windows.Forms.Label()
        Me.Ia03Label = New System.Windows.Forms.Label()
        Me.Ia04Label = New System.Windows.Forms.Label()
        Me.Ia05Label = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CcF1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC1VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC1VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC2VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC2VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC3Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC3Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF1VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC3VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF1VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC3VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Ia08Label = New System.Windows.Forms.Label()
        Me.CcF2VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Ia09Label = New System.Windows.Forms.Label()
        Me.CcF2VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Ia10Label = New System.Windows.Forms.Label()
        Me.Ia07Label = New System.Windows.Forms.Label()
        Me.CcF2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Ia06Label = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MidiOutThru_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcMTVOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.CcMTVOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.MidiInCh_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcMTNum_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.CcMTCh_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.UtilGroupSelect_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.UtilDisplayBpm_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.UtilGlobalPreset_CmbBox = New System.Windows.Forms.ComboBox()
        Me.NULL_Label = New System.Windows.Forms.Label()
        Me.UtilLpOnMute_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.UtilFs2_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.UtilFs1_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.UtilSpillOver_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.UtilTempoSyncTime_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.UtilTempoSyncWith_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.UtilDupPcSend_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.UtilMaxBankNum_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.UtilClickless_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.UtilOpMode_CmbBox = New System.Windows.Forms.ComboBox()
        Me.UtilityPanel = New System.Windows.Forms.Label()
        Me.GlobalMidiPanel = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.SongCopy_Btn = New System.Windows.Forms.Button()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.SongCopy_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.List_PresetInSong = New System.Windows.Forms.ListBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.BpmSBpm_CmbBox = New System.Windows.Forms.ComboBox()
        Me.List_AvPreset = New System.Windows.Forms.ListBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TxtSongTitle = New System.Windows.Forms.TextBox()
        Me.SongTitleNumber = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.List_Song = New System.Windows.Forms.ListBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SetTitleNumber = New System.Windows.Forms.Label()
        Me.TxtSetTitle = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.SetCopy_Btn = New System.Windows.Forms.Button()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.SetCopy_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.List_AvSong = New System.Windows.Forms.ListBox()
        Me.List_SongInSet = New System.Windows.Forms.ListBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.List_Set = New System.Windows.Forms.ListBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.UtilFs3_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.PresetBpmPanel.SuspendLayout()
        Me.PCcTabControl.SuspendLayout()
        Me.PcTabPage.SuspendLayout()
        Me.CcTabPage.SuspendLayout()
        Me.PresetTitlePanel.SuspendLayout()
        Me.PresetIaPanel.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DataToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(884, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveAsToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator2, Me.UpdateFirmwareToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(162, 6)
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(162, 6)
        '
        'UpdateFirmwareToolStripMenuItem
        '
        Me.UpdateFirmwareToolStripMenuItem.Name = "UpdateFirmwareToolStripMenuItem"
        Me.UpdateFirmwareToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.UpdateFirmwareToolStripMenuItem.Text = "Update Firmware"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(162, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToSELVONEXToolStripMenuItem, Me.FromSELVONEXToolStripMenuItem})
        Me.DataToolStripMenuItem.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.DataToolStripMenuItem.Text = "Dump/Load"
        '
        'ToSELVONEXToolStripMenuItem
        '
        Me.ToSELVONEXToolStripMenuItem.Name = "ToSELVONEXToolStripMenuItem"
        Me.ToSELVONEXToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ToSELVONEXToolStripMenuItem.Text = "Dump  ( To SELVONEX-ME )"
        '
        'FromSELVONEXToolStripMenuItem
        '
        Me.FromSELVONEXToolStripMenuItem.Name = "FromSELVONEXToolStripMenuItem"
        Me.FromSELVONEXToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.FromSELVONEXToolStripMenuItem.Text = "Load  ( From SELVONEX-ME )"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.AboutToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'MINComboBox
        '
        Me.MINComboBox.BackColor = System.Drawing.Color.White
        Me.MINComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINComboBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.MINComboBox.ForeColor = System.Drawing.Color.Black
        Me.MINComboBox.FormattingEnabled = True
        Me.MINComboBox.Location = New System.Drawing.Point(517, 1)
        Me.MINComboBox.Name = "MINComboBox"
        Me.MINComboBox.Size = New System.Drawing.Size(129, 23)
        Me.MINComboBox.TabIndex = 2
        Me.MINComboBox.TabStop = False
        '
        'MOUTComboBox
        '
        Me.MOUTComboBox.BackColor = System.Drawing.Color.White
        Me.MOUTComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MOUTComboBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.MOUTComboBox.ForeColor = System.Drawing.Color.Black
        Me.MOUTComboBox.FormattingEnabled = True
        Me.MOUTComboBox.Location = New System.Drawing.Point(740, 1)
        Me.MOUTComboBox.Name = "MOUTComboBox"
        Me.MOUTComboBox.Size = New System.Drawing.Size(129, 23)
        Me.MOUTComboBox.TabIndex = 3
        Me.MOUTComboBox.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(860, 510)
        Me.TabControl1.TabIndex = 12
        Me.TabControl1.TabStop = False
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Label123)
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.PresetBpmPanel)
        Me.TabPage1.Controls.Add(Me.PCcTabControl)
        Me.TabPage1.Controls.Add(Me.PresetTitlePanel)
        Me.TabPage1.Controls.Add(Me.ListPresetLabel)
        Me.TabPage1.Controls.Add(Me.CombinationLabel)
        Me.TabPage1.Controls.Add(Me.PresetIaPanel)
        Me.TabPage1.Controls.Add(Me.PresetTitleLabel)
        Me.TabPage1.Controls.Add(Me.List_Preset)
        Me.TabPage1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(852, 480)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " PRESET SETTING "
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Black
        Me.Label123.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label123.Location = New System.Drawing.Point(636, 11)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(106, 20)
        Me.Label123.TabIndex = 104
        Me.Label123.Text = "PRESET COPY"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.PresetCopy_Btn)
        Me.Panel10.Controls.Add(Me.Label129)
        Me.Panel10.Controls.Add(Me.PresetCopy_CmbBox)
        Me.Panel10.Location = New System.Drawing.Point(638, 33)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(188, 89)
        Me.Panel10.TabIndex = 103
        '
        'PresetCopy_Btn
        '
        Me.PresetCopy_Btn.BackColor = System.Drawing.Color.Silver
        Me.PresetCopy_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PresetCopy_Btn.ForeColor = System.Drawing.Color.Black
        Me.PresetCopy_Btn.Location = New System.Drawing.Point(117, 10)
        Me.PresetCopy_Btn.Name = "PresetCopy_Btn"
        Me.PresetCopy_Btn.Size = New System.Drawing.Size(50, 25)
        Me.PresetCopy_Btn.TabIndex = 102
        Me.PresetCopy_Btn.Text = "COPY"
        Me.PresetCopy_Btn.UseVisualStyleBackColor = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label129.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(14, 24)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(65, 17)
        Me.Label129.TabIndex = 101
        Me.Label129.Text = "COPY TO"
        '
        'PresetCopy_CmbBox
        '
        Me.PresetCopy_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PresetCopy_CmbBox.DropDownHeight = 155
        Me.PresetCopy_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PresetCopy_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PresetCopy_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.PresetCopy_CmbBox.FormattingEnabled = True
        Me.PresetCopy_CmbBox.IntegralHeight = False
        Me.PresetCopy_CmbBox.ItemHeight = 15
        Me.PresetCopy_CmbBox.Location = New System.Drawing.Point(17, 46)
        Me.PresetCopy_CmbBox.Name = "PresetCopy_CmbBox"
        Me.PresetCopy_CmbBox.Size = New System.Drawing.Size(150, 23)
        Me.PresetCopy_CmbBox.TabIndex = 94
        Me.PresetCopy_CmbBox.TabStop = False
        Me.PresetCopy_CmbBox.Text = " BK01 PRST1"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Black
        Me.Label53.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label53.Location = New System.Drawing.Point(469, 11)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(99, 20)
        Me.Label53.TabIndex = 98
        Me.Label53.Text = "PRESET BPM"
        '
        'PresetBpmPanel
        '
        Me.PresetBpmPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PresetBpmPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresetBpmPanel.Controls.Add(Me.Label52)
        Me.PresetBpmPanel.Controls.Add(Me.Label51)
        Me.PresetBpmPanel.Controls.Add(Me.BpmPSel_CmbBox)
        Me.PresetBpmPanel.Controls.Add(Me.BpmPBpm_CmbBox)
        Me.PresetBpmPanel.Location = New System.Drawing.Point(472, 33)
        Me.PresetBpmPanel.Name = "PresetBpmPanel"
        Me.PresetBpmPanel.Size = New System.Drawing.Size(143, 89)
        Me.PresetBpmPanel.TabIndex = 97
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(13, 52)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 17)
        Me.Label52.TabIndex = 102
        Me.Label52.Text = "BPM :"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(21, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 17)
        Me.Label51.TabIndex = 101
        Me.Label51.Text = "SEL :"
        '
        'BpmPSel_CmbBox
        '
        Me.BpmPSel_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.BpmPSel_CmbBox.DropDownHeight = 155
        Me.BpmPSel_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BpmPSel_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.BpmPSel_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.BpmPSel_CmbBox.FormattingEnabled = True
        Me.BpmPSel_CmbBox.IntegralHeight = False
        Me.BpmPSel_CmbBox.Location = New System.Drawing.Point(66, 15)
        Me.BpmPSel_CmbBox.Name = "BpmPSel_CmbBox"
        Me.BpmPSel_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BpmPSel_CmbBox.Size = New System.Drawing.Size(55, 23)
        Me.BpmPSel_CmbBox.TabIndex = 100
        Me.BpmPSel_CmbBox.TabStop = False
        Me.BpmPSel_CmbBox.Text = "GLB"
        '
        'BpmPBpm_CmbBox
        '
        Me.BpmPBpm_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.BpmPBpm_CmbBox.DropDownHeight = 155
        Me.BpmPBpm_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BpmPBpm_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.BpmPBpm_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.BpmPBpm_CmbBox.FormattingEnabled = True
        Me.BpmPBpm_CmbBox.IntegralHeight = False
        Me.BpmPBpm_CmbBox.Location = New System.Drawing.Point(66, 50)
        Me.BpmPBpm_CmbBox.Name = "BpmPBpm_CmbBox"
        Me.BpmPBpm_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BpmPBpm_CmbBox.Size = New System.Drawing.Size(55, 23)
        Me.BpmPBpm_CmbBox.TabIndex = 99
        Me.BpmPBpm_CmbBox.TabStop = False
        Me.BpmPBpm_CmbBox.Text = "150"
        '
        'PCcTabControl
        '
        Me.PCcTabControl.Controls.Add(Me.PcTabPage)
        Me.PCcTabControl.Controls.Add(Me.CcTabPage)
        Me.PCcTabControl.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PCcTabControl.Location = New System.Drawing.Point(260, 265)
        Me.PCcTabControl.Margin = New System.Windows.Forms.Padding(1)
        Me.PCcTabControl.Name = "PCcTabControl"
        Me.PCcTabControl.SelectedIndex = 0
        Me.PCcTabControl.Size = New System.Drawing.Size(566, 190)
        Me.PCcTabControl.TabIndex = 94
        '
        'PcTabPage
        '
        Me.PcTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PcTabPage.Controls.Add(Me.Label25)
        Me.PcTabPage.Controls.Add(Me.Label24)
        Me.PcTabPage.Controls.Add(Me.Label23)
        Me.PcTabPage.Controls.Add(Me.Label22)
        Me.PcTabPage.Controls.Add(Me.PC4TextBox)
        Me.PcTabPage.Controls.Add(Me.PC3TextBox)
        Me.PcTabPage.Controls.Add(Me.PC2TextBox)
        Me.PcTabPage.Controls.Add(Me.PC1TextBox)
        Me.PcTabPage.Controls.Add(Me.Label29)
        Me.PcTabPage.Controls.Add(Me.Label28)
        Me.PcTabPage.Controls.Add(Me.Label19)
        Me.PcTabPage.Controls.Add(Me.PCCHLabel)
        Me.PcTabPage.Controls.Add(Me.Pc1Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc1Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc1Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc1Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc2Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc2Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc2Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc2Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc3Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc3Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc3Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc3Num_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc4Ch_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc4Msb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc4Lsb_CmbBox)
        Me.PcTabPage.Controls.Add(Me.Pc4Num_CmbBox)
        Me.PcTabPage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PcTabPage.Location = New System.Drawing.Point(4, 26)
        Me.PcTabPage.Name = "PcTabPage"
        Me.PcTabPage.Padding = New System.Windows.Forms.Padding(1)
        Me.PcTabPage.Size = New System.Drawing.Size(558, 160)
        Me.PcTabPage.TabIndex = 0
        Me.PcTabPage.Text = " PROGRAM CHANGE "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(132, 139)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.TabIndex = 136
        Me.Label25.Text = "PC.4"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(132, 104)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 13)
        Me.Label24.TabIndex = 135
        Me.Label24.Text = "PC.3"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(132, 69)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 13)
        Me.Label23.TabIndex = 134
        Me.Label23.Text = "PC.2"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(132, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 13)
        Me.Label22.TabIndex = 133
        Me.Label22.Text = "PC.1"
        '
        'PC4TextBox
        '
        Me.PC4TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PC4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PC4TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PC4TextBox.ForeColor = System.Drawing.Color.White
        Me.PC4TextBox.Location = New System.Drawing.Point(30, 129)
        Me.PC4TextBox.MaxLength = 8
        Me.PC4TextBox.Name = "PC4TextBox"
        Me.PC4TextBox.Size = New System.Drawing.Size(100, 23)
        Me.PC4TextBox.TabIndex = 109
        Me.PC4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PC3TextBox
        '
        Me.PC3TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PC3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PC3TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PC3TextBox.ForeColor = System.Drawing.Color.White
        Me.PC3TextBox.Location = New System.Drawing.Point(30, 94)
        Me.PC3TextBox.MaxLength = 8
        Me.PC3TextBox.Name = "PC3TextBox"
        Me.PC3TextBox.Size = New System.Drawing.Size(100, 23)
        Me.PC3TextBox.TabIndex = 108
        Me.PC3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PC2TextBox
        '
        Me.PC2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PC2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PC2TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PC2TextBox.ForeColor = System.Drawing.Color.White
        Me.PC2TextBox.Location = New System.Drawing.Point(30, 59)
        Me.PC2TextBox.MaxLength = 8
        Me.PC2TextBox.Name = "PC2TextBox"
        Me.PC2TextBox.Size = New System.Drawing.Size(100, 23)
        Me.PC2TextBox.TabIndex = 107
        Me.PC2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PC1TextBox
        '
        Me.PC1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PC1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PC1TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PC1TextBox.ForeColor = System.Drawing.Color.White
        Me.PC1TextBox.Location = New System.Drawing.Point(30, 24)
        Me.PC1TextBox.MaxLength = 8
        Me.PC1TextBox.Name = "PC1TextBox"
        Me.PC1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.PC1TextBox.TabIndex = 106
        Me.PC1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(475, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 17)
        Me.Label29.TabIndex = 98
        Me.Label29.Text = "LSB"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(378, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 17)
        Me.Label28.TabIndex = 97
        Me.Label28.Text = "MSB"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(273, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 17)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = " #NUM"
        '
        'PCCHLabel
        '
        Me.PCCHLabel.AutoSize = True
        Me.PCCHLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PCCHLabel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PCCHLabel.ForeColor = System.Drawing.Color.White
        Me.PCCHLabel.Location = New System.Drawing.Point(190, 6)
        Me.PCCHLabel.Name = "PCCHLabel"
        Me.PCCHLabel.Size = New System.Drawing.Size(26, 17)
        Me.PCCHLabel.TabIndex = 95
        Me.PCCHLabel.Text = "CH"
        '
        'Pc1Ch_CmbBox
        '
        Me.Pc1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc1Ch_CmbBox.DropDownHeight = 155
        Me.Pc1Ch_CmbBox.DropDownWidth = 60
        Me.Pc1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc1Ch_CmbBox.FormattingEnabled = True
        Me.Pc1Ch_CmbBox.IntegralHeight = False
        Me.Pc1Ch_CmbBox.ItemHeight = 15
        Me.Pc1Ch_CmbBox.Location = New System.Drawing.Point(180, 24)
        Me.Pc1Ch_CmbBox.Name = "Pc1Ch_CmbBox"
        Me.Pc1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc1Ch_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc1Ch_CmbBox.TabIndex = 62
        Me.Pc1Ch_CmbBox.TabStop = False
        Me.Pc1Ch_CmbBox.Text = "16"
        '
        'Pc1Msb_CmbBox
        '
        Me.Pc1Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc1Msb_CmbBox.DropDownHeight = 155
        Me.Pc1Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc1Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc1Msb_CmbBox.FormattingEnabled = True
        Me.Pc1Msb_CmbBox.IntegralHeight = False
        Me.Pc1Msb_CmbBox.ItemHeight = 15
        Me.Pc1Msb_CmbBox.Location = New System.Drawing.Point(370, 24)
        Me.Pc1Msb_CmbBox.Name = "Pc1Msb_CmbBox"
        Me.Pc1Msb_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc1Msb_CmbBox.TabIndex = 63
        Me.Pc1Msb_CmbBox.TabStop = False
        Me.Pc1Msb_CmbBox.Text = "OFF"
        '
        'Pc1Lsb_CmbBox
        '
        Me.Pc1Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc1Lsb_CmbBox.DropDownHeight = 155
        Me.Pc1Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc1Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc1Lsb_CmbBox.FormattingEnabled = True
        Me.Pc1Lsb_CmbBox.IntegralHeight = False
        Me.Pc1Lsb_CmbBox.ItemHeight = 15
        Me.Pc1Lsb_CmbBox.Location = New System.Drawing.Point(465, 24)
        Me.Pc1Lsb_CmbBox.Name = "Pc1Lsb_CmbBox"
        Me.Pc1Lsb_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc1Lsb_CmbBox.TabIndex = 64
        Me.Pc1Lsb_CmbBox.TabStop = False
        Me.Pc1Lsb_CmbBox.Text = "OFF"
        '
        'Pc1Num_CmbBox
        '
        Me.Pc1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc1Num_CmbBox.DropDownHeight = 155
        Me.Pc1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc1Num_CmbBox.FormattingEnabled = True
        Me.Pc1Num_CmbBox.IntegralHeight = False
        Me.Pc1Num_CmbBox.ItemHeight = 15
        Me.Pc1Num_CmbBox.Location = New System.Drawing.Point(275, 24)
        Me.Pc1Num_CmbBox.Name = "Pc1Num_CmbBox"
        Me.Pc1Num_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc1Num_CmbBox.TabIndex = 65
        Me.Pc1Num_CmbBox.TabStop = False
        Me.Pc1Num_CmbBox.Text = "1"
        '
        'Pc2Ch_CmbBox
        '
        Me.Pc2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc2Ch_CmbBox.DropDownHeight = 155
        Me.Pc2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc2Ch_CmbBox.FormattingEnabled = True
        Me.Pc2Ch_CmbBox.IntegralHeight = False
        Me.Pc2Ch_CmbBox.ItemHeight = 15
        Me.Pc2Ch_CmbBox.Location = New System.Drawing.Point(180, 59)
        Me.Pc2Ch_CmbBox.Name = "Pc2Ch_CmbBox"
        Me.Pc2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc2Ch_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc2Ch_CmbBox.TabIndex = 66
        Me.Pc2Ch_CmbBox.TabStop = False
        Me.Pc2Ch_CmbBox.Text = "2"
        '
        'Pc2Msb_CmbBox
        '
        Me.Pc2Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc2Msb_CmbBox.DropDownHeight = 155
        Me.Pc2Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc2Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc2Msb_CmbBox.FormattingEnabled = True
        Me.Pc2Msb_CmbBox.IntegralHeight = False
        Me.Pc2Msb_CmbBox.ItemHeight = 15
        Me.Pc2Msb_CmbBox.Location = New System.Drawing.Point(370, 59)
        Me.Pc2Msb_CmbBox.Name = "Pc2Msb_CmbBox"
        Me.Pc2Msb_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc2Msb_CmbBox.TabIndex = 67
        Me.Pc2Msb_CmbBox.TabStop = False
        Me.Pc2Msb_CmbBox.Text = "OFF"
        '
        'Pc2Lsb_CmbBox
        '
        Me.Pc2Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc2Lsb_CmbBox.DropDownHeight = 155
        Me.Pc2Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc2Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc2Lsb_CmbBox.FormattingEnabled = True
        Me.Pc2Lsb_CmbBox.IntegralHeight = False
        Me.Pc2Lsb_CmbBox.ItemHeight = 15
        Me.Pc2Lsb_CmbBox.Location = New System.Drawing.Point(465, 59)
        Me.Pc2Lsb_CmbBox.Name = "Pc2Lsb_CmbBox"
        Me.Pc2Lsb_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc2Lsb_CmbBox.TabIndex = 68
        Me.Pc2Lsb_CmbBox.TabStop = False
        Me.Pc2Lsb_CmbBox.Text = "OFF"
        '
        'Pc2Num_CmbBox
        '
        Me.Pc2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc2Num_CmbBox.DropDownHeight = 155
        Me.Pc2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc2Num_CmbBox.FormattingEnabled = True
        Me.Pc2Num_CmbBox.IntegralHeight = False
        Me.Pc2Num_CmbBox.ItemHeight = 15
        Me.Pc2Num_CmbBox.Location = New System.Drawing.Point(275, 59)
        Me.Pc2Num_CmbBox.Name = "Pc2Num_CmbBox"
        Me.Pc2Num_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc2Num_CmbBox.TabIndex = 69
        Me.Pc2Num_CmbBox.TabStop = False
        Me.Pc2Num_CmbBox.Text = "OFF"
        '
        'Pc3Ch_CmbBox
        '
        Me.Pc3Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc3Ch_CmbBox.DropDownHeight = 155
        Me.Pc3Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc3Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc3Ch_CmbBox.FormattingEnabled = True
        Me.Pc3Ch_CmbBox.IntegralHeight = False
        Me.Pc3Ch_CmbBox.ItemHeight = 15
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
