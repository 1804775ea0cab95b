''' <summary>
''' The check box of the loop and function switches L1-C3 on the preset tab.
''' </summary>
Public Class newCheckBox
    Inherits CheckBox
End Class
