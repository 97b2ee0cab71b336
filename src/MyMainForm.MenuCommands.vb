' Handles the main form's menu and button clicks: editing the station list, saving and loading the
' history list, exporting and importing stations, sending system volume commands, and opening
' dialogs or web pages. Station rows live in StationList as a name plus three subitems (station,
' description, url), and each handler that changes that list's count rewrites StationsTab's
' caption as "Links: n". Export and import use the same file beside the executable, so exported
' rows can be read back by import. The history list is kept apart, through LogList, HistoryTab and
' a text file of its own.
Imports System.IO
Partial Public Class MyMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Command codes for WM_APPCOMMAND sit in the high word of lParam, so mute 8, volume down 9 and
    ''' volume up 10 become &amp;H80000, &amp;H90000 and &amp;HA0000.
    ''' </summary>
    Private Const VolumeMuteCommand As Integer = &H80000
    Private Const VolumeUpCommand As Integer = &HA0000
    Private Const VolumeDownCommand As Integer = &H90000
    ''' <summary>
    ''' The WM_APPCOMMAND message number that carries the codes above.
    ''' </summary>
    Private Const AppCommandMessage As Integer = &H319
    ''PLAY BUTTON 
    Private Sub PlayButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayButton.Click
        ' Playback is entirely up to PlayMyRadio; the button adds nothing of its own.
        PlayMyRadio()
    End Sub
    ''REMOVE SELECTED
    Private Sub RemoveSelectedClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileDeleteMenuItem.Click
        ' Any exception during removal is shown in a message box, and the caption refresh after
        ' the loop is then skipped.
        Try

            For Each itm As ListViewItem In Me.StationList.SelectedItems
                Me.StationList.Items.Remove(itm)
            Next
            Me.StationsTab.Text = "Links: " + CStr(Me.StationList.Items.Count)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub
    ''REMOVE ALL
    Private Sub ClearListClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileClearMenuItem.Click
        Me.StationList.Items.Clear()
        ' After Clear the caption always reads "Links: 0".
        Me.StationsTab.Text = "Links: " + CStr(Me.StationList.Items.Count)

    End Sub
    ''REMOVE UNSELECTED
    Private Sub RemoveUnselectedClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileRemoveMenuItem.Click
        ' SelectedItems(0) below needs at least one selected row, so with none selected the list
        ' is left untouched.
        If Me.StationList.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        Dim index As Integer
        index = Me.StationList.Items.Count - 1
        Dim i As Integer
        ' Walks from the end so RemoveAt never shifts rows not yet visited. Only the first
        ' selected row is kept, even when several are selected. Example: five rows with row 2
        ' selected removes rows 4, 3, 1 and 0, leaving the caption "Links: 1".
        For i = index To 0 Step -1
            If Me.StationList.Items(i) IsNot Me.StationList.SelectedItems(0) Then
                Me.StationList.Items.RemoveAt(i)
                Me.StationsTab.Text = "Links: " + CStr(Me.StationList.Items.Count)
            End If
        Next
    End Sub
    ''ADD LINK BUTTON
    Private Sub AddUrlClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StationsAddMenuItem.Click, FileAddUrlMenuItem.Click
        ' The add dialog is modal, so this handler returns only after it closes.
        AddURL.ShowDialog()

    End Sub
    ''SAVE PLAYLIST
    Private Sub SaveListClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveListMenuItem.Click
        Try
            ' False overwrites any earlier file. Write errors are caught below and shown.
            Using writer As New StreamWriter(Application.StartupPath & "\StLoaDR.tXt", False)
                ' Each LogList item is converted to String and written as one line, in list order.
                For Each itm As String In Me.LogList.Items
                    writer.WriteLine(itm)
                Next
                writer.Close()
            End Using
        Catch ex As Exception
            MsgBox("== ERROR ==" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Error while saving")
        End Try

    End Sub
    ''LOAD PLAYLIST
    Private Sub LoadListClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadListMenuItem.Click
        Me.LogList.Items.Clear()
        
        Try
            ' ReadAllLines gives one item per line, the reverse of the save above; the list was
            ' cleared first, so a failed read leaves it empty.
            Me.LogList.Items.AddRange(File.ReadAllLines(Application.StartupPath & "\StloaDR.tXt"))
            Me.HistoryTab.Text = "Links: " + CStr(Me.LogList.Items.Count) + " (Loaded)"
            Me.GetSaveListMenuItem().Enabled = True
        Catch ex As Exception
            ' Any read error lands here with the same message, and the save item stays disabled
            ' until a later load succeeds.
            MsgBox("No playlist file was found!", MsgBoxStyle.Information, "Status")
            Me.HistoryTab.Text = "Links: " + CStr(Me.LogList.Items.Count) + " (not loaded)"
            Me.GetSaveListMenuItem().Enabled = False
        End Try

    End Sub
    ''SAVE BUTTON 
    Private Sub ExportCsvClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportStationsMenuItem.Click
        Try
            Dim itemcontent As String = String.Empty
            ' Despite the .xml extension the content is plain text, one row per line as
            ' name|station|description|url, and ImportListClick reads the same path.
            Dim path As String = Application.StartupPath & "\Radio.xml"
            Using writer As New StreamWriter(path, False)
                For Each item As ListViewItem In Me.StationList.Items
                    ' itemcontent grows with each row and the whole text so far is written on
                    ' every pass; the file is then deleted and rewritten from itemcontent alone,
                    ' so it ends with each row once. A row with fewer than three subitems throws
                    ' at SubItems(3) and the error is shown.
                    itemcontent = itemcontent + item.Text + "|" + item.SubItems(1).Text + "|" + item.SubItems(2).Text + "|" + item.SubItems(3).Text + vbCrLf
                    writer.WriteLine(itemcontent)
                Next
                writer.Close()
            End Using
            If My.Computer.FileSystem.FileExists(path) Then
                My.Computer.FileSystem.DeleteFile(path)
            End If
            My.Computer.FileSystem.WriteAllText(path, itemcontent, False)
        Catch ex As Exception
            MsgBox("== ERROR ==" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Error while saving")
        End Try


    End Sub
    Private Sub ImportListClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportStationsMenuItem.Click
        Dim path As String = Application.StartupPath & "\Radio.xml"
        Try
            Dim Contents As String = My.Computer.FileSystem.ReadAllText(path)
            ' A temporary TextBox splits the file text into lines through its Lines property.
            Dim testBox As New TextBox()
            testBox.Text = Contents
            For Each text As String In testBox.Lines
                Dim stationParts() As String
                ' Each line needs at least four "|" separated parts. Empty lines are skipped; a
                ' shorter line throws and stops the import with a message, leaving the rows added
                ' so far.
                If text = "" Then Continue For
                stationParts = text.Split("|"c)
                Dim name As String = stationParts(0)
                Dim station As String = stationParts(1)
                Dim description As String = stationParts(2)
                Dim url As String = stationParts(3)
                Dim radioStation As ListViewItem = New ListViewItem(name)
                radioStation.SubItems.Add(station)
                radioStation.SubItems.Add(description)
                radioStation.SubItems.Add(url)
                ' The caption and the favorites item are updated per row, so they change only when
                ' at least one non-empty line was imported.
                Me.StationList.Items.AddRange(New ListViewItem() {radioStation})
                Me.StationsTab.Text = "Links: " + CStr(Me.StationList.Items.Count) + " (Loaded)"
                Me.GetFavoritesAddMenuItem().Enabled = True
            Next
        Catch ex As Exception
            MsgBox("== ERROR ==" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Error while loading")
        End Try
    End Sub
    ''OPEN SETTINGS 
    Private Sub SettingsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileSettingsMenuItem.Click, PlaySettingsMenuItem.Click
        RadiozSettings.ShowDialog()
    End Sub
    ''TOGGLE MUTE
    Private Sub ToggleMuteClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteMenuItem.Click
        ' The label alternates between two captions and both branches send the same mute toggle,
        ' so the label only counts clicks. If it holds any other text, nothing is sent.
        If Me.GetMuteMenuItem().Text = "Dark Mode" Then
            SendMessageW(Me.Handle, AppCommandMessage, Me.Handle, New System.IntPtr(VolumeMuteCommand))
            Me.GetMuteMenuItem().Text = "Light Mode"

        ElseIf Me.GetMuteMenuItem().Text = "Light Mode" Then
            SendMessageW(Me.Handle, AppCommandMessage, Me.Handle, New System.IntPtr(VolumeMuteCommand))
            Me.GetMuteMenuItem().Text = "Dark Mode"

        End If
    End Sub
    ''VOLUME UP
    Private Sub VolumeUpClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeUpMenuItem.Click
        ' Each click sends one volume-up command to the form's own window, with the same handle
        ' given as the source window.
        SendMessageW(Me.Handle, AppCommandMessage, Me.Handle, New System.IntPtr(VolumeUpCommand))
    End Sub
    ''VOLUME DOWN
    Private Sub VolumeDownClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeDownMenuItem.Click
        ' Each click sends one volume-down command, built the same way as volume up.
        SendMessageW(Me.Handle, AppCommandMessage, Me.Handle, New System.IntPtr(VolumeDownCommand))
    End Sub
    ''MINIMIZE BUTTON
    Private Sub MinimizeClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeMenuItem.Click
        ' Only minimizes; the form and any playback stay as they are.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''CLOSE BUTTON
    Private Sub ExitClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileExitMenuItem.Click
        
        End
    End Sub
    ''DEBUG LINK TEST
    Private Sub AboutClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenuItem.Click
        ' A fixed information message; no link or playlist entry is actually checked.
        MsgBox("Please make sure if you added or choosed any link from the playlist." & vbCrLf & vbCrLf & "A remote link is required before debugging.", MsgBoxStyle.Information, "Information")
    End Sub
    ''CREDIT , VERSION 1.O
    Private Sub CreditsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditsMenuItem.Click
        ' Shown modally, like the other dialogs here.
        Credits.ShowDialog()
    End Sub
    ''SHOW STATUS 
    Private Sub HelpClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuItem.Click
        ' A fixed placeholder message; no status is gathered.
        MsgBox("Not implemented in the program.", MsgBoxStyle.Information, "Status")
    End Sub
    ''JUMP TO WEBPAGE 
    Private Sub OpenHomepageClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomepageLinkMenuItem.Click
        ' Process.Start with a web address hands it to the system's default handler; the two
        ' handlers below do the same with other query flags.
        Process.Start("http://links.example?isJumpToRadiozWeb=true")
    End Sub
    Private Sub OpenSupportLinkClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportLinkMenuItem.Click
        ' Same call as the homepage handler, only the query flag differs.
        Process.Start("http://links.example?isJumpToSourceForgeWeb=true")
    End Sub
    Private Sub OpenForumLinkClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForumLinkMenuItem.Click
        ' Same call again, with the forum query flag.
        Process.Start("http://links.example?isJumpToKiwiRadioNet=true")
    End Sub
End Class
