<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Pc3Ch_CmbBox
        '
        Me.Pc3Ch_CmbBox.Location = New System.Drawing.Point(180, 94)
        Me.Pc3Ch_CmbBox.Name = "Pc3Ch_CmbBox"
        Me.Pc3Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc3Ch_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc3Ch_CmbBox.TabIndex = 70
        Me.Pc3Ch_CmbBox.TabStop = False
        Me.Pc3Ch_CmbBox.Text = "3"
        '
        'Pc3Msb_CmbBox
        '
        Me.Pc3Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc3Msb_CmbBox.DropDownHeight = 155
        Me.Pc3Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc3Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc3Msb_CmbBox.FormattingEnabled = True
        Me.Pc3Msb_CmbBox.IntegralHeight = False
        Me.Pc3Msb_CmbBox.ItemHeight = 15
        Me.Pc3Msb_CmbBox.Location = New System.Drawing.Point(370, 94)
        Me.Pc3Msb_CmbBox.Name = "Pc3Msb_CmbBox"
        Me.Pc3Msb_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc3Msb_CmbBox.TabIndex = 71
        Me.Pc3Msb_CmbBox.TabStop = False
        Me.Pc3Msb_CmbBox.Text = "OFF"
        '
        'Pc3Lsb_CmbBox
        '
        Me.Pc3Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc3Lsb_CmbBox.DropDownHeight = 155
        Me.Pc3Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc3Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc3Lsb_CmbBox.FormattingEnabled = True
        Me.Pc3Lsb_CmbBox.IntegralHeight = False
        Me.Pc3Lsb_CmbBox.ItemHeight = 15
        Me.Pc3Lsb_CmbBox.Location = New System.Drawing.Point(465, 94)
        Me.Pc3Lsb_CmbBox.Name = "Pc3Lsb_CmbBox"
        Me.Pc3Lsb_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc3Lsb_CmbBox.TabIndex = 72
        Me.Pc3Lsb_CmbBox.TabStop = False
        Me.Pc3Lsb_CmbBox.Text = "OFF"
        '
        'Pc3Num_CmbBox
        '
        Me.Pc3Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc3Num_CmbBox.DropDownHeight = 155
        Me.Pc3Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc3Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc3Num_CmbBox.FormattingEnabled = True
        Me.Pc3Num_CmbBox.IntegralHeight = False
        Me.Pc3Num_CmbBox.ItemHeight = 15
        Me.Pc3Num_CmbBox.Location = New System.Drawing.Point(275, 94)
        Me.Pc3Num_CmbBox.Name = "Pc3Num_CmbBox"
        Me.Pc3Num_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc3Num_CmbBox.TabIndex = 73
        Me.Pc3Num_CmbBox.TabStop = False
        Me.Pc3Num_CmbBox.Text = "OFF"
        '
        'Pc4Ch_CmbBox
        '
        Me.Pc4Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc4Ch_CmbBox.DropDownHeight = 155
        Me.Pc4Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc4Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc4Ch_CmbBox.FormattingEnabled = True
        Me.Pc4Ch_CmbBox.IntegralHeight = False
        Me.Pc4Ch_CmbBox.ItemHeight = 15
        Me.Pc4Ch_CmbBox.Location = New System.Drawing.Point(180, 129)
        Me.Pc4Ch_CmbBox.Name = "Pc4Ch_CmbBox"
        Me.Pc4Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pc4Ch_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc4Ch_CmbBox.TabIndex = 74
        Me.Pc4Ch_CmbBox.TabStop = False
        Me.Pc4Ch_CmbBox.Text = "4"
        '
        'Pc4Msb_CmbBox
        '
        Me.Pc4Msb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc4Msb_CmbBox.DropDownHeight = 155
        Me.Pc4Msb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc4Msb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc4Msb_CmbBox.FormattingEnabled = True
        Me.Pc4Msb_CmbBox.IntegralHeight = False
        Me.Pc4Msb_CmbBox.ItemHeight = 15
        Me.Pc4Msb_CmbBox.Location = New System.Drawing.Point(370, 129)
        Me.Pc4Msb_CmbBox.Name = "Pc4Msb_CmbBox"
        Me.Pc4Msb_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc4Msb_CmbBox.TabIndex = 75
        Me.Pc4Msb_CmbBox.TabStop = False
        Me.Pc4Msb_CmbBox.Text = "OFF"
        '
        'Pc4Lsb_CmbBox
        '
        Me.Pc4Lsb_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc4Lsb_CmbBox.DropDownHeight = 155
        Me.Pc4Lsb_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc4Lsb_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc4Lsb_CmbBox.FormattingEnabled = True
        Me.Pc4Lsb_CmbBox.IntegralHeight = False
        Me.Pc4Lsb_CmbBox.ItemHeight = 15
        Me.Pc4Lsb_CmbBox.Location = New System.Drawing.Point(465, 129)
        Me.Pc4Lsb_CmbBox.Name = "Pc4Lsb_CmbBox"
        Me.Pc4Lsb_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc4Lsb_CmbBox.TabIndex = 76
        Me.Pc4Lsb_CmbBox.TabStop = False
        Me.Pc4Lsb_CmbBox.Text = "127"
        '
        'Pc4Num_CmbBox
        '
        Me.Pc4Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pc4Num_CmbBox.DropDownHeight = 155
        Me.Pc4Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pc4Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Pc4Num_CmbBox.FormattingEnabled = True
        Me.Pc4Num_CmbBox.IntegralHeight = False
        Me.Pc4Num_CmbBox.ItemHeight = 15
        Me.Pc4Num_CmbBox.Location = New System.Drawing.Point(275, 129)
        Me.Pc4Num_CmbBox.Name = "Pc4Num_CmbBox"
        Me.Pc4Num_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Pc4Num_CmbBox.TabIndex = 77
        Me.Pc4Num_CmbBox.TabStop = False
        Me.Pc4Num_CmbBox.Text = "OFF"
        '
        'CcTabPage
        '
        Me.CcTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CcTabPage.Controls.Add(Me.Label31)
        Me.CcTabPage.Controls.Add(Me.Label30)
        Me.CcTabPage.Controls.Add(Me.Label27)
        Me.CcTabPage.Controls.Add(Me.Label26)
        Me.CcTabPage.Controls.Add(Me.CC4TextBox)
        Me.CcTabPage.Controls.Add(Me.CC3TextBox)
        Me.CcTabPage.Controls.Add(Me.CC2TextBox)
        Me.CcTabPage.Controls.Add(Me.CC1TextBox)
        Me.CcTabPage.Controls.Add(Me.Label48)
        Me.CcTabPage.Controls.Add(Me.Label47)
        Me.CcTabPage.Controls.Add(Me.Label46)
        Me.CcTabPage.Controls.Add(Me.Cc1Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc1Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc1Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc2Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc2Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc2Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc3Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc3Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc3Val_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc4Ch_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc4Num_CmbBox)
        Me.CcTabPage.Controls.Add(Me.Cc4Val_CmbBox)
        Me.CcTabPage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CcTabPage.Location = New System.Drawing.Point(4, 26)
        Me.CcTabPage.Name = "CcTabPage"
        Me.CcTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.CcTabPage.Size = New System.Drawing.Size(558, 160)
        Me.CcTabPage.TabIndex = 1
        Me.CcTabPage.Text = " CONTROL CHANGE "
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(157, 139)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 13)
        Me.Label31.TabIndex = 144
        Me.Label31.Text = "CC.4"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(157, 104)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 13)
        Me.Label30.TabIndex = 143
        Me.Label30.Text = "CC.3"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(157, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 13)
        Me.Label27.TabIndex = 142
        Me.Label27.Text = "CC.2"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(157, 34)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 13)
        Me.Label26.TabIndex = 141
        Me.Label26.Text = "CC.1"
        '
        'CC4TextBox
        '
        Me.CC4TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CC4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CC4TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CC4TextBox.ForeColor = System.Drawing.Color.White
        Me.CC4TextBox.Location = New System.Drawing.Point(55, 129)
        Me.CC4TextBox.MaxLength = 8
        Me.CC4TextBox.Name = "CC4TextBox"
        Me.CC4TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CC4TextBox.TabIndex = 140
        Me.CC4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CC3TextBox
        '
        Me.CC3TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CC3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CC3TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CC3TextBox.ForeColor = System.Drawing.Color.White
        Me.CC3TextBox.Location = New System.Drawing.Point(55, 94)
        Me.CC3TextBox.MaxLength = 8
        Me.CC3TextBox.Name = "CC3TextBox"
        Me.CC3TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CC3TextBox.TabIndex = 139
        Me.CC3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CC2TextBox
        '
        Me.CC2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CC2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CC2TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CC2TextBox.ForeColor = System.Drawing.Color.White
        Me.CC2TextBox.Location = New System.Drawing.Point(55, 59)
        Me.CC2TextBox.MaxLength = 8
        Me.CC2TextBox.Name = "CC2TextBox"
        Me.CC2TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CC2TextBox.TabIndex = 138
        Me.CC2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CC1TextBox
        '
        Me.CC1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CC1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CC1TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CC1TextBox.ForeColor = System.Drawing.Color.White
        Me.CC1TextBox.Location = New System.Drawing.Point(55, 24)
        Me.CC1TextBox.MaxLength = 8
        Me.CC1TextBox.Name = "CC1TextBox"
        Me.CC1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CC1TextBox.TabIndex = 137
        Me.CC1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(430, 6)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(50, 17)
        Me.Label48.TabIndex = 136
        Me.Label48.Text = "VALUE"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(320, 6)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(49, 17)
        Me.Label47.TabIndex = 135
        Me.Label47.Text = "#NUM"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(220, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 17)
        Me.Label46.TabIndex = 134
        Me.Label46.Text = "CH"
        '
        'Cc1Ch_CmbBox
        '
        Me.Cc1Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc1Ch_CmbBox.DropDownHeight = 155
        Me.Cc1Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc1Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc1Ch_CmbBox.FormattingEnabled = True
        Me.Cc1Ch_CmbBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Cc1Ch_CmbBox.IntegralHeight = False
        Me.Cc1Ch_CmbBox.Location = New System.Drawing.Point(210, 24)
        Me.Cc1Ch_CmbBox.Name = "Cc1Ch_CmbBox"
        Me.Cc1Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc1Ch_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc1Ch_CmbBox.TabIndex = 94
        Me.Cc1Ch_CmbBox.TabStop = False
        Me.Cc1Ch_CmbBox.Text = "16"
        '
        'Cc1Num_CmbBox
        '
        Me.Cc1Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc1Num_CmbBox.DropDownHeight = 155
        Me.Cc1Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc1Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc1Num_CmbBox.FormattingEnabled = True
        Me.Cc1Num_CmbBox.IntegralHeight = False
        Me.Cc1Num_CmbBox.Location = New System.Drawing.Point(320, 24)
        Me.Cc1Num_CmbBox.Name = "Cc1Num_CmbBox"
        Me.Cc1Num_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc1Num_CmbBox.TabIndex = 95
        Me.Cc1Num_CmbBox.TabStop = False
        Me.Cc1Num_CmbBox.Text = "OFF"
        '
        'Cc1Val_CmbBox
        '
        Me.Cc1Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc1Val_CmbBox.DropDownHeight = 155
        Me.Cc1Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc1Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc1Val_CmbBox.FormattingEnabled = True
        Me.Cc1Val_CmbBox.IntegralHeight = False
        Me.Cc1Val_CmbBox.Location = New System.Drawing.Point(430, 24)
        Me.Cc1Val_CmbBox.Name = "Cc1Val_CmbBox"
        Me.Cc1Val_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc1Val_CmbBox.TabIndex = 97
        Me.Cc1Val_CmbBox.TabStop = False
        Me.Cc1Val_CmbBox.Text = "0"
        '
        'Cc2Ch_CmbBox
        '
        Me.Cc2Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc2Ch_CmbBox.DropDownHeight = 155
        Me.Cc2Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc2Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc2Ch_CmbBox.FormattingEnabled = True
        Me.Cc2Ch_CmbBox.IntegralHeight = False
        Me.Cc2Ch_CmbBox.Location = New System.Drawing.Point(210, 59)
        Me.Cc2Ch_CmbBox.Name = "Cc2Ch_CmbBox"
        Me.Cc2Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc2Ch_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc2Ch_CmbBox.TabIndex = 98
        Me.Cc2Ch_CmbBox.TabStop = False
        Me.Cc2Ch_CmbBox.Text = "1"
        '
        'Cc2Num_CmbBox
        '
        Me.Cc2Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc2Num_CmbBox.DropDownHeight = 155
        Me.Cc2Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc2Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc2Num_CmbBox.FormattingEnabled = True
        Me.Cc2Num_CmbBox.IntegralHeight = False
        Me.Cc2Num_CmbBox.Location = New System.Drawing.Point(320, 59)
        Me.Cc2Num_CmbBox.Name = "Cc2Num_CmbBox"
        Me.Cc2Num_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc2Num_CmbBox.TabIndex = 99
        Me.Cc2Num_CmbBox.TabStop = False
        Me.Cc2Num_CmbBox.Text = "OFF"
        '
        'Cc2Val_CmbBox
        '
        Me.Cc2Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc2Val_CmbBox.DropDownHeight = 155
        Me.Cc2Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc2Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc2Val_CmbBox.FormattingEnabled = True
        Me.Cc2Val_CmbBox.IntegralHeight = False
        Me.Cc2Val_CmbBox.Location = New System.Drawing.Point(430, 59)
        Me.Cc2Val_CmbBox.Name = "Cc2Val_CmbBox"
        Me.Cc2Val_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc2Val_CmbBox.TabIndex = 101
        Me.Cc2Val_CmbBox.TabStop = False
        Me.Cc2Val_CmbBox.Text = "0"
        '
        'Cc3Ch_CmbBox
        '
        Me.Cc3Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc3Ch_CmbBox.DropDownHeight = 155
        Me.Cc3Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc3Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc3Ch_CmbBox.FormattingEnabled = True
        Me.Cc3Ch_CmbBox.IntegralHeight = False
        Me.Cc3Ch_CmbBox.Location = New System.Drawing.Point(210, 94)
        Me.Cc3Ch_CmbBox.Name = "Cc3Ch_CmbBox"
        Me.Cc3Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc3Ch_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc3Ch_CmbBox.TabIndex = 102
        Me.Cc3Ch_CmbBox.TabStop = False
        Me.Cc3Ch_CmbBox.Text = "1"
        '
        'Cc3Num_CmbBox
        '
        Me.Cc3Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc3Num_CmbBox.DropDownHeight = 155
        Me.Cc3Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc3Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc3Num_CmbBox.FormattingEnabled = True
        Me.Cc3Num_CmbBox.IntegralHeight = False
        Me.Cc3Num_CmbBox.Location = New System.Drawing.Point(320, 94)
        Me.Cc3Num_CmbBox.Name = "Cc3Num_CmbBox"
        Me.Cc3Num_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc3Num_CmbBox.TabIndex = 103
        Me.Cc3Num_CmbBox.TabStop = False
        Me.Cc3Num_CmbBox.Text = "OFF"
        '
        'Cc3Val_CmbBox
        '
        Me.Cc3Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc3Val_CmbBox.DropDownHeight = 155
        Me.Cc3Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc3Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc3Val_CmbBox.FormattingEnabled = True
        Me.Cc3Val_CmbBox.IntegralHeight = False
        Me.Cc3Val_CmbBox.Location = New System.Drawing.Point(430, 94)
        Me.Cc3Val_CmbBox.Name = "Cc3Val_CmbBox"
        Me.Cc3Val_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc3Val_CmbBox.TabIndex = 105
        Me.Cc3Val_CmbBox.TabStop = False
        Me.Cc3Val_CmbBox.Text = "0"
        '
        'Cc4Ch_CmbBox
        '
        Me.Cc4Ch_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc4Ch_CmbBox.DropDownHeight = 155
        Me.Cc4Ch_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc4Ch_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc4Ch_CmbBox.FormattingEnabled = True
        Me.Cc4Ch_CmbBox.IntegralHeight = False
        Me.Cc4Ch_CmbBox.Location = New System.Drawing.Point(210, 129)
        Me.Cc4Ch_CmbBox.Name = "Cc4Ch_CmbBox"
        Me.Cc4Ch_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cc4Ch_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc4Ch_CmbBox.TabIndex = 106
        Me.Cc4Ch_CmbBox.TabStop = False
        Me.Cc4Ch_CmbBox.Text = "1"
        '
        'Cc4Num_CmbBox
        '
        Me.Cc4Num_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc4Num_CmbBox.DropDownHeight = 155
        Me.Cc4Num_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc4Num_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc4Num_CmbBox.FormattingEnabled = True
        Me.Cc4Num_CmbBox.IntegralHeight = False
        Me.Cc4Num_CmbBox.Location = New System.Drawing.Point(320, 129)
        Me.Cc4Num_CmbBox.Name = "Cc4Num_CmbBox"
        Me.Cc4Num_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc4Num_CmbBox.TabIndex = 107
        Me.Cc4Num_CmbBox.TabStop = False
        Me.Cc4Num_CmbBox.Text = "OFF"
        '
        'Cc4Val_CmbBox
        '
        Me.Cc4Val_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Cc4Val_CmbBox.DropDownHeight = 155
        Me.Cc4Val_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cc4Val_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Cc4Val_CmbBox.FormattingEnabled = True
        Me.Cc4Val_CmbBox.IntegralHeight = False
        Me.Cc4Val_CmbBox.Location = New System.Drawing.Point(430, 129)
        Me.Cc4Val_CmbBox.Name = "Cc4Val_CmbBox"
        Me.Cc4Val_CmbBox.Size = New System.Drawing.Size(60, 23)
        Me.Cc4Val_CmbBox.TabIndex = 109
        Me.Cc4Val_CmbBox.TabStop = False
        Me.Cc4Val_CmbBox.Text = "0"
        '
        'PresetTitlePanel
        '
        Me.PresetTitlePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PresetTitlePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresetTitlePanel.Controls.Add(Me.TxtPresetTitle)
        Me.PresetTitlePanel.Controls.Add(Me.TitleNumber)
        Me.PresetTitlePanel.Location = New System.Drawing.Point(260, 33)
        Me.PresetTitlePanel.Name = "PresetTitlePanel"
        Me.PresetTitlePanel.Size = New System.Drawing.Size(186, 67)
        Me.PresetTitlePanel.TabIndex = 61
        '
        'TxtPresetTitle
        '
        Me.TxtPresetTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.TxtPresetTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPresetTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TxtPresetTitle.ForeColor = System.Drawing.Color.White
        Me.TxtPresetTitle.Location = New System.Drawing.Point(14, 16)
        Me.TxtPresetTitle.MaxLength = 12
        Me.TxtPresetTitle.Name = "TxtPresetTitle"
        Me.TxtPresetTitle.Size = New System.Drawing.Size(155, 25)
        Me.TxtPresetTitle.TabIndex = 0
        Me.TxtPresetTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TitleNumber
        '
        Me.TitleNumber.AutoSize = True
        Me.TitleNumber.ForeColor = System.Drawing.Color.White
        Me.TitleNumber.Location = New System.Drawing.Point(120, 44)
        Me.TitleNumber.Name = "TitleNumber"
        Me.TitleNumber.Size = New System.Drawing.Size(33, 15)
        Me.TitleNumber.TabIndex = 57
        Me.TitleNumber.Text = "0/16"
        '
        'ListPresetLabel
        '
        Me.ListPresetLabel.AutoSize = True
        Me.ListPresetLabel.BackColor = System.Drawing.Color.Black
        Me.ListPresetLabel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ListPresetLabel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.ListPresetLabel.Location = New System.Drawing.Point(22, 11)
        Me.ListPresetLabel.Name = "ListPresetLabel"
        Me.ListPresetLabel.Size = New System.Drawing.Size(104, 20)
        Me.ListPresetLabel.TabIndex = 60
        Me.ListPresetLabel.Text = "PRESET LISTS"
        '
        'CombinationLabel
        '
        Me.CombinationLabel.AutoSize = True
        Me.CombinationLabel.BackColor = System.Drawing.Color.Black
        Me.CombinationLabel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CombinationLabel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.CombinationLabel.Location = New System.Drawing.Point(260, 114)
        Me.CombinationLabel.Name = "CombinationLabel"
        Me.CombinationLabel.Size = New System.Drawing.Size(121, 20)
        Me.CombinationLabel.TabIndex = 59
        Me.CombinationLabel.Text = "COMBINATION"
        '
        'PresetIaPanel
        '
        Me.PresetIaPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PresetIaPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresetIaPanel.Controls.Add(Me.Label21)
        Me.PresetIaPanel.Controls.Add(Me.Label20)
        Me.PresetIaPanel.Controls.Add(Me.Label18)
        Me.PresetIaPanel.Controls.Add(Me.Label17)
        Me.PresetIaPanel.Controls.Add(Me.Label16)
        Me.PresetIaPanel.Controls.Add(Me.Label15)
        Me.PresetIaPanel.Controls.Add(Me.Label14)
        Me.PresetIaPanel.Controls.Add(Me.Label13)
        Me.PresetIaPanel.Controls.Add(Me.Label12)
        Me.PresetIaPanel.Controls.Add(Me.Label11)
        Me.PresetIaPanel.Controls.Add(Me.C3TextBox)
        Me.PresetIaPanel.Controls.Add(Me.C2TextBox)
        Me.PresetIaPanel.Controls.Add(Me.C1TextBox)
        Me.PresetIaPanel.Controls.Add(Me.F2TextBox)
        Me.PresetIaPanel.Controls.Add(Me.F1TextBox)
        Me.PresetIaPanel.Controls.Add(Me.L5TextBox)
        Me.PresetIaPanel.Controls.Add(Me.L4TextBox)
        Me.PresetIaPanel.Controls.Add(Me.L3TextBox)
        Me.PresetIaPanel.Controls.Add(Me.L2TextBox)
        Me.PresetIaPanel.Controls.Add(Me.L1TextBox)
        Me.PresetIaPanel.Controls.Add(Me.C3ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.C2ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.C1ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.F1ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L5ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L4ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.F2ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L3ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L2ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.L1ChkBox)
        Me.PresetIaPanel.Controls.Add(Me.IA2Label)
        Me.PresetIaPanel.Controls.Add(Me.IA1Label)
        Me.PresetIaPanel.Location = New System.Drawing.Point(260, 137)
        Me.PresetIaPanel.Name = "PresetIaPanel"
        Me.PresetIaPanel.Size = New System.Drawing.Size(566, 113)
        Me.PresetIaPanel.TabIndex = 58
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(465, 91)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 13)
        Me.Label21.TabIndex = 141
        Me.Label21.Text = "C3"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(370, 91)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 13)
        Me.Label20.TabIndex = 140
        Me.Label20.Text = "C2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(275, 91)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 13)
        Me.Label18.TabIndex = 139
        Me.Label18.Text = "C1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(180, 91)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 13)
        Me.Label17.TabIndex = 138
        Me.Label17.Text = "F1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(85, 91)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 13)
        Me.Label16.TabIndex = 137
        Me.Label16.Text = "F1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(465, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 13)
        Me.Label15.TabIndex = 136
        Me.Label15.Text = "L5"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(370, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 13)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "L4"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(275, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 13)
        Me.Label13.TabIndex = 134
        Me.Label13.Text = "L3"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(180, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 13)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "L2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(85, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 13)
        Me.Label11.TabIndex = 132
        Me.Label11.Text = "L1"
        '
        'C3TextBox
        '
        Me.C3TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.C3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C3TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.C3TextBox.ForeColor = System.Drawing.Color.White
        Me.C3TextBox.Location = New System.Drawing.Point(462, 65)
        Me.C3TextBox.MaxLength = 8
        Me.C3TextBox.Name = "C3TextBox"
        Me.C3TextBox.Size = New System.Drawing.Size(85, 23)
        Me.C3TextBox.TabIndex = 131
        Me.C3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C2TextBox
        '
        Me.C2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.C2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C2TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.C2TextBox.ForeColor = System.Drawing.Color.White
        Me.C2TextBox.Location = New System.Drawing.Point(367, 65)
        Me.C2TextBox.MaxLength = 8
        Me.C2TextBox.Name = "C2TextBox"
        Me.C2TextBox.Size = New System.Drawing.Size(85, 23)
        Me.C2TextBox.TabIndex = 130
        Me.C2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1TextBox
        '
        Me.C1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.C1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.C1TextBox.ForeColor = System.Drawing.Color.White
        Me.C1TextBox.Location = New System.Drawing.Point(272, 65)
        Me.C1TextBox.MaxLength = 8
        Me.C1TextBox.Name = "C1TextBox"
        Me.C1TextBox.Size = New System.Drawing.Size(85, 23)
        Me.C1TextBox.TabIndex = 129
        Me.C1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F2TextBox
        '
        Me.F2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.F2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F2TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F2TextBox.ForeColor = System.Drawing.Color.White
        Me.F2TextBox.Location = New System.Drawing.Point(177, 65)
        Me.F2TextBox.MaxLength = 8
        Me.F2TextBox.Name = "F2TextBox"
        Me.F2TextBox.Size = New System.Drawing.Size(85, 23)
        Me.F2TextBox.TabIndex = 128
        Me.F2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F1TextBox
        '
        Me.F1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.F1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F1TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1TextBox.ForeColor = System.Drawing.Color.White
        Me.F1TextBox.Location = New System.Drawing.Point(82, 65)
        Me.F1TextBox.MaxLength = 8
        Me.F1TextBox.Name = "F1TextBox"
        Me.F1TextBox.Size = New System.Drawing.Size(85, 23)
        Me.F1TextBox.TabIndex = 127
        Me.F1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L5TextBox
        '
        Me.L5TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.L5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L5TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.L5TextBox.ForeColor = System.Drawing.Color.White
        Me.L5TextBox.Location = New System.Drawing.Point(462, 10)
        Me.L5TextBox.MaxLength = 8
        Me.L5TextBox.Name = "L5TextBox"
        Me.L5TextBox.Size = New System.Drawing.Size(85, 23)
        Me.L5TextBox.TabIndex = 126
        Me.L5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L4TextBox
        '
        Me.L4TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.L4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L4TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.L4TextBox.ForeColor = System.Drawing.Color.White
        Me.L4TextBox.Location = New System.Drawing.Point(367, 10)
        Me.L4TextBox.MaxLength = 8
        Me.L4TextBox.Name = "L4TextBox"
        Me.L4TextBox.Size = New System.Drawing.Size(85, 23)
        Me.L4TextBox.TabIndex = 125
        Me.L4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L3TextBox
        '
        Me.L3TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.L3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L3TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.L3TextBox.ForeColor = System.Drawing.Color.White
        Me.L3TextBox.Location = New System.Drawing.Point(272, 10)
        Me.L3TextBox.MaxLength = 8
        Me.L3TextBox.Name = "L3TextBox"
        Me.L3TextBox.Size = New System.Drawing.Size(85, 23)
        Me.L3TextBox.TabIndex = 124
        Me.L3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L2TextBox
        '
        Me.L2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.L2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.L2TextBox.ForeColor = System.Drawing.Color.White
        Me.L2TextBox.Location = New System.Drawing.Point(177, 10)
        Me.L2TextBox.MaxLength = 8
        Me.L2TextBox.Name = "L2TextBox"
        Me.L2TextBox.Size = New System.Drawing.Size(85, 23)
        Me.L2TextBox.TabIndex = 123
        Me.L2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L1TextBox
        '
        Me.L1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.L1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1TextBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.L1TextBox.ForeColor = System.Drawing.Color.White
        Me.L1TextBox.Location = New System.Drawing.Point(82, 10)
        Me.L1TextBox.MaxLength = 8
        Me.L1TextBox.Name = "L1TextBox"
        Me.L1TextBox.Size = New System.Drawing.Size(85, 23)
        Me.L1TextBox.TabIndex = 105
        Me.L1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C3ChkBox
        '
        Me.C3ChkBox.AutoSize = True
        Me.C3ChkBox.Location = New System.Drawing.Point(500, 90)
        Me.C3ChkBox.Name = "C3ChkBox"
        Me.C3ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.C3ChkBox.TabIndex = 122
        Me.C3ChkBox.UseVisualStyleBackColor = True
        '
        'C2ChkBox
        '
        Me.C2ChkBox.AutoSize = True
        Me.C2ChkBox.Location = New System.Drawing.Point(405, 90)
        Me.C2ChkBox.Name = "C2ChkBox"
        Me.C2ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.C2ChkBox.TabIndex = 121
        Me.C2ChkBox.UseVisualStyleBackColor = True
        '
        'C1ChkBox
        '
        Me.C1ChkBox.AutoSize = True
        Me.C1ChkBox.Location = New System.Drawing.Point(310, 90)
        Me.C1ChkBox.Name = "C1ChkBox"
        Me.C1ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.C1ChkBox.TabIndex = 120
        Me.C1ChkBox.UseVisualStyleBackColor = True
        '
        'F1ChkBox
        '
        Me.F1ChkBox.AutoSize = True
        Me.F1ChkBox.Location = New System.Drawing.Point(120, 90)
        Me.F1ChkBox.Name = "F1ChkBox"
        Me.F1ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.F1ChkBox.TabIndex = 112
        Me.F1ChkBox.UseVisualStyleBackColor = True
        '
        'L5ChkBox
        '
        Me.L5ChkBox.AutoSize = True
        Me.L5ChkBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L5ChkBox.Location = New System.Drawing.Point(500, 35)
        Me.L5ChkBox.Name = "L5ChkBox"
        Me.L5ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L5ChkBox.TabIndex = 107
        Me.L5ChkBox.UseVisualStyleBackColor = True
        '
        'L4ChkBox
        '
        Me.L4ChkBox.AutoSize = True
        Me.L4ChkBox.Location = New System.Drawing.Point(405, 35)
        Me.L4ChkBox.Name = "L4ChkBox"
        Me.L4ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L4ChkBox.TabIndex = 106
        Me.L4ChkBox.UseVisualStyleBackColor = True
        '
        'F2ChkBox
        '
        Me.F2ChkBox.AutoSize = True
        Me.F2ChkBox.Location = New System.Drawing.Point(215, 90)
        Me.F2ChkBox.Name = "F2ChkBox"
        Me.F2ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.F2ChkBox.TabIndex = 112
        Me.F2ChkBox.UseVisualStyleBackColor = True
        '
        'L3ChkBox
        '
        Me.L3ChkBox.AutoSize = True
        Me.L3ChkBox.Location = New System.Drawing.Point(310, 35)
        Me.L3ChkBox.Name = "L3ChkBox"
        Me.L3ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L3ChkBox.TabIndex = 105
        Me.L3ChkBox.UseVisualStyleBackColor = True
        '
        'L2ChkBox
        '
        Me.L2ChkBox.AutoSize = True
        Me.L2ChkBox.Location = New System.Drawing.Point(215, 35)
        Me.L2ChkBox.Name = "L2ChkBox"
        Me.L2ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L2ChkBox.TabIndex = 104
        Me.L2ChkBox.UseVisualStyleBackColor = True
        '
        'L1ChkBox
        '
        Me.L1ChkBox.AutoSize = True
        Me.L1ChkBox.Location = New System.Drawing.Point(120, 35)
        Me.L1ChkBox.Name = "L1ChkBox"
        Me.L1ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.L1ChkBox.TabIndex = 103
        Me.L1ChkBox.UseVisualStyleBackColor = True
        '
        'IA2Label
        '
        Me.IA2Label.AutoSize = True
        Me.IA2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IA2Label.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.IA2Label.ForeColor = System.Drawing.Color.White
        Me.IA2Label.Location = New System.Drawing.Point(26, 72)
        Me.IA2Label.Name = "IA2Label"
        Me.IA2Label.Size = New System.Drawing.Size(39, 17)
        Me.IA2Label.TabIndex = 60
        Me.IA2Label.Text = " IA2 "
        '
        'IA1Label
        '
        Me.IA1Label.AutoSize = True
        Me.IA1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IA1Label.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.IA1Label.ForeColor = System.Drawing.Color.White
        Me.IA1Label.Location = New System.Drawing.Point(26, 18)
        Me.IA1Label.Name = "IA1Label"
        Me.IA1Label.Size = New System.Drawing.Size(39, 17)
        Me.IA1Label.TabIndex = 59
        Me.IA1Label.Text = " IA1 "
        '
        'PresetTitleLabel
        '
        Me.PresetTitleLabel.AutoSize = True
        Me.PresetTitleLabel.BackColor = System.Drawing.Color.Black
        Me.PresetTitleLabel.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PresetTitleLabel.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.PresetTitleLabel.Location = New System.Drawing.Point(260, 11)
        Me.PresetTitleLabel.Name = "PresetTitleLabel"
        Me.PresetTitleLabel.Size = New System.Drawing.Size(105, 20)
        Me.PresetTitleLabel.TabIndex = 56
        Me.PresetTitleLabel.Text = "PRESET TITLE"
        '
        'List_Preset
        '
        Me.List_Preset.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.List_Preset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_Preset.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_Preset.ForeColor = System.Drawing.Color.White
        Me.List_Preset.FormattingEnabled = True
        Me.List_Preset.ItemHeight = 15
        Me.List_Preset.Location = New System.Drawing.Point(19, 33)
        Me.List_Preset.Name = "List_Preset"
        Me.List_Preset.Size = New System.Drawing.Size(219, 422)
        Me.List_Preset.TabIndex = 54
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.UtilityPanel)
        Me.TabPage2.Controls.Add(Me.GlobalMidiPanel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(852, 480)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " GLOBAL SETTING "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TabControl2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.MidiOutThru_CmbBox)
        Me.Panel1.Controls.Add(Me.CcMTVOff_CmbBox)
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Panel1.Controls.Add(Me.CcMTVOn_CmbBox)
        Me.Panel1.Controls.Add(Me.MidiInCh_CmbBox)
        Me.Panel1.Controls.Add(Me.CcMTNum_CmbBox)
        Me.Panel1.Controls.Add(Me.Label128)
        Me.Panel1.Controls.Add(Me.CcMTCh_CmbBox)
        Me.Panel1.Location = New System.Drawing.Point(19, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(438, 425)
        Me.Panel1.TabIndex = 328
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
    End Sub

End Class
