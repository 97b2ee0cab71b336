''' <summary>
''' Applies each checkbox change on the settings form at once, to the main form or to the
''' machine-wide Run registry key, then stores the checkbox state in an INI file beside the
''' executable. INI access goes through the Win32 profile-string functions, wrapped by the INIRead
''' overloads and INIWrite, and App_Path supplies the folder. Each handler writes to its own file,
''' section and key.
''' </summary>
Public Class RadiozSettings
    Private Declare Unicode Function WritePrivateProfileStringW Lib "kernel32" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Unicode Function GetPrivateProfileStringW Lib "kernel32" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Public Function INIRead(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String, ByVal DefaultValue As String) As String
        Dim Buffer As String
        Buffer = Space(1024)

        Dim Done As Integer

        ' The API copies at most 1024 characters and returns how many it copied, not counting the
        ' terminator. For example, a stored "1" returns 1, so Substring(0, 1) yields "1", and
        ' longer values come back cut short.
        Done = GetPrivateProfileStringW(SectionName, KeyName, DefaultValue, Buffer, Buffer.Length, INIPath)

        If Done > 0 Then
            Return Buffer.Substring(0, Done)
        Else
            Return ""
        End If
    End Function

    Public Function INIRead(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String) As String
        Return INIRead(INIPath, SectionName, KeyName, "")
    End Function

    Public Function INIRead(ByVal INIPath As String, ByVal SectionName As String) As String
        ' A Nothing key makes the API return every key name in the section, separated by null
        ' characters, and the Substring keeps those separators.
        Return INIRead(INIPath, SectionName, Nothing, "")
    End Function

    Public Function INIRead(ByVal INIPath As String) As String
        ' A Nothing section makes the API return every section name in the file, separated by null
        ' characters.
        Return INIRead(INIPath, Nothing, Nothing, "")
    End Function

    Public Sub INIWrite(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String, ByVal TheValue As String)
        ' The API's return value is discarded, so a failed write goes unreported.
        WritePrivateProfileStringW(SectionName, KeyName, TheValue, INIPath)
    End Sub


    Public Function App_Path() As String
        ' Callers append file names with no separator, so they rely on this path ending in a
        ' backslash.
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function
    Private Sub AutoStartCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoStartCheckBox.CheckedChanged
        Try
            If AutoStartCheckBox.Checked = True Then
                ' Opening this HKLM key for writing can fail without administrator rights, and
                ' that failure lands in the Catch.
                Using runKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
                    runKey.SetValue(Application.ProductName, Application.ExecutablePath)
                End Using
            Else
                Using runKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
                    ' DeleteValue throws if no such value exists, and the Catch shows that as a
                    ' message.
                    runKey.DeleteValue(Application.ProductName)
                End Using
            End If
            ' This is reached only if the registry step succeeded. CheckState converts to its
            ' number, so Checked is stored as "1" and Unchecked as "0".
            INIWrite(Me.App_Path & "Settings.INI", "OpenAtStart", "Yes !", AutoStartCheckBox.CheckState)
        Catch errObj As Exception
            MsgBox(errObj.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub SwitchViewCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchViewCheckBox.CheckedChanged
        If SwitchViewCheckBox.Checked = True Then
            ' The track bar and the logo swap places, so exactly one of the two is visible.
            My.Forms.MyMainForm.TrackBar1.Visible = True
            My.Forms.MyMainForm.LogoPicture.Visible = False
        Else
            My.Forms.MyMainForm.TrackBar1.Visible = False
            My.Forms.MyMainForm.LogoPicture.Visible = True
        End If
        INIWrite(Me.App_Path & "Skins.INI", "Skin", "Glass", SwitchViewCheckBox.CheckState)
    End Sub

    Private Sub TopMostCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopMostCheckBox.CheckedChanged
        If TopMostCheckBox.Checked = True Then
            My.Forms.MyMainForm.TopMost = True
        Else
            My.Forms.MyMainForm.TopMost = False
        End If
        ' As with the other handlers, the number of the CheckState is written rather than text.
        INIWrite(Me.App_Path & "TopMost.INI", "TopMost", "Yes!", TopMostCheckBox.CheckState)
    End Sub

    Private Sub OptionTwoCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionTwoCheckBox.CheckedChanged
        INIWrite(Me.App_Path & "Sound.INI", "SoundBox", "Yes !", OptionTwoCheckBox.CheckState)
    End Sub

End Class
