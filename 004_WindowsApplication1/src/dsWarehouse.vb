Partial Public Class dsWarehouse
End Class
