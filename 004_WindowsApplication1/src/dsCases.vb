Partial Class dsCases
End Class
