Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(339, 310)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 17)
        Me.Label4.TabIndex = 332
        Me.Label4.Text = "V.OFF"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(271, 310)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 17)
        Me.Label3.TabIndex = 331
        Me.Label3.Text = "V.ON"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(194, 310)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 330
        Me.Label2.Text = "#NUM"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(136, 310)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 17)
        Me.Label1.TabIndex = 329
        Me.Label1.Text = "CH"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Location = New System.Drawing.Point(12, 16)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(408, 276)
        Me.TabControl2.TabIndex = 328
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Ia01Label)
        Me.TabPage4.Controls.Add(Me.CcL1VOff_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL1VOn_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL1Num_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL1Ch_CmbBox)
        Me.TabPage4.Controls.Add(Me.Label72)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.Label70)
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Controls.Add(Me.CcL2Ch_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL5Ch_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL4VOff_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL5Num_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL4VOn_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL5VOn_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL4Num_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL5VOff_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL4Ch_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL3VOff_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL3VOn_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL3Num_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL3Ch_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL2VOff_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL2VOn_CmbBox)
        Me.TabPage4.Controls.Add(Me.CcL2Num_CmbBox)
        Me.TabPage4.Controls.Add(Me.Ia02Label)
        Me.TabPage4.Controls.Add(Me.Ia03Label)
        Me.TabPage4.Controls.Add(Me.Ia04Label)
        Me.TabPage4.Controls.Add(Me.Ia05Label)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(400, 246)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "IA1"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(88, 210)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 298
        Me.Label37.Text = "L5"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(88, 170)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 297
        Me.Label36.Text = "L4"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(88, 130)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 296
        Me.Label35.Text = "L3"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(88, 90)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 13)
        Me.Label34.TabIndex = 295
        Me.Label34.Text = "L2"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(88, 50)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 294
        Me.Label33.Text = "L1"
        '
        'Ia01Label
        '
        Me.Ia01Label.AutoSize = True
        Me.Ia01Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia01Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia01Label.ForeColor = System.Drawing.Color.White
        Me.Ia01Label.Location = New System.Drawing.Point(15, 45)
        Me.Ia01Label.Name = "Ia01Label"
        Me.Ia01Label.Size = New System.Drawing.Size(55, 15)
        Me.Ia01Label.TabIndex = 289
        Me.Ia01Label.Text = "  CC.L1  "
        Me.Ia01Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CcL1VOff_CmbBox
        '
        Me.CcL1VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL1VOff_CmbBox.DropDownHeight = 155
        Me.CcL1VOff_CmbBox.DropDownWidth = 50
        Me.CcL1VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL1VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL1VOff_CmbBox.FormattingEnabled = True
        Me.CcL1VOff_CmbBox.IntegralHeight = False
        Me.CcL1VOff_CmbBox.ItemHeight = 17
        Me.CcL1VOff_CmbBox.Location = New System.Drawing.Point(320, 40)
        Me.CcL1VOff_CmbBox.Name = "CcL1VOff_CmbBox"
        Me.CcL1VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL1VOff_CmbBox.TabIndex = 268
        Me.CcL1VOff_CmbBox.TabStop = False
        Me.CcL1VOff_CmbBox.Text = "0"
        '
        'CcL1VOn_CmbBox
        '
        Me.CcL1VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL1VOn_CmbBox.DropDownHeight = 155
        Me.CcL1VOn_CmbBox.DropDownWidth = 50
        Me.CcL1VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL1VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL1VOn_CmbBox.FormattingEnabled = True
        Me.CcL1VOn_CmbBox.IntegralHeight = False
        Me.CcL1VOn_CmbBox.ItemHeight = 17
        Me.CcL1VOn_CmbBox.Location = New System.Drawing.Point(250, 40)
        Me.CcL1VOn_CmbBox.Name = "CcL1VOn_CmbBox"
        Me.CcL1VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL1VOn_CmbBox.TabIndex = 267
        Me.CcL1VOn_CmbBox.TabStop = False
        Me.CcL1VOn_CmbBox.Text = "127"
        '
        'CcL1Num_CmbBox
        '
        Me.CcL1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL1Num_CmbBox.DropDownHeight = 155
        Me.CcL1Num_CmbBox.DropDownWidth = 50
        Me.CcL1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL1Num_CmbBox.FormattingEnabled = True
        Me.CcL1Num_CmbBox.IntegralHeight = False
        Me.CcL1Num_CmbBox.ItemHeight = 17
        Me.CcL1Num_CmbBox.Location = New System.Drawing.Point(180, 40)
        Me.CcL1Num_CmbBox.Name = "CcL1Num_CmbBox"
        Me.CcL1Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL1Num_CmbBox.TabIndex = 266
        Me.CcL1Num_CmbBox.TabStop = False
        Me.CcL1Num_CmbBox.Text = "OFF"
        '
        'CcL1Ch_CmbBox
        '
        Me.CcL1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL1Ch_CmbBox.DropDownHeight = 155
        Me.CcL1Ch_CmbBox.DropDownWidth = 50
        Me.CcL1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL1Ch_CmbBox.FormattingEnabled = True
        Me.CcL1Ch_CmbBox.IntegralHeight = False
        Me.CcL1Ch_CmbBox.ItemHeight = 17
        Me.CcL1Ch_CmbBox.Location = New System.Drawing.Point(110, 40)
        Me.CcL1Ch_CmbBox.Name = "CcL1Ch_CmbBox"
        Me.CcL1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL1Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL1Ch_CmbBox.TabIndex = 265
        Me.CcL1Ch_CmbBox.TabStop = False
        Me.CcL1Ch_CmbBox.Text = "1"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label72.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(120, 18)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(26, 17)
        Me.Label72.TabIndex = 285
        Me.Label72.Text = "CH"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label71.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(323, 18)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(44, 17)
        Me.Label71.TabIndex = 286
        Me.Label71.Text = "V.OFF"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label70.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(178, 18)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 17)
        Me.Label70.TabIndex = 287
        Me.Label70.Text = "#NUM"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label69.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(255, 18)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 17)
        Me.Label69.TabIndex = 288
        Me.Label69.Text = "V.ON"
        '
        'CcL2Ch_CmbBox
        '
        Me.CcL2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL2Ch_CmbBox.DropDownHeight = 155
        Me.CcL2Ch_CmbBox.DropDownWidth = 50
        Me.CcL2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL2Ch_CmbBox.FormattingEnabled = True
        Me.CcL2Ch_CmbBox.IntegralHeight = False
        Me.CcL2Ch_CmbBox.ItemHeight = 17
        Me.CcL2Ch_CmbBox.Location = New System.Drawing.Point(110, 80)
        Me.CcL2Ch_CmbBox.Name = "CcL2Ch_CmbBox"
        Me.CcL2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL2Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL2Ch_CmbBox.TabIndex = 269
        Me.CcL2Ch_CmbBox.TabStop = False
        Me.CcL2Ch_CmbBox.Text = "1"
        '
        'CcL5Ch_CmbBox
        '
        Me.CcL5Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL5Ch_CmbBox.DropDownHeight = 155
        Me.CcL5Ch_CmbBox.DropDownWidth = 50
        Me.CcL5Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL5Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL5Ch_CmbBox.FormattingEnabled = True
        Me.CcL5Ch_CmbBox.IntegralHeight = False
        Me.CcL5Ch_CmbBox.ItemHeight = 17
        Me.CcL5Ch_CmbBox.Location = New System.Drawing.Point(110, 200)
        Me.CcL5Ch_CmbBox.Name = "CcL5Ch_CmbBox"
        Me.CcL5Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL5Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL5Ch_CmbBox.TabIndex = 281
        Me.CcL5Ch_CmbBox.TabStop = False
        Me.CcL5Ch_CmbBox.Text = "1"
        '
        'CcL4VOff_CmbBox
        '
        Me.CcL4VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL4VOff_CmbBox.DropDownHeight = 155
        Me.CcL4VOff_CmbBox.DropDownWidth = 50
        Me.CcL4VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL4VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL4VOff_CmbBox.FormattingEnabled = True
        Me.CcL4VOff_CmbBox.IntegralHeight = False
        Me.CcL4VOff_CmbBox.ItemHeight = 17
        Me.CcL4VOff_CmbBox.Location = New System.Drawing.Point(320, 160)
        Me.CcL4VOff_CmbBox.Name = "CcL4VOff_CmbBox"
        Me.CcL4VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL4VOff_CmbBox.TabIndex = 280
        Me.CcL4VOff_CmbBox.TabStop = False
        Me.CcL4VOff_CmbBox.Text = "0"
        '
        'CcL5Num_CmbBox
        '
        Me.CcL5Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL5Num_CmbBox.DropDownHeight = 155
        Me.CcL5Num_CmbBox.DropDownWidth = 50
        Me.CcL5Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL5Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL5Num_CmbBox.FormattingEnabled = True
        Me.CcL5Num_CmbBox.IntegralHeight = False
        Me.CcL5Num_CmbBox.ItemHeight = 17
        Me.CcL5Num_CmbBox.Location = New System.Drawing.Point(180, 200)
        Me.CcL5Num_CmbBox.Name = "CcL5Num_CmbBox"
        Me.CcL5Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL5Num_CmbBox.TabIndex = 282
        Me.CcL5Num_CmbBox.TabStop = False
        Me.CcL5Num_CmbBox.Text = "OFF"
        '
        'CcL4VOn_CmbBox
        '
        Me.CcL4VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL4VOn_CmbBox.DropDownHeight = 155
        Me.CcL4VOn_CmbBox.DropDownWidth = 50
        Me.CcL4VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL4VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL4VOn_CmbBox.FormattingEnabled = True
        Me.CcL4VOn_CmbBox.IntegralHeight = False
        Me.CcL4VOn_CmbBox.ItemHeight = 17
        Me.CcL4VOn_CmbBox.Location = New System.Drawing.Point(250, 160)
        Me.CcL4VOn_CmbBox.Name = "CcL4VOn_CmbBox"
        Me.CcL4VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL4VOn_CmbBox.TabIndex = 279
        Me.CcL4VOn_CmbBox.TabStop = False
        Me.CcL4VOn_CmbBox.Text = "127"
        '
        'CcL5VOn_CmbBox
        '
        Me.CcL5VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL5VOn_CmbBox.DropDownHeight = 155
        Me.CcL5VOn_CmbBox.DropDownWidth = 50
        Me.CcL5VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL5VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL5VOn_CmbBox.FormattingEnabled = True
        Me.CcL5VOn_CmbBox.IntegralHeight = False
        Me.CcL5VOn_CmbBox.ItemHeight = 17
        Me.CcL5VOn_CmbBox.Location = New System.Drawing.Point(250, 200)
        Me.CcL5VOn_CmbBox.Name = "CcL5VOn_CmbBox"
        Me.CcL5VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL5VOn_CmbBox.TabIndex = 283
        Me.CcL5VOn_CmbBox.TabStop = False
        Me.CcL5VOn_CmbBox.Text = "127"
        '
        'CcL4Num_CmbBox
        '
        Me.CcL4Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL4Num_CmbBox.DropDownHeight = 155
        Me.CcL4Num_CmbBox.DropDownWidth = 50
        Me.CcL4Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL4Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL4Num_CmbBox.FormattingEnabled = True
        Me.CcL4Num_CmbBox.IntegralHeight = False
        Me.CcL4Num_CmbBox.ItemHeight = 17
        Me.CcL4Num_CmbBox.Location = New System.Drawing.Point(180, 160)
        Me.CcL4Num_CmbBox.Name = "CcL4Num_CmbBox"
        Me.CcL4Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL4Num_CmbBox.TabIndex = 278
        Me.CcL4Num_CmbBox.TabStop = False
        Me.CcL4Num_CmbBox.Text = "OFF"
        '
        'CcL5VOff_CmbBox
        '
        Me.CcL5VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL5VOff_CmbBox.DropDownHeight = 155
        Me.CcL5VOff_CmbBox.DropDownWidth = 50
        Me.CcL5VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL5VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL5VOff_CmbBox.FormattingEnabled = True
        Me.CcL5VOff_CmbBox.IntegralHeight = False
        Me.CcL5VOff_CmbBox.ItemHeight = 17
        Me.CcL5VOff_CmbBox.Location = New System.Drawing.Point(320, 200)
        Me.CcL5VOff_CmbBox.Name = "CcL5VOff_CmbBox"
        Me.CcL5VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL5VOff_CmbBox.TabIndex = 284
        Me.CcL5VOff_CmbBox.TabStop = False
        Me.CcL5VOff_CmbBox.Text = "0"
        '
        'CcL4Ch_CmbBox
        '
        Me.CcL4Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL4Ch_CmbBox.DropDownHeight = 155
        Me.CcL4Ch_CmbBox.DropDownWidth = 50
        Me.CcL4Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL4Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL4Ch_CmbBox.FormattingEnabled = True
        Me.CcL4Ch_CmbBox.IntegralHeight = False
        Me.CcL4Ch_CmbBox.ItemHeight = 17
        Me.CcL4Ch_CmbBox.Location = New System.Drawing.Point(110, 160)
        Me.CcL4Ch_CmbBox.Name = "CcL4Ch_CmbBox"
        Me.CcL4Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL4Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL4Ch_CmbBox.TabIndex = 277
        Me.CcL4Ch_CmbBox.TabStop = False
        Me.CcL4Ch_CmbBox.Text = "1"
        '
        'CcL3VOff_CmbBox
        '
        Me.CcL3VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL3VOff_CmbBox.DropDownHeight = 155
        Me.CcL3VOff_CmbBox.DropDownWidth = 50
        Me.CcL3VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL3VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL3VOff_CmbBox.FormattingEnabled = True
        Me.CcL3VOff_CmbBox.IntegralHeight = False
        Me.CcL3VOff_CmbBox.ItemHeight = 17
        Me.CcL3VOff_CmbBox.Location = New System.Drawing.Point(320, 120)
        Me.CcL3VOff_CmbBox.Name = "CcL3VOff_CmbBox"
        Me.CcL3VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL3VOff_CmbBox.TabIndex = 276
        Me.CcL3VOff_CmbBox.TabStop = False
        Me.CcL3VOff_CmbBox.Text = "0"
        '
        'CcL3VOn_CmbBox
        '
        Me.CcL3VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL3VOn_CmbBox.DropDownHeight = 155
        Me.CcL3VOn_CmbBox.DropDownWidth = 50
        Me.CcL3VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL3VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL3VOn_CmbBox.FormattingEnabled = True
        Me.CcL3VOn_CmbBox.IntegralHeight = False
        Me.CcL3VOn_CmbBox.ItemHeight = 17
        Me.CcL3VOn_CmbBox.Location = New System.Drawing.Point(250, 120)
        Me.CcL3VOn_CmbBox.Name = "CcL3VOn_CmbBox"
        Me.CcL3VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL3VOn_CmbBox.TabIndex = 275
        Me.CcL3VOn_CmbBox.TabStop = False
        Me.CcL3VOn_CmbBox.Text = "127"
        '
        'CcL3Num_CmbBox
        '
        Me.CcL3Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL3Num_CmbBox.DropDownHeight = 155
        Me.CcL3Num_CmbBox.DropDownWidth = 50
        Me.CcL3Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL3Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL3Num_CmbBox.FormattingEnabled = True
        Me.CcL3Num_CmbBox.IntegralHeight = False
        Me.CcL3Num_CmbBox.ItemHeight = 17
        Me.CcL3Num_CmbBox.Location = New System.Drawing.Point(180, 120)
        Me.CcL3Num_CmbBox.Name = "CcL3Num_CmbBox"
        Me.CcL3Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL3Num_CmbBox.TabIndex = 274
        Me.CcL3Num_CmbBox.TabStop = False
        Me.CcL3Num_CmbBox.Text = "OFF"
        '
        'CcL3Ch_CmbBox
        '
        Me.CcL3Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL3Ch_CmbBox.DropDownHeight = 155
        Me.CcL3Ch_CmbBox.DropDownWidth = 50
        Me.CcL3Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL3Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL3Ch_CmbBox.FormattingEnabled = True
        Me.CcL3Ch_CmbBox.IntegralHeight = False
        Me.CcL3Ch_CmbBox.ItemHeight = 17
        Me.CcL3Ch_CmbBox.Location = New System.Drawing.Point(110, 120)
        Me.CcL3Ch_CmbBox.Name = "CcL3Ch_CmbBox"
        Me.CcL3Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcL3Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL3Ch_CmbBox.TabIndex = 273
        Me.CcL3Ch_CmbBox.TabStop = False
        Me.CcL3Ch_CmbBox.Text = "1"
        '
        'CcL2VOff_CmbBox
        '
        Me.CcL2VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL2VOff_CmbBox.DropDownHeight = 155
        Me.CcL2VOff_CmbBox.DropDownWidth = 50
        Me.CcL2VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL2VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL2VOff_CmbBox.FormattingEnabled = True
        Me.CcL2VOff_CmbBox.IntegralHeight = False
        Me.CcL2VOff_CmbBox.ItemHeight = 17
        Me.CcL2VOff_CmbBox.Location = New System.Drawing.Point(320, 80)
        Me.CcL2VOff_CmbBox.Name = "CcL2VOff_CmbBox"
        Me.CcL2VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL2VOff_CmbBox.TabIndex = 272
        Me.CcL2VOff_CmbBox.TabStop = False
        Me.CcL2VOff_CmbBox.Text = "0"
        '
        'CcL2VOn_CmbBox
        '
        Me.CcL2VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL2VOn_CmbBox.DropDownHeight = 155
        Me.CcL2VOn_CmbBox.DropDownWidth = 50
        Me.CcL2VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL2VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL2VOn_CmbBox.FormattingEnabled = True
        Me.CcL2VOn_CmbBox.IntegralHeight = False
        Me.CcL2VOn_CmbBox.ItemHeight = 17
        Me.CcL2VOn_CmbBox.Location = New System.Drawing.Point(250, 80)
        Me.CcL2VOn_CmbBox.Name = "CcL2VOn_CmbBox"
        Me.CcL2VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL2VOn_CmbBox.TabIndex = 271
        Me.CcL2VOn_CmbBox.TabStop = False
        Me.CcL2VOn_CmbBox.Text = "127"
        '
        'CcL2Num_CmbBox
        '
        Me.CcL2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcL2Num_CmbBox.DropDownHeight = 155
        Me.CcL2Num_CmbBox.DropDownWidth = 50
        Me.CcL2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcL2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcL2Num_CmbBox.FormattingEnabled = True
        Me.CcL2Num_CmbBox.IntegralHeight = False
        Me.CcL2Num_CmbBox.ItemHeight = 17
        Me.CcL2Num_CmbBox.Location = New System.Drawing.Point(180, 80)
        Me.CcL2Num_CmbBox.Name = "CcL2Num_CmbBox"
        Me.CcL2Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcL2Num_CmbBox.TabIndex = 270
        Me.CcL2Num_CmbBox.TabStop = False
        Me.CcL2Num_CmbBox.Text = "OFF"
        '
        'Ia02Label
        '
        Me.Ia02Label.AutoSize = True
        Me.Ia02Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia02Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia02Label.ForeColor = System.Drawing.Color.White
        Me.Ia02Label.Location = New System.Drawing.Point(15, 85)
        Me.Ia02Label.Name = "Ia02Label"
        Me.Ia02Label.Size = New System.Drawing.Size(55, 15)
        Me.Ia02Label.TabIndex = 290
        Me.Ia02Label.Text = "  CC.L2  "
        '
        'Ia03Label
        '
        Me.Ia03Label.AutoSize = True
        Me.Ia03Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia03Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia03Label.ForeColor = System.Drawing.Color.White
        Me.Ia03Label.Location = New System.Drawing.Point(15, 125)
        Me.Ia03Label.Name = "Ia03Label"
        Me.Ia03Label.Size = New System.Drawing.Size(55, 15)
        Me.Ia03Label.TabIndex = 291
        Me.Ia03Label.Text = "  CC.L3  "
        '
        'Ia04Label
        '
        Me.Ia04Label.AutoSize = True
        Me.Ia04Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia04Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia04Label.ForeColor = System.Drawing.Color.White
        Me.Ia04Label.Location = New System.Drawing.Point(15, 165)
        Me.Ia04Label.Name = "Ia04Label"
        Me.Ia04Label.Size = New System.Drawing.Size(55, 15)
        Me.Ia04Label.TabIndex = 292
        Me.Ia04Label.Text = "  CC.L4  "
        '
        'Ia05Label
        '
        Me.Ia05Label.AutoSize = True
        Me.Ia05Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ia05Label.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Ia05Label.ForeColor = System.Drawing.Color.White
        Me.Ia05Label.Location = New System.Drawing.Point(15, 205)
        Me.Ia05Label.Name = "Ia05Label"
        Me.Ia05Label.Size = New System.Drawing.Size(55, 15)
        Me.Ia05Label.TabIndex = 293
        Me.Ia05Label.Text = "  CC.L5  "
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Label42)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.Label40)
        Me.TabPage6.Controls.Add(Me.Label39)
        Me.TabPage6.Controls.Add(Me.Label38)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Controls.Add(Me.CcF1Ch_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC1Ch_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC1Num_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC1VOn_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC1VOff_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC2Ch_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC2Num_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC2VOn_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC2VOff_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC3Ch_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcF1Num_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC3Num_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcF1VOn_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC3VOn_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcF1VOff_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcC3VOff_CmbBox)
        Me.TabPage6.Controls.Add(Me.CcF2Num_CmbBox)
        Me.TabPage6.Controls.Add(Me.Ia08Label)
        Me.TabPage6.Controls.Add(Me.CcF2VOn_CmbBox)
        Me.TabPage6.Controls.Add(Me.Ia09Label)
        Me.TabPage6.Controls.Add(Me.CcF2VOff_CmbBox)
        Me.TabPage6.Controls.Add(Me.Ia10Label)
        Me.TabPage6.Controls.Add(Me.Ia07Label)
        Me.TabPage6.Controls.Add(Me.CcF2Ch_CmbBox)
        Me.TabPage6.Controls.Add(Me.Ia06Label)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(400, 246)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "IA2"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(88, 210)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 13)
        Me.Label42.TabIndex = 340
        Me.Label42.Text = "C3"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(88, 170)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(20, 13)
        Me.Label41.TabIndex = 339
        Me.Label41.Text = "C2"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(88, 130)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(20, 13)
        Me.Label40.TabIndex = 338
        Me.Label40.Text = "C1"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(88, 90)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 13)
        Me.Label39.TabIndex = 337
        Me.Label39.Text = "F2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(88, 50)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 13)
        Me.Label38.TabIndex = 299
        Me.Label38.Text = "F1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(120, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 17)
        Me.Label10.TabIndex = 336
        Me.Label10.Text = "CH"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(178, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 17)
        Me.Label9.TabIndex = 335
        Me.Label9.Text = "#NUM"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(255, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 17)
        Me.Label6.TabIndex = 334
        Me.Label6.Text = "V.ON"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(323, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 17)
        Me.Label5.TabIndex = 333
        Me.Label5.Text = "V.OFF"
        '
        'CcF1Ch_CmbBox
        '
        Me.CcF1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF1Ch_CmbBox.DropDownHeight = 155
        Me.CcF1Ch_CmbBox.DropDownWidth = 50
        Me.CcF1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF1Ch_CmbBox.FormattingEnabled = True
        Me.CcF1Ch_CmbBox.IntegralHeight = False
        Me.CcF1Ch_CmbBox.ItemHeight = 17
        Me.CcF1Ch_CmbBox.Location = New System.Drawing.Point(110, 40)
        Me.CcF1Ch_CmbBox.Name = "CcF1Ch_CmbBox"
        Me.CcF1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcF1Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcF1Ch_CmbBox.TabIndex = 309
        Me.CcF1Ch_CmbBox.TabStop = False
        Me.CcF1Ch_CmbBox.Text = "1"
        '
        'CcC1Ch_CmbBox
        '
        Me.CcC1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC1Ch_CmbBox.DropDownHeight = 155
        Me.CcC1Ch_CmbBox.DropDownWidth = 50
        Me.CcC1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC1Ch_CmbBox.FormattingEnabled = True
        Me.CcC1Ch_CmbBox.IntegralHeight = False
        Me.CcC1Ch_CmbBox.ItemHeight = 17
        Me.CcC1Ch_CmbBox.Location = New System.Drawing.Point(110, 120)
        Me.CcC1Ch_CmbBox.Name = "CcC1Ch_CmbBox"
        Me.CcC1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcC1Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC1Ch_CmbBox.TabIndex = 294
        Me.CcC1Ch_CmbBox.TabStop = False
        Me.CcC1Ch_CmbBox.Text = "1"
        '
        'CcC1Num_CmbBox
        '
        Me.CcC1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC1Num_CmbBox.DropDownHeight = 155
        Me.CcC1Num_CmbBox.DropDownWidth = 50
        Me.CcC1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC1Num_CmbBox.FormattingEnabled = True
        Me.CcC1Num_CmbBox.IntegralHeight = False
        Me.CcC1Num_CmbBox.ItemHeight = 17
        Me.CcC1Num_CmbBox.Location = New System.Drawing.Point(180, 120)
        Me.CcC1Num_CmbBox.Name = "CcC1Num_CmbBox"
        Me.CcC1Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC1Num_CmbBox.TabIndex = 295
        Me.CcC1Num_CmbBox.TabStop = False
        Me.CcC1Num_CmbBox.Text = "OFF"
        '
        'CcC1VOn_CmbBox
        '
        Me.CcC1VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC1VOn_CmbBox.DropDownHeight = 155
        Me.CcC1VOn_CmbBox.DropDownWidth = 50
        Me.CcC1VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC1VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC1VOn_CmbBox.FormattingEnabled = True
        Me.CcC1VOn_CmbBox.IntegralHeight = False
        Me.CcC1VOn_CmbBox.ItemHeight = 17
        Me.CcC1VOn_CmbBox.Location = New System.Drawing.Point(250, 120)
        Me.CcC1VOn_CmbBox.Name = "CcC1VOn_CmbBox"
        Me.CcC1VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC1VOn_CmbBox.TabIndex = 296
        Me.CcC1VOn_CmbBox.TabStop = False
        Me.CcC1VOn_CmbBox.Text = "127"
        '
        'CcC1VOff_CmbBox
        '
        Me.CcC1VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC1VOff_CmbBox.DropDownHeight = 155
        Me.CcC1VOff_CmbBox.DropDownWidth = 50
        Me.CcC1VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC1VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC1VOff_CmbBox.FormattingEnabled = True
        Me.CcC1VOff_CmbBox.IntegralHeight = False
        Me.CcC1VOff_CmbBox.ItemHeight = 17
        Me.CcC1VOff_CmbBox.Location = New System.Drawing.Point(320, 120)
        Me.CcC1VOff_CmbBox.Name = "CcC1VOff_CmbBox"
        Me.CcC1VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC1VOff_CmbBox.TabIndex = 297
        Me.CcC1VOff_CmbBox.TabStop = False
        Me.CcC1VOff_CmbBox.Text = "0"
        '
        'CcC2Ch_CmbBox
        '
        Me.CcC2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC2Ch_CmbBox.DropDownHeight = 155
        Me.CcC2Ch_CmbBox.DropDownWidth = 50
        Me.CcC2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC2Ch_CmbBox.FormattingEnabled = True
        Me.CcC2Ch_CmbBox.IntegralHeight = False
        Me.CcC2Ch_CmbBox.ItemHeight = 17
        Me.CcC2Ch_CmbBox.Location = New System.Drawing.Point(110, 160)
        Me.CcC2Ch_CmbBox.Name = "CcC2Ch_CmbBox"
        Me.CcC2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcC2Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC2Ch_CmbBox.TabIndex = 298
        Me.CcC2Ch_CmbBox.TabStop = False
        Me.CcC2Ch_CmbBox.Text = "1"
        '
        'CcC2Num_CmbBox
        '
        Me.CcC2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC2Num_CmbBox.DropDownHeight = 155
        Me.CcC2Num_CmbBox.DropDownWidth = 50
        Me.CcC2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC2Num_CmbBox.FormattingEnabled = True
        Me.CcC2Num_CmbBox.IntegralHeight = False
        Me.CcC2Num_CmbBox.ItemHeight = 17
        Me.CcC2Num_CmbBox.Location = New System.Drawing.Point(180, 160)
        Me.CcC2Num_CmbBox.Name = "CcC2Num_CmbBox"
        Me.CcC2Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC2Num_CmbBox.TabIndex = 299
        Me.CcC2Num_CmbBox.TabStop = False
        Me.CcC2Num_CmbBox.Text = "OFF"
        '
        'CcC2VOn_CmbBox
        '
        Me.CcC2VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC2VOn_CmbBox.DropDownHeight = 155
        Me.CcC2VOn_CmbBox.DropDownWidth = 50
        Me.CcC2VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC2VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC2VOn_CmbBox.FormattingEnabled = True
        Me.CcC2VOn_CmbBox.IntegralHeight = False
        Me.CcC2VOn_CmbBox.ItemHeight = 17
        Me.CcC2VOn_CmbBox.Location = New System.Drawing.Point(250, 160)
        Me.CcC2VOn_CmbBox.Name = "CcC2VOn_CmbBox"
        Me.CcC2VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC2VOn_CmbBox.TabIndex = 300
        Me.CcC2VOn_CmbBox.TabStop = False
        Me.CcC2VOn_CmbBox.Text = "127"
        '
        'CcC2VOff_CmbBox
        '
        Me.CcC2VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC2VOff_CmbBox.DropDownHeight = 155
        Me.CcC2VOff_CmbBox.DropDownWidth = 50
        Me.CcC2VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC2VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC2VOff_CmbBox.FormattingEnabled = True
        Me.CcC2VOff_CmbBox.IntegralHeight = False
        Me.CcC2VOff_CmbBox.ItemHeight = 17
        Me.CcC2VOff_CmbBox.Location = New System.Drawing.Point(320, 160)
        Me.CcC2VOff_CmbBox.Name = "CcC2VOff_CmbBox"
        Me.CcC2VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC2VOff_CmbBox.TabIndex = 301
        Me.CcC2VOff_CmbBox.TabStop = False
        Me.CcC2VOff_CmbBox.Text = "0"
        '
        'CcC3Ch_CmbBox
        '
        Me.CcC3Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC3Ch_CmbBox.DropDownHeight = 155
        Me.CcC3Ch_CmbBox.DropDownWidth = 50
        Me.CcC3Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC3Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC3Ch_CmbBox.FormattingEnabled = True
        Me.CcC3Ch_CmbBox.IntegralHeight = False
        Me.CcC3Ch_CmbBox.ItemHeight = 17
        Me.CcC3Ch_CmbBox.Location = New System.Drawing.Point(110, 200)
        Me.CcC3Ch_CmbBox.Name = "CcC3Ch_CmbBox"
        Me.CcC3Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CcC3Ch_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC3Ch_CmbBox.TabIndex = 302
        Me.CcC3Ch_CmbBox.TabStop = False
        Me.CcC3Ch_CmbBox.Text = "1"
        '
        'CcF1Num_CmbBox
        '
        Me.CcF1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF1Num_CmbBox.DropDownHeight = 155
        Me.CcF1Num_CmbBox.DropDownWidth = 50
        Me.CcF1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF1Num_CmbBox.FormattingEnabled = True
        Me.CcF1Num_CmbBox.IntegralHeight = False
        Me.CcF1Num_CmbBox.ItemHeight = 17
        Me.CcF1Num_CmbBox.Location = New System.Drawing.Point(180, 40)
        Me.CcF1Num_CmbBox.Name = "CcF1Num_CmbBox"
        Me.CcF1Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcF1Num_CmbBox.TabIndex = 313
        Me.CcF1Num_CmbBox.TabStop = False
        Me.CcF1Num_CmbBox.Text = "OFF"
        '
        'CcC3Num_CmbBox
        '
        Me.CcC3Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC3Num_CmbBox.DropDownHeight = 155
        Me.CcC3Num_CmbBox.DropDownWidth = 50
        Me.CcC3Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC3Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC3Num_CmbBox.FormattingEnabled = True
        Me.CcC3Num_CmbBox.IntegralHeight = False
        Me.CcC3Num_CmbBox.ItemHeight = 17
        Me.CcC3Num_CmbBox.Location = New System.Drawing.Point(180, 200)
        Me.CcC3Num_CmbBox.Name = "CcC3Num_CmbBox"
        Me.CcC3Num_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC3Num_CmbBox.TabIndex = 303
        Me.CcC3Num_CmbBox.TabStop = False
        Me.CcC3Num_CmbBox.Text = "OFF"
        '
        'CcF1VOn_CmbBox
        '
        Me.CcF1VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF1VOn_CmbBox.DropDownHeight = 155
        Me.CcF1VOn_CmbBox.DropDownWidth = 50
        Me.CcF1VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF1VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF1VOn_CmbBox.FormattingEnabled = True
        Me.CcF1VOn_CmbBox.IntegralHeight = False
        Me.CcF1VOn_CmbBox.ItemHeight = 17
        Me.CcF1VOn_CmbBox.Location = New System.Drawing.Point(250, 40)
        Me.CcF1VOn_CmbBox.Name = "CcF1VOn_CmbBox"
        Me.CcF1VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcF1VOn_CmbBox.TabIndex = 314
        Me.CcF1VOn_CmbBox.TabStop = False
        Me.CcF1VOn_CmbBox.Text = "127"
        '
        'CcC3VOn_CmbBox
        '
        Me.CcC3VOn_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC3VOn_CmbBox.DropDownHeight = 155
        Me.CcC3VOn_CmbBox.DropDownWidth = 50
        Me.CcC3VOn_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC3VOn_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC3VOn_CmbBox.FormattingEnabled = True
        Me.CcC3VOn_CmbBox.IntegralHeight = False
        Me.CcC3VOn_CmbBox.ItemHeight = 17
        Me.CcC3VOn_CmbBox.Location = New System.Drawing.Point(250, 200)
        Me.CcC3VOn_CmbBox.Name = "CcC3VOn_CmbBox"
        Me.CcC3VOn_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC3VOn_CmbBox.TabIndex = 304
        Me.CcC3VOn_CmbBox.TabStop = False
        Me.CcC3VOn_CmbBox.Text = "127"
        '
        'CcF1VOff_CmbBox
        '
        Me.CcF1VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF1VOff_CmbBox.DropDownHeight = 155
        Me.CcF1VOff_CmbBox.DropDownWidth = 50
        Me.CcF1VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcF1VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcF1VOff_CmbBox.FormattingEnabled = True
        Me.CcF1VOff_CmbBox.IntegralHeight = False
        Me.CcF1VOff_CmbBox.ItemHeight = 17
        Me.CcF1VOff_CmbBox.Location = New System.Drawing.Point(320, 40)
        Me.CcF1VOff_CmbBox.Name = "CcF1VOff_CmbBox"
        Me.CcF1VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcF1VOff_CmbBox.TabIndex = 315
        Me.CcF1VOff_CmbBox.TabStop = False
        Me.CcF1VOff_CmbBox.Text = "0"
        '
        'CcC3VOff_CmbBox
        '
        Me.CcC3VOff_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcC3VOff_CmbBox.DropDownHeight = 155
        Me.CcC3VOff_CmbBox.DropDownWidth = 50
        Me.CcC3VOff_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CcC3VOff_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.CcC3VOff_CmbBox.FormattingEnabled = True
        Me.CcC3VOff_CmbBox.IntegralHeight = False
        Me.CcC3VOff_CmbBox.ItemHeight = 17
        Me.CcC3VOff_CmbBox.Location = New System.Drawing.Point(320, 200)
        Me.CcC3VOff_CmbBox.Name = "CcC3VOff_CmbBox"
        Me.CcC3VOff_CmbBox.Size = New System.Drawing.Size(60, 25)
        Me.CcC3VOff_CmbBox.TabIndex = 305
        Me.CcC3VOff_CmbBox.TabStop = False
        Me.CcC3VOff_CmbBox.Text = "0"
        '
        'CcF2Num_CmbBox
        '
        Me.CcF2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcF2Num_CmbBox.DropDownHeight = 155
        Me.CcF2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
