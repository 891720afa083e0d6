''' <summary>
''' A form class derived from Form whose body declares nothing.
''' </summary>
Public Class Scene
    Inherits Form
End Class
