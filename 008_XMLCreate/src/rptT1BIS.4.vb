' Fills a DevExpress report from a typed data set, DocT1, that SetDataSource merges incoming data
' into; this has to happen before printing starts. The Detail BeforePrint and PageHeader
' AfterPrint handlers copy the printing system's current page count into the shared pageCount
' field whenever it changes. Each of the three tax table handlers turns pageCount into a cargo
' sequence number, with offsets 2, 3 and 4 and a step of 3 per page, so one page shows three
' consecutive cargoes. Each of those cargoes gets up to seven tax charge lines and a filtered net
' total. Two other handlers format the previous document reference from the current cargo row and
' the message receiver from the first operation row.
Partial Public Class rptT1BIS
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub SetDataSource(ByVal dataSource As System.Data.DataSet)
        ' Constraints are switched off first so that Merge does not throw when incoming rows break
        ' the typed schema's keys or relations; a later call merges more rows into the same set
        ' instead of replacing it.
        DocT1.EnforceConstraints = False
        DocT1.Merge(dataSource)
    End Sub

    Private Sub Details_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Only a real change of page count is recorded, so pageCount follows the page being built,
        ' and the tax tables derive their cargo numbers from it.
        If PrintingSystem.Document.PageCount = pageCount Then Exit Sub

        pageCount = PrintingSystem.Document.PageCount
    End Sub

    Private Sub PageHeader_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.AfterPrint
        ' Does the same update as the Detail handler, so pageCount is also refreshed when a new
        ' page's header prints.
        If PrintingSystem.Document.PageCount = pageCount Then Exit Sub

        pageCount = PrintingSystem.Document.PageCount
    End Sub

    Private Sub xrPreviousDocument_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrPreviousDocument.BeforePrint
        ' The current row is a DataRowView over a T1_CargoesRow; the cast throws if the report is
        ' bound to any other table.
        Dim _drCargo As docT1.T1_CargoesRow = CType(CType(Me.GetCurrentRow(), DataRowView).Row, docT1.T1_CargoesRow)
        If _drCargo.GetT1_PreviousDocumentsRows.Length > 0 Then
            ' When there is more than one previous document, the fixed text "00200" is shown
            ' instead of listing them.
            If _drCargo.GetT1_PreviousDocumentsRows.Length > 1 Then
                xrPreviousDocument.Text = "00200"
            Else
                Dim _drPrevDoc As docT1.T1_PreviousDocumentsRow = _drCargo.GetT1_PreviousDocumentsRows(0)
                ' Convert.ToString turns DBNull into an empty string, so missing fields still give
                ' a text such as "-" rather than an exception.
                xrPreviousDocument.Text = Convert.ToString(_drPrevDoc("DocumentType")) & "-" & Convert.ToString(_drPrevDoc("DocumentReference"))
            End If
        Else
            ' Cleared explicitly so that text from the previous cargo does not carry over to a
            ' cargo without previous documents.
            xrPreviousDocument.Text = ""
        End If
    End Sub

    Private Sub xrMsgReceiver_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrMsgReceiver.BeforePrint
        ' Reads only the first T1_Operation row; a four-character receiver such as "1234" becomes
        ' "GR001234", and any other length is printed unchanged.
        If DocT1.T1_Operation(0).MsgReceiver.Length = 4 Then
            xrMsgReceiver.Text = "GR00" & DocT1.T1_Operation(0).MsgReceiver
        Else
            xrMsgReceiver.Text = DocT1.T1_Operation(0).MsgReceiver
        End If
    End Sub

    Private Sub xrTaxTable_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrTaxTable.BeforePrint
        ' Nothing is filled while pageCount is negative, so the cells keep whatever text they
        ' already had.
        If pageCount < 0 Then Exit Sub
        ' For example, pageCount 0 gives cargo 2 here, and pageCount 1 gives cargo 5, following
        ' the other tables' 3 and 4 and then 6 and 7.
        Dim CargoSeqNr As Integer = pageCount * 3 + 2
