''' <summary>
''' Home Page window. It shows the stored home page, and Save stores the text box's address in its
''' place, as Form1's Button17 does with the address bar.
''' </summary>
Public Class Home

    Private Sub Home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.HomePage
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.HomePage = TextBox1.Text
        MsgBox("Hompage settings saved.", MsgBoxStyle.OkOnly, "TorroBex Information")
    End Sub
End Class
