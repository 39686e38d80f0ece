' Declares the layout of a DevExpress report: top and bottom margin bands, page header, detail and
' page footer bands, a set of labels, a tax table of numbered rows and cells, a cargo value label
' and a field typed as XMLCreate.docT1. Each control is held in a Friend WithEvents field. Code in
' the same assembly can therefore reach a control by name to set its text or values. A method tied
' to a field through a Handles clause stays wired when that field is given a new object. These
' lines only declare fields and assign none of them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptT1BIS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Requerido por el Diseñador de informes
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The page header and footer repeat on each printed page, while the detail band repeats once
    ''' per data row of the report's data source.
    ''' </summary>
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    ''' <summary>
    ''' Label numbers do not follow declaration order (5 comes before 4, and 42 before 34), so a
    ''' label's number gives no hint of where it sits on the page.
    ''' </summary>
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' xrDescription, xrPreviousDocument and xrMsgReceiver are the only labels given descriptive
    ''' names, which makes them the ones to search for when tracing where label text is set.
    ''' </summary>
    Friend WithEvents xrDescription As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPreviousDocument As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrMsgReceiver As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Each row field from XrTableRow5 to XrTableRow11 is followed by cells that share one suffix,
    ''' from 1 to 7. For example, entry 3 declares xrTaxID3, xrTaxBaseValue3, xrTaxPercent3 and
    ''' xrTaxNetValue3 right after XrTableRow7.
    ''' </summary>
    Friend WithEvents xrTaxTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue6 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The seventh group declares ID, base value and percent cells, but no xrTaxNetValue7 field.
    ''' </summary>
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent7 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Rows 30 and 31 break the suffix pattern. Their named cells carry 27 and 28 rather than the
    ''' row number, and each row names only an ID and a net value cell, alongside two generically
    ''' named cells.
    ''' </summary>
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
    ''' <summary>
    ''' The last table row names only xrTotalTax among its four cells, and the other three keep
    ''' generic names.
    ''' </summary>
    Friend WithEvents XrTableRow32 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTotalTax As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' xrCargoValue is a standalone label declared outside the tax table's rows.
    ''' </summary>
    Friend WithEvents xrCargoValue As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' DocT1 is the only field whose type comes from the XMLCreate namespace rather than
    ''' DevExpress. Being WithEvents, any events it raises can be handled through a Handles clause
    ''' on it.
    ''' </summary>
    Friend WithEvents DocT1 As XMLCreate.docT1

End Class
