<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutTorroBexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoveTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutSapphireToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HomePageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SparrowPlayerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolbarsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HideAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolbarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HideToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.LinksToolbarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HideToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.QuickToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HideToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MySapphireInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MediaPlayerToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.SparrowPlayerToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.MediaConverterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FavoritesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TorroBexToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewVideoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewWebSiteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutDorrotecToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GoogleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.YahooToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.YouTubeBroadcastYourselfToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WikipediaTheFreeEncyclopediaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMarketplaceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MicrosoftToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MyFavoriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoveTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HomePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MediaPlayerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolbarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinksToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.QuickToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreDefaulsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenASapphireMysteriaWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MediaPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SparrowPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MediaConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TorroBexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewVideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutDorrotecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoogleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YahooToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YouTubeBroadcastYourSelfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WikipediaTheFreeEncyclopediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMarketplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicrosoftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyFavortites1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyFavorties2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMyFavortiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.SapTime1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ViewWebsiteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewVideoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutSapphireToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.AboutSapphireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.ToolsToolStripMenuItem1, Me.MediaPlayerToolStripMenuItem2, Me.FavoritesToolStripMenuItem1})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintPageToolStripMenuItem1, Me.AboutTorroBexToolStripMenuItem, Me.NewTabToolStripMenuItem1, Me.RemoveTabToolStripMenuItem1, Me.AboutSapphireToolStripMenuItem1, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        resources.ApplyResources(Me.FileToolStripMenuItem1, "FileToolStripMenuItem1")
        '
        'PrintPageToolStripMenuItem1
        '
        resources.ApplyResources(Me.PrintPageToolStripMenuItem1, "PrintPageToolStripMenuItem1")
        Me.PrintPageToolStripMenuItem1.Name = "PrintPageToolStripMenuItem1"
        '
        'AboutTorroBexToolStripMenuItem
        '
        resources.ApplyResources(Me.AboutTorroBexToolStripMenuItem, "AboutTorroBexToolStripMenuItem")
        Me.AboutTorroBexToolStripMenuItem.Name = "AboutTorroBexToolStripMenuItem"
        '
        'NewTabToolStripMenuItem1
        '
        resources.ApplyResources(Me.NewTabToolStripMenuItem1, "NewTabToolStripMenuItem1")
        Me.NewTabToolStripMenuItem1.Name = "NewTabToolStripMenuItem1"
        '
        'RemoveTabToolStripMenuItem1
        '
        resources.ApplyResources(Me.RemoveTabToolStripMenuItem1, "RemoveTabToolStripMenuItem1")
        Me.RemoveTabToolStripMenuItem1.Name = "RemoveTabToolStripMenuItem1"
        '
        'AboutSapphireToolStripMenuItem1
        '
        resources.ApplyResources(Me.AboutSapphireToolStripMenuItem1, "AboutSapphireToolStripMenuItem1")
        Me.AboutSapphireToolStripMenuItem1.Name = "AboutSapphireToolStripMenuItem1"
        '
        'ExitToolStripMenuItem1
        '
        resources.ApplyResources(Me.ExitToolStripMenuItem1, "ExitToolStripMenuItem1")
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        '
        'ToolsToolStripMenuItem1
        '
        Me.ToolsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomePageToolStripMenuItem1, Me.SparrowPlayerToolStripMenuItem1, Me.ToolbarsToolStripMenuItem1, Me.MySapphireInformationToolStripMenuItem})
        Me.ToolsToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolsToolStripMenuItem1.Name = "ToolsToolStripMenuItem1"
        resources.ApplyResources(Me.ToolsToolStripMenuItem1, "ToolsToolStripMenuItem1")
        '
        'HomePageToolStripMenuItem1
        '
        resources.ApplyResources(Me.HomePageToolStripMenuItem1, "HomePageToolStripMenuItem1")
        Me.HomePageToolStripMenuItem1.Name = "HomePageToolStripMenuItem1"
        '
        'SparrowPlayerToolStripMenuItem1
        '
        resources.ApplyResources(Me.SparrowPlayerToolStripMenuItem1, "SparrowPlayerToolStripMenuItem1")
        Me.SparrowPlayerToolStripMenuItem1.Name = "SparrowPlayerToolStripMenuItem1"
        '
        'ToolbarsToolStripMenuItem1
        '
        Me.ToolbarsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideAllToolStripMenuItem1, Me.SearchToolbarToolStripMenuItem1, Me.LinksToolbarToolStripMenuItem1, Me.QuickToolsToolStripMenuItem1, Me.RestoreDefaultsToolStripMenuItem})
        resources.ApplyResources(Me.ToolbarsToolStripMenuItem1, "ToolbarsToolStripMenuItem1")
        Me.ToolbarsToolStripMenuItem1.Name = "ToolbarsToolStripMenuItem1"
        '
        'HideAllToolStripMenuItem1
        '
        Me.HideAllToolStripMenuItem1.Name = "HideAllToolStripMenuItem1"
        resources.ApplyResources(Me.HideAllToolStripMenuItem1, "HideAllToolStripMenuItem1")
        '
        'SearchToolbarToolStripMenuItem1
        '
        Me.SearchToolbarToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem3, Me.ShowToolStripMenuItem3})
        Me.SearchToolbarToolStripMenuItem1.Name = "SearchToolbarToolStripMenuItem1"
        resources.ApplyResources(Me.SearchToolbarToolStripMenuItem1, "SearchToolbarToolStripMenuItem1")
        '
        'HideToolStripMenuItem3
        '
        Me.HideToolStripMenuItem3.Name = "HideToolStripMenuItem3"
        resources.ApplyResources(Me.HideToolStripMenuItem3, "HideToolStripMenuItem3")
        '
        'ShowToolStripMenuItem3
        '
        Me.ShowToolStripMenuItem3.Name = "ShowToolStripMenuItem3"
        resources.ApplyResources(Me.ShowToolStripMenuItem3, "ShowToolStripMenuItem3")
        '
        'LinksToolbarToolStripMenuItem1
        '
        Me.LinksToolbarToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem4, Me.ShowToolStripMenuItem4})
        Me.LinksToolbarToolStripMenuItem1.Name = "LinksToolbarToolStripMenuItem1"
        resources.ApplyResources(Me.LinksToolbarToolStripMenuItem1, "LinksToolbarToolStripMenuItem1")
        '
        'HideToolStripMenuItem4
        '
        Me.HideToolStripMenuItem4.Name = "HideToolStripMenuItem4"
        resources.ApplyResources(Me.HideToolStripMenuItem4, "HideToolStripMenuItem4")
        '
        'ShowToolStripMenuItem4
        '
        Me.ShowToolStripMenuItem4.Name = "ShowToolStripMenuItem4"
        resources.ApplyResources(Me.ShowToolStripMenuItem4, "ShowToolStripMenuItem4")
        '
        'QuickToolsToolStripMenuItem1
        '
        Me.QuickToolsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem5, Me.ShowToolStripMenuItem5})
        Me.QuickToolsToolStripMenuItem1.Name = "QuickToolsToolStripMenuItem1"
        resources.ApplyResources(Me.QuickToolsToolStripMenuItem1, "QuickToolsToolStripMenuItem1")
        '
        'HideToolStripMenuItem5
        '
        Me.HideToolStripMenuItem5.Name = "HideToolStripMenuItem5"
        resources.ApplyResources(Me.HideToolStripMenuItem5, "HideToolStripMenuItem5")
        '
        'ShowToolStripMenuItem5
        '
        Me.ShowToolStripMenuItem5.Name = "ShowToolStripMenuItem5"
        resources.ApplyResources(Me.ShowToolStripMenuItem5, "ShowToolStripMenuItem5")
        '
        'RestoreDefaultsToolStripMenuItem
        '
        Me.RestoreDefaultsToolStripMenuItem.Name = "RestoreDefaultsToolStripMenuItem"
        resources.ApplyResources(Me.RestoreDefaultsToolStripMenuItem, "RestoreDefaultsToolStripMenuItem")
        '
        'MySapphireInformationToolStripMenuItem
        '
        resources.ApplyResources(Me.MySapphireInformationToolStripMenuItem, "MySapphireInformationToolStripMenuItem")
        Me.MySapphireInformationToolStripMenuItem.Name = "MySapphireInformationToolStripMenuItem"
        '
        'MediaPlayerToolStripMenuItem2
        '
        Me.MediaPlayerToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SparrowPlayerToolStripMenuItem2, Me.MediaConverterToolStripMenuItem1})
        Me.MediaPlayerToolStripMenuItem2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MediaPlayerToolStripMenuItem2.Name = "MediaPlayerToolStripMenuItem2"
        resources.ApplyResources(Me.MediaPlayerToolStripMenuItem2, "MediaPlayerToolStripMenuItem2")
        '
        'SparrowPlayerToolStripMenuItem2
        '
        resources.ApplyResources(Me.SparrowPlayerToolStripMenuItem2, "SparrowPlayerToolStripMenuItem2")
        Me.SparrowPlayerToolStripMenuItem2.Name = "SparrowPlayerToolStripMenuItem2"
        '
        'MediaConverterToolStripMenuItem1
        '
        resources.ApplyResources(Me.MediaConverterToolStripMenuItem1, "MediaConverterToolStripMenuItem1")
        Me.MediaConverterToolStripMenuItem1.Name = "MediaConverterToolStripMenuItem1"
        '
        'FavoritesToolStripMenuItem1
        '
        Me.FavoritesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TorroBexToolStripMenuItem1, Me.GoogleToolStripMenuItem1, Me.YahooToolStripMenuItem1, Me.YouTubeBroadcastYourselfToolStripMenuItem1, Me.WikipediaTheFreeEncyclopediaToolStripMenuItem1, Me.WindowsMarketplaceToolStripMenuItem1, Me.MicrosoftToolStripMenuItem1, Me.MyFavoriteToolStripMenuItem})
        Me.FavoritesToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FavoritesToolStripMenuItem1.Name = "FavoritesToolStripMenuItem1"
        resources.ApplyResources(Me.FavoritesToolStripMenuItem1, "FavoritesToolStripMenuItem1")
        '
        'TorroBexToolStripMenuItem1
        '
        Me.TorroBexToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewVideoToolStripMenuItem1, Me.ViewWebSiteToolStripMenuItem1, Me.AboutDorrotecToolStripMenuItem1})
        resources.ApplyResources(Me.TorroBexToolStripMenuItem1, "TorroBexToolStripMenuItem1")
        Me.TorroBexToolStripMenuItem1.Name = "TorroBexToolStripMenuItem1"
        '
        'ViewVideoToolStripMenuItem1
        '
        Me.ViewVideoToolStripMenuItem1.Name = "ViewVideoToolStripMenuItem1"
        resources.ApplyResources(Me.ViewVideoToolStripMenuItem1, "ViewVideoToolStripMenuItem1")
        '
        'ViewWebSiteToolStripMenuItem1
        '
        Me.ViewWebSiteToolStripMenuItem1.Name = "ViewWebSiteToolStripMenuItem1"
        resources.ApplyResources(Me.ViewWebSiteToolStripMenuItem1, "ViewWebSiteToolStripMenuItem1")
        '
        'AboutDorrotecToolStripMenuItem1
        '
        Me.AboutDorrotecToolStripMenuItem1.Name = "AboutDorrotecToolStripMenuItem1"
        resources.ApplyResources(Me.AboutDorrotecToolStripMenuItem1, "AboutDorrotecToolStripMenuItem1")
        '
        'GoogleToolStripMenuItem1
        '
        resources.ApplyResources(Me.GoogleToolStripMenuItem1, "GoogleToolStripMenuItem1")
        Me.GoogleToolStripMenuItem1.Name = "GoogleToolStripMenuItem1"
        '
        'YahooToolStripMenuItem1
        '
        resources.ApplyResources(Me.YahooToolStripMenuItem1, "YahooToolStripMenuItem1")
        Me.YahooToolStripMenuItem1.Name = "YahooToolStripMenuItem1"
        '
        'YouTubeBroadcastYourselfToolStripMenuItem1
        '
        resources.ApplyResources(Me.YouTubeBroadcastYourselfToolStripMenuItem1, "YouTubeBroadcastYourselfToolStripMenuItem1")
        Me.YouTubeBroadcastYourselfToolStripMenuItem1.Name = "YouTubeBroadcastYourselfToolStripMenuItem1"
        '
        'WikipediaTheFreeEncyclopediaToolStripMenuItem1
        '
        resources.ApplyResources(Me.WikipediaTheFreeEncyclopediaToolStripMenuItem1, "WikipediaTheFreeEncyclopediaToolStripMenuItem1")
        Me.WikipediaTheFreeEncyclopediaToolStripMenuItem1.Name = "WikipediaTheFreeEncyclopediaToolStripMenuItem1"
        '
        'WindowsMarketplaceToolStripMenuItem1
        '
        resources.ApplyResources(Me.WindowsMarketplaceToolStripMenuItem1, "WindowsMarketplaceToolStripMenuItem1")
        Me.WindowsMarketplaceToolStripMenuItem1.Name = "WindowsMarketplaceToolStripMenuItem1"
        '
        'MicrosoftToolStripMenuItem1
        '
        resources.ApplyResources(Me.MicrosoftToolStripMenuItem1, "MicrosoftToolStripMenuItem1")
        Me.MicrosoftToolStripMenuItem1.Name = "MicrosoftToolStripMenuItem1"
        '
        'MyFavoriteToolStripMenuItem
        '
        Me.MyFavoriteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11})
        resources.ApplyResources(Me.MyFavoriteToolStripMenuItem, "MyFavoriteToolStripMenuItem")
        Me.MyFavoriteToolStripMenuItem.Name = "MyFavoriteToolStripMenuItem"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintPageToolStripMenuItem, Me.AToolStripMenuItem, Me.NewTabToolStripMenuItem, Me.RemoveTabToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'PrintPageToolStripMenuItem
        '
        Me.PrintPageToolStripMenuItem.Name = "PrintPageToolStripMenuItem"
        resources.ApplyResources(Me.PrintPageToolStripMenuItem, "PrintPageToolStripMenuItem")
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        resources.ApplyResources(Me.AToolStripMenuItem, "AToolStripMenuItem")
        '
        'NewTabToolStripMenuItem
        '
        Me.NewTabToolStripMenuItem.Name = "NewTabToolStripMenuItem"
        resources.ApplyResources(Me.NewTabToolStripMenuItem, "NewTabToolStripMenuItem")
        '
        'RemoveTabToolStripMenuItem
        '
        Me.RemoveTabToolStripMenuItem.Name = "RemoveTabToolStripMenuItem"
        resources.ApplyResources(Me.RemoveTabToolStripMenuItem, "RemoveTabToolStripMenuItem")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomePageToolStripMenuItem, Me.MyFavoritesToolStripMenuItem, Me.MediaPlayerToolStripMenuItem1, Me.ToolbarsToolStripMenuItem, Me.OpenASapphireMysteriaWindowToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        resources.ApplyResources(Me.ToolsToolStripMenuItem, "ToolsToolStripMenuItem")
        '
        'HomePageToolStripMenuItem
        '
        Me.HomePageToolStripMenuItem.Name = "HomePageToolStripMenuItem"
        resources.ApplyResources(Me.HomePageToolStripMenuItem, "HomePageToolStripMenuItem")
        '
        'MyFavoritesToolStripMenuItem
        '
        Me.MyFavoritesToolStripMenuItem.Name = "MyFavoritesToolStripMenuItem"
        resources.ApplyResources(Me.MyFavoritesToolStripMenuItem, "MyFavoritesToolStripMenuItem")
        '
        'MediaPlayerToolStripMenuItem1
        '
        Me.MediaPlayerToolStripMenuItem1.Name = "MediaPlayerToolStripMenuItem1"
        resources.ApplyResources(Me.MediaPlayerToolStripMenuItem1, "MediaPlayerToolStripMenuItem1")
        '
        'ToolbarsToolStripMenuItem
        '
        Me.ToolbarsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideAllToolStripMenuItem, Me.SearchToolbarToolStripMenuItem, Me.LinksToolbarToolStripMenuItem, Me.QuickToolsToolStripMenuItem, Me.RestoreDefaulsToolStripMenuItem})
        Me.ToolbarsToolStripMenuItem.Name = "ToolbarsToolStripMenuItem"
        resources.ApplyResources(Me.ToolbarsToolStripMenuItem, "ToolbarsToolStripMenuItem")
        '
        'HideAllToolStripMenuItem
        '
        Me.HideAllToolStripMenuItem.Name = "HideAllToolStripMenuItem"
        resources.ApplyResources(Me.HideAllToolStripMenuItem, "HideAllToolStripMenuItem")
        '
        'SearchToolbarToolStripMenuItem
        '
        Me.SearchToolbarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem, Me.ShowToolStripMenuItem})
        Me.SearchToolbarToolStripMenuItem.Name = "SearchToolbarToolStripMenuItem"
        resources.ApplyResources(Me.SearchToolbarToolStripMenuItem, "SearchToolbarToolStripMenuItem")
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        resources.ApplyResources(Me.HideToolStripMenuItem, "HideToolStripMenuItem")
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        resources.ApplyResources(Me.ShowToolStripMenuItem, "ShowToolStripMenuItem")
        '
        'LinksToolbarToolStripMenuItem
        '
        Me.LinksToolbarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem1, Me.ShowToolStripMenuItem1})
        Me.LinksToolbarToolStripMenuItem.Name = "LinksToolbarToolStripMenuItem"
        resources.ApplyResources(Me.LinksToolbarToolStripMenuItem, "LinksToolbarToolStripMenuItem")
        '
        'HideToolStripMenuItem1
        '
        Me.HideToolStripMenuItem1.Name = "HideToolStripMenuItem1"
        resources.ApplyResources(Me.HideToolStripMenuItem1, "HideToolStripMenuItem1")
        '
        'ShowToolStripMenuItem1
        '
        Me.ShowToolStripMenuItem1.Name = "ShowToolStripMenuItem1"
        resources.ApplyResources(Me.ShowToolStripMenuItem1, "ShowToolStripMenuItem1")
        '
        'QuickToolsToolStripMenuItem
        '
        Me.QuickToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem2, Me.ShowToolStripMenuItem2})
        Me.QuickToolsToolStripMenuItem.Name = "QuickToolsToolStripMenuItem"
        resources.ApplyResources(Me.QuickToolsToolStripMenuItem, "QuickToolsToolStripMenuItem")
        '
        'HideToolStripMenuItem2
        '
        Me.HideToolStripMenuItem2.Name = "HideToolStripMenuItem2"
        resources.ApplyResources(Me.HideToolStripMenuItem2, "HideToolStripMenuItem2")
        '
        'ShowToolStripMenuItem2
        '
        Me.ShowToolStripMenuItem2.Name = "ShowToolStripMenuItem2"
        resources.ApplyResources(Me.ShowToolStripMenuItem2, "ShowToolStripMenuItem2")
        '
        'RestoreDefaulsToolStripMenuItem
        '
        Me.RestoreDefaulsToolStripMenuItem.Name = "RestoreDefaulsToolStripMenuItem"
        resources.ApplyResources(Me.RestoreDefaulsToolStripMenuItem, "RestoreDefaulsToolStripMenuItem")
        '
        'OpenASapphireMysteriaWindowToolStripMenuItem
        '
        Me.OpenASapphireMysteriaWindowToolStripMenuItem.Name = "OpenASapphireMysteriaWindowToolStripMenuItem"
        resources.ApplyResources(Me.OpenASapphireMysteriaWindowToolStripMenuItem, "OpenASapphireMysteriaWindowToolStripMenuItem")
        '
        'MediaPlayerToolStripMenuItem
        '
        Me.MediaPlayerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SparrowPlayerToolStripMenuItem, Me.MediaConverterToolStripMenuItem})
        Me.MediaPlayerToolStripMenuItem.Name = "MediaPlayerToolStripMenuItem"
        resources.ApplyResources(Me.MediaPlayerToolStripMenuItem, "MediaPlayerToolStripMenuItem")
        '
        'SparrowPlayerToolStripMenuItem
        '
        Me.SparrowPlayerToolStripMenuItem.Name = "SparrowPlayerToolStripMenuItem"
        resources.ApplyResources(Me.SparrowPlayerToolStripMenuItem, "SparrowPlayerToolStripMenuItem")
        '
        'MediaConverterToolStripMenuItem
        '
        Me.MediaConverterToolStripMenuItem.Name = "MediaConverterToolStripMenuItem"
        resources.ApplyResources(Me.MediaConverterToolStripMenuItem, "MediaConverterToolStripMenuItem")
        '
        'FavoritesToolStripMenuItem
        '
        Me.FavoritesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TorroBexToolStripMenuItem, Me.GoogleToolStripMenuItem, Me.YahooToolStripMenuItem, Me.YouTubeBroadcastYourSelfToolStripMenuItem, Me.WikipediaTheFreeEncyclopediaToolStripMenuItem, Me.WindowsMarketplaceToolStripMenuItem, Me.MicrosoftToolStripMenuItem, Me.MyFavortites1ToolStripMenuItem, Me.MyFavorties2ToolStripMenuItem, Me.EditMyFavortiesToolStripMenuItem})
        Me.FavoritesToolStripMenuItem.Name = "FavoritesToolStripMenuItem"
        resources.ApplyResources(Me.FavoritesToolStripMenuItem, "FavoritesToolStripMenuItem")
        '
        'TorroBexToolStripMenuItem
        '
        Me.TorroBexToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewVideoToolStripMenuItem, Me.ViewWebsiteToolStripMenuItem, Me.AboutDorrotecToolStripMenuItem})
        Me.TorroBexToolStripMenuItem.Name = "TorroBexToolStripMenuItem"
        resources.ApplyResources(Me.TorroBexToolStripMenuItem, "TorroBexToolStripMenuItem")
        '
        'ViewVideoToolStripMenuItem
        '
        Me.ViewVideoToolStripMenuItem.Name = "ViewVideoToolStripMenuItem"
        resources.ApplyResources(Me.ViewVideoToolStripMenuItem, "ViewVideoToolStripMenuItem")
        '
        'ViewWebsiteToolStripMenuItem
        '
        Me.ViewWebsiteToolStripMenuItem.Name = "ViewWebsiteToolStripMenuItem"
        resources.ApplyResources(Me.ViewWebsiteToolStripMenuItem, "ViewWebsiteToolStripMenuItem")
        '
        'AboutDorrotecToolStripMenuItem
        '
        Me.AboutDorrotecToolStripMenuItem.Name = "AboutDorrotecToolStripMenuItem"
        resources.ApplyResources(Me.AboutDorrotecToolStripMenuItem, "AboutDorrotecToolStripMenuItem")
        '
        'GoogleToolStripMenuItem
        '
        Me.GoogleToolStripMenuItem.Name = "GoogleToolStripMenuItem"
        resources.ApplyResources(Me.GoogleToolStripMenuItem, "GoogleToolStripMenuItem")
        '
        'YahooToolStripMenuItem
        '
        Me.YahooToolStripMenuItem.Name = "YahooToolStripMenuItem"
        resources.ApplyResources(Me.YahooToolStripMenuItem, "YahooToolStripMenuItem")
        '
        'YouTubeBroadcastYourSelfToolStripMenuItem
        '
        Me.YouTubeBroadcastYourSelfToolStripMenuItem.Name = "YouTubeBroadcastYourSelfToolStripMenuItem"
        resources.ApplyResources(Me.YouTubeBroadcastYourSelfToolStripMenuItem, "YouTubeBroadcastYourSelfToolStripMenuItem")
        '
        'WikipediaTheFreeEncyclopediaToolStripMenuItem
        '
        Me.WikipediaTheFreeEncyclopediaToolStripMenuItem.Name = "WikipediaTheFreeEncyclopediaToolStripMenuItem"
        resources.ApplyResources(Me.WikipediaTheFreeEncyclopediaToolStripMenuItem, "WikipediaTheFreeEncyclopediaToolStripMenuItem")
        '
        'WindowsMarketplaceToolStripMenuItem
        '
        Me.WindowsMarketplaceToolStripMenuItem.Name = "WindowsMarketplaceToolStripMenuItem"
        resources.ApplyResources(Me.WindowsMarketplaceToolStripMenuItem, "WindowsMarketplaceToolStripMenuItem")
        '
        'MicrosoftToolStripMenuItem
        '
        Me.MicrosoftToolStripMenuItem.Name = "MicrosoftToolStripMenuItem"
        resources.ApplyResources(Me.MicrosoftToolStripMenuItem, "MicrosoftToolStripMenuItem")
        '
        'MyFavortites1ToolStripMenuItem
        '
        Me.MyFavortites1ToolStripMenuItem.Name = "MyFavortites1ToolStripMenuItem"
        resources.ApplyResources(Me.MyFavortites1ToolStripMenuItem, "MyFavortites1ToolStripMenuItem")
        '
        'MyFavorties2ToolStripMenuItem
        '
        Me.MyFavorties2ToolStripMenuItem.Name = "MyFavorties2ToolStripMenuItem"
        resources.ApplyResources(Me.MyFavorties2ToolStripMenuItem, "MyFavorties2ToolStripMenuItem")
        '
        'EditMyFavortiesToolStripMenuItem
        '
        Me.EditMyFavortiesToolStripMenuItem.Name = "EditMyFavortiesToolStripMenuItem"
        resources.ApplyResources(Me.EditMyFavortiesToolStripMenuItem, "EditMyFavortiesToolStripMenuItem")
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.LinkColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Button17
        '
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Name = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.Button14)
        Me.GroupBox2.Controls.Add(Me.Button13)
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button10)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Button15
        '
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Name = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Value = New Date(2008, 12, 31, 19, 4, 0, 0)
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.ComboBox2)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton2, Me.ToolStripStatusLabel2})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewWebsiteToolStripMenuItem2, Me.ViewVideoToolStripMenuItem2, Me.AboutSapphireToolStripMenuItem2})
        resources.ApplyResources(Me.ToolStripDropDownButton2, "ToolStripDropDownButton2")
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        '
        'ViewWebsiteToolStripMenuItem2
        '
        Me.ViewWebsiteToolStripMenuItem2.Name = "ViewWebsiteToolStripMenuItem2"
        resources.ApplyResources(Me.ViewWebsiteToolStripMenuItem2, "ViewWebsiteToolStripMenuItem2")
        '
        'ViewVideoToolStripMenuItem2
        '
        Me.ViewVideoToolStripMenuItem2.Name = "ViewVideoToolStripMenuItem2"
        resources.ApplyResources(Me.ViewVideoToolStripMenuItem2, "ViewVideoToolStripMenuItem2")
        '
        'AboutSapphireToolStripMenuItem2
        '
        Me.AboutSapphireToolStripMenuItem2.Name = "AboutSapphireToolStripMenuItem2"
        resources.ApplyResources(Me.AboutSapphireToolStripMenuItem2, "AboutSapphireToolStripMenuItem2")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutSapphireToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'AboutSapphireToolStripMenuItem
        '
        Me.AboutSapphireToolStripMenuItem.Name = "AboutSapphireToolStripMenuItem"
        resources.ApplyResources(Me.AboutSapphireToolStripMenuItem, "AboutSapphireToolStripMenuItem")
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomePageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TorroBexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewVideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutDorrotecToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YouTubeBroadcastYourSelfToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YahooToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WikipediaTheFreeEncyclopediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMarketplaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SparrowPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyFavortites1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyFavorties2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMyFavortiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyFavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaPlayerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutSapphireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinksToolbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDefaulsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenASapphireMysteriaWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents SapTime1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ToolsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaPlayerToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PrintPageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutTorroBexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewTabToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveTabToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomePageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SparrowPlayerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolbarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinksToolbarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickToolsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDefaultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SparrowPlayerToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaConverterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TorroBexToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewVideoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewWebSiteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutDorrotecToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YahooToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YouTubeBroadcastYourselfToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WikipediaTheFreeEncyclopediaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMarketplaceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents MyFavoriteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MySapphireInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AboutSapphireToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutSapphireToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewWebsiteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewVideoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem

End Class
