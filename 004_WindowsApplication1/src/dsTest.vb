Partial Public Class dsTest
End Class
