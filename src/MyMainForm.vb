Imports System.ComponentModel
Imports System.Activator
Imports System.Array
Imports Microsoft.VisualBasic

Partial Public Class MyMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind these items; assigning a new object to a field moves
    ''' its handlers onto that object.
    ''' </summary>
    Friend WithEvents FirstMenuItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The classic ContextMenu holds MenuItem entries, not ToolStripMenuItem.
    ''' </summary>
    Friend WithEvents PopupContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents SecondMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ThirdMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FourthMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FifthMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SixthMenuItem As System.Windows.Forms.MenuItem
#End Region

    Private Declare Unicode Function WritePrivateProfileStringW Lib "kernel32" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Unicode Function GetPrivateProfileStringW Lib "kernel32" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Unicode Function SendMessageW Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    Private Declare Unicode Function SetWindowTheme Lib "uxtheme" (ByVal hWnd As IntPtr, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pszSubAppName As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pszSubIdList As String) As Integer

    Friend Function GetStatusLabel() As System.Windows.Forms.ToolStripStatusLabel
        Return StatusStripLabel
    End Function
    Friend Function GetVersionLabel() As System.Windows.Forms.ToolStripStatusLabel
        Return VersionLabel
    End Function
    Friend Function GetTrayIcon() As System.Windows.Forms.NotifyIcon
        Return TrayIcon
    End Function
    Friend Function GetContextMenu() As System.Windows.Forms.ContextMenu
        Return PopupContextMenu
    End Function
    Friend Function GetPauseMenuItem() As System.Windows.Forms.MenuItem
        Return PauseMenuItem
    End Function
    Friend Function GetAboutMenuItem() As System.Windows.Forms.MenuItem
        Return AboutMenuItem
    End Function
    Friend Function GetExportMenuItem() As System.Windows.Forms.MenuItem
        Return ExportMenuItem
    End Function
    Friend Function GetSecondMenuItem() As System.Windows.Forms.MenuItem
        Return SecondMenuItem
    End Function
    Friend Function GetThirdMenuItem() As System.Windows.Forms.MenuItem
        Return ThirdMenuItem
    End Function
    Friend Function GetFourthMenuItem() As System.Windows.Forms.MenuItem
        Return FourthMenuItem
    End Function
    Friend Function GetFifthMenuItem() As System.Windows.Forms.MenuItem
        Return FifthMenuItem
    End Function
End Class
