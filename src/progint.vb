''' <summary>
''' A Windows Forms window type whose body adds nothing to Form.
''' </summary>
Public Class progint
    Inherits Form
End Class
