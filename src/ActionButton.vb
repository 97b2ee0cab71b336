''' <summary>
''' The genre tab's Play button: a Button that the designer sets up through these four calls.
''' </summary>
Public Class ActionButton
    Inherits Button

    Public Sub SetDescription(ByVal description As String)
        Me.AccessibleDescription = description
    End Sub

    Public Sub SetIcon(ByVal icon As Image)
        Me.Image = icon
    End Sub

    Public Sub SetAutoStyle(ByVal autoStyle As Boolean)
        Me.UseVisualStyleBackColor = autoStyle
    End Sub

    ''' <summary>
    ''' A pressed button is drawn flat, as if held down.
    ''' </summary>
    Public Sub SetPressed(ByVal pressed As Boolean)
        Me.FlatStyle = If(pressed, FlatStyle.Flat, FlatStyle.Standard)
    End Sub
End Class
