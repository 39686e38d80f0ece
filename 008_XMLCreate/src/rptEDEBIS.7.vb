' Prints each cargo row's description, adding a tab-separated line with the currency, converted
' amount, rate and original net value of its first cargo value.
Partial Public Class rptEDEBIS
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub xrDescription_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrDescription.BeforePrint
        xrDescription.Text = Convert.ToString(CType(Me.GetCurrentRow(), System.Data.DataRowView).Row("Description"))
        Dim localcurrency As String = ""
        Dim netvalue As Decimal
        Dim drv As docEDE.EDE_CargoValueRow() = CType(CType(Me.GetCurrentRow(), System.Data.DataRowView).Row, docEDE.EDE_CargoesRow).GetEDE_CargoValueRows

        ' Only the first cargo value row is used, and with none the description prints alone.
        If drv.Length > 0 Then
            Dim dr As docEDE.EDE_CargoValueRow = CType(CType(Me.GetCurrentRow(), System.Data.DataRowView).Row, docEDE.EDE_CargoesRow).GetEDE_CargoValueRows(0)
            ' EUR ignores CurrencyRate, showing a fixed rate of one and the net value in both
            ' amount columns.
            If Convert.ToString(dr.Item("CurrencyID")) = "EUR" Then
                localcurrency = Convert.ToString(dr.Item("CurrencyID")) & vbTab & ToDecimal(dr.Item("NetValue")).ToString("n2") & vbTab & " x 1,000000" & vbTab & ToDecimal(dr.Item("NetValue")).ToString("n2")
            Else
                ' For example, NetValue 100 at rate 1.955830 gives 195.58.
                netvalue = Math.Round(ToDecimal(dr.Item("NetValue")) * ToDecimal(dr.Item("CurrencyRate")), 2)
                localcurrency = Convert.ToString(dr.Item("CurrencyID")) & vbTab & netvalue.ToString("n2") & vbTab & " x " & ToDecimal(dr.Item("CurrencyRate")).ToString("n6") & vbTab & ToDecimal(dr.Item("NetValue")).ToString("n2")
            End If
        End If
        drv = Nothing

        ' The summary goes on its own line below the description.
        If localcurrency.Trim.Length > 0 Then
            xrDescription.Text &= vbCrLf & localcurrency
        End If
    End Sub

End Class