#Region "build grid"
        Dim grid(,) As DevExpress.XtraReports.UI.XRTableCell = {}
        ' Indices run 0 to 6 by 0 to 4, which maps seven charge lines by five columns onto the
        ' fixed cells named 1 to 7.
        ReDim grid(6, 4)
        grid(0, 0) = xrTaxID1 : grid(0, 1) = xrTaxBaseValue1 : grid(0, 2) = xrTaxPercent1 : grid(0, 3) = xrTaxNetValue1 : grid(0, 4) = xrTaxPayment1
        grid(1, 0) = xrTaxID2 : grid(1, 1) = xrTaxBaseValue2 : grid(1, 2) = xrTaxPercent2 : grid(1, 3) = xrTaxNetValue2 : grid(1, 4) = xrTaxPayment2
        grid(2, 0) = xrTaxID3 : grid(2, 1) = xrTaxBaseValue3 : grid(2, 2) = xrTaxPercent3 : grid(2, 3) = xrTaxNetValue3 : grid(2, 4) = xrTaxPayment3
        grid(3, 0) = xrTaxID4 : grid(3, 1) = xrTaxBaseValue4 : grid(3, 2) = xrTaxPercent4 : grid(3, 3) = xrTaxNetValue4 : grid(3, 4) = xrTaxPayment4
        grid(4, 0) = xrTaxID5 : grid(4, 1) = xrTaxBaseValue5 : grid(4, 2) = xrTaxPercent5 : grid(4, 3) = xrTaxNetValue5 : grid(4, 4) = xrTaxPayment5
        grid(5, 0) = xrTaxID6 : grid(5, 1) = xrTaxBaseValue6 : grid(5, 2) = xrTaxPercent6 : grid(5, 3) = xrTaxNetValue6 : grid(5, 4) = xrTaxPayment6
        grid(6, 0) = xrTaxID7 : grid(6, 1) = xrTaxBaseValue7 : grid(6, 2) = xrTaxPercent7 : grid(6, 3) = xrTaxNetValue7 : grid(6, 4) = xrTaxPayment7
#End Region
        'init grid
        Dim rw As Integer, cl As Integer
        ' Every cell is blanked first, so that a cargo with fewer charges does not show values
        ' left over from the previous page.
        For rw = 0 To 6
            For cl = 0 To 4
                grid(rw, cl).Text = ""
            Next
        Next
        xrTaxNetValueSum.Text = "" ' Sum

        Dim rwid As Integer = 0 'row number for values
        'T1_TaxCharges
        Dim drTax() As DataRow
        ' Rows are filtered to this cargo and sorted by TaxChargesID, which fixes the order in
        ' which lines appear.
        drTax = DocT1.T1_TaxCharges.Select("CargoSeqNr = " & CargoSeqNr, "CargoSeqNr,TaxChargesID")
        For intRow As Integer = 0 To drTax.Length - 1
            Dim drTax_1 As docT1.T1_TaxChargesRow = CType(drTax(intRow), docT1.T1_TaxChargesRow)
            ' Only the first seven charges get a line; any further rows are skipped in the grid
            ' but still count in the total below.
            If rwid = 7 Then Exit For
            grid(rwid, 0).Text = Convert.ToString(drTax_1("TaxID"))
            ' Values that are zero or below stay blank; n2 gives two decimals with group
            ' separators, so 1234.5 prints as "1,234.50" in an English culture.
            If ToDecimal(drTax_1("TaxBaseValue")) > 0 Then grid(rwid, 1).Text = CType(drTax_1("TaxBaseValue"), Decimal).ToString("n2")
            If ToDecimal(drTax_1("TaxFactor")) > 0 Then grid(rwid, 2).Text = CType(drTax_1("TaxFactor"), Decimal).ToString("n2")
            If ToDecimal(drTax_1("TaxNetValue")) > 0 Then grid(rwid, 3).Text = CType(drTax_1("TaxNetValue"), Decimal).ToString("n2")
            ' The payment term is written for every shown line, even when all the numeric cells
            ' were left blank.
            grid(rwid, 4).Text = Convert.ToString(drTax_1("PaymentTerm"))
            rwid += 1
        Next

        ' The total is set only when at least one line exists. It excludes charge types 'α' and
        ' 'A' and null net values, so it can differ from the visible net column: it includes lines
        ' past the seventh and negative values that were left blank.
        If rwid > 0 Then xrTaxNetValueSum.Text = ToDecimal(DocT1.T1_TaxCharges.Compute("SUM(TaxNetValue)", "CargoSeqNr = " & CargoSeqNr & " and (ChargeType is null or (ChargeType <> 'α' and ChargeType <> 'A')) and TaxNetValue is not null")).ToString("n2") ' Sum
    End Sub

    Private Sub xrTaxTable2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrTaxTable2.BeforePrint
        If pageCount < 0 Then Exit Sub
        ' Same logic as the first tax table, but for the second cargo of each page, so pageCount 0
        ' gives cargo 3.
        Dim CargoSeqNr As Integer = pageCount * 3 + 3
