Partial Class MyMainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStripLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SelectionLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FileMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents LoadListMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SaveListMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExportStationsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileDeleteMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ImportStationsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileExitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileRemoveMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SupportLinkMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FormsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents HomepageLinkMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ForumLinkMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents VolumeMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExitApplicationMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileClearMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileAddUrlMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PlayMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents MinimizeMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PlaySettingsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents VolumeUpMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents VolumeDownMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents CreditsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem27 As System.Windows.Forms.MenuItem

    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
