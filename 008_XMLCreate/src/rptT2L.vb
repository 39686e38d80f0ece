' Fills the text of a DevExpress report for a transit document from a typed dataset held in DocT1.
' SetDataSource merges the caller's data into DocT1, and each BeforePrint handler then reads it
' just before its control is drawn and overwrites the control's Text. Certificates and coded
' special mentions go through two Normalize helpers that pack entries into three lines, capped at
' 75 and 95 characters for the first two. Only those two lines are printed. The handlers read
' T1_Operation(0) and T1_Cargoes(0) without a row check, so both tables need at least one row
' before the report prints.
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports System.Drawing
Imports System.Drawing.Printing

Imports XMLCreate.T1_Operations


Partial Public Class rptT2L
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents xrSeals As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrsealtext As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrEndDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCargoValueTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrCurr1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrCurrValue1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrCurrRate1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrNetValue1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrCurr2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrCurrValue2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrCurrRate2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrnetValue2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrCurr3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrCurrValue3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrCurrRate3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrNetValue3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrSum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrNetValueSum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrNoValidGuarantee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrGuaranteeType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents xrDepCustom As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrSenderAEO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrSender As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel

#Region " Dataset "
    ''' <summary>
    ''' EnforceConstraints is switched off before the merge, so incoming rows that break DocT1's
    ''' keys or relations are accepted rather than raising an exception. The handlers then print
    ''' whatever the merge left in the tables.
    ''' </summary>
    Public Sub SetDataSource(ByVal dataSource As DataSet)
        Me.DocT1.EnforceConstraints = False
        Me.DocT1.Merge(dataSource)
    End Sub
#End Region


#Region " Before prints "

    ''' <summary>
    ''' The first operation row's Containerized value, converted by ToBoolean, is printed as the
    ''' single digit "1" or "0".
    ''' </summary>
    Private Sub xrContainerized_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrContainerized.BeforePrint
        If ToBoolean(DocT1.T1_Operation(0)("Containerized")) Then
            xrContainerized.Text = "1"
        Else
            xrContainerized.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' There are three cases. With no previous documents the field is blank. With exactly one it
    ''' shows "DocumentType-DocumentReference", for example "A-123". With two or more it shows the
    ''' fixed text "00200" instead of listing them.
    ''' </summary>
    Private Sub xrPreviousDocument_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrPreviousDocument.BeforePrint
        Dim Cargo As docT1.T1_CargoesRow = DocT1.T1_Cargoes(0)
        If Cargo.GetT1_PreviousDocumentsRows.Length > 0 Then
            If Cargo.GetT1_PreviousDocumentsRows.Length > 1 Then
                xrPreviousDocument.Text = "00200"
            Else
                Dim PrevDocument As docT1.T1_PreviousDocumentsRow = Cargo.GetT1_PreviousDocumentsRows(0)
                xrPreviousDocument.Text = ToString(PrevDocument("DocumentType")) + "-" + ToString(PrevDocument("DocumentReference"))
                PrevDocument = Nothing
            End If
        Else
            xrPreviousDocument.Text = ""
        End If
    End Sub

    Private Sub xrCertificates_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCertificates.BeforePrint
        ' NormalizeCertificates always returns three lines, so indexes 0 and 1 exist even when the
        ' cargo has no certificates. Only the first two lines are printed.
        Dim Syms As List(Of String) = NormalizeCertificates(DocT1.T1_Cargoes(0))
        xrCertificates.Text = Syms.Item(0) + vbCrLf + Syms.Item(1)
    End Sub

    Private Sub xrSpecialMentions_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrSpecialMentions.BeforePrint
        Dim Syms As New List(Of String)
        Syms = NormalizeSpecialMentions(DocT1.T1_Cargoes(0))
        Dim Cargo As docT1.T1_CargoesRow = DocT1.T1_Cargoes(0)
        ' Free-text SpecialMentions takes priority when it holds anything besides line breaks and
        ' spaces, and its line breaks are flattened to spaces. Otherwise the coded mentions
        ' prepared above are printed as two lines.
        If ToString(Cargo("SpecialMentions")).Replace(vbCrLf, "").Trim.Length > 0 Then
            xrSpecialMentions.Text = ToString(Cargo("SpecialMentions")).Replace(vbCrLf, " ")
        Else
            xrSpecialMentions.Text = Syms.Item(0) + vbCrLf + Syms.Item(1)
        End If
        Cargo = Nothing
    End Sub

