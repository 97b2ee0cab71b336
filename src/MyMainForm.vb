Imports System.ComponentModel
Imports System.Activator
Imports System.Array
Imports Microsoft.VisualBasic

Partial Public Class MyMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Runs the base Form constructor and then InitializeComponent, which creates the controls;
    ''' until that call returns, every control field here is still Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind these items; assigning a new object to a field moves
    ''' its handlers onto that object.
    ''' </summary>
    Friend WithEvents FavoritesClearMenuItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The classic ContextMenu holds MenuItem entries, not ToolStripMenuItem.
    ''' </summary>
    Friend WithEvents PopupContextMenu As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' Like the other menu fields, these are WithEvents, so any Handles clause stays bound to
    ''' whichever MenuItem the field currently holds.
    ''' </summary>
    Friend WithEvents StationsRemoveSelectedMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents StationsRemoveUnselectedMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents StationsClearMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents StationsOpenMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents StationsAddMenuItem As System.Windows.Forms.MenuItem
#End Region

    ''' <summary>
    ''' With Declare Unicode, String arguments are marshaled as UTF-16, matching the W entry point;
    ''' the Integer result is the kernel32 success code.
    ''' </summary>
    Private Declare Unicode Function WritePrivateProfileStringW Lib "kernel32" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' The String passed as lpReturnedString is used as the output buffer, and nSize gives its
    ''' capacity in characters; the result is the count of characters copied, not counting the
    ''' terminating null.
    ''' </summary>
    Private Declare Unicode Function GetPrivateProfileStringW Lib "kernel32" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' The IntPtr parameters match pointer width, so the same declaration works in both 32-bit and
    ''' 64-bit processes.
    ''' </summary>
    Private Declare Unicode Function SendMessageW Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    ''' <summary>
    ''' Both theme strings are marshaled as null-terminated wide strings, and passing Nothing sends
    ''' a null pointer.
    ''' </summary>
    Private Declare Unicode Function SetWindowTheme Lib "uxtheme" (ByVal hWnd As IntPtr, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pszSubAppName As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pszSubIdList As String) As Integer

    ''' <summary>
    ''' These Friend getters hand out the form's own control instances, so callers in the same
    ''' assembly change the live UI, not copies.
    ''' </summary>
    Friend Function GetStatusLabel() As System.Windows.Forms.ToolStripStatusLabel
        Return StatusStripLabel
    End Function
    Friend Function GetSelectionLabel() As System.Windows.Forms.ToolStripStatusLabel
        Return SelectionLabel
    End Function
    Friend Function GetTrayIcon() As System.Windows.Forms.NotifyIcon
        Return TrayIcon
    End Function
    ''' <summary>
    ''' Returns the classic ContextMenu, so callers work with its MenuItem entries.
    ''' </summary>
    Friend Function GetContextMenu() As System.Windows.Forms.ContextMenu
        Return PopupContextMenu
    End Function
    Friend Function GetSaveListMenuItem() As System.Windows.Forms.MenuItem
        Return SaveListMenuItem
    End Function
    Friend Function GetFavoritesAddMenuItem() As System.Windows.Forms.MenuItem
        Return FavoritesAddMenuItem
    End Function
    Friend Function GetMuteMenuItem() As System.Windows.Forms.MenuItem
        Return MuteMenuItem
    End Function
    Friend Function GetStationsRemoveSelectedMenuItem() As System.Windows.Forms.MenuItem
        Return StationsRemoveSelectedMenuItem
    End Function
    Friend Function GetStationsRemoveUnselectedMenuItem() As System.Windows.Forms.MenuItem
        Return StationsRemoveUnselectedMenuItem
    End Function
    Friend Function GetStationsClearMenuItem() As System.Windows.Forms.MenuItem
        Return StationsClearMenuItem
    End Function
    Friend Function GetStationsOpenMenuItem() As System.Windows.Forms.MenuItem
        Return StationsOpenMenuItem
    End Function
End Class
