''' <summary>
''' Form whose only code closes it once CloseButton is clicked.
''' </summary>
Public Class Credits
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
