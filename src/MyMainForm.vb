Imports System.ComponentModel
Imports System.Activator
Imports System.Array
Imports Microsoft.VisualBasic

Partial Public Class MyMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' WithEvents lets Handles clauses bind these items; assigning a new object to a field moves
    ''' its handlers onto that object.
    ''' </summary>
    Friend WithEvents _firstMenuItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The classic ContextMenu holds MenuItem entries, not ToolStripMenuItem.
    ''' </summary>
    Friend WithEvents _contextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents _menuItem39 As System.Windows.Forms.MenuItem
    Friend WithEvents _fourthMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _fifthMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _menuItem36 As System.Windows.Forms.MenuItem
#End Region
End Class
