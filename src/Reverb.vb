''' <summary>
''' A Windows Forms window class that adds no members to Form here.
''' </summary>
Public Class Reverb
    Inherits Form
End Class
