' Connects the favorites list (LogList) and the station list view (StationList) to menu items and
' list events, and provides INI file helpers. Selection-change handlers switch the related menu
' items on or off, and removal and clear handlers change a list and then rewrite its tab caption
' with the remaining count, for example "Favorites (3)". Playing and adding favorites are handed
' to PlayFavorites, PlayMyRadio and AddToMyFavorites, each reached from more than one event. The
' INIRead overloads all funnel into the four-argument version, which reads through
' GetPrivateProfileStringW into a fixed 1024-character buffer.
Partial Public Class MyMainForm
    Inherits Form

    Private Sub OnPlayFavoritesClick ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles LogList.DoubleClick

        ' Double-clicking a favorite takes the same path as the Play menu item.
        Call PlayFavorites()
    End Sub

    Private Sub UpdateFavoritesButtons ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles LogList.SelectedIndexChanged

        ' The four favorites menu items are always switched together: any selection enables them
        ' all, and no selection disables them all.
        If LogList.SelectedItem = Nothing Then
            FavoritesPlayMenuItem.Enabled = False
            FavoritesRemoveSelectedMenuItem.Enabled = False
            FavoritesRemoveUnselectedMenuItem.Enabled = False
            FavoritesClearMenuItem.Enabled = False
        Else
            FavoritesPlayMenuItem.Enabled = True
            FavoritesRemoveSelectedMenuItem.Enabled = True
            FavoritesRemoveUnselectedMenuItem.Enabled = True
            FavoritesClearMenuItem.Enabled = True
        End If

    End Sub

    Private Sub OnNavigateClick ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles StationList.ItemActivate

        ' The first selected station's text is passed to the browser as the address to open.
        PreviewBrowser.Navigate(StationList.SelectedItems(0).Text)
    End Sub

    Private Sub UpdateStationButtons ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles StationList.SelectedIndexChanged

        ' Same pattern as the favorites buttons, keyed on the count of selected stations.
        If StationList.SelectedItems.Count = 0 Then
            GetStationsRemoveSelectedMenuItem.Enabled = False
            GetStationsRemoveUnselectedMenuItem.Enabled = False
            GetStationsClearMenuItem.Enabled = False
            GetStationsOpenMenuItem.Enabled = False
        Else
            GetStationsRemoveSelectedMenuItem.Enabled = True
            GetStationsRemoveUnselectedMenuItem.Enabled = True
            GetStationsClearMenuItem.Enabled = True
            GetStationsOpenMenuItem.Enabled = True
        End If

    End Sub

    Private Sub OnAddToFavoritesClick ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles AddToFavoritesMenuItem.Click

        Call AddToMyFavorites()
    End Sub

    Private Sub OnPlayMyRadioClick ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles GenreTree.DoubleClick

        Call PlayMyRadio()
    End Sub

    Private Sub OnAddToFavoritesMenuClick ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles SettingsMenuItem.Click

        ' Clicking SettingsMenuItem runs the same routine as AddToFavoritesMenuItem.
        Call AddToMyFavorites()
    End Sub

    Private Sub OnPlayFavoritesMenuClick ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles FavoritesPlayMenuItem.Click

        Call PlayFavorites()
    End Sub

    Private Sub RemoveSelectedFavorite ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles FavoritesRemoveSelectedMenuItem.Click

        ' Any exception from the removal or the caption update is discarded, so the handler simply
        ' returns.
        Try
            LogList.Items.Remove(LogList.SelectedItem)

            HistoryTab.Text = _
                "Favorites (" & _
                LogList.Items.Count & _
                ")"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RemoveUnselectedFavorites ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles FavoritesRemoveUnselectedMenuItem.Click
        Dim i As Integer

        Try
            ' Walks backward so RemoveAt does not shift items still to be visited. With items 0 to
            ' 3 and item 2 selected, it removes 3, keeps 2, then removes 1 and 0, leaving only the
            ' selection. IsNot compares object references, not text.
            For i = (LogList.Items.Count - 1) To 0 Step -1
                If LogList.Items(i) IsNot LogList.SelectedItem Then
                    LogList.Items.RemoveAt(i)

                    ' The caption is rewritten after each removal, so its final value shows the
                    ' count that remains.
                    HistoryTab.Text = "Favorites (" & _
                                      LogList.Items.Count & _
                                      ")"
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ClearFavorites ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles FavoritesClearMenuItem.Click

        LogList.Items.Clear()

        HistoryTab.Text = "Favorites (" & _
                          LogList.Items.Count & _
                          ")"

        ' Clear has just emptied the list, so this test always passes and all four favorites items
        ' end up disabled.
        If LogList.Items.Count = 0 Then
            FavoritesPlayMenuItem.Enabled = False
            FavoritesRemoveSelectedMenuItem.Enabled = False
            FavoritesRemoveUnselectedMenuItem.Enabled = False
            FavoritesClearMenuItem.Enabled = False
        End If

    End Sub

    Private Sub RemoveSelectedStations ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles StationsRemoveSelectedMenuItem.Click

        Try
            ' The tab caption is written once, after every selected station has been removed.
            For Each Items As ListViewItem In StationList.SelectedItems
                StationList.Items.Remove(Items)
            Next

            StationsTab.Text = "Web Favorites (" & _
                               StationList.Items.Count & _
                               ")"
        Catch ex As Exception
        End Try

    End Sub

    Private Sub RemoveUnselectedStations ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles StationsRemoveUnselectedMenuItem.Click

        Dim i As Integer

        ' Same backward walk as the favorites version, but it compares against only the first
        ' selected item, so when several are selected only that one is kept.
        For i = (StationList.Items.Count - 1) To 0 Step -1
            If StationList.Items(i) IsNot StationList.SelectedItems(0) Then

                StationList.Items.RemoveAt(i)

                StationsTab.Text = "Web Favorites (" & _
                                   StationList.Items.Count & _
                                   ")"

            End If
        Next

    End Sub

    Private Sub ClearStations ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles StationsClearMenuItem.Click

        StationList.Items.Clear()

        StationsTab.Text = "Web Favorites (" & _
                           StationList.Items.Count & _
                           ")"

        ' Disables the GetStations items that act on list contents once the list is empty.
        If StationList.Items.Count = 0 Then
            GetStationsRemoveSelectedMenuItem.Enabled = False
            GetStationsRemoveUnselectedMenuItem.Enabled = False
            GetStationsClearMenuItem.Enabled = False
        End If

    End Sub

    Function INIRead( _
        ByVal INIPath As String, _
        ByVal SectionName As String, _
        ByVal KeyName As String, _
        ByVal DefaultValue As String) As String
        Dim Success As Integer
        Dim RetVal As String

        ' The 1024 spaces serve as the output buffer, and its length tells the API how many
        ' characters it may write.
        RetVal = Space(1024)
        Success = GetPrivateProfileStringW(SectionName, _
                                           KeyName, _
                                           DefaultValue, _
                                           RetVal, _
                                           RetVal.Length, _
                                           INIPath)
        ' The API returns the number of characters it copied. For a stored "abc" it returns 3, and
        ' Substring(0, 3) trims away the leftover padding. A return of 0 yields an empty string.
        If Success > 0 Then
            Return RetVal.Substring(0, Success)
        End If
        Return ""
    End Function

    Function INIRead( _
        ByVal INIPath As String, _
        ByVal SectionName As String, _
        ByVal KeyName As String) As String
        Return INIRead(INIPath, SectionName, KeyName, "")
    End Function

    Function INIRead(ByVal INIPath As String, ByVal SectionName As String) _
        As String
        ' A Nothing key asks the API for every key name in the section, returned as one
        ' null-separated string.
        Return INIRead(INIPath, SectionName, Nothing, "")
    End Function

    Function INIRead(ByVal INIPath As String) As String
        ' A Nothing section asks the API for every section name in the file.
        Return INIRead(INIPath, Nothing, Nothing, "")
    End Function

    Sub INIWrite( _
        ByVal INIPath As String, _
        ByVal SectionName As String, _
        ByVal KeyName As String, _
        ByVal TheValue As String)
        ' The API's success result is ignored, so a failed write is not reported to the caller.
        WritePrivateProfileStringW(SectionName, KeyName, TheValue, INIPath)
    End Sub

    Function App_Path() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

    Private Sub OnPlayMyRadioMenuClick ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles ExitMenuItem.Click

        ' Clicking ExitMenuItem runs PlayMyRadio, the same routine as double-clicking the genre
        ' tree.
        Call PlayMyRadio()
    End Sub

    Private Sub OnNavigateMenuClick ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles StationsOpenMenuItem.Click

        ' The menu path to the same navigation as activating a station item.
        PreviewBrowser.Navigate(StationList.SelectedItems(0).Text)
    End Sub

End Class
