''' <summary>
''' A window type derived from Form with an empty class body.
''' </summary>
Public Class progname
    Inherits Form
End Class
