Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label119.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label119.Location = New System.Drawing.Point(22, 11)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(153, 20)
        Me.Label119.TabIndex = 58
        Me.Label119.Text = "CREATE/EDIT SONG"
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.Panel9)
        Me.TabPage7.Controls.Add(Me.Label136)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(852, 480)
        Me.TabPage7.TabIndex = 5
        Me.TabPage7.Text = " SET "
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label43)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.Panel9.Controls.Add(Me.Panel2)
        Me.Panel9.Controls.Add(Me.Label133)
        Me.Panel9.Controls.Add(Me.Panel12)
        Me.Panel9.Controls.Add(Me.Label130)
        Me.Panel9.Controls.Add(Me.Label131)
        Me.Panel9.Controls.Add(Me.List_AvSong)
        Me.Panel9.Controls.Add(Me.List_SongInSet)
        Me.Panel9.Controls.Add(Me.Label135)
        Me.Panel9.Controls.Add(Me.List_Set)
        Me.Panel9.Location = New System.Drawing.Point(19, 33)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(808, 406)
        Me.Panel9.TabIndex = 103
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(310, 274)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(78, 20)
        Me.Label32.TabIndex = 63
        Me.Label32.Text = "SET TITLE"
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.SetTitleNumber)
        Me.Panel2.Controls.Add(Me.TxtSetTitle)
        Me.Panel2.Location = New System.Drawing.Point(310, 298)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(186, 67)
        Me.Panel2.TabIndex = 109
        Me.SetTitleNumber.AutoSize = True
        Me.SetTitleNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.SetTitleNumber.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SetTitleNumber.ForeColor = System.Drawing.Color.White
        Me.SetTitleNumber.Location = New System.Drawing.Point(120, 44)
        Me.SetTitleNumber.Name = "SetTitleNumber"
        Me.SetTitleNumber.Size = New System.Drawing.Size(33, 15)
        Me.SetTitleNumber.TabIndex = 58
        Me.SetTitleNumber.Text = "0/16"
        Me.TxtSetTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.TxtSetTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSetTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TxtSetTitle.ForeColor = System.Drawing.Color.White
        Me.TxtSetTitle.Location = New System.Drawing.Point(14, 16)
        Me.TxtSetTitle.MaxLength = 12
        Me.TxtSetTitle.Name = "TxtSetTitle"
        Me.TxtSetTitle.Size = New System.Drawing.Size(155, 25)
        Me.TxtSetTitle.TabIndex = 1
        Me.TxtSetTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label133.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Location = New System.Drawing.Point(568, 253)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(79, 20)
        Me.Label133.TabIndex = 108
        Me.Label133.Text = "SET COPY"
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.SetCopy_Btn)
        Me.Panel12.Controls.Add(Me.Label134)
        Me.Panel12.Controls.Add(Me.SetCopy_CmbBox)
        Me.Panel12.Location = New System.Drawing.Point(568, 277)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(188, 89)
        Me.Panel12.TabIndex = 107
        Me.SetCopy_Btn.BackColor = System.Drawing.Color.Silver
        Me.SetCopy_Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetCopy_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SetCopy_Btn.ForeColor = System.Drawing.Color.Black
        Me.SetCopy_Btn.Location = New System.Drawing.Point(117, 10)
        Me.SetCopy_Btn.Name = "SetCopy_Btn"
        Me.SetCopy_Btn.Size = New System.Drawing.Size(50, 25)
        Me.SetCopy_Btn.TabIndex = 102
        Me.SetCopy_Btn.Text = "COPY"
        Me.SetCopy_Btn.UseVisualStyleBackColor = False
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label134.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(14, 24)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(65, 17)
        Me.Label134.TabIndex = 101
        Me.Label134.Text = "COPY TO"
        Me.SetCopy_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.SetCopy_CmbBox.DropDownHeight = 155
        Me.SetCopy_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetCopy_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SetCopy_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.SetCopy_CmbBox.FormattingEnabled = True
        Me.SetCopy_CmbBox.IntegralHeight = False
        Me.SetCopy_CmbBox.ItemHeight = 15
        Me.SetCopy_CmbBox.Location = New System.Drawing.Point(19, 46)
        Me.SetCopy_CmbBox.Name = "SetCopy_CmbBox"
        Me.SetCopy_CmbBox.Size = New System.Drawing.Size(150, 23)
        Me.SetCopy_CmbBox.TabIndex = 94
        Me.SetCopy_CmbBox.TabStop = False
        Me.SetCopy_CmbBox.Text = " SET01"
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label130.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Location = New System.Drawing.Point(550, 11)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(147, 20)
        Me.Label130.TabIndex = 61
        Me.Label130.Text = "AVAILABLE SONGS"
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label131.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(285, 11)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(134, 20)
        Me.Label131.TabIndex = 101
        Me.Label131.Text = "SONG IN SETLIST"
        Me.List_AvSong.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.List_AvSong.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_AvSong.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_AvSong.ForeColor = System.Drawing.Color.White
        Me.List_AvSong.FormattingEnabled = True
        Me.List_AvSong.ItemHeight = 15
        Me.List_AvSong.Location = New System.Drawing.Point(550, 36)
        Me.List_AvSong.Name = "List_AvSong"
        Me.List_AvSong.Size = New System.Drawing.Size(230, 197)
        Me.List_AvSong.TabIndex = 100
        Me.List_SongInSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.List_SongInSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_SongInSet.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_SongInSet.ForeColor = System.Drawing.Color.White
        Me.List_SongInSet.FormattingEnabled = True
        Me.List_SongInSet.ItemHeight = 15
        Me.List_SongInSet.Location = New System.Drawing.Point(286, 36)
        Me.List_SongInSet.Name = "List_SongInSet"
        Me.List_SongInSet.Size = New System.Drawing.Size(230, 212)
        Me.List_SongInSet.TabIndex = 99
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label135.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Location = New System.Drawing.Point(27, 11)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(72, 20)
        Me.Label135.TabIndex = 60
        Me.Label135.Text = "SETLISTS"
        Me.List_Set.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.List_Set.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_Set.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_Set.ForeColor = System.Drawing.Color.White
        Me.List_Set.FormattingEnabled = True
        Me.List_Set.ItemHeight = 15
        Me.List_Set.Location = New System.Drawing.Point(24, 36)
        Me.List_Set.Name = "List_Set"
        Me.List_Set.Size = New System.Drawing.Size(230, 332)
        Me.List_Set.TabIndex = 59
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Black
        Me.Label136.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label136.Location = New System.Drawing.Point(22, 11)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(165, 20)
        Me.Label136.TabIndex = 102
        Me.Label136.Text = "CREATE/EDIT SETLIST"
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.RichTextBox1)
        Me.TabPage5.Controls.Add(Me.Button1)
        Me.TabPage5.Controls.Add(Me.TextBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(852, 480)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = " TEST MODE "
        Me.RichTextBox1.BackColor = System.Drawing.Color.Black
        Me.RichTextBox1.ForeColor = System.Drawing.Color.White
        Me.RichTextBox1.Location = New System.Drawing.Point(20, 57)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(808, 386)
        Me.RichTextBox1.TabIndex = 29
        Me.RichTextBox1.Text = ""
        Me.Button1.Location = New System.Drawing.Point(189, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 33)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "CHECK"
        Me.Button1.UseVisualStyleBackColor = True
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(51, 18)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(118, 25)
        Me.TextBox1.TabIndex = 0
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label137.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(451, 7)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(64, 15)
        Me.Label137.TabIndex = 14
        Me.Label137.Text = " MIDI IN : "
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label138.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(667, 7)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(67, 15)
        Me.Label138.TabIndex = 15
        Me.Label138.Text = "MIDI OUT :"
        Me.ProgressBar4.Location = New System.Drawing.Point(968, 509)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(429, 3)
        Me.ProgressBar4.TabIndex = 108
        Me.UtilFs3_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.UtilFs3_CmbBox.DropDownHeight = 155
        Me.UtilFs3_CmbBox.DropDownWidth = 120
        Me.UtilFs3_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilFs3_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.UtilFs3_CmbBox.FormattingEnabled = True
        Me.UtilFs3_CmbBox.IntegralHeight = False
        Me.UtilFs3_CmbBox.ItemHeight = 13
        Me.UtilFs3_CmbBox.Location = New System.Drawing.Point(23, 374)
        Me.UtilFs3_CmbBox.Name = "UtilFs3_CmbBox"
        Me.UtilFs3_CmbBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UtilFs3_CmbBox.Size = New System.Drawing.Size(120, 21)
        Me.UtilFs3_CmbBox.TabIndex = 207
        Me.UtilFs3_CmbBox.TabStop = False
        Me.UtilFs3_CmbBox.Text = "LATCHED"
        Me.Timer9.Interval = 300
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(641, 125)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 28)
        Me.Button3.TabIndex = 100
        Me.Button3.Text = "<<"
        Me.Button3.UseVisualStyleBackColor = False
        Me.PictureBox2.Location = New System.Drawing.Point(968, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(700, 400)
        Me.PictureBox2.TabIndex = 105
        Me.PictureBox2.TabStop = False
        Me.PictureBox1.Location = New System.Drawing.Point(415, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(455, 27)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(698, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(82, 13)
        Me.Label43.TabIndex = 110
        Me.Label43.Text = "(Double-Click)"
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(705, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(82, 13)
        Me.Label44.TabIndex = 111
        Me.Label44.Text = "(Double-Click)"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(884, 562)
        Me.Controls.Add(Me.ProgressBar4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MOUTComboBox)
        Me.Controls.Add(Me.MINComboBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 600)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SELVONEX ME Editor V1.00"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.PresetBpmPanel.ResumeLayout(False)
        Me.PresetBpmPanel.PerformLayout()
        Me.PCcTabControl.ResumeLayout(False)
        Me.PcTabPage.ResumeLayout(False)
        Me.PcTabPage.PerformLayout()
        Me.CcTabPage.ResumeLayout(False)
        Me.CcTabPage.PerformLayout()
        Me.PresetTitlePanel.ResumeLayout(False)
        Me.PresetTitlePanel.PerformLayout()
        Me.PresetIaPanel.ResumeLayout(False)
        Me.PresetIaPanel.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
