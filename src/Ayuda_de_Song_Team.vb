''' <summary>
''' Help window class with no members or handlers of its own.
''' </summary>
Public Class Ayuda_de_Song_Team

End Class
