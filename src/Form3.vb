''' <summary>
''' My Sapphire Information window. It lists the stored home page and the ten favorites, read when
''' the window opens.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Add("Home Page: " & My.Settings.HomePage)
        ListBox1.Items.Add("MyFavorites1: " & My.Settings.MyFavorites1)
        ListBox1.Items.Add("MyFavorites2: " & My.Settings.MyFavorites2)
        ListBox1.Items.Add("MyFavorites3: " & My.Settings.MyFavorites3)
        ListBox1.Items.Add("MyFavorites4: " & My.Settings.MyFavorites4)
        ListBox1.Items.Add("MyFavorites5: " & My.Settings.MyFavorites5)
        ListBox1.Items.Add("MyFavorites6: " & My.Settings.MyFavorites6)
        ' Slot 7 is stored under the setting named MyFavorties7.
        ListBox1.Items.Add("MyFavorites7: " & My.Settings.MyFavorties7)
        ListBox1.Items.Add("MyFavorites8: " & My.Settings.MyFavorites8)
        ListBox1.Items.Add("MyFavorites9: " & My.Settings.MyFavorites9)
        ListBox1.Items.Add("MyFavorites10: " & My.Settings.MyFavorites10)
    End Sub
End Class
