
''' <summary>Jobs 3 and 4: new and removed tabs.</summary>
Public Class TabTests
    <Fact>
    Public Sub NewTabOpensNextNumberedTabAtHomePage()
        UI.Run(Sub()
                   ' A local file page titled Home lets the test see a tab finish loading by its
                   ' tab text, without any network access.
                   TorroBex.My.Settings.HomePage = UI.Page("Home")
                   Dim f As Form1 = UI.StartForm1()
                   ' With only the first tab open, the new tab takes index 1; the window title is
                   ' read at once, before that tab's page has loaded.
                   f.Button6.PerformClick()
                   Assert.Equal(1, f.TabControl1.SelectedIndex)
                   Assert.Equal("Sapphire Tab1- Dorrotec Saphhire", f.Text)
                   Assert.True(UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Home"))
                   ' The menu item follows the same numbering as the button, so the third tab gets
                   ' number 2 at index 2, checked before its page loads.
                   f.NewTabToolStripMenuItem1.PerformClick()
                   Assert.Equal(2, f.TabControl1.SelectedIndex)
                   Assert.Equal("Sapphire Tab2", f.TabControl1.SelectedTab.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RemoveTabSelectsLastTabAndCountsDown()
        UI.Run(Sub()
                   TorroBex.My.Settings.HomePage = UI.Page("Home")
                   Dim f As Form1 = UI.StartForm1()
                   f.Button6.PerformClick()
                   f.Button6.PerformClick()
                   ' Three tabs are open here; removing the selected first tab must leave two,
                   ' with the last one selected.
                   f.TabControl1.SelectedIndex = 0
                   f.Button7.PerformClick()
                   Assert.Equal(2, f.TabControl1.TabPages.Count)
                   Assert.Equal("Sapphire Tab2", f.TabControl1.SelectedTab.Text)
                   f.RemoveTabToolStripMenuItem1.PerformClick()
                   Assert.Equal("Sapphire Tab1", f.TabControl1.TabPages(0).Text)
                   f.Button6.PerformClick()
                   Assert.Equal(2, f.TabControl1.TabPages.Count)
                   Assert.Equal(1, f.TabControl1.SelectedIndex)
                   ' Three removals against two tabs must still leave one tab open, and the next
                   ' new tab is numbered 1 again because the count went down.
                   f.Button7.PerformClick()
                   f.Button7.PerformClick()
                   f.RemoveTabToolStripMenuItem1.PerformClick()
                   Assert.Equal(1, f.TabControl1.TabPages.Count)
                   f.Button6.PerformClick()
                   Assert.Equal("Sapphire Tab1", f.TabControl1.SelectedTab.Text)
               End Sub)
    End Sub
End Class
