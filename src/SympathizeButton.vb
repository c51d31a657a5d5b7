''' <summary>
''' A Button subclass that declares no members of its own.
''' </summary>
Public Class SympathizeButton
    Inherits Button
End Class
