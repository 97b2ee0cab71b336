''' <summary>
''' What the tests share: the program's main window, its files, checks, and the answering of the
''' modal dialogs that a tested path opens, so that none of them waits for a user.
''' </summary>
Public Module Helpers
    Private ReadOnly answering As New List(Of Form)

    Public ReadOnly Property Window As Radioz.MyMainForm
        Get
            Return Radioz.My.MyProject.Forms.MyMainForm
        End Get
    End Property

    ''' <summary>A file beside the program, where it reads and writes its own.</summary>
    Public Function ProgramFile(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    Public Sub Equal(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Object.Equals(expected, actual) Then
            Throw New Exception(what & ": expected <" & Convert.ToString(expected) & "> but was <" & Convert.ToString(actual) & ">")
        End If
    End Sub

    Public Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    ''' <summary>
    ''' Runs action; the first modal dialog that it opens is handed to reply (if any) and then
    ''' closed if still open, and disposed. Returns that dialog, or Nothing when none opened.
    ''' </summary>
    Public Function Answer(ByVal action As Action, Optional ByVal reply As Action(Of Form) = Nothing) As Form
        Dim shown As Form = Nothing
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, _
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answering.Contains(f))
                If dialog Is Nothing Then Return
                timer.Stop()
                shown = dialog
                answering.Add(dialog)
                Try
                    If reply IsNot Nothing Then reply(dialog)
                Catch ex As Exception
                    failure = ex
                End Try
                answering.Remove(dialog)
                If dialog.Visible Then dialog.Close()
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
            ' Mono's finalizer cannot take apart a dialog whose owner is gone at exit.
            If shown IsNot Nothing Then shown.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("in the dialog: " & failure.Message, failure)
        Return shown
    End Function

    ''' <summary>The message of a message box as Mono draws it, or the dialog's title for any other form.</summary>
    Public Function Message(ByVal dialog As Form) As String
        Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog)))
    End Function
End Module
