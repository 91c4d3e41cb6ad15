Imports System.Configuration

''' <summary>Jobs 9, 11, 16 and 17: the home page and the favorites that the user stores.</summary>
Public Class SettingsTests
    <Fact>
    Public Sub SetHomePageStoresAddressBarText()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   f.ComboBox1.Text = "http://www.new-home.test/"
                   ' AnswerDialogs runs the click and returns the caption of each message box
                   ' answered during it; exactly one is expected, with the caption that Home.vb's
                   ' MsgBox also uses.
                   Dim boxes As List(Of String) = UI.AnswerDialogs(Sub() f.Button17.PerformClick())
                   Assert.Equal("http://www.new-home.test/", TorroBex.My.Settings.HomePage)
                   Assert.Equal({"TorroBex Information"}, boxes)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddFavoriteStoresLastAddressInCheckedSlotOnly()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   Dim address As String = UI.Page("Kept")
                   UI.Go(f, address, "Kept")
                   ' Button16 is expected to show the Fav window, whose label already holds the
                   ' address loaded above.
                   f.Button16.PerformClick()
                   Dim fav As TorroBex.Fav = TorroBex.My.MyProject.Forms.Fav
                   Assert.True(fav.Visible)
                   ' Slot 7 is emptied first, so the check below passes only if Button1 wrote to
                   ' it.
                   TorroBex.My.Settings.MyFavorties7 = ""
                   fav.f7.Checked = True
                   Assert.Equal({"TorroBex Information"}, UI.AnswerDialogs(Sub() fav.Button1.PerformClick()))
                   Assert.Equal(address, TorroBex.My.Settings.MyFavorties7)

                   fav.f7.Checked = False
                   UI.Go(f, UI.Page("Not kept"), "Not kept")
                   ' With no slot checked, Button1 must show no message box and change no setting;
                   ' the snapshot compares every setting before and after the click.
                   Dim before As String = Stored()
                   Assert.Empty(UI.AnswerDialogs(Sub() fav.Button1.PerformClick()))
                   Assert.Equal(before, Stored())
               End Sub)
    End Sub

    Private Shared Function Stored() As String
        ' Joins each setting as name=value in PropertyValues order, so two snapshots match only if
        ' no value changed.
        Return String.Join(" ", TorroBex.My.Settings.PropertyValues.Cast(Of SettingsPropertyValue).Select(Function(p) p.Name & "=" & CStr(p.PropertyValue)))
    End Function

    <Fact>
    Public Sub HomeWindowShowsAndSavesHomePage()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   ' Set before the Home window opens, because Home_Load copies HomePage into the
                   ' text box when the window loads.
                   TorroBex.My.Settings.HomePage = "http://www.before.test/"
                   f.HomePageToolStripMenuItem1.PerformClick()
                   Dim home As TorroBex.Home = TorroBex.My.MyProject.Forms.Home
                   Assert.True(home.Visible)
                   Assert.Equal("http://www.before.test/", home.TextBox1.Text)
                   home.TextBox1.Text = "http://www.after.test/"
                   Assert.Equal({"TorroBex Information"}, UI.AnswerDialogs(Sub() home.Button1.PerformClick()))
                   Assert.Equal("http://www.after.test/", TorroBex.My.Settings.HomePage)
               End Sub)
    End Sub

    <Fact>
    Public Sub InformationWindowListsStoredFavorites()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   ' Set before the window opens, since Form3_Load reads the settings once when it
                   ' loads.
                   TorroBex.My.Settings.MyFavorties7 = "http://www.seven.test/"
                   f.MySapphireInformationToolStripMenuItem.PerformClick()
                   Dim info As TorroBex.Form3 = TorroBex.My.MyProject.Forms.Form3
                   Assert.True(info.Visible)
                   Assert.Contains("MyFavorites7: http://www.seven.test/", info.ListBox1.Items.Cast(Of String))
               End Sub)
    End Sub
End Class
