Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'CcF2Num_CmbBox
        '
        Me.CcF2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF2Num_CmbBox.FormattingEnabled = True
        Me.CcF2Num_CmbBox.IntegralHeight = False
        Me.CcF2Num_CmbBox.ItemHeight = 17
        Me.CcF2Num_CmbBox.Location = New System.Drawing.Point(180, 80)
        Me.CcF2Num_CmbBox.Name = "CcF2Num_CmbBox"
        Me.CcF2Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcF2Num_CmbBox.TabIndex = 316
        Me.CcF2Num_CmbBox.TabStop = False
        Me.CcF2Num_CmbBox.Text = "OFF"
        '
        'Ia08Label
        '
        Me.Ia08Label.AutoSize = True
        Me.Ia08Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia08Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia08Label.ForeColor = System.Drawing.Color.White
        Me.Ia08Label.Location = New System.Drawing.Point(15, 125)
        Me.Ia08Label.Name = "Ia08Label"
        Me.Ia08Label.Size = New System.Drawing.Size(57, 15)
        Me.Ia08Label.TabIndex = 306
        Me.Ia08Label.Text = "  CC.C1  "
        '
        'CcF2VOn_CmbBox
        '
        Me.CcF2VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF2VOn_CmbBox.DropDownHeight = 155
        Me.CcF2VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF2VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF2VOn_CmbBox.FormattingEnabled = True
        Me.CcF2VOn_CmbBox.IntegralHeight = False
        Me.CcF2VOn_CmbBox.ItemHeight = 17
        Me.CcF2VOn_CmbBox.Location = New System.Drawing.Point(250, 80)
        Me.CcF2VOn_CmbBox.Name = "CcF2VOn_CmbBox"
        Me.CcF2VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcF2VOn_CmbBox.TabIndex = 317
        Me.CcF2VOn_CmbBox.TabStop = False
        Me.CcF2VOn_CmbBox.Text = "127"
        '
        'Ia09Label
        '
        Me.Ia09Label.AutoSize = True
        Me.Ia09Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia09Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia09Label.ForeColor = System.Drawing.Color.White
        Me.Ia09Label.Location = New System.Drawing.Point(15, 165)
        Me.Ia09Label.Name = "Ia09Label"
        Me.Ia09Label.Size = New System.Drawing.Size(57, 15)
        Me.Ia09Label.TabIndex = 307
        Me.Ia09Label.Text = "  CC.C2  "
        '
        'CcF2VOff_CmbBox
        '
        Me.CcF2VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF2VOff_CmbBox.DropDownHeight = 155
        Me.CcF2VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF2VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF2VOff_CmbBox.FormattingEnabled = True
        Me.CcF2VOff_CmbBox.IntegralHeight = False
        Me.CcF2VOff_CmbBox.ItemHeight = 17
        Me.CcF2VOff_CmbBox.Location = New System.Drawing.Point(320, 80)
        Me.CcF2VOff_CmbBox.Name = "CcF2VOff_CmbBox"
        Me.CcF2VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcF2VOff_CmbBox.TabIndex = 318
        Me.CcF2VOff_CmbBox.TabStop = False
        Me.CcF2VOff_CmbBox.Text = "0"
        '
        'Ia10Label
        '
        Me.Ia10Label.AutoSize = True
        Me.Ia10Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia10Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia10Label.ForeColor = System.Drawing.Color.White
        Me.Ia10Label.Location = New System.Drawing.Point(15, 205)
        Me.Ia10Label.Name = "Ia10Label"
        Me.Ia10Label.Size = New System.Drawing.Size(57, 15)
        Me.Ia10Label.TabIndex = 308
        Me.Ia10Label.Text = "  CC.C3  "
        '
        'Ia07Label
        '
        Me.Ia07Label.AutoSize = True
        Me.Ia07Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia07Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia07Label.ForeColor = System.Drawing.Color.White
        Me.Ia07Label.Location = New System.Drawing.Point(15, 85)
        Me.Ia07Label.Name = "Ia07Label"
        Me.Ia07Label.Size = New System.Drawing.Size(55, 15)
        Me.Ia07Label.TabIndex = 312
        Me.Ia07Label.Text = "  CC.F2  "
        '
        'CcF2Ch_CmbBox
        '
        Me.CcF2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF2Ch_CmbBox.DropDownHeight = 155
        Me.CcF2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF2Ch_CmbBox.FormattingEnabled = True
        Me.CcF2Ch_CmbBox.IntegralHeight = False
        Me.CcF2Ch_CmbBox.ItemHeight = 17
        Me.CcF2Ch_CmbBox.Location = New System.Drawing.Point(110, 80)
        Me.CcF2Ch_CmbBox.Name = "CcF2Ch_CmbBox"
        Me.CcF2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcF2Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcF2Ch_CmbBox.TabIndex = 310
        Me.CcF2Ch_CmbBox.TabStop = False
        Me.CcF2Ch_CmbBox.Text = "1"
        '
        'Ia06Label
        '
        Me.Ia06Label.AutoSize = True
        Me.Ia06Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia06Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia06Label.ForeColor = System.Drawing.Color.White
        Me.Ia06Label.Location = New System.Drawing.Point(15, 45)
        Me.Ia06Label.Name = "Ia06Label"
        Me.Ia06Label.Size = New System.Drawing.Size(55, 15)
        Me.Ia06Label.TabIndex = 311
        Me.Ia06Label.Text = "  CC.F1  "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(36, 337)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 15)
        Me.Label7.TabIndex = 327
        Me.Label7.Text = "  MUTE  "
        '
        'MidiOutThru_CmbBox
        '
        Me.MidiOutThru_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.MidiOutThru_CmbBox.DropDownHeight = 155
        Me.MidiOutThru_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MidiOutThru_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.MidiOutThru_CmbBox.FormattingEnabled = True
        Me.MidiOutThru_CmbBox.IntegralHeight = False
        Me.MidiOutThru_CmbBox.ItemHeight = 17
        Me.MidiOutThru_CmbBox.Location = New System.Drawing.Point(321, 379)
        Me.MidiOutThru_CmbBox.Name = "MidiOutThru_CmbBox"
        Me.MidiOutThru_CmbBox.Size = New System.Drawing.Size(75, 25)
        Me.MidiOutThru_CmbBox.TabIndex = 319
        Me.MidiOutThru_CmbBox.TabStop = False
        Me.MidiOutThru_CmbBox.Text = "OUT"
        '
        'CcMTVOff_CmbBox
        '
        Me.CcMTVOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcMTVOff_CmbBox.DropDownHeight = 155
        Me.CcMTVOff_CmbBox.DropDownWidth = 50
        Me.CcMTVOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcMTVOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcMTVOff_CmbBox.FormattingEnabled = True
        Me.CcMTVOff_CmbBox.IntegralHeight = False
        Me.CcMTVOff_CmbBox.ItemHeight = 17
        Me.CcMTVOff_CmbBox.Location = New System.Drawing.Point(336, 333)
        Me.CcMTVOff_CmbBox.Name = "CcMTVOff_CmbBox"
        Me.CcMTVOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcMTVOff_CmbBox.TabIndex = 326
        Me.CcMTVOff_CmbBox.TabStop = False
        Me.CcMTVOff_CmbBox.Text = "0"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label96.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(205, 383)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(111, 15)
        Me.Label96.TabIndex = 320
        Me.Label96.Text = " MIDI OUT/THRU "
        '
        'CcMTVOn_CmbBox
        '
        Me.CcMTVOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcMTVOn_CmbBox.DropDownHeight = 155
        Me.CcMTVOn_CmbBox.DropDownWidth = 50
        Me.CcMTVOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcMTVOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcMTVOn_CmbBox.FormattingEnabled = True
        Me.CcMTVOn_CmbBox.IntegralHeight = False
        Me.CcMTVOn_CmbBox.ItemHeight = 17
        Me.CcMTVOn_CmbBox.Location = New System.Drawing.Point(266, 333)
        Me.CcMTVOn_CmbBox.Name = "CcMTVOn_CmbBox"
        Me.CcMTVOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcMTVOn_CmbBox.TabIndex = 325
        Me.CcMTVOn_CmbBox.TabStop = False
        Me.CcMTVOn_CmbBox.Text = "127"
        '
        'MidiInCh_CmbBox
        '
        Me.MidiInCh_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.MidiInCh_CmbBox.DropDownHeight = 155
        Me.MidiInCh_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MidiInCh_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.MidiInCh_CmbBox.FormattingEnabled = True
        Me.MidiInCh_CmbBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MidiInCh_CmbBox.IntegralHeight = False
        Me.MidiInCh_CmbBox.ItemHeight = 17
        Me.MidiInCh_CmbBox.Location = New System.Drawing.Point(126, 379)
        Me.MidiInCh_CmbBox.Name = "MidiInCh_CmbBox"
        Me.MidiInCh_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.MidiInCh_CmbBox.TabIndex = 321
        Me.MidiInCh_CmbBox.TabStop = False
        Me.MidiInCh_CmbBox.Text = "1"
        '
        'CcMTNum_CmbBox
        '
        Me.CcMTNum_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcMTNum_CmbBox.DropDownHeight = 155
        Me.CcMTNum_CmbBox.DropDownWidth = 50
        Me.CcMTNum_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcMTNum_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcMTNum_CmbBox.FormattingEnabled = True
        Me.CcMTNum_CmbBox.IntegralHeight = False
        Me.CcMTNum_CmbBox.ItemHeight = 17
        Me.CcMTNum_CmbBox.Location = New System.Drawing.Point(196, 333)
        Me.CcMTNum_CmbBox.Name = "CcMTNum_CmbBox"
        Me.CcMTNum_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcMTNum_CmbBox.TabIndex = 324
        Me.CcMTNum_CmbBox.TabStop = False
        Me.CcMTNum_CmbBox.Text = "OFF"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label128.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(36, 383)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(83, 15)
        Me.Label128.TabIndex = 322
        Me.Label128.Text = " MIDI IN CH "
        '
        'CcMTCh_CmbBox
        '
        Me.CcMTCh_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcMTCh_CmbBox.DropDownHeight = 155
        Me.CcMTCh_CmbBox.DropDownWidth = 50
        Me.CcMTCh_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcMTCh_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcMTCh_CmbBox.FormattingEnabled = True
        Me.CcMTCh_CmbBox.IntegralHeight = False
        Me.CcMTCh_CmbBox.ItemHeight = 17
        Me.CcMTCh_CmbBox.Location = New System.Drawing.Point(126, 333)
        Me.CcMTCh_CmbBox.Name = "CcMTCh_CmbBox"
        Me.CcMTCh_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcMTCh_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcMTCh_CmbBox.TabIndex = 323
        Me.CcMTCh_CmbBox.TabStop = False
        Me.CcMTCh_CmbBox.Text = "1"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.UtilGroupSelect_CmbBox)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label117)
        Me.Panel3.Controls.Add(Me.UtilDisplayBpm_CmbBox)
        Me.Panel3.Controls.Add(Me.Label118)
        Me.Panel3.Controls.Add(Me.UtilGlobalPreset_CmbBox)
        Me.Panel3.Controls.Add(Me.NULL_Label)
        Me.Panel3.Controls.Add(Me.UtilLpOnMute_CmbBox)
        Me.Panel3.Controls.Add(Me.Label109)
        Me.Panel3.Controls.Add(Me.UtilFs2_CmbBox)
        Me.Panel3.Controls.Add(Me.Label110)
        Me.Panel3.Controls.Add(Me.UtilFs1_CmbBox)
        Me.Panel3.Controls.Add(Me.Label107)
        Me.Panel3.Controls.Add(Me.UtilSpillOver_CmbBox)
        Me.Panel3.Controls.Add(Me.Label108)
        Me.Panel3.Controls.Add(Me.UtilTempoSyncTime_CmbBox)
        Me.Panel3.Controls.Add(Me.Label105)
        Me.Panel3.Controls.Add(Me.UtilTempoSyncWith_CmbBox)
        Me.Panel3.Controls.Add(Me.Label106)
        Me.Panel3.Controls.Add(Me.UtilDupPcSend_CmbBox)
        Me.Panel3.Controls.Add(Me.Label103)
        Me.Panel3.Controls.Add(Me.UtilMaxBankNum_CmbBox)
        Me.Panel3.Controls.Add(Me.Label101)
        Me.Panel3.Controls.Add(Me.UtilClickless_CmbBox)
        Me.Panel3.Controls.Add(Me.Label102)
        Me.Panel3.Controls.Add(Me.UtilOpMode_CmbBox)
        Me.Panel3.Location = New System.Drawing.Point(481, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(345, 425)
        Me.Panel3.TabIndex = 60
        '
        'UtilGroupSelect_CmbBox
        '
        Me.UtilGroupSelect_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilGroupSelect_CmbBox.DropDownHeight = 155
        Me.UtilGroupSelect_CmbBox.DropDownWidth = 120
        Me.UtilGroupSelect_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilGroupSelect_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilGroupSelect_CmbBox.FormattingEnabled = True
        Me.UtilGroupSelect_CmbBox.IntegralHeight = False
        Me.UtilGroupSelect_CmbBox.ItemHeight = 17
        Me.UtilGroupSelect_CmbBox.Location = New System.Drawing.Point(20, 344)
        Me.UtilGroupSelect_CmbBox.Name = "UtilGroupSelect_CmbBox"
        Me.UtilGroupSelect_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilGroupSelect_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilGroupSelect_CmbBox.TabIndex = 224
        Me.UtilGroupSelect_CmbBox.TabStop = False
        Me.UtilGroupSelect_CmbBox.Text = "NO ASSIGN"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(30, 324)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 17)
        Me.Label8.TabIndex = 223
        Me.Label8.Text = "GROUP SELECT"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label117.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(193, 168)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(95, 17)
        Me.Label117.TabIndex = 222
        Me.Label117.Text = "BPM DISPLAY"
        '
        'UtilDisplayBpm_CmbBox
        '
        Me.UtilDisplayBpm_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilDisplayBpm_CmbBox.DropDownHeight = 155
        Me.UtilDisplayBpm_CmbBox.DropDownWidth = 120
        Me.UtilDisplayBpm_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilDisplayBpm_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilDisplayBpm_CmbBox.FormattingEnabled = True
        Me.UtilDisplayBpm_CmbBox.IntegralHeight = False
        Me.UtilDisplayBpm_CmbBox.ItemHeight = 17
        Me.UtilDisplayBpm_CmbBox.Location = New System.Drawing.Point(180, 188)
        Me.UtilDisplayBpm_CmbBox.Name = "UtilDisplayBpm_CmbBox"
        Me.UtilDisplayBpm_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilDisplayBpm_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilDisplayBpm_CmbBox.TabIndex = 221
        Me.UtilDisplayBpm_CmbBox.TabStop = False
        Me.UtilDisplayBpm_CmbBox.Text = "OFF"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label118.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Location = New System.Drawing.Point(30, 220)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(109, 17)
        Me.Label118.TabIndex = 220
        Me.Label118.Text = "GLOBAL PRESET"
        '
        'UtilGlobalPreset_CmbBox
        '
        Me.UtilGlobalPreset_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilGlobalPreset_CmbBox.DropDownHeight = 155
        Me.UtilGlobalPreset_CmbBox.DropDownWidth = 120
        Me.UtilGlobalPreset_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilGlobalPreset_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilGlobalPreset_CmbBox.FormattingEnabled = True
        Me.UtilGlobalPreset_CmbBox.IntegralHeight = False
        Me.UtilGlobalPreset_CmbBox.ItemHeight = 17
        Me.UtilGlobalPreset_CmbBox.Location = New System.Drawing.Point(19, 240)
        Me.UtilGlobalPreset_CmbBox.Name = "UtilGlobalPreset_CmbBox"
        Me.UtilGlobalPreset_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilGlobalPreset_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilGlobalPreset_CmbBox.TabIndex = 219
        Me.UtilGlobalPreset_CmbBox.TabStop = False
        Me.UtilGlobalPreset_CmbBox.Text = "ENABLE"
        '
        'NULL_Label
        '
        Me.NULL_Label.AutoSize = True
        Me.NULL_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.NULL_Label.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.NULL_Label.ForeColor = System.Drawing.Color.White
        Me.NULL_Label.Location = New System.Drawing.Point(180, 64)
        Me.NULL_Label.Name = "NULL_Label"
        Me.NULL_Label.Size = New System.Drawing.Size(130, 17)
        Me.NULL_Label.TabIndex = 218
        Me.NULL_Label.Text = "MUTE -> LOOP ON"
        '
        'UtilLpOnMute_CmbBox
        '
        Me.UtilLpOnMute_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilLpOnMute_CmbBox.DropDownHeight = 155
        Me.UtilLpOnMute_CmbBox.DropDownWidth = 120
        Me.UtilLpOnMute_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilLpOnMute_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilLpOnMute_CmbBox.FormattingEnabled = True
        Me.UtilLpOnMute_CmbBox.IntegralHeight = False
        Me.UtilLpOnMute_CmbBox.ItemHeight = 17
        Me.UtilLpOnMute_CmbBox.Location = New System.Drawing.Point(180, 84)
        Me.UtilLpOnMute_CmbBox.Name = "UtilLpOnMute_CmbBox"
        Me.UtilLpOnMute_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilLpOnMute_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilLpOnMute_CmbBox.TabIndex = 217
        Me.UtilLpOnMute_CmbBox.TabStop = False
        Me.UtilLpOnMute_CmbBox.Text = "NO ASSIGN"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label109.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(190, 272)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(109, 17)
        Me.Label109.TabIndex = 206
        Me.Label109.Text = "FUNC. SWITCH2"
        '
        'UtilFs2_CmbBox
        '
        Me.UtilFs2_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilFs2_CmbBox.DropDownHeight = 155
        Me.UtilFs2_CmbBox.DropDownWidth = 120
        Me.UtilFs2_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilFs2_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilFs2_CmbBox.FormattingEnabled = True
        Me.UtilFs2_CmbBox.IntegralHeight = False
        Me.UtilFs2_CmbBox.ItemHeight = 17
        Me.UtilFs2_CmbBox.Location = New System.Drawing.Point(180, 292)
        Me.UtilFs2_CmbBox.Name = "UtilFs2_CmbBox"
        Me.UtilFs2_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilFs2_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilFs2_CmbBox.TabIndex = 205
        Me.UtilFs2_CmbBox.TabStop = False
        Me.UtilFs2_CmbBox.Text = "LATCHED"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label110.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(30, 272)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(109, 17)
        Me.Label110.TabIndex = 204
        Me.Label110.Text = "FUNC. SWITCH1"
        '
        'UtilFs1_CmbBox
        '
        Me.UtilFs1_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilFs1_CmbBox.DropDownHeight = 155
        Me.UtilFs1_CmbBox.DropDownWidth = 120
        Me.UtilFs1_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilFs1_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilFs1_CmbBox.FormattingEnabled = True
        Me.UtilFs1_CmbBox.IntegralHeight = False
        Me.UtilFs1_CmbBox.ItemHeight = 17
        Me.UtilFs1_CmbBox.Location = New System.Drawing.Point(19, 292)
        Me.UtilFs1_CmbBox.Name = "UtilFs1_CmbBox"
        Me.UtilFs1_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilFs1_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilFs1_CmbBox.TabIndex = 203
        Me.UtilFs1_CmbBox.TabStop = False
        Me.UtilFs1_CmbBox.Text = "LATCHED"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label107.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(200, 220)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(81, 17)
        Me.Label107.TabIndex = 202
        Me.Label107.Text = "SPILL-OVER"
        '
        'UtilSpillOver_CmbBox
        '
        Me.UtilSpillOver_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilSpillOver_CmbBox.DropDownHeight = 155
        Me.UtilSpillOver_CmbBox.DropDownWidth = 120
        Me.UtilSpillOver_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilSpillOver_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilSpillOver_CmbBox.FormattingEnabled = True
        Me.UtilSpillOver_CmbBox.IntegralHeight = False
        Me.UtilSpillOver_CmbBox.ItemHeight = 17
        Me.UtilSpillOver_CmbBox.Location = New System.Drawing.Point(180, 240)
        Me.UtilSpillOver_CmbBox.Name = "UtilSpillOver_CmbBox"
        Me.UtilSpillOver_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilSpillOver_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilSpillOver_CmbBox.TabIndex = 201
        Me.UtilSpillOver_CmbBox.TabStop = False
        Me.UtilSpillOver_CmbBox.Text = "10 ms"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label108.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(22, 168)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(127, 17)
        Me.Label108.TabIndex = 200
        Me.Label108.Text = "TEMPO SYNC.TIME"
        '
        'UtilTempoSyncTime_CmbBox
        '
        Me.UtilTempoSyncTime_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilTempoSyncTime_CmbBox.DropDownHeight = 155
        Me.UtilTempoSyncTime_CmbBox.DropDownWidth = 120
        Me.UtilTempoSyncTime_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilTempoSyncTime_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilTempoSyncTime_CmbBox.FormattingEnabled = True
        Me.UtilTempoSyncTime_CmbBox.IntegralHeight = False
        Me.UtilTempoSyncTime_CmbBox.ItemHeight = 17
        Me.UtilTempoSyncTime_CmbBox.Location = New System.Drawing.Point(19, 188)
        Me.UtilTempoSyncTime_CmbBox.Name = "UtilTempoSyncTime_CmbBox"
        Me.UtilTempoSyncTime_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilTempoSyncTime_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilTempoSyncTime_CmbBox.TabIndex = 199
        Me.UtilTempoSyncTime_CmbBox.TabStop = False
        Me.UtilTempoSyncTime_CmbBox.Text = "1 BAR"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label105.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(180, 116)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(130, 17)
        Me.Label105.TabIndex = 198
        Me.Label105.Text = "TEMPO SYNC.WITH"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UtilTempoSyncWith_CmbBox
        '
        Me.UtilTempoSyncWith_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilTempoSyncWith_CmbBox.DropDownHeight = 155
        Me.UtilTempoSyncWith_CmbBox.DropDownWidth = 120
        Me.UtilTempoSyncWith_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilTempoSyncWith_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilTempoSyncWith_CmbBox.FormattingEnabled = True
        Me.UtilTempoSyncWith_CmbBox.IntegralHeight = False
        Me.UtilTempoSyncWith_CmbBox.ItemHeight = 17
        Me.UtilTempoSyncWith_CmbBox.Location = New System.Drawing.Point(180, 136)
        Me.UtilTempoSyncWith_CmbBox.Name = "UtilTempoSyncWith_CmbBox"
        Me.UtilTempoSyncWith_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilTempoSyncWith_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilTempoSyncWith_CmbBox.TabIndex = 197
        Me.UtilTempoSyncWith_CmbBox.TabStop = False
        Me.UtilTempoSyncWith_CmbBox.Text = "MTC"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label106.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(22, 116)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(132, 17)
        Me.Label106.TabIndex = 196
        Me.Label106.Text = "DUPLICATE PC SND"
        '
        'UtilDupPcSend_CmbBox
        '
        Me.UtilDupPcSend_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilDupPcSend_CmbBox.DropDownHeight = 155
        Me.UtilDupPcSend_CmbBox.DropDownWidth = 120
        Me.UtilDupPcSend_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilDupPcSend_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilDupPcSend_CmbBox.FormattingEnabled = True
        Me.UtilDupPcSend_CmbBox.IntegralHeight = False
        Me.UtilDupPcSend_CmbBox.ItemHeight = 17
        Me.UtilDupPcSend_CmbBox.Location = New System.Drawing.Point(19, 136)
        Me.UtilDupPcSend_CmbBox.Name = "UtilDupPcSend_CmbBox"
        Me.UtilDupPcSend_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilDupPcSend_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilDupPcSend_CmbBox.TabIndex = 195
        Me.UtilDupPcSend_CmbBox.TabStop = False
        Me.UtilDupPcSend_CmbBox.Text = "ON"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label103.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(27, 64)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(117, 17)
        Me.Label103.TabIndex = 194
        Me.Label103.Text = "MAX BANK NUM"
        '
        'UtilMaxBankNum_CmbBox
        '
        Me.UtilMaxBankNum_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilMaxBankNum_CmbBox.DropDownHeight = 155
        Me.UtilMaxBankNum_CmbBox.DropDownWidth = 120
        Me.UtilMaxBankNum_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilMaxBankNum_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilMaxBankNum_CmbBox.FormattingEnabled = True
        Me.UtilMaxBankNum_CmbBox.IntegralHeight = False
        Me.UtilMaxBankNum_CmbBox.ItemHeight = 17
        Me.UtilMaxBankNum_CmbBox.Location = New System.Drawing.Point(19, 84)
        Me.UtilMaxBankNum_CmbBox.Name = "UtilMaxBankNum_CmbBox"
        Me.UtilMaxBankNum_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilMaxBankNum_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilMaxBankNum_CmbBox.TabIndex = 193
        Me.UtilMaxBankNum_CmbBox.TabStop = False
        Me.UtilMaxBankNum_CmbBox.Text = "60"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label101.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(200, 12)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(74, 17)
        Me.Label101.TabIndex = 190
        Me.Label101.Text = "CLICK.LESS"
        '
        'UtilClickless_CmbBox
        '
        Me.UtilClickless_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilClickless_CmbBox.DropDownHeight = 155
        Me.UtilClickless_CmbBox.DropDownWidth = 120
        Me.UtilClickless_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilClickless_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilClickless_CmbBox.FormattingEnabled = True
        Me.UtilClickless_CmbBox.IntegralHeight = False
        Me.UtilClickless_CmbBox.ItemHeight = 17
        Me.UtilClickless_CmbBox.Location = New System.Drawing.Point(180, 32)
        Me.UtilClickless_CmbBox.Name = "UtilClickless_CmbBox"
        Me.UtilClickless_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilClickless_CmbBox.TabIndex = 189
        Me.UtilClickless_CmbBox.TabStop = False
        Me.UtilClickless_CmbBox.Text = "I/O BF CHANGE"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label102.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(30, 12)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(109, 17)
        Me.Label102.TabIndex = 188
        Me.Label102.Text = "OPERATE.MODE"
        '
        'UtilOpMode_CmbBox
        '
        Me.UtilOpMode_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilOpMode_CmbBox.DropDownHeight = 155
        Me.UtilOpMode_CmbBox.DropDownWidth = 120
        Me.UtilOpMode_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilOpMode_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilOpMode_CmbBox.FormattingEnabled = True
        Me.UtilOpMode_CmbBox.IntegralHeight = False
        Me.UtilOpMode_CmbBox.ItemHeight = 17
        Me.UtilOpMode_CmbBox.Location = New System.Drawing.Point(19, 32)
        Me.UtilOpMode_CmbBox.Name = "UtilOpMode_CmbBox"
        Me.UtilOpMode_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilOpMode_CmbBox.Size = New System.Drawing.Size(140, 25)
        Me.UtilOpMode_CmbBox.TabIndex = 186
        Me.UtilOpMode_CmbBox.TabStop = False
        Me.UtilOpMode_CmbBox.Text = "PRESET"
        '
        'UtilityPanel
        '
        Me.UtilityPanel.AutoSize = True
        Me.UtilityPanel.BackColor = System.Drawing.Color.Black
        Me.UtilityPanel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.UtilityPanel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.UtilityPanel.Location = New System.Drawing.Point(480, 11)
        Me.UtilityPanel.Name = "UtilityPanel"
        Me.UtilityPanel.Size = New System.Drawing.Size(65, 20)
        Me.UtilityPanel.TabIndex = 58
        Me.UtilityPanel.Text = "UTILITY"
        '
        'GlobalMidiPanel
        '
        Me.GlobalMidiPanel.AutoSize = True
        Me.GlobalMidiPanel.BackColor = System.Drawing.Color.Black
        Me.GlobalMidiPanel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GlobalMidiPanel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.GlobalMidiPanel.Location = New System.Drawing.Point(22, 11)
        Me.GlobalMidiPanel.Name = "GlobalMidiPanel"
        Me.GlobalMidiPanel.Size = New System.Drawing.Size(109, 20)
        Me.GlobalMidiPanel.TabIndex = 57
        Me.GlobalMidiPanel.Text = "GLOBAL MIDI"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.Panel6)
        Me.TabPage3.Controls.Add(Me.Label119)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(852, 480)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = " SONG "
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Controls.Add(Me.Label121)
        Me.Panel6.Controls.Add(Me.Panel11)
        Me.Panel6.Controls.Add(Me.Label127)
        Me.Panel6.Controls.Add(Me.Label126)
        Me.Panel6.Controls.Add(Me.Label125)
        Me.Panel6.Controls.Add(Me.Label124)
        Me.Panel6.Controls.Add(Me.List_PresetInSong)
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.List_AvPreset)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Label120)
        Me.Panel6.Controls.Add(Me.List_Song)
        Me.Panel6.Location = New System.Drawing.Point(19, 33)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(808, 406)
        Me.Panel6.TabIndex = 60
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(568, 263)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(97, 20)
        Me.Label121.TabIndex = 106
        Me.Label121.Text = "SONG COPY"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.SongCopy_Btn)
        Me.Panel11.Controls.Add(Me.Label132)
        Me.Panel11.Controls.Add(Me.SongCopy_CmbBox)
        Me.Panel11.Location = New System.Drawing.Point(568, 287)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(188, 89)
        Me.Panel11.TabIndex = 105
        '
        'SongCopy_Btn
        '
        Me.SongCopy_Btn.BackColor = System.Drawing.Color.Silver
        Me.SongCopy_Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SongCopy_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SongCopy_Btn.ForeColor = System.Drawing.Color.Black
        Me.SongCopy_Btn.Location = New System.Drawing.Point(117, 10)
        Me.SongCopy_Btn.Name = "SongCopy_Btn"
        Me.SongCopy_Btn.Size = New System.Drawing.Size(50, 25)
        Me.SongCopy_Btn.TabIndex = 102
        Me.SongCopy_Btn.Text = "COPY"
        Me.SongCopy_Btn.UseVisualStyleBackColor = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label132.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Location = New System.Drawing.Point(14, 24)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(65, 17)
        Me.Label132.TabIndex = 101
        Me.Label132.Text = "COPY TO"
        '
        'SongCopy_CmbBox
        '
        Me.SongCopy_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.SongCopy_CmbBox.DropDownHeight = 155
        Me.SongCopy_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SongCopy_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SongCopy_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.SongCopy_CmbBox.FormattingEnabled = True
        Me.SongCopy_CmbBox.IntegralHeight = False
        Me.SongCopy_CmbBox.ItemHeight = 15
        Me.SongCopy_CmbBox.Location = New System.Drawing.Point(17, 46)
        Me.SongCopy_CmbBox.Name = "SongCopy_CmbBox"
        Me.SongCopy_CmbBox.Size = New System.Drawing.Size(150, 23)
        Me.SongCopy_CmbBox.TabIndex = 94
        Me.SongCopy_CmbBox.TabStop = False
        Me.SongCopy_CmbBox.Text = " SONG01"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label127.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(311, 297)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(169, 20)
        Me.Label127.TabIndex = 63
        Me.Label127.Text = "PRESET BPM IN SONG"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label126.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(310, 168)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(96, 20)
        Me.Label126.TabIndex = 62
        Me.Label126.Text = "SONG TITLE"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label125.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(550, 11)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(156, 20)
        Me.Label125.TabIndex = 61
        Me.Label125.Text = "AVAILABLE PRESETS"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label124.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(285, 11)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(131, 20)
        Me.Label124.TabIndex = 101
        Me.Label124.Text = "PRESET IN SONG"
        '
        'List_PresetInSong
        '
        Me.List_PresetInSong.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.List_PresetInSong.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_PresetInSong.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_PresetInSong.ForeColor = System.Drawing.Color.White
        Me.List_PresetInSong.FormattingEnabled = True
        Me.List_PresetInSong.ItemHeight = 15
        Me.List_PresetInSong.Location = New System.Drawing.Point(286, 36)
        Me.List_PresetInSong.Name = "List_PresetInSong"
        Me.List_PresetInSong.Size = New System.Drawing.Size(230, 62)
        Me.List_PresetInSong.TabIndex = 99
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label122)
        Me.Panel8.Controls.Add(Me.BpmSBpm_CmbBox)
        Me.Panel8.Location = New System.Drawing.Point(310, 321)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(186, 55)
        Me.Panel8.TabIndex = 98
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label122.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(28, 18)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(45, 17)
        Me.Label122.TabIndex = 102
        Me.Label122.Text = "BPM :"
        '
        'BpmSBpm_CmbBox
        '
        Me.BpmSBpm_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.BpmSBpm_CmbBox.DropDownHeight = 155
        Me.BpmSBpm_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BpmSBpm_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.BpmSBpm_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.BpmSBpm_CmbBox.FormattingEnabled = True
        Me.BpmSBpm_CmbBox.IntegralHeight = False
        Me.BpmSBpm_CmbBox.Location = New System.Drawing.Point(88, 15)
        Me.BpmSBpm_CmbBox.Name = "BpmSBpm_CmbBox"
        Me.BpmSBpm_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BpmSBpm_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.BpmSBpm_CmbBox.TabIndex = 99
        Me.BpmSBpm_CmbBox.TabStop = False
        Me.BpmSBpm_CmbBox.Text = "150"
        '
        'List_AvPreset
        '
        Me.List_AvPreset.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.List_AvPreset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_AvPreset.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_AvPreset.ForeColor = System.Drawing.Color.White
        Me.List_AvPreset.FormattingEnabled = True
        Me.List_AvPreset.ItemHeight = 15
        Me.List_AvPreset.Location = New System.Drawing.Point(550, 36)
        Me.List_AvPreset.Name = "List_AvPreset"
        Me.List_AvPreset.Size = New System.Drawing.Size(230, 197)
        Me.List_AvPreset.TabIndex = 100
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.TxtSongTitle)
        Me.Panel7.Controls.Add(Me.SongTitleNumber)
        Me.Panel7.Location = New System.Drawing.Point(310, 192)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(186, 67)
        Me.Panel7.TabIndex = 62
        '
        'TxtSongTitle
        '
        Me.TxtSongTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.TxtSongTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSongTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TxtSongTitle.ForeColor = System.Drawing.Color.White
        Me.TxtSongTitle.Location = New System.Drawing.Point(14, 16)
        Me.TxtSongTitle.MaxLength = 12
        Me.TxtSongTitle.Name = "TxtSongTitle"
        Me.TxtSongTitle.Size = New System.Drawing.Size(155, 25)
        Me.TxtSongTitle.TabIndex = 0
        Me.TxtSongTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SongTitleNumber
        '
        Me.SongTitleNumber.AutoSize = True
        Me.SongTitleNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.SongTitleNumber.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SongTitleNumber.ForeColor = System.Drawing.Color.White
        Me.SongTitleNumber.Location = New System.Drawing.Point(120, 44)
        Me.SongTitleNumber.Name = "SongTitleNumber"
        Me.SongTitleNumber.Size = New System.Drawing.Size(33, 15)
        Me.SongTitleNumber.TabIndex = 57
        Me.SongTitleNumber.Text = "0/16"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label120.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(27, 11)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(95, 20)
        Me.Label120.TabIndex = 60
        Me.Label120.Text = "SONG LISTS"
        '
        'List_Song
        '
        Me.List_Song.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.List_Song.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_Song.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_Song.ForeColor = System.Drawing.Color.White
        Me.List_Song.FormattingEnabled = True
        Me.List_Song.ItemHeight = 15
        Me.List_Song.Location = New System.Drawing.Point(24, 36)
        Me.List_Song.Name = "List_Song"
        Me.List_Song.Size = New System.Drawing.Size(230, 347)
        Me.List_Song.TabIndex = 59
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Black
        Me.Label119.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    End Sub

End Class