#Region "build grid"
        Dim grid(,) As DevExpress.XtraReports.UI.XRTableCell = {}
        ReDim grid(6, 4)
        grid(0, 0) = xrTaxID8 : grid(0, 1) = xrTaxBaseValue8 : grid(0, 2) = xrTaxPercent8 : grid(0, 3) = xrTaxNetValue8 : grid(0, 4) = xrTaxPayment8
        grid(1, 0) = xrTaxID9 : grid(1, 1) = xrTaxBaseValue9 : grid(1, 2) = xrTaxPercent9 : grid(1, 3) = xrTaxNetValue9 : grid(1, 4) = xrTaxPayment9
        grid(2, 0) = xrTaxID10 : grid(2, 1) = xrTaxBaseValue10 : grid(2, 2) = xrTaxPercent10 : grid(2, 3) = xrTaxNetValue10 : grid(2, 4) = xrTaxPayment10
        grid(3, 0) = xrTaxID11 : grid(3, 1) = xrTaxBaseValue11 : grid(3, 2) = xrTaxPercent11 : grid(3, 3) = xrTaxNetValue11 : grid(3, 4) = xrTaxPayment11
        grid(4, 0) = xrTaxID12 : grid(4, 1) = xrTaxBaseValue12 : grid(4, 2) = xrTaxPercent12 : grid(4, 3) = xrTaxNetValue12 : grid(4, 4) = xrTaxPayment12
        grid(5, 0) = xrTaxID13 : grid(5, 1) = xrTaxBaseValue13 : grid(5, 2) = xrTaxPercent13 : grid(5, 3) = xrTaxNetValue13 : grid(5, 4) = xrTaxPayment13
        grid(6, 0) = xrTaxID14 : grid(6, 1) = xrTaxBaseValue14 : grid(6, 2) = xrTaxPercent14 : grid(6, 3) = xrTaxNetValue14 : grid(6, 4) = xrTaxPayment14
#End Region
        'init grid
        Dim rwid As Integer = 0, rw As Integer, cl As Integer
        For rw = 0 To 6
            For cl = 0 To 4
                ' Clears cells 8 to 14 so that values from the previous page do not stay visible.
                grid(rw, cl).Text = ""
            Next
        Next
        xrTaxNetValueSum2.Text = "" ' Sum

        'T1_TaxCharges
        Dim drTax() As DataRow
        drTax = DocT1.T1_TaxCharges.Select("CargoSeqNr = " & CargoSeqNr, "CargoSeqNr,TaxChargesID")
        For intRow As Integer = 0 To drTax.Length - 1
            Dim drTax_1 As docT1.T1_TaxChargesRow = CType(drTax(intRow), docT1.T1_TaxChargesRow)
            ' This block also shows seven lines at most, while its total covers every row of the
            ' cargo.
            If rwid = 7 Then Exit For
            grid(rwid, 0).Text = Convert.ToString(drTax_1("TaxID"))
            If ToDecimal(drTax_1("TaxBaseValue")) > 0 Then grid(rwid, 1).Text = CType(drTax_1("TaxBaseValue"), Decimal).ToString("n2")
            If ToDecimal(drTax_1("TaxFactor")) > 0 Then grid(rwid, 2).Text = CType(drTax_1("TaxFactor"), Decimal).ToString("n2")
            If ToDecimal(drTax_1("TaxNetValue")) > 0 Then grid(rwid, 3).Text = CType(drTax_1("TaxNetValue"), Decimal).ToString("n2")
            grid(rwid, 4).Text = Convert.ToString(drTax_1("PaymentTerm"))
            rwid += 1
        Next

        ' Same filter as the first table's total, written into the second sum cell.
        If rwid > 0 Then xrTaxNetValueSum2.Text = ToDecimal(DocT1.T1_TaxCharges.Compute("SUM(TaxNetValue)", "CargoSeqNr = " & CargoSeqNr & " and (ChargeType is null or (ChargeType <> 'α' and ChargeType <> 'A')) and TaxNetValue is not null")).ToString("n2") ' Sum
    End Sub

    Private Sub xrTaxTable3_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrTaxTable3.BeforePrint
        If pageCount < 0 Then Exit Sub
        ' Third cargo of each page: pageCount 0 gives 4, and pageCount 1 gives 7.
        Dim CargoSeqNr As Integer = pageCount * 3 + 4
