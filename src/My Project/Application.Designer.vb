Namespace My
    ' The application framework's start: Form1 is the main form, and the program ends when it closes.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SelreRio.Form1
        End Sub
    End Class
End Namespace
