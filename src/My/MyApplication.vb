' Attaches the main form's menu bar and context menus to their controls when the application
' starts, and disposes the menu bar when it shuts down.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shutdown
            ' This is the same menu bar that Startup assigned as the form's Menu.
            My.Forms.MyMainForm.MainMenuBar.Dispose()
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            My.Forms.MyMainForm.Menu = My.Forms.MyMainForm.MainMenuBar
            My.Forms.MyMainForm.LogList.ContextMenu = My.Forms.MyMainForm.ListContextMenu
            ' StationList takes GetContextMenu, not the ListContextMenu used by LogList.
            My.Forms.MyMainForm.StationList.ContextMenu = My.Forms.MyMainForm.GetContextMenu
            My.Forms.MyMainForm.GenreTree.ContextMenu = My.Forms.MyMainForm.TreeContextMenu
        End Sub

    End Class

End Namespace
