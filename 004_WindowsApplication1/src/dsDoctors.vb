Partial Class dsDoctors

End Class
