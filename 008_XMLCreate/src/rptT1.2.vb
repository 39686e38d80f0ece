' Fills the labels of a DevExpress report for a T1 declaration from the typed DataSet DocT1, each
' just before its control prints. Most BeforePrint handlers read the first T1_Operation row or the
' first rows of a child table (customs, guarantees, sealings, cargo values), format numbers and
' dates, and write the control's Text, often blanking it first. Two helpers wrap a cargo row's
' certificates or special mentions into three lines of at most 75, 95 and unlimited characters.
' Conversion helpers at the end turn null, DBNull or empty values into 0, False or Nothing, so
' handlers can read absent columns without throwing.
#Region "rptT1 - Παράρτημα Ι - Έντυπο Τ1"
Imports System.Collections.Generic

Partial Public Class rptT1
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region "Helpers"
    ''' <summary>
    ''' Builds one "Type:Reference" entry per certificate of the cargo row, then wraps the entries
    ''' greedily into three lines. A reference shorter than 7 trimmed characters gets spaces
    ''' appended up to 7, so reference "AB12" gives "DocType:AB12" followed by three spaces.
    ''' </summary>
    Private Function NormalizeCertificates(ByVal CargoesRow As docT1.T1_CargoesRow) As List(Of String)
        Dim Certificates As List(Of String) = New List(Of String)
        For Each CertificatesRow As docT1.T1_CertificatesRow In CargoesRow.GetT1_CertificatesRows
            If Convert.ToString(CertificatesRow.Item("DocumentReference")).Trim.Length < 7 Then
                Certificates.Add(CertificatesRow.DocumentType & ":" & Convert.ToString(CertificatesRow.Item("DocumentReference")) & StrDup(7 - Convert.ToString(CertificatesRow.Item("DocumentReference")).Trim.Length, " "c))
            Else
                Certificates.Add(CertificatesRow.DocumentType & ":" & Convert.ToString(CertificatesRow.Item("DocumentReference")))
            End If
        Next
        Dim tmpTEXT As String = ""
        Dim Line1 As String = ""
        Dim Line2 As String = ""
        Dim Line3 As String = ""
        Dim f1 As Integer = 9999
        Dim f2 As Integer = 9999
        For i = 0 To Certificates.Count - 1
            ' The test always adds ", " even while tmpTEXT is empty, so the first entry is
            ' measured two characters long. With 15-character entries the line holds four (66
            ' characters); the fifth would make 83, so Line1 keeps four and f1 = 4. If every entry
            ' fits, f1 stays 9999 and the next two loops do not run.
            If (tmpTEXT & ", " & Certificates(i)).Length > 75 Then Line1 = tmpTEXT : f1 = i : Exit For
            If tmpTEXT.Trim.Length = 0 Then tmpTEXT = Certificates(i) Else tmpTEXT = tmpTEXT & ", " & Certificates(i)
            Line1 = tmpTEXT
        Next
        tmpTEXT = ""
        ' Starts at the entry that overflowed Line1 and applies the same greedy rule with a
        ' 95-character limit; f2 marks where Line3 begins.
        For i = f1 To Certificates.Count - 1
            If (tmpTEXT & ", " & Certificates(i)).Length > 95 Then Line2 = tmpTEXT : f2 = i : Exit For
            If tmpTEXT.Trim.Length = 0 Then tmpTEXT = Certificates(i) Else tmpTEXT = tmpTEXT & ", " & Certificates(i)
            Line2 = tmpTEXT
        Next
        tmpTEXT = ""
        ' Line3 takes all remaining entries with no length limit, so a long list can still
        ' overflow the printed field here.
        For i = f2 To Certificates.Count - 1
            If Line3 = "" Then Line3 = Certificates(i) Else Line3 = Line3 & ", " & Certificates(i)
        Next
        ' Always returns exactly three strings, some possibly empty, so callers can index 0 to 2
        ' without checking the count.
        Dim retList As New List(Of String)
        retList.Add(Line1)
        retList.Add(Line2)
        retList.Add(Line3)
        Return retList
    End Function
    ''' <summary>
    ''' Same three-line wrapping as NormalizeCertificates, applied to the row's special mention
    ''' codes. The first line starts with the label "Ειδ.Μνείες:", and this version measures the
    ''' first entry without the extra ", ".
    ''' </summary>
    Private Function NormalizeSpecialMentions(ByVal CargoesRow As docT1.T1_CargoesRow) As List(Of String)
        Dim SpecialMentions As List(Of String) = New List(Of String)
        For Each SpecialMentionsROW As docT1.T1_SpecialMentionsRow In CargoesRow.GetT1_SpecialMentionsRows
            SpecialMentions.Add(SpecialMentionsROW.SpecialMentionCode)
        Next
        Dim tmpTEXT As String = ""
        Dim Line1 As String = ""
        Dim Line2 As String = ""
        Dim Line3 As String = ""
        Dim f1 As Integer = 9999
        Dim f2 As Integer = 9999
        For i = 0 To SpecialMentions.Count - 1
            ' The label prefix counts toward the 75-character limit of the first line only.
            If If(tmpTEXT.Trim.Length = 0, "Ειδ.Μνείες:" & SpecialMentions(i), tmpTEXT & ", " & SpecialMentions(i)).Length > 75 Then Line1 = tmpTEXT : f1 = i : Exit For
            If tmpTEXT.Trim.Length = 0 Then tmpTEXT = "Ειδ.Μνείες:" & SpecialMentions(i) Else tmpTEXT = tmpTEXT & ", " & SpecialMentions(i)
            Line1 = tmpTEXT
        Next
        tmpTEXT = ""
        For i = f1 To SpecialMentions.Count - 1
            If If(tmpTEXT.Trim.Length = 0, SpecialMentions(i), tmpTEXT & ", " & SpecialMentions(i)).Length > 95 Then Line2 = tmpTEXT : f2 = i : Exit For
            If tmpTEXT.Trim.Length = 0 Then tmpTEXT = SpecialMentions(i) Else tmpTEXT = tmpTEXT & ", " & SpecialMentions(i)
            Line2 = tmpTEXT
        Next
        tmpTEXT = ""
        For i = f2 To SpecialMentions.Count - 1
            ' Unlike the first two lines, entries in Line3 are separated by a single space.
            If Line3 = "" Then Line3 = SpecialMentions(i) Else Line3 = Line3 & " " & SpecialMentions(i)
        Next
        Dim retList As New List(Of String)
        retList.Add(Line1)
        retList.Add(Line2)
        retList.Add(Line3)
        Return retList
    End Function
    ''' <summary>
    ''' Each of the four customs labels shows the CustomCode at the matching position (0 to 3) in
    ''' T1_Customs. When the table has fewer rows, the label keeps its designed text.
    ''' </summary>
    Private Sub xrCustoms1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCustoms1.BeforePrint
        If DocT1.T1_Customs.Rows.Count > 0 Then xrCustoms1.Text = DocT1.T1_Customs.Item(0).CustomCode
    End Sub
    Private Sub xrCustoms2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCustoms2.BeforePrint
        If DocT1.T1_Customs.Rows.Count > 1 Then xrCustoms2.Text = DocT1.T1_Customs.Item(1).CustomCode
    End Sub
    Private Sub xrCustoms3_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCustoms3.BeforePrint
        If DocT1.T1_Customs.Rows.Count > 2 Then xrCustoms3.Text = DocT1.T1_Customs.Item(2).CustomCode
    End Sub
    Private Sub xrCustoms4_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCustoms4.BeforePrint
        If DocT1.T1_Customs.Rows.Count > 3 Then xrCustoms4.Text = DocT1.T1_Customs.Item(3).CustomCode
    End Sub
    ''' <summary>
    ''' Prefers the first guarantee's GuaranteeReference and falls back to its ReferenceDetails.
    ''' Checking through Item first avoids reading the typed property while the column is null.
    ''' </summary>
    Private Sub xrGuaranteeRef_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrGuaranteeRef.BeforePrint
        xrGuaranteeRef.Text = ""

        If DocT1.T1_Guarantees.Rows.Count > 0 Then
            With DocT1.T1_Guarantees.Item(0)
                If Not IsEmpty(.Item("GuaranteeReference")) Then
                    xrGuaranteeRef.Text = DocT1.T1_Guarantees.Item(0).GuaranteeReference
                Else
                    xrGuaranteeRef.Text = ToString(DocT1.T1_Guarantees.Item(0).Item("ReferenceDetails"))
                End If
            End With
        End If
    End Sub
    Private Sub xrPlace_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrPlace.BeforePrint
        ' Assumes T1_Operation has at least one row. For example, place "PIRAEUS" with a date
        ' gives "PIRAEUS 05/03/2021"; without a date, only the place is shown.
        If Not IsEmpty(DocT1.T1_Operation.Item(0).Item("DeclarationDate")) Then
            xrPlace.Text = ToString(DocT1.T1_Operation.Item(0).Item("DeclarationPlace")) & " " & ToDateTime(DocT1.T1_Operation.Item(0).Item("DeclarationDate")).ToString("dd/MM/yyyy")
        Else
            xrPlace.Text = ToString(DocT1.T1_Operation.Item(0).Item("DeclarationPlace"))
        End If
    End Sub
    Private Sub xrSeals_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrSeals.BeforePrint
        xrSeals.Text = ""
        Dim SealsText As String = ""
        ' Counts 1 to 10 become the Greek word plus the digit. A count of 0, or any count above
        ' 10, leaves the text empty.
        Select Case DocT1.T1_Sealings.Rows.Count
            Case 1
                SealsText = "ΜΙΑ (1)"
            Case 2
                SealsText = "ΔΥΟ (2)"
            Case 3
                SealsText = "ΤΡΕΙΣ (3)"
            Case 4
                SealsText = "ΤΕΣΣΕΡΙΣ (4)"
            Case 5
                SealsText = "ΠΕΝΤΕ (5)"
            Case 6
                SealsText = "ΕΞΙ (6)"
            Case 7
                SealsText = "ΕΠΤΑ (7)"
            Case 8
                SealsText = "ΟΚΤΩ (8)"
            Case 9
                SealsText = "ΕΝΕΑ (9)"
            Case 10
                SealsText = "ΔΕΚΑ (10)"
            Case 0
                SealsText = ""
        End Select
        ' SimplifiedProcedure goes through ToBoolean, so 1 means true and an empty value means
        ' false. A simplified procedure with no seals prints "ΑΠΑΛΛΑΓΗ" instead of a count.
        If ToBoolean(DocT1.T1_Operation.Item(0).Item("SimplifiedProcedure")) AndAlso DocT1.T1_Sealings.Rows.Count = 0 Then
            'Απλουστ. Διαδικ. & Χωρίς Σφραγίδες
            xrSeals.Text = SealsText
            xrSeals.Text = "ΑΠΑΛΛΑΓΗ"
        Else
            xrSeals.Text = SealsText
        End If
    End Sub
    Private Sub xrsealtext_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrsealtext.BeforePrint
        Dim xrseal_text As String = ""
        xrsealtext.Text = ""
        ' Joins every seal number with a trailing space, so seals "A1" and "A2" give "A1 A2 ".
        For Each row As docT1.T1_SealingsRow In DocT1.T1_Sealings.Rows
            xrseal_text = xrseal_text & ToString(row.Item("SealNr")) & " "
        Next
        xrsealtext.Text = xrseal_text
    End Sub
    Private Sub xrCargoValueTable_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCargoValueTable.BeforePrint
        ' VB array bounds are inclusive, so this is 3 rows by 4 columns: one row per currency
        ' slot, with columns for currency, currency value, rate and net value.
        Dim xrCurrValue(,) As DevExpress.XtraReports.UI.XRTableCell = New DevExpress.XtraReports.UI.XRTableCell(2, 3) {}
        xrCurrValue.SetValue(xrCurr1, 0, 0)
        xrCurrValue.SetValue(xrCurrValue1, 0, 1)
        xrCurrValue.SetValue(xrCurrRate1, 0, 2)
        xrCurrValue.SetValue(xrNetValue1, 0, 3)
        xrCurrValue.SetValue(xrCurr2, 1, 0)
        xrCurrValue.SetValue(xrCurrValue2, 1, 1)
        xrCurrValue.SetValue(xrCurrRate2, 1, 2)
        xrCurrValue.SetValue(xrnetValue2, 1, 3)
        xrCurrValue.SetValue(xrCurr3, 2, 0)
        xrCurrValue.SetValue(xrCurrValue3, 2, 1)
        xrCurrValue.SetValue(xrCurrRate3, 2, 2)
        xrCurrValue.SetValue(xrNetValue3, 2, 3)
        Dim CargoValueIndex As Integer = 0
        ' Only values of cargo 1 are shown, sorted by value ID; a fourth and later row is skipped
        ' once three slots are filled.
        For Each CargoValueRow As docT1.T1_CargoValueRow In DocT1.T1_CargoValue.Select("CargoSeqNr = 1", "CargoSeqNr,CargoValueID")
            If CargoValueIndex = 3 Then Exit For
            xrCurrValue(CargoValueIndex, 0).Text = Convert.ToString(CargoValueRow.Item("CurrencyID"))
            ' Zero, negative or empty amounts leave the cell's existing text unchanged. Rates use
            ' six decimals and amounts two.
            If ToDecimal(CargoValueRow.Item("CurrencyNetValue")) > 0 Then xrCurrValue(CargoValueIndex, 1).Text = ToDecimal(CargoValueRow.Item("CurrencyNetValue")).ToString("n2")
            If ToDecimal(CargoValueRow.Item("CurrencyRate")) > 0 Then xrCurrValue(CargoValueIndex, 2).Text = ToDecimal(CargoValueRow.Item("CurrencyRate")).ToString("n6")
            If ToDecimal(CargoValueRow.Item("NetValue")) > 0 Then xrCurrValue(CargoValueIndex, 3).Text = ToDecimal(CargoValueRow.Item("NetValue")).ToString("n2")
            CargoValueIndex = CargoValueIndex + 1
        Next
        ' The sum covers all non-null NetValue rows of cargo 1, including any beyond the three
        ' shown. It is written only when at least one row was displayed.
        If CargoValueIndex > 0 Then xrNetValueSum.Text = ToDecimal(DocT1.T1_CargoValue.Compute("SUM(NetValue)", "CargoSeqNr = 1 and NetValue is not null")).ToString("n2")
    End Sub
    Private Sub xrDepCustom_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrDepCustom.BeforePrint
        'Place of Departure: Customs
        If Not IsEmpty(DocT1.T1_Operation.Item(0).Item("DepartureCustom")) Then
            ' A four-character code gets the "GR00" prefix, so "1234" prints as "GR001234". Other
            ' lengths print as they are, and an empty value leaves the label untouched.
            If DocT1.T1_Operation.Item(0).DepartureCustom.Length = 4 Then
                xrDepCustom.Text = "GR00" & DocT1.T1_Operation.Item(0).DepartureCustom
            Else
                xrDepCustom.Text = DocT1.T1_Operation.Item(0).DepartureCustom
            End If
        End If
    End Sub
    ''' <summary>
    ''' Joins the first up to four non-valid country IDs with " , ", for example "AD , SM"; any rows
    ''' after the fourth are not shown.
    ''' </summary>
    Private Sub xrNoValidGuarantee_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrNoValidGuarantee.BeforePrint
        Dim NoValidGUarant As String = ""
        If DocT1.T1_GuaranteesNonValidCountries.Rows.Count > 0 Then NoValidGUarant = ToString(DocT1.T1_GuaranteesNonValidCountries.Item(0).Item("NonValidCountryID"))
        If DocT1.T1_GuaranteesNonValidCountries.Rows.Count > 1 Then
            NoValidGUarant = NoValidGUarant & " , " & ToString(DocT1.T1_GuaranteesNonValidCountries.Item(1).Item("NonValidCountryID"))
        End If
        If DocT1.T1_GuaranteesNonValidCountries.Rows.Count > 2 Then
            NoValidGUarant = NoValidGUarant & " , " & ToString(DocT1.T1_GuaranteesNonValidCountries.Item(2).Item("NonValidCountryID"))
        End If
        If DocT1.T1_GuaranteesNonValidCountries.Rows.Count > 3 Then
            NoValidGUarant = NoValidGUarant & " , " & ToString(DocT1.T1_GuaranteesNonValidCountries.Item(3).Item("NonValidCountryID"))
        End If
        xrNoValidGuarantee.Text = NoValidGUarant
    End Sub
    Private Sub xrGuaranteeType_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrGuaranteeType.BeforePrint
        xrGuaranteeType.Text = ""
        ' Only the first guarantee type row is printed.
        If DocT1.T1_GuaranteeTypes.Rows.Count > 0 Then xrGuaranteeType.Text = DocT1.T1_GuaranteeTypes.Item(0).GuaranteeType
    End Sub
    Private Sub xrStatisticValue_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrStatisticValue.BeforePrint
        xrStatisticValue.Text = ""

        ' GetCurrentRow returns the data-source row being printed, and the cast assumes the report
        ' is bound to a view over T1_Cargoes. The value therefore changes per cargo row.
        Dim CargoesRow As docT1.T1_CargoesRow = CType(CType(Me.GetCurrentRow(), System.Data.DataRowView).Row, docT1.T1_CargoesRow)
        If ToDecimal(CargoesRow.Item("StatisticalValue")) > 0 Then
            xrStatisticValue.Text = CargoesRow.StatisticalValue.ToString("n2")
        End If
    End Sub
    ''' <summary>
    ''' xrBrokerPtyxio is also handled by xrResult_BeforePrint, so on a T2L declaration the label is
    ''' hidden whatever text is set here.
    ''' </summary>
    Private Sub xrBrokerPtyxio_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrBrokerPtyxio.BeforePrint
        xrBrokerPtyxio.Text = ""
        If Not IsEmpty(DocT1.T1_Operation.Item(0).Item("BrokerPtyxio")) Then
            xrBrokerPtyxio.Text = "ΑΡ.ΠΤΥΧΙΟΥ " & DocT1.T1_Operation.Item(0).BrokerPtyxio
        End If
    End Sub
    ''' <summary>
    ''' For T2L declarations, hides the result, broker and principal labels. The cast requires every
    ''' sender listed here to be an XRLabel.
    ''' </summary>
    Private Sub xrResult_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrResult.BeforePrint, xrBrokerName.BeforePrint, xrBrokerPtyxio.BeforePrint, xrPrincipalAddress.BeforePrint, xrPrincipalCity.BeforePrint, xrPrincipalName.BeforePrint, xrPrincipalPostCode.BeforePrint, xrPrincipalTIN.BeforePrint
        If DocT1.T1_Operation.Item(0).DeclarationType = "T2L" Then CType(sender, DevExpress.XtraReports.UI.XRLabel).Visible = False
    End Sub
    ''' <summary>
    ''' Compares string forms, so IsIn(1, "1", "2") is True and a null value matches an empty
    ''' string.
    ''' </summary>
    Private Function IsIn(ByVal [Value] As Object, ByVal ParamArray ValuesList() As Object) As Boolean
        Dim sValue As String = Convert.ToString([Value])
        Dim obj As Object

        For Each obj In ValuesList
            If Convert.ToString(obj) = sValue Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' A Guid counts as empty only when it equals Guid.Empty. Any other value is empty when its
    ''' string form is "", which covers Nothing and DBNull, but not a whitespace-only string.
    ''' </summary>
    Private Function IsEmpty(ByVal [Value] As Object) As Boolean
        If Not [Value] Is Nothing AndAlso [Value].GetType Is GetType(Guid) Then
            Dim vGuid As Guid = Nothing
            Dim o As Object = [Value]
            vGuid = CType(o, Guid)
            If vGuid = Nothing Then Return True Else Return False
        ElseIf Convert.ToString([Value]).Length = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' An empty value gives 0; anything else goes to Convert.ToInt32 and can throw if not numeric.
    ''' </summary>
    Private Function ToInteger(ByVal [Value] As Object) As Integer
        If ToString([Value]).Length = 0 Then Return 0 Else Return Convert.ToInt32([Value])
    End Function

    ''' <summary>
    ''' Converts Nothing and DBNull to "". The other helpers use it for their emptiness test.
    ''' </summary>
    Private Function ToString(ByVal [Value] As Object) As String
        Return Convert.ToString([Value])
    End Function

    Private Function ToBoolean(ByVal [Value] As Object) As Boolean
        ' Goes through ToInteger, so "1" or 1 gives True, 0 gives False, and an empty value gives
        ' False without converting.
        If ToString([Value]).Length = 0 Then Return False Else Return Convert.ToBoolean(ToInteger([Value]))
    End Function

    Private Function ToDecimal(ByVal [Value] As Object) As Decimal
        ' Empty gives 0D, which makes the "> 0" checks in the handlers skip missing amounts.
        If ToString([Value]).Length = 0 Then Return 0D Else Return Convert.ToDecimal([Value])
    End Function

    Private Function ToDateTime(ByVal [Value] As Object) As DateTime
        ' Returning Nothing for a DateTime yields DateTime.MinValue rather than a null.
        If ToString([Value]).Length = 0 Then Return Nothing Else Return Convert.ToDateTime([Value])
    End Function
#End Region
    ''' <summary>
    ''' This label always prints "2", whatever the data.
    ''' </summary>
    Private Sub XrLabel16_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel16.BeforePrint
        XrLabel16.Text = "2"
    End Sub

End Class
#End Region
