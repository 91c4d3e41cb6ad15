''' <summary>Jobs 13, 14, 15 and 18: toolbars, printing and the windows that Form1 opens.</summary>
Public Class WindowTests
    <Fact>
    Public Sub ToolbarsHideShowAndRestore()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   ' Together the three hide items must hide GroupBox2, GroupBox3 and GroupBox4;
                   ' the assertion joins them with Or rather than OrElse, so all three Visible
                   ' values are read.
                   f.HideToolStripMenuItem3.PerformClick()
                   f.HideToolStripMenuItem4.PerformClick()
                   f.HideToolStripMenuItem5.PerformClick()
                   Assert.False(f.GroupBox4.Visible Or f.GroupBox2.Visible Or f.GroupBox3.Visible)
                   ' Showing one toolbar is checked through GroupBox2 only, and hiding all through
                   ' GroupBox1; restoring defaults must then make all four group boxes visible
                   ' again.
                   f.ShowToolStripMenuItem4.PerformClick()
                   Assert.True(f.GroupBox2.Visible)
                   f.HideAllToolStripMenuItem1.PerformClick()
                   Assert.False(f.GroupBox1.Visible)
                   f.RestoreDefaultsToolStripMenuItem.PerformClick()
                   Assert.True(f.GroupBox1.Visible And f.GroupBox2.Visible And f.GroupBox3.Visible And f.GroupBox4.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintPageOpensPrintDialog()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   ' AnswerDialogs closes each modal window that its timer finds while the click
                   ' runs, and exactly one such window is expected; its title is not checked.
                   Assert.Single(UI.AnswerDialogs(Sub() f.PrintPageToolStripMenuItem1.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewVideoOpensPlayerWithVideo()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   f.ViewVideoToolStripMenuItem1.PerformClick()
                   ' Read through My.Forms on this test's own thread, this is the default Player
                   ' instance, which the menu item is expected to have shown.
                   Dim player As TorroBex.Player = TorroBex.My.MyProject.Forms.Player
                   Assert.True(player.Visible)
                   Assert.Equal("Sparrow Player", player.Text)
                   ' No WaitFor runs before this check, so the video address must already be set
                   ' when the click returns.
                   Assert.Equal("http://www.browser-home.example/uploads/bb_0001.wmv", player.PlayerControl.URL)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsProduct()
        UI.Run(Sub()
                   Dim f As TorroBex.Form1 = UI.StartForm1()
                   f.AboutSapphireToolStripMenuItem1.PerformClick()
                   ' The about box is likewise read as its default instance; both labels must hold
                   ' the product and company names exactly.
                   Dim about As TorroBex.AboutBox1 = TorroBex.My.MyProject.Forms.AboutBox1
                   Assert.True(about.Visible)
                   Assert.Equal("TorroBex", about.LabelProductName.Text)
                   Assert.Equal("Dorrotec", about.LabelCompanyName.Text)
               End Sub)
    End Sub
End Class
