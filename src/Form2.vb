''' <summary>
''' A form class that derives from Form with no members of its own here.
''' </summary>
Public Class Form2
    Inherits Form
End Class
