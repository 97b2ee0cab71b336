Namespace AppText
    ''' <summary>
    ''' The lookup through which the program hides its own strings from a reader. It holds no text
    ''' to give: every id answers an empty string, and nothing here decodes one.
    ''' </summary>
    Public NotInheritable Class TextResources
        Public Shared Function GetText(ByVal id As Integer) As String
            Return String.Empty
        End Function
    End Class
End Namespace