#End Region

#Region " Normalize "
    ''' <summary>
    ''' Each certificate becomes "DocumentType:DocumentReference". A reference whose trimmed length
    ''' is under 7 is padded with spaces up to 7. For example, reference "123" gets four spaces,
    ''' giving "X:123    ". The entries are then packed into three comma-joined lines.
    ''' </summary>
    Private Function NormalizeCertificates(ByVal CargoesRow As docT1.T1_CargoesRow) As List(Of String)
        Dim Certificates As New List(Of String)
        For Each Certificate As docT1.T1_CertificatesRow In CargoesRow.GetT1_CertificatesRows
            If ToString(Certificate("DocumentReference")).Trim.Length < 7 Then
                Certificates.Add(Certificate.DocumentType + ":" + ToString(Certificate("DocumentReference")) + StrDup(7 - ToString(Certificate("DocumentReference")).Trim.Length, " "c))
            Else
                Certificates.Add(Certificate.DocumentType + ":" + ToString(Certificate("DocumentReference")))
            End If
        Next
        Dim temp As String = ""
        Dim LastLine1 As String = ""
        Dim LastLine2 As String = ""
        Dim LastLine3 As String = ""
        Dim L1 As Integer = 9999
        Dim L2 As Integer = 9999

        For i As Integer = 0 To Certificates.Count - 1
            If (temp + ", " + Certificates.Item(i)).Length > 75 Then
                LastLine1 = temp
                L1 = i
                Exit For
            Else
                If temp.Trim.Length = 0 Then
                    temp = Certificates.Item(i)
                Else
                    temp = temp + ", " + Certificates.Item(i)
                End If
                LastLine1 = temp
            End If
        Next
        temp = ""
        For i As Integer = L1 To Certificates.Count - 1
            If (temp + ", " + Certificates.Item(i)).Length > 95 Then
                LastLine2 = temp
                L2 = i
                Exit For
            Else
                If temp.Trim.Length = 0 Then
                    temp = Certificates.Item(i)
                Else
                    temp = temp + ", " + Certificates.Item(i)
                End If
                LastLine2 = temp
            End If
        Next
        temp = ""
        For i As Integer = L2 To Certificates.Count - 1
            If LastLine3 = "" Then
                LastLine3 = Certificates.Item(i)
            Else
                LastLine3 = LastLine3 + ", " + Certificates.Item(i)
            End If
        Next

        Dim ReturnList As New List(Of String)
        ReturnList.Add(LastLine1)
        ReturnList.Add(LastLine2)
        ReturnList.Add(LastLine3)
        Return ReturnList
    End Function

    Private Function NormalizeSpecialMentions(ByVal CargoesRow As docT1.T1_CargoesRow) As List(Of String)
        Dim SpecialMentions As New List(Of String)
        For Each SpecialMention As docT1.T1_SpecialMentionsRow In CargoesRow.GetT1_SpecialMentionsRows
            SpecialMentions.Add(SpecialMention.SpecialMentionCode)
        Next

        Dim temp As String = ""
        Dim LastLine1 As String = ""
        Dim LastLine2 As String = ""
        Dim LastLine3 As String = ""
        Dim L1 As Integer = 9999
        Dim L2 As Integer = 9999

        For i As Integer = 0 To SpecialMentions.Count - 1
            ' Unlike the certificate version, this test measures exactly the string that would be
            ' built: the prefix plus the code for the first entry, or the separator plus the code
            ' after that.
            If If(temp.Trim.Length = 0, "Ειδ.Μνείες:" + SpecialMentions.Item(i), temp + ", " + SpecialMentions.Item(i)).Length > 75 Then
                LastLine1 = temp
                L1 = i
                Exit For
            Else
                If temp.Trim.Length = 0 Then
                    temp = "Ειδ.Μνείες:" + SpecialMentions.Item(i)
                Else
                    temp = temp + ", " + SpecialMentions.Item(i)
                End If
                LastLine1 = temp
            End If
        Next
        temp = ""
        For i As Integer = L1 To SpecialMentions.Count - 1
            If If(temp.Trim.Length = 0, SpecialMentions.Item(i), temp + ", " + SpecialMentions.Item(i)).Length > 95 Then
                LastLine2 = temp
                L2 = i
                Exit For
            Else
                If temp.Trim.Length = 0 Then
                    temp = SpecialMentions.Item(i)
                Else
                    temp = temp + ", " + SpecialMentions.Item(i)
                End If
                LastLine2 = temp
            End If
        Next
        temp = ""
        For i As Integer = L2 To SpecialMentions.Count - 1
            If LastLine3 = "" Then
                LastLine3 = SpecialMentions.Item(i)
            Else
                LastLine3 = LastLine3 + " " + SpecialMentions.Item(i)
            End If
        Next

        Dim ReturnList As New List(Of String)
        ReturnList.Add(LastLine1)
        ReturnList.Add(LastLine2)
        ReturnList.Add(LastLine3)
        Return ReturnList
    End Function

#End Region

#Region " sender and customs "
    ''' <summary>
    ''' Customs handlers 1 to 4 each read their own row, 0 to 3. A four-character CustomCode gets
    ''' the prefix "GR00", making eight characters, and any other length is printed unchanged. When
    ''' the row does not exist, Text is not assigned and the label keeps its current text.
    ''' </summary>
    Private Sub xrCustoms1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCustoms1.BeforePrint
        If DocT1.T1_Customs.Rows.Count > 0 Then
            If DocT1.T1_Customs(0).CustomCode.Length = 4 Then
                xrCustoms1.Text = "GR00" & DocT1.T1_Customs(0).CustomCode
            Else
                xrCustoms1.Text = DocT1.T1_Customs(0).CustomCode
            End If
        End If
    End Sub
    Private Sub xrCustoms2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCustoms2.BeforePrint
        If DocT1.T1_Customs.Rows.Count > 1 Then
            If DocT1.T1_Customs(1).CustomCode.Length = 4 Then
                xrCustoms2.Text = "GR00" & DocT1.T1_Customs(1).CustomCode
            Else
                xrCustoms2.Text = DocT1.T1_Customs(1).CustomCode
            End If
        End If
    End Sub
    Private Sub xrCustoms3_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCustoms3.BeforePrint
        If DocT1.T1_Customs.Rows.Count > 2 Then
            If DocT1.T1_Customs(2).CustomCode.Length = 4 Then
                xrCustoms3.Text = "GR00" & DocT1.T1_Customs(2).CustomCode
            Else
                xrCustoms3.Text = DocT1.T1_Customs(2).CustomCode
            End If
        End If
    End Sub
    Private Sub xrCustoms4_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCustoms4.BeforePrint
        If DocT1.T1_Customs.Rows.Count > 3 Then
            If DocT1.T1_Customs(3).CustomCode.Length = 4 Then
                xrCustoms4.Text = "GR00" & DocT1.T1_Customs(3).CustomCode
            Else
                xrCustoms4.Text = DocT1.T1_Customs(3).CustomCode
            End If
        End If
    End Sub

