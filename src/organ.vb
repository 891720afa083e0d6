''' <summary>
''' A window class that inherits Form and has an empty body here.
''' </summary>
Public Class organ
    Inherits Form
End Class
