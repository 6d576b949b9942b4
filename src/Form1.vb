''' <summary>
''' Declares an empty form class with no members, fields or event handlers.
''' </summary>
Public Class Form1

End Class
