Partial Class dsLedger
End Class

Partial Class dsLedger
    Partial Class LedgerTableDataTable

    End Class

End Class
