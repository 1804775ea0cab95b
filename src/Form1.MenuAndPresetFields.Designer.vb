Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromSELVONEXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToSELVONEXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MINComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MOUTComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents List_Preset As System.Windows.Forms.ListBox
    Friend WithEvents TxtPresetTitle As System.Windows.Forms.TextBox
    Friend WithEvents PresetTitleLabel As System.Windows.Forms.Label
    Friend WithEvents TitleNumber As System.Windows.Forms.Label
    Friend WithEvents ListPresetLabel As System.Windows.Forms.Label
    Friend WithEvents CombinationLabel As System.Windows.Forms.Label
    Friend WithEvents PresetTitlePanel As System.Windows.Forms.Panel
    Friend WithEvents Pc1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc1Lsb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc1Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents PcTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Pc4Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc4Lsb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc4Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc4Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc3Lsb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc3Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc2Num_CmbBox As System.Windows.Forms.ComboBox
End Class
