''' <summary>
''' On load the form shows an image. Its button re-enables Form1's TabControl1 and MenuStrip1 and
''' then closes this form, and the Label2 click handler does nothing.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PictureBox1.Image = My.Resources.iconme
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.TabControl1.Enabled = True
        Form1.MenuStrip1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub
End Class
