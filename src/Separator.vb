''' <summary>
''' A thin etched line between the menu and the tabs, and above the settings dialog's Close button.
''' </summary>
Public Class Separator
    Inherits Label

    Public Sub New()
        Me.AutoSize = False
        Me.BorderStyle = BorderStyle.Fixed3D
    End Sub
End Class
