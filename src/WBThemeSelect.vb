''' <summary>
''' The class body is empty, so it adds no code of its own.
''' </summary>
Public Class WBThemeSelect

End Class
