''' <summary>
''' A form class inheriting Form, declaring no members of its own here.
''' </summary>
Public Class proglib
    Inherits Form
End Class
