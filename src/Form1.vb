''' <summary>
''' A tabbed web browser window in which each tab page holds one docked WebBrowser as its first
''' control, and nearly every handler casts SelectedTab.Controls(0) to WebBrowser to navigate, step,
''' stop or refresh that browser. Form1_Load, Button6 and the New Tab menu item all create a tab the
''' same way and wire its DocumentCompleted event to the Sapphire method. Sapphire then copies the
''' finished page's title and address into the tab, the window title, ComboBox1, the Fav form and
''' the status bar. The counter i is shared by the create and close paths and has to track the page
''' count, so that a new page lands at index i. Other handlers open companion forms, read saved
''' favorites and the home page from My.Settings, or show and hide the group boxes.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Equals the number of tab pages: each create path adds a page at index i and then increments
    ''' it, and each close path decrements it. For example, with two pages i is 2, so the next page
    ''' is added and selected at index 2.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Builds the first tab once the form loads. With i at 0, the page gets key "0" and text
    ''' "Sapphire Tab0" and is selected by index 0, so SelectedTab below is the new page.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Sapphire As New WebBrowser
        TabControl1.TabPages.Add(i, "Sapphire Tab" & i)
        TabControl1.SelectTab(i)

        Sapphire.Name = "Sapphire"
        ' Every browser shares the one Sapphire handler, which finds its own tab through the
        ' sender's Parent.
        AddHandler Sapphire.DocumentCompleted, AddressOf Me.Sapphire
        ' Fill docking makes the browser resize with the tab page.
        Sapphire.Dock = DockStyle.Fill

        ' The browser must be the page's first control, because every handler reaches it as
        ' Controls(0).
        TabControl1.SelectedTab.Controls.Add(Sapphire)
        ' Keeps i equal to the page count before the next tab is created.
        i = i + 1

        ' Opens the saved home page, which Button17 can change.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.HomePage)
        ' This title stays until the first DocumentCompleted, which replaces it with the page
        ' title and "- TorroBex".
        Me.Text = TabControl1.SelectedTab.Text + "- Dorrotec Saphhire"
    End Sub

    ''' <summary>
    ''' Runs when any tab's document finishes loading. The tab that holds the browser takes its
    ''' title; the window title and the addresses follow only the selected tab's own page, not a
    ''' background tab or a frame.
    ''' </summary>
    Private Sub Sapphire(ByVal Sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        'When a Website is Visited..
        Dim browser As WebBrowser = CType(Sender, WebBrowser)
        ' Runs before the filter below, so a tab that finishes loading in the background still
        ' gets its page title.
        browser.Parent.Text = browser.DocumentTitle
        ' Here e.Url is the address that finished loading. For a frame it differs from
        ' browser.Url, so the method returns early, and it also returns early for any tab that
        ' isn't selected.
        If browser.Parent IsNot Me.TabControl1.SelectedTab OrElse e.Url <> browser.Url Then Return
        Me.Text = Me.TabControl1.SelectedTab.Text + "- TorroBex"
        ' Puts the finished address in the address box, so Button17 can store it as the home page
        ' and Enter in ComboBox1 reloads it.
        Me.ComboBox1.Text = e.Url.ToString()
        ' Fav's label holds the selected tab's last completed address.
        Fav.Label1.Text = e.Url.ToString()
        ' The status bar shows the same address as the address box.
        Me.ToolStripStatusLabel2.Text = e.Url.ToString()
    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub


    ''' <summary>
    ''' Creates a new tab by the same steps as Form1_Load. With three pages open, i is 3, so the
    ''' page is added and selected at index 3 as "Sapphire Tab3", and then i becomes 4.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Sapphire As New WebBrowser
        TabControl1.TabPages.Add(i, "Sapphire Tab" & i)
        TabControl1.SelectTab(i)
        Sapphire.Name = "Sapphire"
        AddHandler Sapphire.DocumentCompleted, AddressOf Me.Sapphire
        Sapphire.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(Sapphire)
        i = i + 1
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.HomePage)
        Me.Text = TabControl1.SelectedTab.Text + "- Dorrotec Saphhire"
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.ComboBox1.Text.StartsWith("www.") OrElse Me.ComboBox1.Text.Contains("://") Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(Me.ComboBox1.Text)
        Else
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("www." & Me.ComboBox1.Text)
        End If
    End Sub

    ''' <summary>
    ''' GoBack acts only on the selected tab's browser, so each tab keeps its own history.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).GoBack()
    End Sub

    ''' <summary>
    ''' GoForward uses the selected tab's own history, as GoBack does.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).GoForward()
    End Sub

    ''' <summary>
    ''' Stop affects only the selected tab, and loads in other tabs keep running.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Stop()
    End Sub

    ''' <summary>
    ''' The two radio checks are tested separately, so the search runs on the engine whose button is
    ''' checked and does nothing when neither is checked.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Me.RadioButton1.Checked = True Then
            ' The query is escaped, so "&", "#" and "+" stay in it. For example, "cats" gives
            ' ...search?hl=en&q=cats&btnG=Google+Search&meta=.
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.google.com/search?hl=en&q=" & Uri.EscapeDataString(Me.ComboBox2.Text) & "&btnG=Google+Search&meta=")
        End If
        ' The text is escaped as a path segment. For example, "New York" becomes "New%20York" at
        ' the end of the wiki path.
        If Me.RadioButton2.Checked = True Then
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://en.wikipedia.org/wiki/" & Uri.EscapeDataString(Me.ComboBox2.Text))
        End If
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Needs a selected page, and the only page stays: every other handler reads the browser
        ' from the selected page.
        If Me.TabControl1.TabPages.Count = 1 Then Return
        ' The page is held before removal so that it can be disposed afterwards, and its browser
        ' is disposed along with it.
        Dim page As TabPage = Me.TabControl1.SelectedTab
        Me.TabControl1.TabPages.RemoveAt(Me.TabControl1.SelectedIndex)
        page.Dispose()
        ' Moves the selection to the last page, whatever position the closed page had. For
        ' example, closing index 1 of three pages leaves two pages and selects index 1.
        Me.TabControl1.SelectTab(TabControl1.TabPages.Count - 1)
        ' Keeps i equal to the new page count, so the next created page is appended at the end.
        i = i - 1
    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Refresh reloads the selected tab's current page in place.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Refresh()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Opens a fixed converter site in the selected tab.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.mediaconverter.org")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Shows the Player form's default instance, the same form that the View Video items load.
        Player.Show()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.browser-home.example")
    End Sub

    ''' <summary>
    ''' Shows the print dialog modally, and this handler does nothing more with its result.
    ''' </summary>
    Private Sub PrintPageToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPageToolStripMenuItem1.Click

        PrintDialog1.ShowDialog()

    End Sub

    Private Sub AboutTorroBexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutTorroBexToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.browser-home.example")
    End Sub

    ''' <summary>
    ''' Creates a tab by the same steps as Button6, so i is advanced the same way.
    ''' </summary>
    Private Sub NewTabToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewTabToolStripMenuItem1.Click
        Dim Sapphire As New WebBrowser
        TabControl1.TabPages.Add(i, "Sapphire Tab" & i)
        TabControl1.SelectTab(i)
        Sapphire.Name = "Sapphire"
        AddHandler Sapphire.DocumentCompleted, AddressOf Me.Sapphire
        Sapphire.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(Sapphire)
        i = i + 1
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.HomePage)
        Me.Text = TabControl1.SelectedTab.Text + "- Dorrotec Saphhire"
    End Sub

    ''' <summary>
    ''' Closes a tab by the same steps as Button7: the last remaining page stays, and i goes down by
    ''' one.
    ''' </summary>
    Private Sub RemoveTabToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveTabToolStripMenuItem1.Click
        If Me.TabControl1.TabPages.Count = 1 Then Return
        Dim page As TabPage = Me.TabControl1.SelectedTab
        Me.TabControl1.TabPages.RemoveAt(Me.TabControl1.SelectedIndex)
        page.Dispose()
        Me.TabControl1.SelectTab(TabControl1.TabPages.Count - 1)
        i = i - 1
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the Home form, which Label4 also opens.
    ''' </summary>
    Private Sub HomePageToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomePageToolStripMenuItem1.Click
        Home.Show()
    End Sub

    Private Sub SparrowPlayerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SparrowPlayerToolStripMenuItem1.Click
        Player.Show()
    End Sub

    ''' <summary>
    ''' Hides GroupBox1 only, and RestoreDefaults is the one handler here that shows it again.
    ''' </summary>
    Private Sub HideAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideAllToolStripMenuItem1.Click
        Me.GroupBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Each Hide/Show pair below toggles one group box, and RestoreDefaults sets all four back to
    ''' visible.
    ''' </summary>
    Private Sub HideToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem3.Click
        Me.GroupBox4.Visible = False
    End Sub

    Private Sub ShowToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem3.Click
        Me.GroupBox4.Visible = True
    End Sub

    Private Sub HideToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem4.Click
        Me.GroupBox2.Visible = False
    End Sub

    Private Sub ShowToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem4.Click
        Me.GroupBox2.Visible = True
    End Sub

    Private Sub HideToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem5.Click
        Me.GroupBox3.Visible = False
    End Sub

    Private Sub ShowToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem5.Click
        Me.GroupBox3.Visible = True
    End Sub

    ''' <summary>
    ''' Makes all four group boxes visible, including GroupBox1, which has no Show item of its own.
    ''' </summary>
    Private Sub RestoreDefaultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreDefaultsToolStripMenuItem.Click
        Me.GroupBox1.Visible = True
        Me.GroupBox2.Visible = True
        Me.GroupBox3.Visible = True
        Me.GroupBox4.Visible = True
    End Sub

    Private Sub SparrowPlayerToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SparrowPlayerToolStripMenuItem2.Click
        Player.Show()
    End Sub

    Private Sub MediaConverterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaConverterToolStripMenuItem1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.mediaconverter.org")
    End Sub

    Private Sub ViewVideoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewVideoToolStripMenuItem1.Click
        ' The URL is set before Show, so the player opens already loaded with that video.
        Player.PlayerControl.URL = "http://www.browser-home.example/uploads/bb_0001.wmv"
        Player.Show()
    End Sub

    Private Sub ViewWebSiteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewWebSiteToolStripMenuItem1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.browser-home.example")
    End Sub

    Private Sub AboutDorrotecToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutDorrotecToolStripMenuItem1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.browser-home.example/about.html")
    End Sub

    Private Sub GoogleToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleToolStripMenuItem1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.google.com")
    End Sub

    Private Sub YahooToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YahooToolStripMenuItem1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.yahoo.com")
    End Sub

    Private Sub YouTubeBroadcastYourselfToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YouTubeBroadcastYourselfToolStripMenuItem1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.youtube.com")
    End Sub

    Private Sub WikipediaTheFreeEncyclopediaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WikipediaTheFreeEncyclopediaToolStripMenuItem1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.wikipedia.org")
    End Sub

    Private Sub WindowsMarketplaceToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsMarketplaceToolStripMenuItem1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.windowsmarketplace.com")
    End Sub

    Private Sub MicrosoftToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicrosoftToolStripMenuItem1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.microsoft.com")
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.microsoft.com/windows/about/customizelinks.mspx")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.wikipedia.org")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.yahoo.com")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.msn.com")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.microsoft.com")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.windowsmarketplace.com")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Navigates the selected tab to the stored home page, which Button17 sets.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.HomePage)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Opens the Fav form, whose Label1 holds the last address that Sapphire recorded for the
        ' selected tab.
        Fav.Show()
    End Sub

    ''' <summary>
    ''' Each favorite item relabels itself with its stored address on every click and then loads
    ''' that address in the selected tab, so the label changes only after the first click.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ToolStripMenuItem2.Text = My.Settings.MyFavorites1
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorites1)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ToolStripMenuItem3.Text = My.Settings.MyFavorites2
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorites2)
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ToolStripMenuItem4.Text = My.Settings.MyFavorites3
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorites3)
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ToolStripMenuItem5.Text = My.Settings.MyFavorites4
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorites4)
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ToolStripMenuItem6.Text = My.Settings.MyFavorites5
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorites5)
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ToolStripMenuItem7.Text = My.Settings.MyFavorites6
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorites6)
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ' The seventh slot reads the setting named MyFavorties7, spelled as it stands.
        ToolStripMenuItem8.Text = My.Settings.MyFavorties7
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorties7)
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ToolStripMenuItem9.Text = My.Settings.MyFavorites8
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorites8)
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ToolStripMenuItem10.Text = My.Settings.MyFavorites9
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorites9)
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ToolStripMenuItem11.Text = My.Settings.MyFavorites10
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.MyFavorites10)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        My.Settings.HomePage = Me.ComboBox1.Text
        MsgBox("Hompage settings saved.", MsgBoxStyle.OkOnly, "TorroBex Information")
    End Sub

    Private Sub MySapphireInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySapphireInformationToolStripMenuItem.Click
        Form3.Show()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Home.Show()
    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        ' Enter types a carriage return. The same address rule as Button1 is applied here.
        If e.KeyChar = ControlChars.Cr Then
            If Me.ComboBox1.Text.StartsWith("www.") OrElse Me.ComboBox1.Text.Contains("://") Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(Me.ComboBox1.Text)
            Else
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("www." & Me.ComboBox1.Text)
            End If
            ' Marks the carriage return as handled, so the combo box does no further processing of
            ' the key.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' On Enter, runs the same search as Button5 with the same radio button rules and escaping.
    ''' </summary>
    Private Sub ComboBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox2.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Me.RadioButton1.Checked = True Then
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.google.com/search?hl=en&q=" & Uri.EscapeDataString(Me.ComboBox2.Text) & "&btnG=Google+Search&meta=")
            End If
            If Me.RadioButton2.Checked = True Then
                ' Uses the same escaped Wikipedia path as Button5, so "New York" becomes
                ' "New%20York".
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://en.wikipedia.org/wiki/" & Uri.EscapeDataString(Me.ComboBox2.Text))
            End If
        End If
    End Sub

    Private Sub AboutSapphireToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutSapphireToolStripMenuItem1.Click
        AboutBox1.Show()
    End Sub

    Private Sub AboutSapphireToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutSapphireToolStripMenuItem2.Click
        AboutBox1.Show()
    End Sub

    Private Sub ViewVideoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewVideoToolStripMenuItem2.Click
        ' Loads the same video as the other View Video item before the player is shown.
        Player.PlayerControl.URL = "http://www.browser-home.example/uploads/bb_0001.wmv"
        Player.Show()
    End Sub

    Private Sub ViewWebsiteToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewWebsiteToolStripMenuItem2.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.browser-home.example")
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Shows the same print dialog as the Print Page menu item.
        PrintDialog1.ShowDialog()
    End Sub
End Class
