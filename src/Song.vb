''' <summary>
''' A window type that inherits Form and adds nothing in this body.
''' </summary>
Public Class Song
    Inherits Form
End Class
