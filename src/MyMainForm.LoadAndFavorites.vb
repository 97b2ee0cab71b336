' Form startup restores four menu check states from an INI file beside the executable, themes the
' genre tree and station list, selects the second genre node, sets the window state, and shows
' network availability on the status label and play button. The play button's state is decided by
' comparing the status label's text, so those literals must stay in step. Favorites take the
' selected tree node's text into the log list and refuse duplicates.
Imports System.Net.NetworkInformation

Partial Public Class MyMainForm
    Inherits System.Windows.Forms.Form
    Private Sub HandleLinkClicked(ByVal sender As Object, ByVal e As LinkClickedEventArgs) Handles InfoTextBox.LinkClicked
        Process.Start(e.LinkText)
    End Sub
    Private Sub ExitApplication(ByVal sender As Object, ByVal e As EventArgs) Handles ExitApplicationMenuItem.Click
        ' Hiding the tray icon before End keeps a stale icon from lingering in the notification
        ' area after the process stops.
        GetTrayIcon().Visible = False
        End
    End Sub
    Private Sub HandleFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' CInt maps "0" to Unchecked and "1" to Checked; a non-numeric value throws, and the
            ' empty Catch then skips any remaining settings.
            RadiozSettings.BringToFrontToolStripMenuItem.CheckState = CInt(Me.INIRead(Application.StartupPath & "\mySettings.ini", "Main Window", "Bring to front", "0"))
            RadiozSettings.StartsMinimizedToolStripMenuItem.CheckState = CInt(Me.INIRead(Application.StartupPath & "\mySettings.ini", "Main Window", "Starts minimized", "0"))
            RadiozSettings.AdjustVolumeAutomaticallyToolStripMenuItem.CheckState = CInt(Me.INIRead(Application.StartupPath & "\mySettings.ini", "Main Window", "Adjust volume automatically", "0"))
            RadiozSettings.ShowEqualizerToolStripMenuItem.CheckState = CInt(Me.INIRead(Application.StartupPath & "\mySettings.ini", "Main Window", "Show equalizer", "0"))
        Catch ex As Exception
        End Try
        Me.Size = New Point(445, 311)
        Me.SetWindowTheme(GenreTree.Handle, "explorer", Nothing)
        Me.SetWindowTheme(StationList.Handle, "explorer", Nothing)
        ' Nodes(1) is the second root node, so this throws if the tree has fewer than two root
        ' nodes.
        GenreTree.SelectedNode = GenreTree.Nodes(1)
        If RadiozSettings.StartsMinimizedToolStripMenuItem.Checked Then
            Me.WindowState = FormWindowState.Minimized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
        If NetworkInterface.GetIsNetworkAvailable() Then
            GetStatusLabel().Text = "Network card is plugged in."
            GetStatusLabel().Image = My.Resources.tick
        Else
            GetStatusLabel().Text = "Network card is not plugged in."
            GetStatusLabel().Image = My.Resources.cross
        End If
        ' This branches on the text set just above, so both strings must match those assignments
        ' exactly.
        If GetStatusLabel().Text = "Network card is not plugged in." Then
            PlayButton.Enabled = False
            PlayButton.Text = "Network card is not plugged in."
        ElseIf GetStatusLabel().Text = "Network card is plugged in." Then
            PlayButton.Text = "Update Stations"
        End If
    End Sub
    Public Sub AddToMyFavorites()
        Try
            ' Any exception here, such as having no selected node, is swallowed by the empty Catch
            ' and nothing is added.
            For iR As Integer = 0 To LogList.Items.Count - 1
                If LogList.Items(iR).ToString = GenreTree.SelectedNode.Text Then
                    MessageBox.Show(GenreTree.SelectedNode.Text & " Is already in your favorites list. Cannot add it again.", "Error adding to favorites")
                    Exit Sub
                End If
            Next
            LogList.Items.Add(GenreTree.SelectedNode.Text)
            ' Count is read after Add, so it includes the station just added.
            HistoryTab.Text = "(The list has " & LogList.Items.Count & " Stations)"
            GetSaveListMenuItem().Enabled = True
        Catch
        End Try
    End Sub
    Private Sub mnuAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FavoritesAddMenuItem.Click
        Me.AddToMyFavorites()
    End Sub
End Class
