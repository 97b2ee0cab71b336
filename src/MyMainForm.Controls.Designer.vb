Partial Class MyMainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents AddToFavoritesMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileSettingsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents TreeContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents ExitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SettingsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents MenuSeparator As Separator
    Friend WithEvents StationsTab As System.Windows.Forms.TabPage
    Friend WithEvents StationList As System.Windows.Forms.ListView
    Friend WithEvents NameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents UrlColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents GenreColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents StatusColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents HistoryTab As System.Windows.Forms.TabPage
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents PlayerPanel As System.Windows.Forms.Panel
    Friend WithEvents MainLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LogList As System.Windows.Forms.ListBox
    Friend WithEvents SearchTab As System.Windows.Forms.TabPage
    Friend WithEvents ContentLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GenreTree As System.Windows.Forms.TreeView
    Friend WithEvents TreePanel As System.Windows.Forms.Panel
    Friend WithEvents LogoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents PlayButton As ActionButton
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents InfoTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents PreviewBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents MainMenuBar As System.Windows.Forms.MainMenu
    Friend WithEvents ListContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents FavoritesPlayMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FavoritesAddMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FavoritesRemoveSelectedMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FavoritesRemoveUnselectedMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents MuteMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SearchLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Private _components As System.ComponentModel.IContainer
End Class
