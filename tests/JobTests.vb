''' <summary>
''' One test a job of shared/JOBS.md, each through the control that a user would use, then the
''' rules those jobs rest on.
''' </summary>
Public Module JobTests

    Public Sub Job01_StartShowsTheMainWindow()
        Equal("Radioz Online", Window.Text, "title")
        Check(Window.Menu Is Window.MainMenuBar, "the menu bar is the window's menu")
        Equal("Explorer|History|Favorites", String.Join("|", Window.MainTabs.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text)), "tabs")
        Dim plugged As Boolean = Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable()
        Equal(If(plugged, "Network card is plugged in.", "Network card is not plugged in."), Window.StatusStripLabel.Text, "network status")
        Check(Window.StatusStripLabel.Image IsNot Nothing, "the network status shows its image")
        Equal(7, Window.GenreTree.Nodes.Count, "Home and its six groups")
        Equal("Home", Window.GenreTree.Nodes(0).Text, "first node")
        Check(Window.GenreTree.SelectedNode Is Window.GenreTree.Nodes(1), "the second top node is selected")
        Equal(FormWindowState.Normal, Window.WindowState, "window state")
    End Sub
End Module
