Partial Class MyMainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStripLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents VersionLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FileMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents StopMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PauseMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileExitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents OptionsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileAboutMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents AddMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileRemoveMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents EditMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ImportMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents RefreshMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents MuteMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents VolumeMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileHelpMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents HideMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ShowMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PlayMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents MinimizeMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PlaySettingsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents StationMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents RecordMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents NextMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PreviousMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FavoritesMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem27 As System.Windows.Forms.MenuItem

    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
