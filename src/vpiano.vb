''' <summary>
''' A form type that inherits Form and adds no members here.
''' </summary>
Public Class vpiano
    Inherits Form
End Class
