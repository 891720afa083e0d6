''' <summary>
''' A window type inheriting Form, with an empty class body here.
''' </summary>
Public Class Othertones
    Inherits Form
End Class