#End Region

#Region " Guarantee , reference "
    ''' <summary>
    ''' The label is cleared first, so it prints blank when there are no guarantee rows. When there
    ''' is a row, GuaranteeReference is used unless IsEmpty reports it empty, and ReferenceDetails
    ''' is the fallback.
    ''' </summary>
    Private Sub xrGuaranteeRef_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrGuaranteeRef.BeforePrint
        xrGuaranteeRef.Text = ""
        If DocT1.T1_Guarantees.Rows.Count > 0 Then
            Dim GuaranteeRef As docT1.T1_GuaranteesRow = DocT1.T1_Guarantees(0)
            If Not IsEmpty(GuaranteeRef("GuaranteeReference")) Then
                xrGuaranteeRef.Text = DocT1.T1_Guarantees(0).GuaranteeReference
            Else
                xrGuaranteeRef.Text = ToString(DocT1.T1_Guarantees(0)("ReferenceDetails"))
            End If
            GuaranteeRef = Nothing
        End If
    End Sub
    ''' <summary>
    ''' The field shows the declaration place followed by a space and the declaration date in
    ''' day/month/year form. When the date is empty, it shows only the place.
    ''' </summary>
    Private Sub xrPlace_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrPlace.BeforePrint
        If Not IsEmpty(DocT1.T1_Operation(0)("DeclarationDate")) Then
            xrPlace.Text = ToString(DocT1.T1_Operation(0)("DeclarationPlace")) + " " + ToDateTime(DocT1.T1_Operation(0)("DeclarationDate")).ToString("dd/MM/yyyy")
        Else
            xrPlace.Text = ToString(DocT1.T1_Operation(0)("DeclarationPlace"))
        End If
    End Sub
#End Region


End Class
