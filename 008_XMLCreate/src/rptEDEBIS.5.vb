' Adds two private helpers to the rptEDEBIS report class. One maps an agreed-location code to a
' fixed display text, and the other checks whether one column of the T1_Cargoes table holds more
' than one distinct value. The helpers share no state and need no call order.
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml.Serialization

Partial Public Class rptEDEBIS
    Inherits DevExpress.XtraReports.UI.XtraReport


    ''' <summary>
    ''' The whole code string must match one of the listed cases, and the codes fall into three
    ''' prefix groups: GR0304, GR4005 and GR4006. Because the function declares no return type,
    ''' callers receive the text as Object.
    ''' </summary>
    Private Function GetAgreedLocationDescription(AgreedLocationCode As String)


        Select Case AgreedLocationCode


            Case "GR03040001"
                Return "OLYMPIC HANDLING"
            Case "GR03040002"
                Return "GOLDAIR HANDLING"
            Case "GR03040003"
                Return "SWISSPORT"
            Case "GR03040004"
                Return "EAT (DHL)"
            Case "GR03040005"
                Return "ΕΛΤΑ/ΤΑΧΥΜΕΤΑΦΟΡΕΣ Α.Ε"
            Case "GR03040006"
                Return "ΚΕΝΤΡ.ΕΠΙΒΑΤΙΚΟΣ ΣΤΑΘΜΟΣ (ΜΤΒ)"
            Case "GR03040007"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ EKO"
            Case "GR03040008"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ SHELL"
            Case "GR03040009"
                Return " ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ MAMIDOIL "
            Case "GR03040010"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ BP ΕΛΛΗΝΙΚΗ ΑΕ"
            Case "GR03040011"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ HAFCO CYCLON"
            Case "GR03040012"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ MOBIL OIL"
            Case "GR03040013"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ OΛΥΜΠΙΑΚΗ ΕΚΔΑΑ"
            Case "GR03040014"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ OFC-OLYMPIC FUEL"
            Case "GR03040015"
                Return "ΑΠΟΘΗΚΗ ΑΠΟΤ/ΣΗΣ INTRACOM DEFENSE"
            Case "GR40050001"
                Return "ΑΠΟΘΗΚΗ PCDC"
            Case "GR40050002"
                Return "ΥΠΑΙΘΡΙΟ ΣΕΠ"
            Case "GR40050003"
                Return "ΠΥΛΗ ΣΕΠ"
            Case "GR40050004"
                Return "ΣΤΑΘΜΟΣ ΤΡΑΙΝΟΥ ΣΕΠ"
            Case "GR40050005"
                Return "Γ4"
            Case "GR40050006"
                Return "ΥΠΑΙΘΡΙΟ(ΟΛΠ)"
            Case "GR40050007"
                Return "ΠΥΛΗ(ΟΛΠ)"
            Case "GR40050008"
                Return "ΣΤΑΘΜΟΣ ΤΡΑΙΝΟΥ ΟΛΠ"
            Case "GR40060001"
                Return "Γ1 ΑΠ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ CAR TERMINAL"
            Case "GR40060002"
                Return "Γ2 ΑΠ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ CAR TERMINAL"
            Case "GR40060003"
                Return "Γ3(ΑΠΟΘ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ)"
            Case "GR40060004"
                Return "Γ5(ΑΠΟΘ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ)"
            Case "GR40060005"
                Return "ΠΕΡΙΒΑΛΛΟΝ ΧΩΡΟΣ ΤΕΛΩΝΕΙΟΥ"
            ' Any code not listed, including Nothing, returns an empty string instead of raising
            ' an error.
            Case Else
                Return ""
        End Select
    End Function




    ''' <summary>
    ''' Returns True when at least two different values occur in the named column across all cargo
    ''' rows. For example, trimmed values A, A, B give True, while A and " A " give False. The
    ''' column name must exist in the table, or the row indexer throws.
    ''' </summary>
    Private Function NotCommonValueToCargoes(ByVal DOC As docT1, ByVal ColumnToCheck As String) As Boolean


        Dim values As New List(Of String)
        For Each ROW As docT1.T1_CargoesRow In DOC.T1_Cargoes.Rows
            ' Cells that IsEmpty reports as empty are skipped, so they never count as a distinct
            ' value.
            If Not IsEmpty(ROW(ColumnToCheck)) Then
                ' Contains compares ordinally and case-sensitively after trimming, so "abc" and
                ' "ABC" count as two values.
                If Not values.Contains(Convert.ToString(ROW(ColumnToCheck)).Trim) Then
                    values.Add(Convert.ToString(ROW(ColumnToCheck)).Trim)
                End If
            End If
        Next

        ' An empty table or a column with one distinct value returns False.
        If values.Count > 1 Then
            Return True
        Else
            Return False
        End If


    End Function

End Class
