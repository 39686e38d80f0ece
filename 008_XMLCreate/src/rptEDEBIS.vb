' Designer-generated partial XtraReport subclass whose fields hold table rows and cells of the
' report layout, plus one integer field. Each control field is declared WithEvents, so methods in
' the class can bind to its events with Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptEDEBIS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives these controls assembly-wide access, so code outside the class can set their
    ''' content directly.
    ''' </summary>
    Friend WithEvents xrTaxNetValue26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow30 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow31 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow32 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTotalTax As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' A class-level Dim is Private, and the Integer starts at 0 until code assigns it.
    ''' </summary>
    Dim CurrentBIS As Integer
End Class
