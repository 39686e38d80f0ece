''' <summary>
''' Declares a form class that adds no members or behavior of its own here.
''' </summary>
Public Class Form1

End Class
