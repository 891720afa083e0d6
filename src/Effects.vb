''' <summary>
''' A window type that inherits Form and declares no members here.
''' </summary>
Public Class Effects
    Inherits Form
End Class
