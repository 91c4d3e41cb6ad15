
''' <summary>Job 1: the program's own start, through the application framework.</summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensFirstTabAtHomePage()
        UI.Run(Sub()
                   ' Set before Application.Run, so the first tab is expected to start at this
                   ' address.
                   TorroBex.My.Settings.HomePage = "http://www.start.test/slow"
                   Dim atStart As String = Nothing, loaded As String = Nothing
                   ' The checks are queued to run once Application.Run has started Form1; closing
                   ' it at the end lets Run return, so the asserts below see both strings.
                   UI.Later(Sub()
                                Dim f As Form1 = TorroBex.My.MyProject.Forms.Form1
                                atStart = f.TabControl1.TabPages.Count & " " & f.TabControl1.SelectedTab.Text & " " & f.Text & " " & f.TabControl1.SelectedTab.Controls(0).GetType().Name
                                UI.WaitFor(Function() f.Text.EndsWith("- TorroBex"))
                                loaded = f.Text & " " & f.ComboBox1.Text
                                f.Close()
                            End Sub)
                   TorroBex.My.MyProject.Application.Run(New String() {})
                   ' Before the page loads, the one tab is named Sapphire Tab0, the caption adds
                   ' "- Dorrotec Saphhire WebBrowser", and the tab's first control is a
                   ' WebBrowser.
                   Assert.Equal("1 Sapphire Tab0 Sapphire Tab0- Dorrotec Saphhire WebBrowser", atStart)
                   Assert.Equal("http://www.start.test/slow- TorroBex http://www.start.test/slow", loaded)
               End Sub)
    End Sub
End Class

''' <summary>
''' Job 19. The settings are saved through the My.Application of the thread that first read them,
''' so this class runs in a process of its own (see README).
''' </summary>
Public Class ExitTests
    <Fact>
    Public Sub ExitClosesWindowAndSavesSettings()
        ' A new folder for each run keeps settings saved by earlier runs from being read back by
        ' Reload.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N")))
        Dim stored As String = "http://www.saved.test/" & Guid.NewGuid().ToString("N")
        Dim shutdown As Boolean = False
        UI.Run(Sub()
                   Dim f As Form1 = Nothing
                   AddHandler TorroBex.My.MyProject.Application.Shutdown, Sub(s, e) shutdown = True
                   UI.Later(Sub()
                                f = TorroBex.My.MyProject.Forms.Form1
                                UI.WaitFor(Function() f.Text.EndsWith("- TorroBex"))
                                TorroBex.My.Settings.MyFavorites1 = stored
                                f.ExitToolStripMenuItem1.PerformClick()
                            End Sub)
                   TorroBex.My.MyProject.Application.Run(New String() {})
                   Assert.True(f.IsDisposed)
               End Sub)
        Assert.True(shutdown)
        ' Reload replaces the values in memory with the saved ones, so the two checks below prove
        ' that Exit saved them; HomePage was never set here, so it is expected to hold its
        ' default.
        TorroBex.My.Settings.Reload()
        Assert.Equal(stored, TorroBex.My.Settings.MyFavorites1)
        Assert.Equal("http://www.browser-home.example", TorroBex.My.Settings.HomePage)
    End Sub
End Class