#Region "build grid"
        Dim grid(,) As DevExpress.XtraReports.UI.XRTableCell = {}
        ReDim grid(6, 4)
        grid(0, 0) = xrTaxID15 : grid(0, 1) = xrTaxBaseValue15 : grid(0, 2) = xrTaxPercent15 : grid(0, 3) = xrTaxNetValue15 : grid(0, 4) = xrTaxPayment15
        grid(1, 0) = xrTaxID16 : grid(1, 1) = xrTaxBaseValue16 : grid(1, 2) = xrTaxPercent16 : grid(1, 3) = xrTaxNetValue16 : grid(1, 4) = xrTaxPayment16
        grid(2, 0) = xrTaxID17 : grid(2, 1) = xrTaxBaseValue17 : grid(2, 2) = xrTaxPercent17 : grid(2, 3) = xrTaxNetValue17 : grid(2, 4) = xrTaxPayment17
        grid(3, 0) = xrTaxID18 : grid(3, 1) = xrTaxBaseValue18 : grid(3, 2) = xrTaxPercent18 : grid(3, 3) = xrTaxNetValue18 : grid(3, 4) = xrTaxPayment18
        grid(4, 0) = xrTaxID19 : grid(4, 1) = xrTaxBaseValue19 : grid(4, 2) = xrTaxPercent19 : grid(4, 3) = xrTaxNetValue19 : grid(4, 4) = xrTaxPayment19
        grid(5, 0) = xrTaxID20 : grid(5, 1) = xrTaxBaseValue20 : grid(5, 2) = xrTaxPercent20 : grid(5, 3) = xrTaxNetValue20 : grid(5, 4) = xrTaxPayment20
        grid(6, 0) = xrTaxID21 : grid(6, 1) = xrTaxBaseValue21 : grid(6, 2) = xrTaxPercent21 : grid(6, 3) = xrTaxNetValue21 : grid(6, 4) = xrTaxPayment21
#End Region
        'init grid
        Dim rwid As Integer = 0, rw As Integer, cl As Integer
        For rw = 0 To 6
            For cl = 0 To 4
                ' Clears cells 15 to 21 before refilling them.
                grid(rw, cl).Text = ""
            Next
        Next
        xrTaxNetValueSum3.Text = "" ' Sum

        'T1_TaxCharges
        Dim drTax() As DataRow
        drTax = DocT1.T1_TaxCharges.Select("CargoSeqNr = " & CargoSeqNr, "CargoSeqNr,TaxChargesID")
        For intRow As Integer = 0 To drTax.Length - 1
            Dim drTax_1 As docT1.T1_TaxChargesRow = CType(drTax(intRow), docT1.T1_TaxChargesRow)
            ' Lines past the seventh are dropped from this grid as well.
            If rwid = 7 Then Exit For
            grid(rwid, 0).Text = Convert.ToString(drTax_1("TaxID"))
            If ToDecimal(drTax_1("TaxBaseValue")) > 0 Then grid(rwid, 1).Text = CType(drTax_1("TaxBaseValue"), Decimal).ToString("n2")
            If ToDecimal(drTax_1("TaxFactor")) > 0 Then grid(rwid, 2).Text = CType(drTax_1("TaxFactor"), Decimal).ToString("n2")
            If ToDecimal(drTax_1("TaxNetValue")) > 0 Then grid(rwid, 3).Text = CType(drTax_1("TaxNetValue"), Decimal).ToString("n2")
            grid(rwid, 4).Text = Convert.ToString(drTax_1("PaymentTerm"))
            rwid += 1
        Next

        ' Only charge types other than 'α' and 'A', plus null charge types, count towards this
        ' third total.
        If rwid > 0 Then xrTaxNetValueSum3.Text = ToDecimal(DocT1.T1_TaxCharges.Compute("SUM(TaxNetValue)", "CargoSeqNr = " & CargoSeqNr & " and (ChargeType is null or (ChargeType <> 'α' and ChargeType <> 'A')) and TaxNetValue is not null")).ToString("n2") ' Sum
    End Sub

End Class
