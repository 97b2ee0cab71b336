Partial Class MyMainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents notifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents statusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents menuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents menuItem27 As System.Windows.Forms.MenuItem

    Friend WithEvents imageList1 As System.Windows.Forms.ImageList
End Class
