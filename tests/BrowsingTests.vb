''' <summary>Jobs 2, 5, 6, 7, 8, 10 and 12: pages that load in the selected tab.</summary>
Public Class BrowsingTests
    <Fact>
    Public Sub CompletedPageFillsTitleAddressAndFavoriteLabel()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   Dim address As String = UI.Page("Alpha")
                   UI.Go(f, address, "Alpha")
                   ' The window caption joins the page title and "- TorroBex" with no space
                   ' between them, so "Alpha" gives "Alpha- TorroBex".
                   Assert.Equal("Alpha- TorroBex", f.Text)
                   Assert.Equal(address, f.ComboBox1.Text)
                   Assert.Equal(address, f.ToolStripStatusLabel2.Text)
                   ' Fav's label is what Fav.Button1 stores in a favorites slot (see
                   ' SettingsTests), so it must follow each completed page.
                   Assert.Equal(address, TorroBex.My.MyProject.Forms.Fav.Label1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackgroundTabCompletesOnlyItsOwnTab()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   Dim address As String = UI.Page("Front")
                   UI.Go(f, address, "Front")
                   ' Button6 is expected to add and select a second tab, so Button1 starts the
                   ' slow load there before the first tab is selected again.
                   f.Button6.PerformClick()
                   f.ComboBox1.Text = "www.back.test/slow"
                   f.Button1.PerformClick()
                   f.TabControl1.SelectedIndex = 0
                   ' Waits until the background tab has shown its address, then checks that none
                   ' of that load reached the address bar, status label or Fav label, which still
                   ' belong to the front tab.
                   Assert.True(UI.WaitFor(Function() f.TabControl1.TabPages(1).Text = "http://www.back.test/slow"))
                   Assert.Equal("Front", f.TabControl1.TabPages(0).Text)
                   Assert.NotEqual("http://www.back.test/slow", f.ComboBox1.Text)
                   Assert.Equal(address, f.ToolStripStatusLabel2.Text)
                   Assert.Equal(address, TorroBex.My.MyProject.Forms.Fav.Label1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GoAddsWwwOnlyWhereItIsMissing()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   UI.Go(f, "www.site.test/a", "http://www.site.test/a")
                   f.ComboBox1.Text = "site.test/b"
                   UI.PressEnter(f.ComboBox1)
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "http://www.site.test/b"))
               End Sub)
    End Sub

    <Fact>
    Public Sub BackForwardRefreshAndStop()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   Dim first As String = UI.Page("First")
                   Dim second As String = UI.Page("Second")
                   UI.Go(f, first, "First")
                   UI.Go(f, second, "Second")
                   f.Button2.PerformClick()
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "First"))
                   f.Button3.PerformClick()
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Second"))
                   ' Rewrites the second page's file behind its file: address, so only a fresh
                   ' fetch by Refresh (Button8) can bring the new title.
                   IO.File.WriteAllText(New Uri(second).LocalPath, "<title>Second again</title>")
                   f.Button8.PerformClick()
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Second again"))
                   f.ComboBox1.Text = "www.stop.test/slow"
                   f.Button1.PerformClick()
                   ' Stop, right after the slow load starts, raises Engine's serial, so Finish
                   ' drops that fetch and the title must stay "Second again" for the whole 2500
                   ' wait.
                   f.Button4.PerformClick()
                   Assert.False(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text <> "Second again", 2500))
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchUsesCheckedEngineOnly()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   f.ComboBox2.Text = "cats"
                   f.RadioButton1.Checked = True
                   f.Button5.PerformClick()
                   ' With RadioButton1 checked, the search text goes into a Google query address
                   ' as q=cats.
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "http://www.google.com/search?hl=en&q=cats&btnG=Google+Search&meta="))
                   f.RadioButton2.Checked = True
                   UI.PressEnter(f.ComboBox2)
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "http://en.wikipedia.org/wiki/cats"))
                   ' With neither engine checked, Button5 and Enter in the search box are expected
                   ' to start no navigation, counted through the browser that is the selected tab
                   ' page's first control.
                   f.RadioButton2.Checked = False
                   Dim started As Integer = 0
                   AddHandler CType(f.TabControl1.SelectedTab.Controls(0), WebBrowser).Navigating, Sub(s, e) started += 1
                   f.Button5.PerformClick()
                   UI.PressEnter(f.ComboBox2)
                   Assert.Equal(0, started)
               End Sub)
    End Sub

    <Fact>
    Public Sub HomeButtonGoesToStoredHomePage()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   ' HomePage changes after Form1 has started, so Button9 must read it at the time
                   ' of the click.
                   TorroBex.My.Settings.HomePage = UI.Page("Stored home")
                   f.Button9.PerformClick()
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Stored home"))
               End Sub)
    End Sub

    <Fact>
    Public Sub FixedLinkGoesToItsSite()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   f.Button12.PerformClick()
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "http://www.msn.com/"))
               End Sub)
    End Sub

    <Fact>
    Public Sub FavoriteMenuItemShowsAndOpensStoredAddress()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   Dim address As String = UI.Page("Favorite one")
                   TorroBex.My.Settings.MyFavorites1 = address
                   f.ToolStripMenuItem2.PerformClick()
                   ' Clicking the menu item is expected to put the stored address in its own text
                   ' as well as open it.
                   Assert.Equal(address, f.ToolStripMenuItem2.Text)
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Favorite one"))
               End Sub)
    End Sub
End Class
