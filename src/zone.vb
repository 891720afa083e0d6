''' <summary>
''' A window class derived from Form whose body here is empty.
''' </summary>
Public Class zone
    Inherits Form
End Class
