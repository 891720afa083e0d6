''' <summary>
''' A Windows Forms window; the class body here only inherits Form.
''' </summary>
Public Class Trem
    Inherits Form
End Class
