''' <summary>
''' A Windows Forms window type with no members declared beyond Form.
''' </summary>
Public Class zonext1
    Inherits Form
End Class
