''' <summary>
''' A Windows Forms window class whose body adds nothing to Form.
''' </summary>
Public Class EQ
    Inherits Form
End Class
