<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptT1
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrContainerized As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrLocationOfGoods As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrSpecialMentions As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPreviousDocument As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrMsgReceiver As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrEDEType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCertificates As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrAEOF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DocT1 As XMLCreate.docT1
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalPostCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalCity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalTIN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCustoms2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCustoms1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCustoms4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCustoms3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrGuaranteeRef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPlace As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrBrokerName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrResult As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents xrDepCustom As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrNoValidGuarantee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrGuaranteeType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrStatisticValue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrBrokerPtyxio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrDocumentTypeNrBottom As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrDocumentTypeNr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrDocTitleLeft As DevExpress.XtraReports.UI.XRLabel
End Class
