''' <summary>
''' One test a job of shared/JOBS.md, each through the control that a user would use, then the
''' rules those jobs rest on.
''' </summary>
Public Module JobTests

    ''' <summary>
    ''' Reads the shared main window as starting leaves it: title, menu, the three tabs, the network
    ''' status, the genre tree and the window state. It therefore needs the tree's selection and the
    ''' window state still as start set them.
    ''' </summary>
    Public Sub Job01_StartShowsTheMainWindow()
        Equal("Radioz Online", Window.Text, "title")
        Check(Window.Menu Is Window.MainMenuBar, "the menu bar is the window's menu")
        Equal("Explorer|History|Favorites", String.Join("|", Window.MainTabs.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text)), "tabs")
        ' Whether a network is available depends on the machine, so the expected status text is
        ' chosen at run time from the same framework call rather than fixed. For example, with no
        ' interface up it expects "Network card is not plugged in.".
        Dim plugged As Boolean = Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable()
        Equal(If(plugged, "Network card is plugged in.", "Network card is not plugged in."), Window.StatusStripLabel.Text, "network status")
        Check(Window.StatusStripLabel.Image IsNot Nothing, "the network status shows its image")
        ' Seven top nodes: Home plus the six groups named in the message.
        Equal(7, Window.GenreTree.Nodes.Count, "Home and its six groups")
        Equal("Home", Window.GenreTree.Nodes(0).Text, "first node")
        Check(Window.GenreTree.SelectedNode Is Window.GenreTree.Nodes(1), "the second top node is selected")
        Equal(FormWindowState.Normal, Window.WindowState, "window state")
    End Sub

    Public Sub Job01_StartsMinimizedWhenItsSettingsSaySo()
        ' The settings file is written beside the program before the second window is built, so
        ' that window's Load can read it.
        File.WriteAllText(ProgramFile("mySettings.ini"), "[Main Window]" & vbCrLf & "Starts minimized=1" & vbCrLf)
        Try
            ' A second window built for this test only; Using disposes it, so the shared Window
            ' stays the only main window afterwards.
            Using second As New Radioz.MyMainForm()
                ' Without a window manager (Xvfb) X keeps the window as it is, so the state is read
                ' as the program's Load leaves it.
                Dim started As FormWindowState
                AddHandler second.Load, Sub() started = second.WindowState
                second.Show()
                Equal(FormWindowState.Minimized, started, "window state")
            End Using
        Finally
            ' Deleting the file in Finally means no later window reads the minimized setting, even
            ' when the check fails.
            File.Delete(ProgramFile("mySettings.ini"))
        End Try
    End Sub

    Public Sub Job02_SelectingANodeRunsTheDescriptionAndCategoryChecks()
        ' Selecting a node changes the status label and four items together, so one assignment
        ' tests all five.
        Window.GenreTree.SelectedNode = Window.GenreTree.Nodes(0)
        Equal("Home", Window.SelectionLabel.Text, "status bar: the hidden prefix and the node's text")
        Check(Window.PlayButton.Enabled AndAlso Window.ExitMenuItem.Enabled AndAlso Window.SettingsMenuItem.Enabled AndAlso Window.AddToFavoritesMenuItem.Enabled, "Home counts as a station")
        ' The third top node is expected to give an empty label and to disable all four items, the
        ' opposite of Home.
        Window.GenreTree.SelectedNode = Window.GenreTree.Nodes(2)
        Equal("", Window.SelectionLabel.Text, "status bar")
        Check(Not (Window.PlayButton.Enabled OrElse Window.ExitMenuItem.Enabled OrElse Window.SettingsMenuItem.Enabled OrElse Window.AddToFavoritesMenuItem.Enabled), "an empty text matches the hidden category texts")
    End Sub

    Public Sub Job03_PlayAndOpenRunPlayMyRadioOnTheSelectedNode()
        ' The tree's station names are hidden strings: one node gets a name that PlayMyRadio knows.
        Dim station As TreeNode = Window.GenreTree.Nodes(1).Nodes(0)
        ' Play and Open both act on this node's text, so the text decides which address the
        ' browser stub receives. The stub only reports and records the address, so Url afterwards
        ' is the address PlayMyRadio chose.
        station.Text = "Accuradio"
        Try
            Window.GenreTree.SelectedNode = station
            Window.PlayButton.PerformClick()
            Equal("http://www.accuradio.com/", Convert.ToString(Window.PreviewBrowser.Url), "Play")
            ' The text changes before the second click, which shows that Open reads the node's
            ' name again instead of reusing Play's address.
            station.Text = "Mixlr"
            Window.ExitMenuItem.PerformClick()
            Equal("http://mixlr.com/", Convert.ToString(Window.PreviewBrowser.Url), "Open ->")
        Finally
            ' Set back to empty whatever it held before, so later tests that walk the tree see no
            ' station name at this node.
            station.Text = ""
        End Try
    End Sub

    Public Sub Job04_AddToFavoritesPutsTheNodeInHistoryOnce()
        ' Clearing first makes the single entry and the count of 1 below depend only on this
        ' click.
        Window.LogList.Items.Clear()
        Window.GenreTree.SelectedNode = Window.GenreTree.Nodes(0)
        Window.AddToFavoritesMenuItem.PerformClick()
        Equal("Home", Window.LogList.Items(0), "History")
        Equal("(The list has 1 Stations)", Window.HistoryTab.Text, "tab")
        Check(Window.SaveListMenuItem.Enabled, "Save as is enabled")
        ' Both items try to add the same node again. Answer runs each click and catches the modal
        ' message box it opens, and Message reads that box's text from Mono's field. The count
        ' must stay 1 after each refusal.
        For Each item As MenuItem In New MenuItem() {Window.SettingsMenuItem, Window.FavoritesAddMenuItem}
            Dim refusal As Form = Answer(AddressOf item.PerformClick)
            Check(refusal IsNot Nothing, item.Text & ": the repeated station is refused")
            Equal("Home Is already in your favorites list. Cannot add it again.", Message(refusal), "message")
            Equal(1, Window.LogList.Items.Count, "entries")
        Next
    End Sub

    Public Sub Job05_PlayingAFavoriteFromAPlaylistSendsTheBrowserToItsStream()
        ' Writes the playlist that Open reads, one name a line. Index 1 selects the second name,
        ' so the expected stream is the one PlayMyRadio gives for that name.
        File.WriteAllLines(ProgramFile("StLoaDR.tXt"), New String() {"FM99", "المصرية"})
        Window.LoadListMenuItem.PerformClick()
        Window.LogList.SelectedIndex = 1
        Window.FavoritesPlayMenuItem.PerformClick()
        Equal("http://io.mbc.net/mbcmasr?source=mbconline.com", Convert.ToString(Window.PreviewBrowser.Url), "browser")
    End Sub

    Public Sub Job06_ManagingFavoritesFollowsTheSelection()
        Window.LogList.Items.Clear()
        Window.LogList.Items.AddRange(New Object() {"A", "B", "C"})
        ' The four items that need a History entry; they are checked together before and after the
        ' list empties.
        Dim selectionBound As MenuItem() = {Window.FavoritesPlayMenuItem, Window.FavoritesRemoveSelectedMenuItem, Window.FavoritesRemoveUnselectedMenuItem, Window.FavoritesClearMenuItem}
        Window.LogList.SelectedIndex = 1
        Check(selectionBound.All(Function(m) m.Enabled), "the History menu's items are enabled with a selection")
        Window.FavoritesRemoveSelectedMenuItem.PerformClick()
        Equal("A|C", String.Join("|", Window.LogList.Items.Cast(Of String)()), "after remove")
        ' After a removal the tab reads "Favorites (n)", a different wording from the one Add and
        ' Open leave.
        Equal("Favorites (2)", Window.HistoryTab.Text, "tab")
        ' After B is gone, index 1 is C, so C is the item kept by "remove all but selected".
        Window.LogList.SelectedIndex = 1
        Window.FavoritesRemoveUnselectedMenuItem.PerformClick()
        Equal("C", String.Join("|", Window.LogList.Items.Cast(Of String)()), "after remove all but selected")
        Window.FavoritesClearMenuItem.PerformClick()
        Equal("Favorites (0)", Window.HistoryTab.Text, "after remove all")
        Check(Not selectionBound.Any(Function(m) m.Enabled), "the History menu's items are disabled without entries")
        ' Mute stays enabled with no entries, which shows it is not one of the selection-bound
        ' items.
        Check(Window.MuteMenuItem.Enabled, "the mute item does not follow the History selection")
    End Sub

    Public Sub Job07_SaveAsAndOpenKeepTheFavorites()
        Window.LogList.Items.Clear()
        Window.LogList.Items.AddRange(New Object() {"One", "Two"})
        ' Save writes one list entry a line to StLoaDR.tXt; the file is read directly to check it
        ' before Open reads it back.
        Window.SaveListMenuItem.PerformClick()
        Equal("One|Two", String.Join("|", File.ReadAllLines(ProgramFile("StLoaDR.tXt"))), "StLoaDR.tXt")
        Window.LogList.Items.Clear()
        Window.LoadListMenuItem.PerformClick()
        Equal("One|Two", String.Join("|", Window.LogList.Items.Cast(Of String)()), "opened")
        ' A successful Open leaves "Links: n (Loaded)"; a failed one leaves "(not loaded)", as the
        ' test of a missing file expects.
        Equal("Links: 2 (Loaded)", Window.HistoryTab.Text, "tab")
    End Sub

    Public Sub Job07_SaveAsThatCannotWriteSaysSo()
        Window.LogList.Items.Clear()
        Window.LogList.Items.Add("One")
        Dim notice As Form
        ' FileShare.None keeps the program from opening the file for writing while Save runs
        ' inside the Using. FileMode.Create also leaves an empty file behind once the stream
        ' closes.
        Using locked As New FileStream(ProgramFile("StLoaDR.tXt"), FileMode.Create, FileAccess.Write, FileShare.None)
            ' Answer must run while the stream is open, so that the error dialog appears during
            ' the click.
            notice = Answer(AddressOf Window.SaveListMenuItem.PerformClick)
        End Using
        Check(notice IsNot Nothing, "a locked playlist file is reported")
        Equal("Error while saving", notice.Text, "title")
    End Sub

    Public Sub Job07_OpenWithoutAPlaylistSaysSo()
        ' File.Delete raises nothing when the file is already absent, so this works whatever
        ' earlier tests left.
        File.Delete(ProgramFile("StLoaDR.tXt"))
        Dim notice As Form = Answer(AddressOf Window.LoadListMenuItem.PerformClick)
        Check(notice IsNot Nothing, "a message is shown")
        Equal("No playlist file was found!", Message(notice), "message")
        Equal("Links: 0 (not loaded)", Window.HistoryTab.Text, "tab")
        Check(Not Window.SaveListMenuItem.Enabled, "Save as is disabled")
    End Sub

    ''' <summary>
    ''' The reply runs while the add dialog is modal; its locals and lists carry what it saw back
    ''' out after Answer returns.
    ''' </summary>
    Public Sub Job08_AddARadioFromTheDialog()
        Window.StationList.Items.Clear()
        Dim labels As String = Nothing
        Dim addEnabled As New List(Of Boolean)
        Dim dialog As Form = Answer(AddressOf Window.StationsAddMenuItem.PerformClick, _
            Sub(d)
                Dim add As Radioz.AddURL = CType(d, Radioz.AddURL)
                labels = add.UrlLabel.Text & "|" & add.NameLabel.Text
                ' Both boxes are emptied first so that leftover text cannot enable Add. Filling
                ' the URL alone should leave Add disabled (False), and adding the name should
                ' enable it (True).
                add.UrlTextBox.Text = ""
                add.NameTextBox.Text = ""
                add.UrlTextBox.Text = "http://radio.example/live.pls"
                addEnabled.Add(add.AddButton.Enabled)
                add.NameTextBox.Text = "Live"
                addEnabled.Add(add.AddButton.Enabled)
                add.AddButton.PerformClick()
            End Sub)
        Check(TypeOf dialog Is Radioz.AddURL, "the add-radio dialog opens")
        Equal("URL:|Radio name:", labels, "the labels name the boxes the dialog reads")
        Equal("False|True", String.Join("|", addEnabled), "Add is enabled only with both boxes filled")
        Dim row As ListViewItem = Window.StationList.Items(0)
        Equal("http://radio.example/live.pls|Live|Unknown|Genre...", String.Join("|", row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text)), "row")
        ' Expects the status label to count the one row just added.
        Equal("Stations: 1 )", Window.StatusLabel.Text, "station count")
        Check(Window.ExportStationsMenuItem.Enabled, "Save playlist is enabled")
    End Sub

    ''' <summary>
    ''' Answer is nested here. The outer dialog stays in Helpers' answering list during the reply,
    ''' so the inner timer skips it and finds the refusal box opened by each Add.
    ''' </summary>
    Public Sub Job08_TheAddressRuleAndTheDuplicateDrop()
        Window.StationList.Items.Clear()
        Dim refused As New List(Of String)
        Answer(AddressOf Window.FileAddUrlMenuItem.PerformClick, _
            Sub(d)
                Dim add As Radioz.AddURL = CType(d, Radioz.AddURL)
                add.NameTextBox.Text = "Radio"
                ' Worked example: 1.pls and 2.pls (http and https) and 3.m3u (http) are added. The
                ' second 1.pls is dropped with no message, so it shows in neither rows nor
                ' refused. 4.m3u over https, ftp, a missing scheme and .mp3 are each refused with
                ' the invalid-URL message.
                For Each address As String In New String() {"http://a.example/1.pls", "https://a.example/2.pls", "http://a.example/3.m3u", "http://a.example/1.pls", "https://a.example/4.m3u", "ftp://a.example/5.pls", "a.example/6.pls", "http://a.example/7.mp3"}
                    add.UrlTextBox.Text = address
                    Dim refusal As Form = Answer(AddressOf add.AddButton.PerformClick)
                    If refusal IsNot Nothing Then refused.Add(address & " " & Message(refusal))
                Next
            End Sub)
        Equal("http://a.example/1.pls|https://a.example/2.pls|http://a.example/3.m3u", String.Join("|", Window.StationList.Items.Cast(Of ListViewItem)().Select(Function(r) r.Text)), "rows")
        Dim invalid As String = " Error: Invalid URL supplied. Please re-check the URL"
        Equal("https://a.example/4.m3u" & invalid & "|ftp://a.example/5.pls" & invalid & "|a.example/6.pls" & invalid & "|http://a.example/7.mp3" & invalid, String.Join("|", refused), "refused")
    End Sub

    Public Sub Job09_OpeningAListedRadioSendsTheBrowserToItsAddress()
        Window.StationList.Items.Clear()
        Window.StationList.Items.Add(New ListViewItem(New String() {"http://radio.example/first.pls", "First", "Rock", "Genre..."}))
        Window.StationList.Items.Add(New ListViewItem(New String() {"http://radio.example/second.m3u", "Second", "Jazz", "Genre..."}))
        ' Selecting the second row shows that Open follows the selection rather than taking the
        ' first row. The browser is sent to the row's first column.
        Window.StationList.Items(1).Selected = True
        Window.StationsOpenMenuItem.PerformClick()
        Equal("http://radio.example/second.m3u", Convert.ToString(Window.PreviewBrowser.Url), "browser")
    End Sub

    Public Sub Job10_ManagingListedRadiosFollowsTheSelection()
        Dim selectionBound As MenuItem() = {Window.StationsRemoveSelectedMenuItem, Window.StationsRemoveUnselectedMenuItem, Window.StationsClearMenuItem, Window.StationsOpenMenuItem}
        ' First pass, through the Favorites-tab menu, whose tab text reads "Web Favorites (n)". It
        ' ends with no rows, which is the state the next check needs.
        RemoveStations(Window.StationsRemoveSelectedMenuItem, Window.StationsRemoveUnselectedMenuItem, Window.StationsClearMenuItem, Function(n) "Web Favorites (" & n & ")")
        ' Only the three remove items are checked. Take(3) leaves out Open, which is checked later
        ' only with a selection.
        Check(Not selectionBound.Take(3).Any(Function(m) m.Enabled), "remove items are disabled without rows")
        FillStations()
        Window.StationList.Items(1).Selected = True
        Check(selectionBound.All(Function(m) m.Enabled), "the Favorites-tab menu's items are enabled with a selection")
        ' Second pass, through the File menu's items, whose tab text reads "Links: n". It starts
        ' from fresh rows because RemoveStations refills them.
        RemoveStations(Window.FileDeleteMenuItem, Window.FileRemoveMenuItem, Window.FileClearMenuItem, Function(n) "Links: " & n)
    End Sub

    Public Sub Job11_SavePlaylistAndRefreshKeepEveryRow()
        Window.StationList.Items.Clear()
        Window.StationList.Items.Add(New ListViewItem(New String() {"http://a.example/1.pls", "One", "Rock", "Genre..."}))
        Window.StationList.Items.Add(New ListViewItem(New String() {"http://a.example/2.m3u", "Two", "Jazz", "80's"}))
        ' Export writes each row as its four column texts joined by "|", one row a line, into
        ' Radio.xml.
        Window.ExportStationsMenuItem.PerformClick()
        Equal("http://a.example/1.pls|One|Rock|Genre...", File.ReadAllLines(ProgramFile("Radio.xml"))(0), "first line")
        Equal("http://a.example/2.m3u|Two|Jazz|80's", File.ReadAllLines(ProgramFile("Radio.xml"))(1), "second line")
        Window.StationList.Items.Clear()
        ' Import reads the file back into rows. The fourth column of the second row checks that a
        ' value other than the default "Genre..." survives.
        Window.ImportStationsMenuItem.PerformClick()
        Equal(2, Window.StationList.Items.Count, "rows read back")
        Equal("80's", Window.StationList.Items(1).SubItems(3).Text, "second row's category")
        Check(Window.FavoritesAddMenuItem.Enabled, "refresh enables the History menu's add item")
    End Sub

    Public Sub Job12_SettingsBoxesApplyAndWriteTheirValues()
        Dim values As New List(Of String)
        Dim applied As New List(Of Boolean)
        Dim problem As Form = Nothing
        Dim runValue As Object = Nothing
        Dim dialog As Form = Answer(AddressOf Window.FileSettingsMenuItem.PerformClick, _
            Sub(d)
                Dim settings As Radioz.RadiozSettings = CType(d, Radioz.RadiozSettings)
                ' Checking auto-start may open a message box, so it runs through Answer; any box
                ' it opens is kept and reported by the check below.
                problem = Answer(Sub() settings.AutoStartCheckBox.Checked = True)
                settings.SwitchViewCheckBox.Checked = True
                settings.TopMostCheckBox.Checked = True
                settings.OptionTwoCheckBox.Checked = True
                ' The Run value is read while the dialog is still open, right after auto-start was
                ' checked.
                runValue = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue(Application.ProductName)
                values.Add(settings.INIRead(settings.App_Path & "Settings.INI", "OpenAtStart", "Yes !"))
                values.Add(settings.INIRead(settings.App_Path & "Skins.INI", "Skin", "Glass"))
                values.Add(settings.INIRead(settings.App_Path & "TopMost.INI", "TopMost", "Yes!"))
                values.Add(settings.INIRead(settings.App_Path & "Sound.INI", "SoundBox", "Yes !"))
                ' Worked example: with the boxes checked, the expected values are on top True,
                ' TrackBar1 True and the skin picture False. After the three boxes are unchecked,
                ' the expected values are False, False and True.
                applied.AddRange(New Boolean() {Window.TopMost, Window.TrackBar1.Visible, Window.LogoPicture.Visible})
                settings.AutoStartCheckBox.Checked = False
                settings.SwitchViewCheckBox.Checked = False
                settings.TopMostCheckBox.Checked = False
                applied.AddRange(New Boolean() {Window.TopMost, Window.TrackBar1.Visible, Window.LogoPicture.Visible})
                ' Closing through the button lets the dialog end on its own; Answer closes it only
                ' if it is still visible.
                settings.CloseButton.PerformClick()
            End Sub)
        Check(TypeOf dialog Is Radioz.RadiozSettings, "the settings dialog opens")
        Check(problem Is Nothing, "starting with the system raised " & If(problem Is Nothing, "", Message(problem)))
        Equal(Application.ExecutablePath, runValue, "Run value")
        Equal("1|1|1|1", String.Join("|", values), "Settings, Skins, TopMost and Sound INI values")
        Equal("True|True|False|False|False|True", String.Join("|", applied), "on top, TrackBar1, skin picture: checked, then unchecked")
    End Sub

    Public Sub Job13_TheMuteItemTurnsBetweenDarkAndLightMode()
        ' The item's text names the mode a click switches to, so two clicks bring it back to "Dark
        ' Mode".
        Equal("Dark Mode", Window.MuteMenuItem.Text, "mute item")
        Window.MuteMenuItem.PerformClick()
        Equal("Light Mode", Window.MuteMenuItem.Text, "after mute")
        Window.MuteMenuItem.PerformClick()
        Equal("Dark Mode", Window.MuteMenuItem.Text, "after unmute")
        ' No check follows these clicks, so the test only needs them to run without an exception.
        Window.VolumeUpMenuItem.PerformClick()
        Window.VolumeDownMenuItem.PerformClick()
    End Sub

    Public Sub Job14_MinimizeMinimizesTheWindow()
        Window.MinimizeMenuItem.PerformClick()
        Equal(FormWindowState.Minimized, Window.WindowState, "window state")
        ' Restoring Normal keeps the minimized state from reaching later tests that use the same
        ' window.
        Window.WindowState = FormWindowState.Normal
    End Sub

    Public Sub Job15_MessagesAndCredits()
        ' Each Answer returns the dialog its click opened. Message gives the text of a message
        ' box, while Credits is a form of its own and is checked by type.
        Equal("Please make sure if you added or choosed any link from the playlist." & vbCrLf & vbCrLf & "A remote link is required before debugging.", Message(Answer(AddressOf Window.AboutMenuItem.PerformClick)), "about")
        Equal("Not implemented in the program.", Message(Answer(AddressOf Window.HelpMenuItem.PerformClick)), "help")
        Check(TypeOf Answer(AddressOf Window.CreditsMenuItem.PerformClick) Is Radioz.Credits, "the credits dialog opens")
    End Sub

    ''' <summary>Rows A, B and C; B removed, then all but C, then all, each through its item.</summary>
    Private Sub RemoveStations(ByVal removeSelected As MenuItem, ByVal removeOthers As MenuItem, ByVal removeAll As MenuItem, ByVal tabText As Func(Of Integer, String))
        FillStations()
        ' Index 1 is B, so removing the selection leaves A and C.
        Window.StationList.Items(1).Selected = True
        removeSelected.PerformClick()
        Equal("A|C", StationNames(), removeSelected.Text & ": remove selected")
        Equal(tabText(2), Window.StationsTab.Text, "tab")
        ' After B's removal, index 1 is C, so removing the unselected rows leaves only C.
        Window.StationList.Items(1).Selected = True
        removeOthers.PerformClick()
        Equal("C", StationNames(), removeOthers.Text & ": remove all but selected")
        removeAll.PerformClick()
        Equal(tabText(0), Window.StationsTab.Text, removeAll.Text & ": remove all")
    End Sub

    ''' <summary>
    ''' Each row's address and name are both the letter, so StationNames can compare the first
    ''' column as A|B|C. Rock and Genre... fill the other two columns.
    ''' </summary>
    Private Sub FillStations()
        Window.StationList.Items.Clear()
        For Each name As String In New String() {"A", "B", "C"}
            Window.StationList.Items.Add(New ListViewItem(New String() {name, name, "Rock", "Genre..."}))
        Next
    End Sub

    ''' <summary>
    ''' Joins the first column of each row with "|", in list order, for the comparisons in
    ''' RemoveStations.
    ''' </summary>
    Private Function StationNames() As String
        Return String.Join("|", Window.StationList.Items.Cast(Of ListViewItem)().Select(Function(r) r.Text))
    End Function
End Module
