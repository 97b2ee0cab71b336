''' <summary>
''' Adds a station row to the main form's StationList after checking the URL's scheme and extension.
''' It then removes any rows whose URL repeats an earlier one, and updates the main form's station
''' count and export menu item. Both TextChanged handlers keep AddButton enabled only while the URL
''' and name boxes both contain text.
''' </summary>
Public Class AddURL
    Private Sub AddURL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CategoryBox.SelectedItem = "Genre..."
        ItemsListBox.SelectedItem = "Unknown"
    End Sub
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If UrlTextBox.Text.StartsWith("http://") And UrlTextBox.Text.EndsWith(".pls") OrElse UrlTextBox.Text.StartsWith("https://") And UrlTextBox.Text.EndsWith(".pls") OrElse UrlTextBox.Text.StartsWith("http://") And UrlTextBox.Text.EndsWith(".m3u") Then
            Dim listitem As ListViewItem = MyMainForm.StationList.Items.Add(UrlTextBox.Text)
            listitem.SubItems.Add(NameTextBox.Text)
            listitem.SubItems.Add(ItemsListBox.SelectedItem)
            listitem.SubItems.Add(CategoryBox.SelectedItem)

            Dim item1 As Integer
            Dim item2 As Integer
            Dim itemval As String

            ' Keeps the first row for each URL and removes later matches, so re-adding a known URL
            ' drops the new row. item2 advances only when nothing was removed, because RemoveAt
            ' shifts the next row into the same index.
            With MyMainForm.StationList
                Do While item1 <= .Items.Count - 2
                    itemval = .Items(item1).Text
                    item2 = item1 + 1
                    Do While item2 <= .Items.Count - 1
                        If .Items(item2).Text = itemval Then .Items.RemoveAt(item2) Else item2 = item2 + 1
                    Loop
                    item1 = item1 + 1
                Loop
            End With
        Else
            MsgBox("Error: Invalid URL supplied. Please re-check the URL", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ' The count is read after duplicates are removed, so it reflects unique URLs.
        MyMainForm.StatusLabel.Text = "Stations: " & MyMainForm.StationList.Items.Count & " )"
        MyMainForm.ExportStationsMenuItem.Enabled = True
    End Sub
    Private Sub UrlTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrlTextBox.TextChanged
        ' In VB an empty string compares equal to Nothing, so clearing either box disables the
        ' button.
        If UrlTextBox.Text = Nothing Then
            AddButton.Enabled = False
        ElseIf NameTextBox.Text = Nothing Then
            AddButton.Enabled = False
        Else
            AddButton.Enabled = True
        End If
    End Sub

    Private Sub NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameTextBox.TextChanged
        If UrlTextBox.Text = Nothing Then
            AddButton.Enabled = False
        ElseIf NameTextBox.Text = Nothing Then
            AddButton.Enabled = False
        Else
            AddButton.Enabled = True
        End If
    End Sub
End Class
