' Holds the field declarations for this part of the form: combo boxes, labels, panels, a tab
' control and a picture box declared WithEvents, plus plain arrays of check boxes, combo boxes,
' text boxes and labels. Because the fields are WithEvents, a Handles clause elsewhere in the
' class stays bound to whatever control the field currently holds, so assigning a new control to a
' field moves its handlers with it. The arrays give index-based access to controls, so one routine
' can walk a row of them with a loop counter.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "INIT Declarations"
    Friend WithEvents Pc2Lsb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc2Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PCCHLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Protected instead of Friend, so derived forms can reach this tab control while other types
    ''' in the assembly cannot.
    ''' </summary>
    Protected WithEvents PCcTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PresetBpmPanel As System.Windows.Forms.Panel
    Friend WithEvents BpmPBpm_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents BpmPSel_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Typed as Label despite Panel in its name, as is GlobalMidiPanel below, so only Label members
    ''' are available through these two fields.
    ''' </summary>
    Friend WithEvents UtilityPanel As System.Windows.Forms.Label
    Friend WithEvents GlobalMidiPanel As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents UtilOpMode_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents UtilDisplayBpm_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents UtilGlobalPreset_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents NULL_Label As System.Windows.Forms.Label
    Friend WithEvents UtilLpOnMute_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents UtilFs2_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents UtilFs1_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents UtilSpillOver_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents UtilTempoSyncTime_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents UtilTempoSyncWith_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents UtilDupPcSend_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents UtilMaxBankNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents UtilClickless_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label

    ' Control arrays that Form1_Load fills, so that a slot or entry number picks its control.
    Friend SelectIa_ChkBox() As CheckBox
    ''' <summary>
    ''' Each name in a declaration without bounds becomes its own ComboBox array and stays Nothing
    ''' until it is assigned, so indexing any of them before Form1_Load fills it throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend SelectPcCh_CmbBox(), SelectPcMsb_CmbBox(), SelectPcLsb_CmbBox(), SelectPcNum_CmbBox() As ComboBox
    Friend SelectCcCh_CmbBox(), SelectCcNum_CmbBox(), SelectCcVal_CmbBox(), SelectBpmP_CmbBox() As ComboBox
    Friend SelectGCcCh_CmbBox(), SelectGCcNum_CmbBox(), SelectGCcVOn_CmbBox(), SelectGCcVOff_CmbBox() As ComboBox
    Friend SelectUtilMenu_CmbBox() As ComboBox
    Friend SelectIaTitle_TxtBox(), SelectPcTitle_TxtBox(), SelectCcTitle_TxtBox() As TextBox
    ''' <summary>
    ''' None of these array fields is WithEvents, so Handles clauses cannot target them, and events
    ''' from their elements must be wired with AddHandler instead.
    ''' </summary>
    Friend SelectIa_Label() As Label
#End Region

End Class
