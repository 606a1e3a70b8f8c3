''' <summary>A Button drawn flat.</summary>
Public Class FlatButton
    Inherits Button

    Public Sub New()
        FlatStyle = FlatStyle.Flat
    End Sub
End Class
