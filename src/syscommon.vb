''' <summary>
''' A Windows Forms window class that declares nothing beyond inheriting Form.
''' </summary>
Public Class syscommon
    Inherits Form
End Class
