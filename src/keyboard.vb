''' <summary>
''' A form class derived from Form with no members declared here.
''' </summary>
Public Class keyboard
    Inherits Form
End Class
