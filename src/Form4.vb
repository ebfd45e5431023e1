''' <summary>
''' An empty form class with no members or behavior of its own.
''' </summary>
Public Class Form4
End Class
