' Fills the certificate and special-mention labels at print time from the first cargo row of
' DocEDE1, each handler running just before its label prints.
Imports System
Imports System.Drawing.Color
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting.BarCode

Partial Public Class rptEDESecurity
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents DocEDE1 As XMLCreate.docEDE
    Friend WithEvents xrSpecialMentions As DevExpress.XtraReports.UI.XRLabel

    Private Sub xrCertificates_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCertificates.BeforePrint

        ' Only the first cargo row is read, and the returned list must hold at least two entries,
        ' which become the label's two lines.
        Dim lstCertificates As List(Of String) = NormalizeCertificates(DocEDE1.EDE_Cargoes(0))

        xrCertificates.Text = lstCertificates(0) & vbNewLine & lstCertificates(1)

    End Sub

    Private Sub xrSpecialMentions_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrSpecialMentions.BeforePrint

        Dim lstSpecialMention As New List(Of String)

        lstSpecialMention = NormalizeSpecialMentions(DocEDE1.EDE_Cargoes(0))
        With DocEDE1.EDE_Cargoes(0)

            ' Convert.ToString turns a null or DBNull field into an empty string, so a missing or
            ' whitespace-only value takes the fallback branch.
            If Convert.ToString(.Item("SpecialMentions")).Replace(vbNewLine, "").Trim.Length > 0 Then
                xrSpecialMentions.Text = Convert.ToString(.Item("SpecialMentions")).Replace(vbNewLine, " ")
            Else
                xrSpecialMentions.Text = lstSpecialMention(0) & vbNewLine & lstSpecialMention(1)
            End If
        End With

    End Sub

End Class
