''' <summary>
''' A Windows Forms window; this class body is empty beyond inheriting Form.
''' </summary>
Public Class FC
    Inherits Form
End Class
