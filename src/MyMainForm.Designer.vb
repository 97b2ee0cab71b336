Partial Class MyMainForm
	Inherits System.Windows.Forms.Form
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me._components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MyMainForm))
		Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Home")
		Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", -2, -2, New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4})
		Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", -2, -2, New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7, TreeNode8, TreeNode9})
		Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode12, TreeNode13})
		Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode15, TreeNode16, TreeNode17, TreeNode18})
		Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode20, TreeNode21})
		Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28})
		Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36})
		Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode38, TreeNode39})
		Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode41, TreeNode42})
		Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode44, TreeNode45, TreeNode46, TreeNode47})
		Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode49, TreeNode50})
		Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode52, TreeNode53, TreeNode54, TreeNode55})
		Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode57, TreeNode58})
		Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode60, TreeNode61, TreeNode62, TreeNode63})
		Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode65, TreeNode66, TreeNode67})
		Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode69, TreeNode70, TreeNode71})
		Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode10, TreeNode14, TreeNode19, TreeNode22, TreeNode29, TreeNode37, TreeNode40, TreeNode43, TreeNode48, TreeNode51, TreeNode56, TreeNode59, TreeNode64, TreeNode68, TreeNode72})
		Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode86 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode87 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode88 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode89 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode90 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode91 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode92 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode93 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode94 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode95 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode96 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode97 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode74, TreeNode75, TreeNode76, TreeNode77, TreeNode78, TreeNode79, TreeNode80, TreeNode81, TreeNode82, TreeNode83, TreeNode84, TreeNode85, TreeNode86, TreeNode87, TreeNode88, TreeNode89, TreeNode90, TreeNode91, TreeNode92, TreeNode93, TreeNode94, TreeNode95, TreeNode96})
		Dim TreeNode98 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode99 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode100 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode101 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode102 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode103 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode104 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode105 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode106 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode107 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode108 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode109 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode110 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode111 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode112 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode113 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode114 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode115 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode116 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode98, TreeNode99, TreeNode100, TreeNode101, TreeNode102, TreeNode103, TreeNode104, TreeNode105, TreeNode106, TreeNode107, TreeNode108, TreeNode109, TreeNode110, TreeNode111, TreeNode112, TreeNode113, TreeNode114, TreeNode115})
		Dim TreeNode117 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode118 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode119 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode120 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode121 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode122 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode123 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode117, TreeNode118, TreeNode119, TreeNode120, TreeNode121, TreeNode122})
		Dim TreeNode124 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode125 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode126 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode127 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode128 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode129 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode124, TreeNode125, TreeNode126, TreeNode127, TreeNode128})
		Dim TreeNode130 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode131 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode132 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode133 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
		Dim TreeNode134 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("", New System.Windows.Forms.TreeNode() {TreeNode130, TreeNode131, TreeNode132, TreeNode133})
		Me.MainMenuBar = New System.Windows.Forms.MainMenu(Me._components)
		Me.FileMenuItem = New System.Windows.Forms.MenuItem
		Me.LoadListMenuItem = New System.Windows.Forms.MenuItem
		Me.FileSettingsMenuItem = New System.Windows.Forms.MenuItem
		Me.AddToFavoritesMenuItem = New System.Windows.Forms.MenuItem
		Me.SaveListMenuItem = New System.Windows.Forms.MenuItem
		Me.ExportStationsMenuItem = New System.Windows.Forms.MenuItem
		Me.FileDeleteMenuItem = New System.Windows.Forms.MenuItem
		Me.ImportStationsMenuItem = New System.Windows.Forms.MenuItem
		Me.FileExitMenuItem = New System.Windows.Forms.MenuItem
		Me.FileRemoveMenuItem = New System.Windows.Forms.MenuItem
		Me.SupportLinkMenuItem = New System.Windows.Forms.MenuItem
		Me.FormsMenuItem = New System.Windows.Forms.MenuItem
		Me.MuteMenuItem = New System.Windows.Forms.MenuItem
		Me.HomepageLinkMenuItem = New System.Windows.Forms.MenuItem
		Me.ForumLinkMenuItem = New System.Windows.Forms.MenuItem
		Me.VolumeMenuItem = New System.Windows.Forms.MenuItem
		Me.ExitApplicationMenuItem = New System.Windows.Forms.MenuItem
		Me.FileClearMenuItem = New System.Windows.Forms.MenuItem
		Me.FileAddUrlMenuItem = New System.Windows.Forms.MenuItem
		Me.PlayMenuItem = New System.Windows.Forms.MenuItem
		Me.MinimizeMenuItem = New System.Windows.Forms.MenuItem
		Me.PlaySettingsMenuItem = New System.Windows.Forms.MenuItem
		Me.HelpMenuItem = New System.Windows.Forms.MenuItem
		Me.AboutMenuItem = New System.Windows.Forms.MenuItem
		Me.VolumeUpMenuItem = New System.Windows.Forms.MenuItem
		Me.VolumeDownMenuItem = New System.Windows.Forms.MenuItem
		Me.CreditsMenuItem = New System.Windows.Forms.MenuItem
		Me.StatusBar = New System.Windows.Forms.StatusStrip
		Me.StatusStripLabel = New System.Windows.Forms.ToolStripStatusLabel
		Me.ProgressLabel = New System.Windows.Forms.ToolStripStatusLabel
		Me.SelectionLabel = New System.Windows.Forms.ToolStripStatusLabel
		Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me._components)
		Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
		Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
		Me.ImageList = New System.Windows.Forms.ImageList(Me._components)
		Me.TreeContextMenu = New System.Windows.Forms.ContextMenu
		Me.ExitMenuItem = New System.Windows.Forms.MenuItem
		Me.SettingsMenuItem = New System.Windows.Forms.MenuItem
		Me.StationsTab = New System.Windows.Forms.TabPage
		Me.StationList = New System.Windows.Forms.ListView
		Me.NameColumn = New System.Windows.Forms.ColumnHeader
		Me.UrlColumn = New System.Windows.Forms.ColumnHeader
		Me.GenreColumn = New System.Windows.Forms.ColumnHeader
		Me.StatusColumn = New System.Windows.Forms.ColumnHeader
		Me.HistoryTab = New System.Windows.Forms.TabPage
		Me.ButtonPanel = New System.Windows.Forms.Panel
		Me.PlayerPanel = New System.Windows.Forms.Panel
		Me.MainLayout = New System.Windows.Forms.TableLayoutPanel
		Me.LogList = New System.Windows.Forms.ListBox
		Me.SearchTab = New System.Windows.Forms.TabPage
		Me.SearchLayout = New System.Windows.Forms.TableLayoutPanel
		Me.GenreTree = New System.Windows.Forms.TreeView
		Me.TreePanel = New System.Windows.Forms.Panel
		Me.LogoPicture = New System.Windows.Forms.PictureBox
		Me.TrackBar1 = New System.Windows.Forms.TrackBar
		Me.StatusLabel = New System.Windows.Forms.Label
		Me.InfoTextBox = New System.Windows.Forms.RichTextBox
		Me.PreviewBrowser = New System.Windows.Forms.WebBrowser
		Me.MainTabs = New System.Windows.Forms.TabControl
		Me.ListContextMenu = New System.Windows.Forms.ContextMenu
		Me.FavoritesPlayMenuItem = New System.Windows.Forms.MenuItem
		Me.FavoritesAddMenuItem = New System.Windows.Forms.MenuItem
		Me.FavoritesRemoveSelectedMenuItem = New System.Windows.Forms.MenuItem
		Me.FavoritesRemoveUnselectedMenuItem = New System.Windows.Forms.MenuItem
		Me.FavoritesClearMenuItem = New System.Windows.Forms.MenuItem
		Me.PopupContextMenu = New System.Windows.Forms.ContextMenu
		Me.StationsRemoveSelectedMenuItem = New System.Windows.Forms.MenuItem
		Me.StationsRemoveUnselectedMenuItem = New System.Windows.Forms.MenuItem
		Me.StationsClearMenuItem = New System.Windows.Forms.MenuItem
		Me.StationsOpenMenuItem = New System.Windows.Forms.MenuItem
		Me.StationsAddMenuItem = New System.Windows.Forms.MenuItem
		Me.PlayButton = New ActionButton
		Me.MenuSeparator = New Separator
		Me.StatusBar.SuspendLayout()
		Me.StationsTab.SuspendLayout()
		Me.HistoryTab.SuspendLayout()
		Me.ButtonPanel.SuspendLayout()
		Me.PlayerPanel.SuspendLayout()
		Me.MainLayout.SuspendLayout()
		Me.SearchTab.SuspendLayout()
		Me.SearchLayout.SuspendLayout()
		Me.TreePanel.SuspendLayout()
		CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainTabs.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainMenuBar
		'
		Me.MainMenuBar.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FileMenuItem, Me.PlayMenuItem})
		'
		'FileMenuItem
		'
		Me.FileMenuItem.Index = 0
		Me.FileMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.LoadListMenuItem, Me.AddToFavoritesMenuItem, Me.FileSettingsMenuItem, Me.SaveListMenuItem, Me.ExportStationsMenuItem, Me.FileDeleteMenuItem, Me.ImportStationsMenuItem, Me.FileExitMenuItem, Me.FileRemoveMenuItem, Me.SupportLinkMenuItem, Me.FormsMenuItem, Me.ExitApplicationMenuItem, Me.FileClearMenuItem, Me.FileAddUrlMenuItem})
		Me.FileMenuItem.Text = "File"
		'
		'LoadListMenuItem
		'
		Me.LoadListMenuItem.Index = 0
		Me.LoadListMenuItem.Text = "Open"
		'
		'AddToFavoritesMenuItem
		'
		Me.AddToFavoritesMenuItem.Enabled = False
		Me.AddToFavoritesMenuItem.Index = 1
		Me.AddToFavoritesMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlD
		Me.AddToFavoritesMenuItem.Text = "Add to Favorites"
		'
		'FileSettingsMenuItem
		'
		Me.FileSettingsMenuItem.Index = 2
		Me.FileSettingsMenuItem.Text = "Change"
		'
		'SaveListMenuItem
		'
		Me.SaveListMenuItem.Index = 3
		Me.SaveListMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlS
		Me.SaveListMenuItem.Text = "Save as"
		'
		'ExportStationsMenuItem
		'
		Me.ExportStationsMenuItem.Index = 4
		Me.ExportStationsMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlL
		Me.ExportStationsMenuItem.Text = "Save playlist"
		'
		'FileDeleteMenuItem
		'
		Me.FileDeleteMenuItem.Index = 5
		Me.FileDeleteMenuItem.Text = "Delete"
		'
		'ImportStationsMenuItem
		'
		Me.ImportStationsMenuItem.Index = 6
		Me.ImportStationsMenuItem.Text = "Refresh"
		'
		'FileExitMenuItem
		'
		Me.FileExitMenuItem.Index = 7
		Me.FileExitMenuItem.Text = "Exit"
		'
		'FileRemoveMenuItem
		'
		Me.FileRemoveMenuItem.Index = 8
		Me.FileRemoveMenuItem.Text = ""
		'
		'SupportLinkMenuItem
		'
		Me.SupportLinkMenuItem.Index = 9
		Me.SupportLinkMenuItem.Shortcut = System.Windows.Forms.Shortcut.F11
		Me.SupportLinkMenuItem.Text = "Quit and go to Downloads"
		'
		'FormsMenuItem
		'
		Me.FormsMenuItem.Index = 10
		Me.FormsMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MuteMenuItem, Me.HomepageLinkMenuItem, Me.ForumLinkMenuItem, Me.VolumeMenuItem})
		Me.FormsMenuItem.Text = "Forms"
		'
		'MuteMenuItem
		'
		Me.MuteMenuItem.Index = 0
		Me.MuteMenuItem.Shortcut = System.Windows.Forms.Shortcut.F7
		Me.MuteMenuItem.Text = "Dark Mode"
		'
		'HomepageLinkMenuItem
		'
		Me.HomepageLinkMenuItem.Index = 1
		Me.HomepageLinkMenuItem.Text = "Explorer"
		'
		'ForumLinkMenuItem
		'
		Me.ForumLinkMenuItem.Index = 2
		Me.ForumLinkMenuItem.Shortcut = System.Windows.Forms.Shortcut.F9
		Me.ForumLinkMenuItem.Text = "Networks"
		'
		'VolumeMenuItem
		'
		Me.VolumeMenuItem.Index = 3
		Me.VolumeMenuItem.Shortcut = System.Windows.Forms.Shortcut.F8
		Me.VolumeMenuItem.Text = "Users"
		'
		'ExitApplicationMenuItem
		'
		Me.ExitApplicationMenuItem.Index = 11
		Me.ExitApplicationMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlM
		Me.ExitApplicationMenuItem.Text = "Exit!"
		'
		'FileClearMenuItem
		'
		Me.FileClearMenuItem.Index = 12
		Me.FileClearMenuItem.Text = ""
		'
		'FileAddUrlMenuItem
		'
		Me.FileAddUrlMenuItem.Index = 13
		Me.FileAddUrlMenuItem.Text = ""
		'
		'PlayMenuItem
		'
		Me.PlayMenuItem.Index = 1
		Me.PlayMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MinimizeMenuItem, Me.PlaySettingsMenuItem, Me.HelpMenuItem, Me.AboutMenuItem, Me.VolumeUpMenuItem, Me.VolumeDownMenuItem, Me.CreditsMenuItem})
		Me.PlayMenuItem.Text = ""
		'
		'MinimizeMenuItem
		'
		Me.MinimizeMenuItem.Index = 0
		Me.MinimizeMenuItem.Text = ""
		'
		'PlaySettingsMenuItem
		'
		Me.PlaySettingsMenuItem.Index = 1
		Me.PlaySettingsMenuItem.Text = ""
		'
		'HelpMenuItem
		'
		Me.HelpMenuItem.Index = 2
		Me.HelpMenuItem.Text = ""
		'
		'AboutMenuItem
		'
		Me.AboutMenuItem.Index = 3
		Me.AboutMenuItem.Text = ""
		'
		'VolumeUpMenuItem
		'
		Me.VolumeUpMenuItem.Index = 4
		Me.VolumeUpMenuItem.Text = ""
		'
		'VolumeDownMenuItem
		'
		Me.VolumeDownMenuItem.Index = 5
		Me.VolumeDownMenuItem.Text = ""
		'
		'CreditsMenuItem
		'
		Me.CreditsMenuItem.Index = 6
		Me.CreditsMenuItem.Text = ""
		'
		'StatusBar
		'
		Me.StatusBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
		Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusStripLabel, Me.ProgressLabel, Me.SelectionLabel})
		Me.StatusBar.Location = New System.Drawing.Point(0, 250)
		Me.StatusBar.Name = "StatusBar1"
		Me.StatusBar.Size = New System.Drawing.Size(429, 22)
		Me.StatusBar.SizingGrip = False
		Me.StatusBar.TabIndex = 0
		Me.StatusBar.Text = "StatusStrip1"
		'
		'StatusStripLabel
		'
		Me.StatusStripLabel.Name = "ToolStripStatusLabel1"
		Me.StatusStripLabel.Size = New System.Drawing.Size(86, 17)
		Me.StatusStripLabel.Text = "Radioz Online"
		Me.StatusStripLabel.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
		Me.StatusStripLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		'
		'ProgressLabel
		'
		Me.ProgressLabel.ForeColor = System.Drawing.Color.Gray
		Me.ProgressLabel.Name = "Scaled"
		Me.ProgressLabel.Size = New System.Drawing.Size(10, 17)
		Me.ProgressLabel.Text = "0"
		'
		'SelectionLabel
		'
		Me.SelectionLabel.Name = "ToolStripStatusLabel3"
		Me.SelectionLabel.Size = New System.Drawing.Size(50, 17)
		Me.SelectionLabel.Text = "Online"
		'
		'TrayIcon
		'
		Me.TrayIcon.Icon = CType(resources.GetObject("TrayIcon.Icon"), System.Drawing.Icon)
		Me.TrayIcon.Text = "Radioz Online"
		'
		'SaveFileDialog
		'
		Me.SaveFileDialog.FileName = "Radioz_Fav"
		Me.SaveFileDialog.Filter = "(Radiolist Format)|*.rl"
		'
		'OpenFileDialog
		'
		Me.OpenFileDialog.Filter = "(Radiolist Format)|*.rl|(mp3 stream from All Radio station players)|ps_*.m3u"
		'
		'ImageList
		'
		Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
		Me.ImageList.Images.SetKeyName(0, "")
		Me.ImageList.Images.SetKeyName(1, "")
		Me.ImageList.Images.SetKeyName(2, "")
		Me.ImageList.Images.SetKeyName(3, "")
		Me.ImageList.Images.SetKeyName(4, "")
		Me.ImageList.Images.SetKeyName(5, "")
		Me.ImageList.Images.SetKeyName(6, "")
		Me.ImageList.Images.SetKeyName(7, "")
		Me.ImageList.Images.SetKeyName(8, "")
		Me.ImageList.Images.SetKeyName(9, "")
		Me.ImageList.Images.SetKeyName(10, "ball.GIF")
		'
		'TreeContextMenu
		'
		Me.TreeContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ExitMenuItem, Me.SettingsMenuItem})
		'
		'ExitMenuItem
		'
		Me.ExitMenuItem.Enabled = False
		Me.ExitMenuItem.Index = 0
		Me.ExitMenuItem.Text = "Open ->"
		'
		'SettingsMenuItem
		'
		Me.SettingsMenuItem.Enabled = False
		Me.SettingsMenuItem.Index = 1
		Me.SettingsMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlD
		Me.SettingsMenuItem.Text = "Delete from Favorites"
		'
		'StationsTab
		'
		Me.StationsTab.Controls.Add(Me.StationList)
		Me.StationsTab.ImageIndex = 9
		Me.StationsTab.Location = New System.Drawing.Point(4, 23)
		Me.StationsTab.Name = "Favorites"
		Me.StationsTab.Padding = New System.Windows.Forms.Padding(3)
		Me.StationsTab.Size = New System.Drawing.Size(421, 223)
		Me.StationsTab.TabIndex = 2
		Me.StationsTab.Text = "Favorites"
		Me.StationsTab.UseVisualStyleBackColor = True
		'
		'StationList
		'
		Me.StationList.Activation = System.Windows.Forms.ItemActivation.OneClick
		Me.StationList.BackColor = System.Drawing.SystemColors.Control
		Me.StationList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumn, Me.UrlColumn, Me.GenreColumn, Me.StatusColumn})
		Me.StationList.Dock = System.Windows.Forms.DockStyle.Fill
		Me.StationList.FullRowSelect = True
		Me.StationList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
		Me.StationList.Location = New System.Drawing.Point(3, 3)
		Me.StationList.MultiSelect = False
		Me.StationList.Name = "TheFav"
		Me.StationList.Size = New System.Drawing.Size(415, 217)
		Me.StationList.TabIndex = 0
		Me.StationList.UseCompatibleStateImageBehavior = False
		Me.StationList.View = System.Windows.Forms.View.Details
		'
		'NameColumn
		'
		Me.NameColumn.Text = "The"
		Me.NameColumn.Width = 100
		'
		'UrlColumn
		'
		Me.UrlColumn.Text = "Category"
		Me.UrlColumn.Width = 100
		'
		'GenreColumn
		'
		Me.GenreColumn.Text = "Reference"
		Me.GenreColumn.Width = 100
		'
		'StatusColumn
		'
		Me.StatusColumn.Text = "Transfer"
		Me.StatusColumn.Width = 80
		'
		'HistoryTab
		'
		Me.HistoryTab.BackColor = System.Drawing.SystemColors.Control
		Me.HistoryTab.Controls.Add(Me.ButtonPanel)
		Me.HistoryTab.ImageIndex = 6
		Me.HistoryTab.Location = New System.Drawing.Point(4, 23)
		Me.HistoryTab.Name = "LastOn"
		Me.HistoryTab.Padding = New System.Windows.Forms.Padding(3)
		Me.HistoryTab.Size = New System.Drawing.Size(421, 223)
		Me.HistoryTab.TabIndex = 1
		Me.HistoryTab.Text = "History"
		'
		'ButtonPanel
		'
		Me.ButtonPanel.Controls.Add(Me.PlayerPanel)
		Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
		Me.ButtonPanel.Location = New System.Drawing.Point(3, 3)
		Me.ButtonPanel.Name = "Panel2"
		Me.ButtonPanel.Size = New System.Drawing.Size(415, 217)
		Me.ButtonPanel.TabIndex = 3
		'
		'PlayerPanel
		'
		Me.PlayerPanel.Controls.Add(Me.MainLayout)
		Me.PlayerPanel.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PlayerPanel.Location = New System.Drawing.Point(0, 0)
		Me.PlayerPanel.Name = "Panel3"
		Me.PlayerPanel.Size = New System.Drawing.Size(415, 217)
		Me.PlayerPanel.TabIndex = 3
		'
		'MainLayout
		'
		Me.MainLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
		Me.MainLayout.ColumnCount = 1
		Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.12469!))
		Me.MainLayout.Controls.Add(Me.LogList, 0, 0)
		Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MainLayout.Location = New System.Drawing.Point(0, 0)
		Me.MainLayout.Name = "TableLayoutPanel3"
		Me.MainLayout.RowCount = 1
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.MainLayout.Size = New System.Drawing.Size(415, 217)
		Me.MainLayout.TabIndex = 0
		'
		'LogList
		'
		Me.LogList.BackColor = System.Drawing.SystemColors.Control
		Me.LogList.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.LogList.Dock = System.Windows.Forms.DockStyle.Fill
		Me.LogList.FormattingEnabled = True
		Me.LogList.Location = New System.Drawing.Point(5, 5)
		Me.LogList.Name = "HeardList"
		Me.LogList.Size = New System.Drawing.Size(405, 207)
		Me.LogList.TabIndex = 0
		'
		'SearchTab
		'
		Me.SearchTab.BackColor = System.Drawing.SystemColors.Control
		Me.SearchTab.Controls.Add(Me.SearchLayout)
		Me.SearchTab.ImageIndex = 5
		Me.SearchTab.Location = New System.Drawing.Point(4, 23)
		Me.SearchTab.Name = "Lists"
		Me.SearchTab.Padding = New System.Windows.Forms.Padding(3)
		Me.SearchTab.Size = New System.Drawing.Size(421, 223)
		Me.SearchTab.TabIndex = 0
		Me.SearchTab.Text = "Explorer"
		'
		'SearchLayout
		'
		Me.SearchLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
		Me.SearchLayout.ColumnCount = 2
		Me.SearchLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.12469!))
		Me.SearchLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.87531!))
		Me.SearchLayout.Controls.Add(Me.GenreTree, 0, 0)
		Me.SearchLayout.Controls.Add(Me.TreePanel, 1, 0)
		Me.SearchLayout.Dock = System.Windows.Forms.DockStyle.Fill
		Me.SearchLayout.Location = New System.Drawing.Point(3, 3)
		Me.SearchLayout.Name = "TableLayoutPanel2"
		Me.SearchLayout.RowCount = 1
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
		Me.SearchLayout.Size = New System.Drawing.Size(415, 217)
		Me.SearchLayout.TabIndex = 0
		'
		'GenreTree
		'
		Me.GenreTree.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GenreTree.HotTracking = True
		Me.GenreTree.ItemHeight = 19
		Me.GenreTree.Location = New System.Drawing.Point(5, 5)
		Me.GenreTree.Name = "TreeView1"
		TreeNode1.ForeColor = System.Drawing.Color.Red
		TreeNode1.Name = "RootNode"
		TreeNode1.Text = "Home"
		TreeNode2.Name = ""
		TreeNode2.Text = ""
		TreeNode3.Name = ""
		TreeNode3.Text = ""
		TreeNode4.Name = ""
		TreeNode4.Text = ""
		TreeNode5.ImageIndex = -2
		TreeNode5.Name = ""
		TreeNode5.SelectedImageIndex = -2
		TreeNode5.Text = ""
		TreeNode6.Name = ""
		TreeNode6.Text = ""
		TreeNode7.Name = ""
		TreeNode7.Text = ""
		TreeNode8.Name = ""
		TreeNode8.Text = ""
		TreeNode9.Name = ""
		TreeNode9.Text = ""
		TreeNode10.ImageIndex = -2
		TreeNode10.Name = ""
		TreeNode10.SelectedImageIndex = -2
		TreeNode10.Text = ""
		TreeNode11.Name = ""
		TreeNode11.Text = ""
		TreeNode12.Name = ""
		TreeNode12.Text = ""
		TreeNode13.Name = ""
		TreeNode13.Text = ""
		TreeNode14.Name = ""
		TreeNode14.Text = ""
		TreeNode15.Name = ""
		TreeNode15.Text = ""
		TreeNode16.Name = ""
		TreeNode16.Text = ""
		TreeNode17.Name = ""
		TreeNode17.Text = ""
		TreeNode18.Name = ""
		TreeNode18.Text = ""
		TreeNode19.Name = ""
		TreeNode19.Text = ""
		TreeNode20.Name = ""
		TreeNode20.Text = ""
		TreeNode21.Name = ""
		TreeNode21.Text = ""
		TreeNode22.Name = ""
		TreeNode22.Text = ""
		TreeNode23.Name = ""
		TreeNode23.Text = ""
		TreeNode24.Name = ""
		TreeNode24.Text = ""
		TreeNode25.Name = ""
		TreeNode25.Text = ""
		TreeNode26.Name = ""
		TreeNode26.Text = ""
		TreeNode27.Name = ""
		TreeNode27.Text = ""
		TreeNode28.Name = ""
		TreeNode28.Text = ""
		TreeNode29.Name = ""
		TreeNode29.Text = ""
		TreeNode30.Name = ""
		TreeNode30.Text = ""
		TreeNode31.Name = ""
		TreeNode31.Text = ""
		TreeNode32.Name = ""
		TreeNode32.Text = ""
		TreeNode33.Name = ""
		TreeNode33.Text = ""
		TreeNode34.Name = ""
		TreeNode34.Text = ""
		TreeNode35.Name = ""
		TreeNode35.Text = ""
		TreeNode36.Name = ""
		TreeNode36.Text = ""
		TreeNode37.Name = ""
		TreeNode37.Text = ""
		TreeNode38.Name = ""
		TreeNode38.Text = ""
		TreeNode39.Name = ""
		TreeNode39.Text = ""
		TreeNode40.Name = ""
		TreeNode40.Text = ""
		TreeNode41.Name = ""
		TreeNode41.Text = ""
		TreeNode42.Name = ""
		TreeNode42.Text = ""
		TreeNode43.Name = ""
		TreeNode43.Text = ""
		TreeNode44.Name = ""
		TreeNode44.Text = ""
		TreeNode45.Name = ""
		TreeNode45.Text = ""
		TreeNode46.Name = ""
		TreeNode46.Text = ""
		TreeNode47.Name = ""
		TreeNode47.Text = ""
		TreeNode48.Name = ""
		TreeNode48.Text = ""
		TreeNode49.Name = ""
		TreeNode49.Text = ""
		TreeNode50.Name = ""
		TreeNode50.Text = ""
		TreeNode51.Name = ""
		TreeNode51.Text = ""
		TreeNode52.Name = ""
		TreeNode52.Text = ""
		TreeNode53.Name = ""
		TreeNode53.Text = ""
		TreeNode54.Name = ""
		TreeNode54.Text = ""
		TreeNode55.Name = ""
		TreeNode55.Text = ""
		TreeNode56.Name = ""
		TreeNode56.Text = ""
		TreeNode57.Name = ""
		TreeNode57.Text = ""
		TreeNode58.Name = ""
		TreeNode58.Text = ""
		TreeNode59.Name = ""
		TreeNode59.Text = ""
		TreeNode60.Name = ""
		TreeNode60.Text = ""
		TreeNode61.Name = ""
		TreeNode61.Text = ""
		TreeNode62.Name = ""
		TreeNode62.Text = ""
		TreeNode63.Name = ""
		TreeNode63.Text = ""
		TreeNode64.Name = ""
		TreeNode64.Text = ""
		TreeNode65.Name = ""
		TreeNode65.Text = ""
		TreeNode66.Name = ""
		TreeNode66.Text = ""
		TreeNode67.Name = ""
		TreeNode67.Text = ""
		TreeNode68.Name = ""
		TreeNode68.Text = ""
		TreeNode69.Name = ""
		TreeNode69.Text = ""
		TreeNode70.Name = ""
		TreeNode70.Text = ""
		TreeNode71.Name = ""
		TreeNode71.Text = ""
		TreeNode72.Name = ""
		TreeNode72.Text = ""
		TreeNode73.Name = ""
		TreeNode73.StateImageKey = ""
		TreeNode73.Text = ""
		TreeNode74.Name = ""
		TreeNode74.Text = ""
		TreeNode75.Name = ""
		TreeNode75.Text = ""
		TreeNode76.Name = ""
		TreeNode76.Text = ""
		TreeNode77.Name = ""
		TreeNode77.Text = ""
		TreeNode78.Name = ""
		TreeNode78.Text = ""
		TreeNode79.Name = ""
		TreeNode79.Text = ""
		TreeNode80.Name = ""
		TreeNode80.Text = ""
		TreeNode81.Name = ""
		TreeNode81.Text = ""
		TreeNode82.Name = ""
		TreeNode82.Text = ""
		TreeNode83.Name = ""
		TreeNode83.Text = ""
		TreeNode84.Name = ""
		TreeNode84.Text = ""
		TreeNode85.Name = ""
		TreeNode85.Text = ""
		TreeNode86.Name = ""
		TreeNode86.Text = ""
		TreeNode87.Name = ""
		TreeNode87.Text = ""
		TreeNode88.Name = ""
		TreeNode88.Text = ""
		TreeNode89.Name = ""
		TreeNode89.Text = ""
		TreeNode90.Name = ""
		TreeNode90.Text = ""
		TreeNode91.Name = ""
		TreeNode91.Text = ""
		TreeNode92.Name = ""
		TreeNode92.Text = ""
		TreeNode93.Name = ""
		TreeNode93.Text = ""
		TreeNode94.Name = ""
		TreeNode94.Text = ""
		TreeNode95.Name = ""
		TreeNode95.Text = ""
		TreeNode96.Name = ""
		TreeNode96.Text = ""
		TreeNode97.Name = ""
		TreeNode97.StateImageKey = ""
		TreeNode97.Text = ""
		TreeNode98.Name = ""
		TreeNode98.Text = ""
		TreeNode99.Name = ""
		TreeNode99.Text = ""
		TreeNode100.Name = ""
		TreeNode100.Text = ""
		TreeNode101.Name = ""
		TreeNode101.Text = ""
		TreeNode102.Name = ""
		TreeNode102.Text = ""
		TreeNode103.Name = ""
		TreeNode103.Text = ""
		TreeNode104.Name = ""
		TreeNode104.Text = ""
		TreeNode105.Name = ""
		TreeNode105.Text = ""
		TreeNode106.Name = ""
		TreeNode106.Text = ""
		TreeNode107.Name = ""
		TreeNode107.Text = ""
		TreeNode108.Name = ""
		TreeNode108.Text = ""
		TreeNode109.Name = ""
		TreeNode109.Text = ""
		TreeNode110.Name = ""
		TreeNode110.Text = ""
		TreeNode111.Name = ""
		TreeNode111.Text = ""
		TreeNode112.Name = ""
		TreeNode112.Text = ""
		TreeNode113.Name = ""
		TreeNode113.Text = ""
		TreeNode114.Name = ""
		TreeNode114.Text = ""
		TreeNode115.Name = ""
		TreeNode115.Text = ""
		TreeNode116.Name = ""
		TreeNode116.StateImageKey = ""
		TreeNode116.Text = ""
		TreeNode117.Name = ""
		TreeNode117.Text = ""
		TreeNode118.Name = ""
		TreeNode118.Text = ""
		TreeNode119.Name = ""
		TreeNode119.Text = ""
		TreeNode120.Name = ""
		TreeNode120.Text = ""
		TreeNode121.Name = ""
		TreeNode121.Text = ""
		TreeNode122.Name = ""
		TreeNode122.Text = ""
		TreeNode123.Name = ""
		TreeNode123.StateImageKey = ""
		TreeNode123.Text = ""
		TreeNode124.Name = ""
		TreeNode124.Text = ""
		TreeNode125.Name = ""
		TreeNode125.Text = ""
		TreeNode126.Name = ""
		TreeNode126.Text = ""
		TreeNode127.Name = ""
		TreeNode127.Text = ""
		TreeNode128.Name = ""
		TreeNode128.Text = ""
		TreeNode129.Name = ""
		TreeNode129.StateImageKey = ""
		TreeNode129.Text = ""
		TreeNode130.Name = ""
		TreeNode130.Text = ""
		TreeNode131.Name = ""
		TreeNode131.Text = ""
		TreeNode132.Name = ""
		TreeNode132.Text = ""
		TreeNode133.Name = ""
		TreeNode133.Text = ""
		TreeNode134.Name = ""
		TreeNode134.StateImageKey = ""
		TreeNode134.Text = ""
		Me.GenreTree.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode73, TreeNode97, TreeNode116, TreeNode123, TreeNode129, TreeNode134})
		Me.GenreTree.Size = New System.Drawing.Size(199, 207)
		Me.GenreTree.StateImageList = Me.ImageList
		Me.GenreTree.TabIndex = 0
		'
		'TreePanel
		'
		Me.TreePanel.BackColor = System.Drawing.Color.White
		Me.TreePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.TreePanel.Controls.Add(Me.LogoPicture)
		Me.TreePanel.Controls.Add(Me.TrackBar1)
		Me.TreePanel.Controls.Add(Me.PlayButton)
		Me.TreePanel.Controls.Add(Me.StatusLabel)
		Me.TreePanel.Controls.Add(Me.InfoTextBox)
		Me.TreePanel.Controls.Add(Me.PreviewBrowser)
		Me.TreePanel.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TreePanel.Location = New System.Drawing.Point(212, 5)
		Me.TreePanel.Name = "ffroskeleia"
		Me.TreePanel.Size = New System.Drawing.Size(198, 207)
		Me.TreePanel.TabIndex = 1
		'
		'LogoPicture
		'
		Me.LogoPicture.Dock = System.Windows.Forms.DockStyle.Top
		Me.LogoPicture.Image = CType(resources.GetObject("MovingPict.Image"), System.Drawing.Image)
		Me.LogoPicture.Location = New System.Drawing.Point(0, 0)
		Me.LogoPicture.Name = "MovingPict"
		Me.LogoPicture.Size = New System.Drawing.Size(194, 158)
		Me.LogoPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.LogoPicture.TabIndex = 7
		Me.LogoPicture.TabStop = False
		Me.LogoPicture.Visible = False
		'
		'TrackBar1
		'
		Me.TrackBar1.Dock = System.Windows.Forms.DockStyle.Top
		Me.TrackBar1.Name = "TrackBar1"
		Me.TrackBar1.Visible = False
		'
		'StatusLabel
		'
		Me.StatusLabel.AutoSize = True
		Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
		Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StatusLabel.Location = New System.Drawing.Point(3, 0)
		Me.StatusLabel.Name = "MesArxiou"
		Me.StatusLabel.Size = New System.Drawing.Size(74, 13)
		Me.StatusLabel.TabIndex = 4
		Me.StatusLabel.Text = "In this Folder"
		'
		'InfoTextBox
		'
		Me.InfoTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
						Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.InfoTextBox.BackColor = System.Drawing.Color.White
		Me.InfoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.InfoTextBox.Location = New System.Drawing.Point(6, 16)
		Me.InfoTextBox.Name = "RichTextBox1"
		Me.InfoTextBox.ReadOnly = True
		Me.InfoTextBox.Size = New System.Drawing.Size(185, 142)
		Me.InfoTextBox.TabIndex = 3
		Me.InfoTextBox.Text = ""
		'
		'PreviewBrowser
		'
		Me.PreviewBrowser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.PreviewBrowser.Location = New System.Drawing.Point(3, 170)
		Me.PreviewBrowser.MinimumSize = New System.Drawing.Size(20, 20)
		Me.PreviewBrowser.Name = "eLeaf"
		Me.PreviewBrowser.ScriptErrorsSuppressed = True
		Me.PreviewBrowser.ScrollBarsEnabled = False
		Me.PreviewBrowser.Size = New System.Drawing.Size(31, 23)
		Me.PreviewBrowser.TabIndex = 2
		Me.PreviewBrowser.Visible = False
		Me.PreviewBrowser.WebBrowserShortcutsEnabled = False
		'
		'MainTabs
		'
		Me.MainTabs.Controls.Add(Me.SearchTab)
		Me.MainTabs.Controls.Add(Me.HistoryTab)
		Me.MainTabs.Controls.Add(Me.StationsTab)
		Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MainTabs.ImageList = Me.ImageList
		Me.MainTabs.Location = New System.Drawing.Point(0, 0)
		Me.MainTabs.Name = "Newd"
		Me.MainTabs.SelectedIndex = 0
		Me.MainTabs.Size = New System.Drawing.Size(429, 250)
		Me.MainTabs.TabIndex = 3
		'
		'ListContextMenu
		'
		Me.ListContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FavoritesPlayMenuItem, Me.FavoritesAddMenuItem, Me.FavoritesRemoveSelectedMenuItem, Me.FavoritesRemoveUnselectedMenuItem, Me.FavoritesClearMenuItem})
		'
		'FavoritesPlayMenuItem
		'
		Me.FavoritesPlayMenuItem.Enabled = False
		Me.FavoritesPlayMenuItem.Index = 0
		Me.FavoritesPlayMenuItem.Text = "Refresh the List"
		'
		'FavoritesAddMenuItem
		'
		Me.FavoritesAddMenuItem.Index = 1
		Me.FavoritesAddMenuItem.Text = "Add to Radioz Online"
		'
		'FavoritesRemoveSelectedMenuItem
		'
		Me.FavoritesRemoveSelectedMenuItem.Enabled = False
		Me.FavoritesRemoveSelectedMenuItem.Index = 2
		Me.FavoritesRemoveSelectedMenuItem.Shortcut = System.Windows.Forms.Shortcut.Del
		Me.FavoritesRemoveSelectedMenuItem.Text = "Whats Play All Stations"
		'
		'FavoritesRemoveUnselectedMenuItem
		'
		Me.FavoritesRemoveUnselectedMenuItem.Enabled = False
		Me.FavoritesRemoveUnselectedMenuItem.Index = 3
		Me.FavoritesRemoveUnselectedMenuItem.Text = "Copy Current Page Url to Clipboard"
		'
		'FavoritesClearMenuItem
		'
		Me.FavoritesClearMenuItem.Enabled = False
		Me.FavoritesClearMenuItem.Index = 4
		Me.FavoritesClearMenuItem.Text = "Close Song playing"
		'
		'PopupContextMenu
		'
		Me.PopupContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.StationsOpenMenuItem, Me.StationsAddMenuItem, Me.StationsRemoveSelectedMenuItem, Me.StationsRemoveUnselectedMenuItem, Me.StationsClearMenuItem})
		'
		'StationsRemoveSelectedMenuItem
		'
		Me.StationsRemoveSelectedMenuItem.Enabled = False
		Me.StationsRemoveSelectedMenuItem.Index = 2
		Me.StationsRemoveSelectedMenuItem.Shortcut = System.Windows.Forms.Shortcut.Del
		Me.StationsRemoveSelectedMenuItem.Text = "Play All Zorz"
		'
		'StationsRemoveUnselectedMenuItem
		'
		Me.StationsRemoveUnselectedMenuItem.Enabled = False
		Me.StationsRemoveUnselectedMenuItem.Index = 3
		Me.StationsRemoveUnselectedMenuItem.Text = "Close Song playing"
		'
		'StationsClearMenuItem
		'
		Me.StationsClearMenuItem.Enabled = False
		Me.StationsClearMenuItem.Index = 4
		Me.StationsClearMenuItem.Text = ""
		'
		'StationsOpenMenuItem
		'
		Me.StationsOpenMenuItem.Enabled = False
		Me.StationsOpenMenuItem.Index = 0
		Me.StationsOpenMenuItem.Text = "Add to Zorz"
		'
		'StationsAddMenuItem
		'
		Me.StationsAddMenuItem.Index = 1
		Me.StationsAddMenuItem.Text = "Add to Favorites"
		'
		'PlayButton
		'
		Me.PlayButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.PlayButton.SetDescription("")
		Me.PlayButton.Enabled = False
		Me.PlayButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PlayButton.SetIcon(Nothing)
		Me.PlayButton.Location = New System.Drawing.Point(40, 170)
		Me.PlayButton.Name = "S"
		Me.PlayButton.SetAutoStyle(True)
		Me.PlayButton.Size = New System.Drawing.Size(114, 23)
		Me.PlayButton.TabIndex = 6
		Me.PlayButton.Text = "Local And Pc Music"
		Me.PlayButton.SetPressed(False)
		'
		'MenuSeparator
		'
		Me.MenuSeparator.Location = New System.Drawing.Point(0, 0)
		Me.MenuSeparator.Name = "Separator1"
		Me.MenuSeparator.Size = New System.Drawing.Size(418, 2)
		Me.MenuSeparator.TabIndex = 4
		Me.MenuSeparator.TabStop = False
		'
		'MyMainForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(429, 272)
		Me.Controls.Add(Me.MainTabs)
		Me.Controls.Add(Me.StatusBar)
		Me.Controls.Add(Me.MenuSeparator)
		Me.DoubleBuffered = True
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(445, 311)
		Me.MinimumSize = New System.Drawing.Size(445, 311)
		Me.Name = "MyMainForm"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Radioz Online"
		Me.StatusBar.ResumeLayout(False)
		Me.StatusBar.PerformLayout()
		Me.StationsTab.ResumeLayout(False)
		Me.HistoryTab.ResumeLayout(False)
		Me.ButtonPanel.ResumeLayout(False)
		Me.PlayerPanel.ResumeLayout(False)
		Me.MainLayout.ResumeLayout(False)
		Me.SearchTab.ResumeLayout(False)
		Me.SearchLayout.ResumeLayout(False)
		Me.TreePanel.ResumeLayout(False)
		Me.TreePanel.PerformLayout()
		CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainTabs.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
