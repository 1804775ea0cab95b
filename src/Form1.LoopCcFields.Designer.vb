Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents CcL1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL1VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL1VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents PresetIaPanel As System.Windows.Forms.Panel
    Friend WithEvents C3ChkBox As SelreRio.newCheckBox
    Friend WithEvents C2ChkBox As SelreRio.newCheckBox
    Friend WithEvents C1ChkBox As SelreRio.newCheckBox
    Friend WithEvents F1ChkBox As SelreRio.newCheckBox
    Friend WithEvents L5ChkBox As SelreRio.newCheckBox
    Friend WithEvents L4ChkBox As SelreRio.newCheckBox
    Friend WithEvents F2ChkBox As SelreRio.newCheckBox
    Friend WithEvents L3ChkBox As SelreRio.newCheckBox
    Friend WithEvents L2ChkBox As SelreRio.newCheckBox
End Class
