''' <summary>A CheckBox shown as a toggle button: a click flips it on and off.</summary>
Public Class MyToggle
    Inherits CheckBox

    Public Sub New()
        Appearance = Appearance.Button
    End Sub
End Class
