' Fills a DevExpress report from the typed dataset DocEDE1 and sets the text of several controls
' at print time. SetDataSource merges the caller's DataSet into DocEDE1, and every handler
' afterwards reads from it. The Detail and PageHeader handlers keep the shared field pageCount
' equal to the number of pages generated so far. The two tax-table handlers use that count to
' choose which cargo sequence number's tax charges to show. The previous-document and
' message-receiver cells are built from the current cargo row and the first EDE_Operation row.
Imports System.Drawing.Printing
Partial Public Class rptEDEBIS
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Constraints are switched off before Merge so incoming rows that break keys or relations in
    ''' DocEDE1 do not make the merge throw. Merged rows join any rows already in DocEDE1; they do
    ''' not replace them.
    ''' </summary>
    Public Sub SetDataSource(ByVal dataSource As DataSet)
        DocEDE1.EnforceConstraints = False
        DocEDE1.Merge(dataSource)
    End Sub


    ''' <summary>
    ''' Keeps pageCount in step with the pages produced so far while the report is being generated.
    ''' The tax tables derive their cargo number from this value.
    ''' </summary>
    Private Sub Details_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        If PrintingSystem.Document.PageCount <> pageCount Then
            pageCount = PrintingSystem.Document.PageCount
        End If
    End Sub

    ''' <summary>
    ''' Refreshes pageCount after each page header as well, so the value is updated at page starts
    ''' as well as per detail row.
    ''' </summary>
    Private Sub PageHeader_AfterPrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.AfterPrint
        If PrintingSystem.Document.PageCount <> pageCount Then
            pageCount = PrintingSystem.Document.PageCount
        End If
    End Sub

    Private Sub xrPreviousDocument_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles xrPreviousDocument.BeforePrint
        ' The detail band's current row is expected to be a DataRowView over an EDE_Cargoes row;
        ' any other row type makes this cast throw.
        Dim cargo As docEDE.EDE_CargoesRow = CType(CType(GetCurrentRow(), DataRowView).Row, docEDE.EDE_CargoesRow)
        If cargo.GetEDE_PreviousDocumentsRows.Length > 0 Then
            ' When a cargo has more than one previous document, a fixed code is shown instead of
            ' any single reference.
            If cargo.GetEDE_PreviousDocumentsRows.Length > 1 Then
                xrPreviousDocument.Text = "00200"
            Else
                Dim prev As docEDE.EDE_PreviousDocumentsRow = cargo.GetEDE_PreviousDocumentsRows(0)
                ' Example: year 2015, ID 123 and article 4 give "2015-123/4/" followed by the
                ' formatted declaration quantity.
                If prev.DocumentType = "X" And prev.DocumentTypeKey <> "337" Then
                    xrPreviousDocument.Text = String.Format("{0}-{1}/{2}/{3}", prev.DeclarationYear, prev.DeclarationID, prev.DeclarationArticle, FormatNumeric(prev.Item("DeclarationQuantity")))
                ElseIf (prev.DocumentType = "Y" Or prev.DocumentType = "Z") And IsIn(prev.DocumentTypeKey, "IM", "EX", "EU", "CO") Or prev.DocumentType = "X" And prev.DocumentTypeKey = "337" Then
                    ' A four-character custom code gets a country prefix. Any other length is used
                    ' as-is, as the last branch below shows.
                    If Convert.ToString(prev.CreditEDECustom).Length = 4 Then
                        If DocEDE1.EDE_Operation.Item(0).DeclarationTypeB = "X" Then
                            ' The year is cut to its last two digits (2012 becomes "12"). The ID
                            ' is followed by the 18th character of the MRN, so CreditEDEMRN must
                            ' be at least 18 characters long or Substring throws.
                            xrPreviousDocument.Text = String.Format("{0}{1}-{2}/{3}/{4}", Strings.Right(Convert.ToString(prev.CreditEDEYear), 2), "GR" & DocEDE1.EDE_Operation.Item(0).DeclarationTypeA & Convert.ToString(prev.CreditEDECustom), prev.CreditEDEID & prev.CreditEDEMRN.Substring(17, 1), prev.CreditEDEArticle, FormatNumeric(prev.Item("CreditEDEQuantity")))
                        Else
                            xrPreviousDocument.Text = String.Format("{0}{1}-{2}/{3}/{4}", Strings.Right(Convert.ToString(prev.CreditEDEYear), 2), "GR00" & Convert.ToString(prev.CreditEDECustom), prev.CreditEDEID & prev.CreditEDEMRN.Substring(17, 1), prev.CreditEDEArticle, FormatNumeric(prev.Item("CreditEDEQuantity")))
                        End If
                        ' Runs after the text above is set and overrides it: for IM keys with a
                        ' year after 2013, the prefix becomes "GRIM". Example: year 2014 with
                        ' custom 1234 gives "14GRIM1234-…".
                        If prev.DocumentTypeKey = "IM" And CInt(prev.CreditEDEYear) > 2013 Then
                            xrPreviousDocument.Text = String.Format("{0}{1}-{2}/{3}/{4}", Strings.Right(Convert.ToString(prev.CreditEDEYear), 2), "GRIM" & Convert.ToString(prev.CreditEDECustom), prev.CreditEDEID & prev.CreditEDEMRN.Substring(17, 1), prev.CreditEDEArticle, FormatNumeric(prev.Item("CreditEDEQuantity")))
                        End If
                    Else
                        xrPreviousDocument.Text = String.Format("{0}{1}-{2}/{3}/{4}", Strings.Right(Convert.ToString(prev.CreditEDEYear), 2), Convert.ToString(prev.CreditEDECustom), prev.CreditEDEID & prev.CreditEDEMRN.Substring(17, 1), prev.CreditEDEArticle, FormatNumeric(prev.Item("CreditEDEQuantity")))
                    End If
                ElseIf prev.DocumentType = "Z" And IsIn(prev.DocumentTypeKey, "820", "821", "822", "952") Then
                    ' The ID is again followed by the 18th MRN character, which needs an MRN of at
                    ' least 18 characters. Example: custom "AB", number "77" and MRN character "X"
                    ' give "AB77X/" followed by the formatted article.
                    xrPreviousDocument.Text = String.Format("{0}{1}/{2}", prev.T1Custom, prev.T1Nr & prev.T1MRN.Substring(17, 1), FormatNumeric(prev.Item("T1Article")))
                Else
                    ' Fallback for every other type and key pair: type, key and reference joined
                    ' by hyphens. Convert.ToString turns DBNull fields into empty strings.
                    xrPreviousDocument.Text = Convert.ToString(prev.Item("DocumentType")) & "-" & Convert.ToString(prev.Item("DocumentTypeKey")) & "-" & Convert.ToString(prev.Item("DocumentReference"))
                End If
                prev = Nothing
            End If
        Else
            ' The cell is cleared explicitly so a reference set for an earlier detail row does not
            ' carry over to a cargo with no previous documents.
            xrPreviousDocument.Text = ""
        End If
        cargo = Nothing
    End Sub

    Private Sub xrMsgReceiver_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles xrMsgReceiver.BeforePrint
        ' Reads only the first operation row, so this throws if EDE_Operation is empty. A
        ' four-character receiver is prefixed, so "1234" becomes "GR001234".
        If DocEDE1.EDE_Operation.Item(0).MsgReceiver.Length = 4 Then
            xrMsgReceiver.Text = "GR00" & DocEDE1.EDE_Operation.Item(0).MsgReceiver
        Else
            xrMsgReceiver.Text = DocEDE1.EDE_Operation.Item(0).MsgReceiver
        End If
    End Sub

    Private Sub xrTaxTable_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrTaxTable.BeforePrint
        ' Nothing is drawn while pageCount is negative.
        If pageCount < 0 Then Exit Sub
        ' Each page covers three cargo numbers; this table takes the middle one. Example:
        ' pageCount 1 gives cargo 5, and the second table shows cargo 6.
        Dim cargoIndex As Integer = pageCount * 3 + 2
        ' Bounds are inclusive, giving 7 rows by 5 columns: ID, base value, factor, net value,
        ' payment term.
        Dim taxTable(6, 4) As DevExpress.XtraReports.UI.XRTableCell
        taxTable(0, 0) = xrTaxID1 : taxTable(0, 1) = xrTaxBaseValue1 : taxTable(0, 2) = xrTaxPercent1 : taxTable(0, 3) = xrTaxNetValue1 : taxTable(0, 4) = xrTaxPayment1
        taxTable(1, 0) = xrTaxID2 : taxTable(1, 1) = xrTaxBaseValue2 : taxTable(1, 2) = xrTaxPercent2 : taxTable(1, 3) = xrTaxNetValue2 : taxTable(1, 4) = xrTaxPayment2
        taxTable(2, 0) = xrTaxID3 : taxTable(2, 1) = xrTaxBaseValue3 : taxTable(2, 2) = xrTaxPercent3 : taxTable(2, 3) = xrTaxNetValue3 : taxTable(2, 4) = xrTaxPayment3
        taxTable(3, 0) = xrTaxID4 : taxTable(3, 1) = xrTaxBaseValue4 : taxTable(3, 2) = xrTaxPercent4 : taxTable(3, 3) = xrTaxNetValue4 : taxTable(3, 4) = xrTaxPayment4
        taxTable(4, 0) = xrTaxID5 : taxTable(4, 1) = xrTaxBaseValue5 : taxTable(4, 2) = xrTaxPercent5 : taxTable(4, 3) = xrTaxNetValue5 : taxTable(4, 4) = xrTaxPayment5
        taxTable(5, 0) = xrTaxID6 : taxTable(5, 1) = xrTaxBaseValue6 : taxTable(5, 2) = xrTaxPercent6 : taxTable(5, 3) = xrTaxNetValue6 : taxTable(5, 4) = xrTaxPayment6
        taxTable(6, 0) = xrTaxID7 : taxTable(6, 1) = xrTaxBaseValue7 : taxTable(6, 2) = xrTaxPercent7 : taxTable(6, 3) = xrTaxNetValue7 : taxTable(6, 4) = xrTaxPayment7
        ' All cells are blanked first so values from an earlier page do not remain when this cargo
        ' has fewer charges.
        For row As Integer = 0 To 6
            For col As Integer = 0 To 4
                taxTable(row, col).Text = ""
            Next
        Next
        xrTaxNetValueSum.Text = ""
        Dim rowIndex As Integer = 0
        ' Charges are filtered by cargo number and sorted by TaxChargesID. Only the first seven
        ' fit in the table; the rest are skipped.
        For Each taxCharges As docEDE.EDE_TaxChargesRow In DocEDE1.EDE_TaxCharges.Select("CargoSeqNr = " & cargoIndex, "CargoSeqNr,TaxChargesID")
            If rowIndex = 7 Then Exit For
            taxTable(rowIndex, 0).Text = Convert.ToString(taxCharges.Item("TaxID"))
            ' A zero or negative amount leaves its cell blank rather than showing 0.00.
            If ToDecimal(taxCharges.Item("TaxBaseValue")) > 0 Then taxTable(rowIndex, 1).Text = ToDecimal(taxCharges.Item("TaxBaseValue")).ToString("n2")
            If ToDecimal(taxCharges.Item("TaxFactor")) > 0 Then taxTable(rowIndex, 2).Text = ToDecimal(taxCharges.Item("TaxFactor")).ToString("n2")
            If ToDecimal(taxCharges.Item("TaxNetValue")) > 0 Then taxTable(rowIndex, 3).Text = ToDecimal(taxCharges.Item("TaxNetValue")).ToString("n2")
            taxTable(rowIndex, 4).Text = Convert.ToString(taxCharges.Item("PaymentTerm"))
            rowIndex += 1
        Next
        ' The total is computed over every charge row for the cargo, including any past the
        ' seventh and any negative values that were left blank above. It is set only when at least
        ' one row was shown.
        If rowIndex > 0 Then xrTaxNetValueSum.Text = ToDecimal(DocEDE1.EDE_TaxCharges.Compute("SUM(TaxNetValue)", "CargoSeqNr = " & cargoIndex & " and TaxNetValue is not null")).ToString("n2")
    End Sub

    Private Sub xrTaxTable2_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrTaxTable2.BeforePrint
        If pageCount < 0 Then Exit Sub
        ' Same logic as xrTaxTable_BeforePrint, but for cells 8–14 and the page's third cargo
        ' number: pageCount 0 gives cargo 3.
        Dim cargoIndex As Integer = pageCount * 3 + 3
        Dim taxTable(6, 4) As DevExpress.XtraReports.UI.XRTableCell
        taxTable(0, 0) = xrTaxID8 : taxTable(0, 1) = xrTaxBaseValue8 : taxTable(0, 2) = xrTaxPercent8 : taxTable(0, 3) = xrTaxNetValue8 : taxTable(0, 4) = xrTaxPayment8
        taxTable(1, 0) = xrTaxID9 : taxTable(1, 1) = xrTaxBaseValue9 : taxTable(1, 2) = xrTaxPercent9 : taxTable(1, 3) = xrTaxNetValue9 : taxTable(1, 4) = xrTaxPayment9
        taxTable(2, 0) = xrTaxID10 : taxTable(2, 1) = xrTaxBaseValue10 : taxTable(2, 2) = xrTaxPercent10 : taxTable(2, 3) = xrTaxNetValue10 : taxTable(2, 4) = xrTaxPayment10
        taxTable(3, 0) = xrTaxID11 : taxTable(3, 1) = xrTaxBaseValue11 : taxTable(3, 2) = xrTaxPercent11 : taxTable(3, 3) = xrTaxNetValue11 : taxTable(3, 4) = xrTaxPayment11
        taxTable(4, 0) = xrTaxID12 : taxTable(4, 1) = xrTaxBaseValue12 : taxTable(4, 2) = xrTaxPercent12 : taxTable(4, 3) = xrTaxNetValue12 : taxTable(4, 4) = xrTaxPayment12
        taxTable(5, 0) = xrTaxID13 : taxTable(5, 1) = xrTaxBaseValue13 : taxTable(5, 2) = xrTaxPercent13 : taxTable(5, 3) = xrTaxNetValue13 : taxTable(5, 4) = xrTaxPayment13
        taxTable(6, 0) = xrTaxID14 : taxTable(6, 1) = xrTaxBaseValue14 : taxTable(6, 2) = xrTaxPercent14 : taxTable(6, 3) = xrTaxNetValue14 : taxTable(6, 4) = xrTaxPayment14
        For row As Integer = 0 To 6
            For col As Integer = 0 To 4
                taxTable(row, col).Text = ""
            Next
        Next
        xrTaxNetValueSum2.Text = ""
        Dim rowIndex As Integer = 0
        For Each taxCharges As docEDE.EDE_TaxChargesRow In DocEDE1.EDE_TaxCharges.Select("CargoSeqNr = " & cargoIndex, "CargoSeqNr,TaxChargesID")
            If rowIndex = 7 Then Exit For
            taxTable(rowIndex, 0).Text = Convert.ToString(taxCharges.Item("TaxID"))
            If ToDecimal(taxCharges.Item("TaxBaseValue")) > 0 Then taxTable(rowIndex, 1).Text = ToDecimal(taxCharges.Item("TaxBaseValue")).ToString("n2")
            If ToDecimal(taxCharges.Item("TaxFactor")) > 0 Then taxTable(rowIndex, 2).Text = ToDecimal(taxCharges.Item("TaxFactor")).ToString("n2")
            If ToDecimal(taxCharges.Item("TaxNetValue")) > 0 Then taxTable(rowIndex, 3).Text = ToDecimal(taxCharges.Item("TaxNetValue")).ToString("n2")
            taxTable(rowIndex, 4).Text = Convert.ToString(taxCharges.Item("PaymentTerm"))
            rowIndex += 1
        Next
        ' The sum again covers all of the cargo's charges, not only the seven displayed.
        If rowIndex > 0 Then xrTaxNetValueSum2.Text = ToDecimal(DocEDE1.EDE_TaxCharges.Compute("SUM(TaxNetValue)", "CargoSeqNr = " & cargoIndex & " and TaxNetValue is not null")).ToString("n2")
    End Sub

End Class
