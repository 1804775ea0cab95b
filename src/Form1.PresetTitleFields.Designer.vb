Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents L1ChkBox As SelreRio.newCheckBox
    Friend WithEvents IA2Label As System.Windows.Forms.Label
    Friend WithEvents IA1Label As System.Windows.Forms.Label
    Friend WithEvents C3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents F2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents F1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents L5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents L4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents L3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents L2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents L1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CcTabPage As System.Windows.Forms.TabPage
    Friend WithEvents CC1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Cc1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc1Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc2Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc3Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc4Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc4Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc4Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CC4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CC3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CC2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As Label
End Class
