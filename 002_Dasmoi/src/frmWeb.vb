''' <summary>
''' Form exposing two public fields: a Ready flag that starts False and an HttpStr string.
''' </summary>
Public Class frmWeb
    Public Ready As Boolean = False
    Public HttpStr As String

End Class
