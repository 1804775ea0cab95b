Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CcMTCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcMTNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcMTVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcMTVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF1VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF1VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Ia07Label As System.Windows.Forms.Label
    Friend WithEvents Ia06Label As System.Windows.Forms.Label
    Friend WithEvents CcF1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Ia10Label As System.Windows.Forms.Label
    Friend WithEvents Ia09Label As System.Windows.Forms.Label
    Friend WithEvents Ia08Label As System.Windows.Forms.Label
    Friend WithEvents CcC3VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC1VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC1VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Ia05Label As System.Windows.Forms.Label
    Friend WithEvents Ia04Label As System.Windows.Forms.Label
    Friend WithEvents Ia03Label As System.Windows.Forms.Label
    Friend WithEvents Ia02Label As System.Windows.Forms.Label
    Friend WithEvents Ia01Label As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
End Class
