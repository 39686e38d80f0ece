Partial Class rptEDESecurity
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents xrTaxTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPayment1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPayment2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPayment3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPayment4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPayment5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPayment6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrTaxID7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxBaseValue7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPercent7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValue7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxPayment7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTaxNetValueSum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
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
    Friend WithEvents xrMsgReceiver As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrWarehouse As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPreviousDocument As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrLocationOfGoods As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrContainerized As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEDESecurity))
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrCertificates = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrTaxTable = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValueSum = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrCargoValueTable = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrCurr1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrCurrValue1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrCurrRate1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrNetValue1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrCurr2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrCurrValue2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrCurrRate2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrnetValue2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrCurr3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrCurrValue3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrCurrRate3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrNetValue3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrSum = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrNetValueSum = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrMsgReceiver = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrWarehouse = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrSpecialMentions = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPreviousDocument = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrLocationOfGoods = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrContainerized = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrEDEType = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.DocEDE1 = New XMLCreate.docEDE
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.xrTaxTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrCargoValueTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocEDE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 19.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 20.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel54, Me.XrLabel51, Me.XrLabel33, Me.xrCertificates, Me.XrLabel22, Me.xrTaxTable, Me.xrCargoValueTable, Me.xrMsgReceiver, Me.XrLabel61, Me.XrLabel60, Me.XrLabel59, Me.XrLabel58, Me.XrLabel57, Me.XrLabel56, Me.XrLabel55, Me.xrWarehouse, Me.XrLabel53, Me.XrLabel52, Me.xrSpecialMentions, Me.XrLabel50, Me.XrLabel49, Me.XrLabel48, Me.XrLabel47, Me.xrPreviousDocument, Me.XrLabel46, Me.XrLabel45, Me.XrLabel44, Me.XrLabel43, Me.XrLabel42, Me.XrLabel41, Me.XrLabel40, Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.XrLabel36, Me.XrLabel35, Me.XrLabel34, Me.xrLocationOfGoods, Me.XrLabel32, Me.XrLabel31, Me.XrLabel30, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrLabel26, Me.XrLabel25, Me.XrLabel24, Me.XrLabel23, Me.XrLabel14, Me.xrContainerized, Me.XrLabel21, Me.XrLabel19, Me.XrLabel20, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel13, Me.XrLabel11, Me.XrLabel10, Me.XrLabel12, Me.XrLabel6, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1, Me.xrEDEType})
        Me.PageHeader.HeightF = 817.5833!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel51
        '
        Me.XrLabel51.CanGrow = False
        Me.XrLabel51.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.TarrifQuota", "{0:n2}")})
        Me.XrLabel51.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(717.7083!, 508.0001!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(59.29175!, 17.00006!)
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.Text = "XrLabel51"
        '
        'XrLabel33
        '
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.PreferenceKey", "{0:n2}")})
        Me.XrLabel33.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(717.7083!, 474.1667!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(59.29169!, 19.87497!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.Text = "XrLabel33"
        '
        'xrCertificates
        '
        Me.xrCertificates.CanGrow = False
        Me.xrCertificates.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrCertificates.LocationFloat = New DevExpress.Utils.PointFloat(58.32999!, 612.4169!)
        Me.xrCertificates.Multiline = True
        Me.xrCertificates.Name = "xrCertificates"
        Me.xrCertificates.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCertificates.SizeF = New System.Drawing.SizeF(433.3332!, 35.0!)
        Me.xrCertificates.StylePriority.UseFont = False
        '
        'XrLabel22
        '
        Me.XrLabel22.CanGrow = False
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.EDERef")})
        Me.XrLabel22.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(567.7083!, 92.58334!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(191.2084!, 17.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "XrLabel22"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrTaxTable
        '
        Me.xrTaxTable.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrTaxTable.LocationFloat = New DevExpress.Utils.PointFloat(58.32999!, 678.1667!)
        Me.xrTaxTable.Name = "xrTaxTable"
        Me.xrTaxTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow8})
        Me.xrTaxTable.SizeF = New System.Drawing.SizeF(353.7084!, 136.0!)
        Me.xrTaxTable.StylePriority.UseFont = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID1, Me.xrTaxBaseValue1, Me.xrTaxPercent1, Me.xrTaxNetValue1, Me.xrTaxPayment1})
        Me.XrTableRow5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.StylePriority.UseFont = False
        Me.XrTableRow5.Weight = 0.40800007324220067
        '
        'xrTaxID1
        '
        Me.xrTaxID1.CanGrow = False
        Me.xrTaxID1.Name = "xrTaxID1"
        Me.xrTaxID1.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue1
        '
        Me.xrTaxBaseValue1.CanGrow = False
        Me.xrTaxBaseValue1.Name = "xrTaxBaseValue1"
        Me.xrTaxBaseValue1.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue1.Weight = 0.6961948164973026
        '
        'xrTaxPercent1
        '
        Me.xrTaxPercent1.CanGrow = False
        Me.xrTaxPercent1.Name = "xrTaxPercent1"
        Me.xrTaxPercent1.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent1.Weight = 0.8499228250402917
        '
        'xrTaxNetValue1
        '
        Me.xrTaxNetValue1.CanGrow = False
        Me.xrTaxNetValue1.Name = "xrTaxNetValue1"
        Me.xrTaxNetValue1.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue1.Weight = 0.7932029077056064
        '
        'xrTaxPayment1
        '
        Me.xrTaxPayment1.CanGrow = False
        Me.xrTaxPayment1.Name = "xrTaxPayment1"
        Me.xrTaxPayment1.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment1.Weight = 0.21009560356543502
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID2, Me.xrTaxBaseValue2, Me.xrTaxPercent2, Me.xrTaxNetValue2, Me.xrTaxPayment2})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 0.40800007324220067
        '
        'xrTaxID2
        '
        Me.xrTaxID2.CanGrow = False
        Me.xrTaxID2.Name = "xrTaxID2"
        Me.xrTaxID2.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue2
        '
        Me.xrTaxBaseValue2.CanGrow = False
        Me.xrTaxBaseValue2.Name = "xrTaxBaseValue2"
        Me.xrTaxBaseValue2.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue2.Weight = 0.6961948164973026
        '
        'xrTaxPercent2
        '
        Me.xrTaxPercent2.CanGrow = False
        Me.xrTaxPercent2.Name = "xrTaxPercent2"
        Me.xrTaxPercent2.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent2.Weight = 0.8499228250402917
        '
        'xrTaxNetValue2
        '
        Me.xrTaxNetValue2.CanGrow = False
        Me.xrTaxNetValue2.Name = "xrTaxNetValue2"
        Me.xrTaxNetValue2.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue2.Weight = 0.7932029077056064
        '
        'xrTaxPayment2
        '
        Me.xrTaxPayment2.CanGrow = False
        Me.xrTaxPayment2.Name = "xrTaxPayment2"
        Me.xrTaxPayment2.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment2.Weight = 0.21009560356543502
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID3, Me.xrTaxBaseValue3, Me.xrTaxPercent3, Me.xrTaxNetValue3, Me.xrTaxPayment3})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 0.40800007324220067
        '
        'xrTaxID3
        '
        Me.xrTaxID3.CanGrow = False
        Me.xrTaxID3.Name = "xrTaxID3"
        Me.xrTaxID3.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue3
        '
        Me.xrTaxBaseValue3.CanGrow = False
        Me.xrTaxBaseValue3.Name = "xrTaxBaseValue3"
        Me.xrTaxBaseValue3.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue3.Weight = 0.6961948164973026
        '
        'xrTaxPercent3
        '
        Me.xrTaxPercent3.CanGrow = False
        Me.xrTaxPercent3.Name = "xrTaxPercent3"
        Me.xrTaxPercent3.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent3.Weight = 0.8499228250402917
        '
        'xrTaxNetValue3
        '
        Me.xrTaxNetValue3.CanGrow = False
        Me.xrTaxNetValue3.Name = "xrTaxNetValue3"
        Me.xrTaxNetValue3.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue3.Weight = 0.7932029077056064
        '
        'xrTaxPayment3
        '
        Me.xrTaxPayment3.CanGrow = False
        Me.xrTaxPayment3.Name = "xrTaxPayment3"
        Me.xrTaxPayment3.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment3.Weight = 0.21009560356543502
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID4, Me.xrTaxBaseValue4, Me.xrTaxPercent4, Me.xrTaxNetValue4, Me.xrTaxPayment4})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 0.40800007324220067
        '
        'xrTaxID4
        '
        Me.xrTaxID4.CanGrow = False
        Me.xrTaxID4.Name = "xrTaxID4"
        Me.xrTaxID4.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue4
        '
        Me.xrTaxBaseValue4.CanGrow = False
        Me.xrTaxBaseValue4.Name = "xrTaxBaseValue4"
        Me.xrTaxBaseValue4.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue4.Weight = 0.6961948164973026
        '
        'xrTaxPercent4
        '
        Me.xrTaxPercent4.CanGrow = False
        Me.xrTaxPercent4.Name = "xrTaxPercent4"
        Me.xrTaxPercent4.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent4.Weight = 0.8499228250402917
        '
        'xrTaxNetValue4
        '
        Me.xrTaxNetValue4.CanGrow = False
        Me.xrTaxNetValue4.Name = "xrTaxNetValue4"
        Me.xrTaxNetValue4.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue4.Weight = 0.7932029077056064
        '
        'xrTaxPayment4
        '
        Me.xrTaxPayment4.CanGrow = False
        Me.xrTaxPayment4.Name = "xrTaxPayment4"
        Me.xrTaxPayment4.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment4.Weight = 0.21009560356543502
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID5, Me.xrTaxBaseValue5, Me.xrTaxPercent5, Me.xrTaxNetValue5, Me.xrTaxPayment5})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 0.40800007324220067
        '
        'xrTaxID5
        '
        Me.xrTaxID5.CanGrow = False
        Me.xrTaxID5.Name = "xrTaxID5"
        Me.xrTaxID5.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue5
        '
        Me.xrTaxBaseValue5.CanGrow = False
        Me.xrTaxBaseValue5.Name = "xrTaxBaseValue5"
        Me.xrTaxBaseValue5.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue5.Weight = 0.6961948164973026
        '
        'xrTaxPercent5
        '
        Me.xrTaxPercent5.CanGrow = False
        Me.xrTaxPercent5.Name = "xrTaxPercent5"
        Me.xrTaxPercent5.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent5.Weight = 0.8499228250402917
        '
        'xrTaxNetValue5
        '
        Me.xrTaxNetValue5.CanGrow = False
        Me.xrTaxNetValue5.Name = "xrTaxNetValue5"
        Me.xrTaxNetValue5.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue5.Weight = 0.7932029077056064
        '
        'xrTaxPayment5
        '
        Me.xrTaxPayment5.CanGrow = False
        Me.xrTaxPayment5.Name = "xrTaxPayment5"
        Me.xrTaxPayment5.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment5.Weight = 0.21009560356543502
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID6, Me.xrTaxBaseValue6, Me.xrTaxPercent6, Me.xrTaxNetValue6, Me.xrTaxPayment6})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 0.40800007324220067
        '
        'xrTaxID6
        '
        Me.xrTaxID6.CanGrow = False
        Me.xrTaxID6.Name = "xrTaxID6"
        Me.xrTaxID6.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue6
        '
        Me.xrTaxBaseValue6.CanGrow = False
        Me.xrTaxBaseValue6.Name = "xrTaxBaseValue6"
        Me.xrTaxBaseValue6.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue6.Weight = 0.6961948164973026
        '
        'xrTaxPercent6
        '
        Me.xrTaxPercent6.CanGrow = False
        Me.xrTaxPercent6.Name = "xrTaxPercent6"
        Me.xrTaxPercent6.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent6.Weight = 0.8499228250402917
        '
        'xrTaxNetValue6
        '
        Me.xrTaxNetValue6.CanGrow = False
        Me.xrTaxNetValue6.Name = "xrTaxNetValue6"
        Me.xrTaxNetValue6.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue6.Weight = 0.7932029077056064
        '
        'xrTaxPayment6
        '
        Me.xrTaxPayment6.CanGrow = False
        Me.xrTaxPayment6.Name = "xrTaxPayment6"
        Me.xrTaxPayment6.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment6.Weight = 0.21009560356543502
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID7, Me.xrTaxBaseValue7, Me.xrTaxPercent7, Me.xrTaxNetValue7, Me.xrTaxPayment7})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 0.40800007324220067
        '
        'xrTaxID7
        '
        Me.xrTaxID7.CanGrow = False
        Me.xrTaxID7.Name = "xrTaxID7"
        Me.xrTaxID7.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue7
        '
        Me.xrTaxBaseValue7.CanGrow = False
        Me.xrTaxBaseValue7.Name = "xrTaxBaseValue7"
        Me.xrTaxBaseValue7.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue7.Weight = 0.6961948164973026
        '
        'xrTaxPercent7
        '
        Me.xrTaxPercent7.CanGrow = False
        Me.xrTaxPercent7.Name = "xrTaxPercent7"
        Me.xrTaxPercent7.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent7.Weight = 0.8499228250402917
        '
        'xrTaxNetValue7
        '
        Me.xrTaxNetValue7.CanGrow = False
        Me.xrTaxNetValue7.Name = "xrTaxNetValue7"
        Me.xrTaxNetValue7.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue7.Weight = 0.7932029077056064
        '
        'xrTaxPayment7
        '
        Me.xrTaxPayment7.CanGrow = False
        Me.xrTaxPayment7.Name = "xrTaxPayment7"
        Me.xrTaxPayment7.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment7.Weight = 0.21009560356543502
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell16, Me.XrTableCell17, Me.xrTaxNetValueSum, Me.XrTableCell8})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 0.4080000732422
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Weight = 0.45058384719136413
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Weight = 0.6961948164973026
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Weight = 0.8499228250402917
        '
        'xrTaxNetValueSum
        '
        Me.xrTaxNetValueSum.Name = "xrTaxNetValueSum"
        Me.xrTaxNetValueSum.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValueSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.xrTaxNetValueSum.Weight = 0.7932029077056064
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell8.Weight = 0.21009560356543502
        '
        'xrCargoValueTable
        '
        Me.xrCargoValueTable.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrCargoValueTable.LocationFloat = New DevExpress.Utils.PointFloat(420.8333!, 695.1667!)
        Me.xrCargoValueTable.Name = "xrCargoValueTable"
        Me.xrCargoValueTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13, Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4})
        Me.xrCargoValueTable.SizeF = New System.Drawing.SizeF(353.7084!, 85.0!)
        Me.xrCargoValueTable.StylePriority.UseFont = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.StylePriority.UseBorders = False
        Me.XrTableRow13.Weight = 0.6799999999999999
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Νόμισμα"
        Me.XrTableCell1.Weight = 0.6007781883120031
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Ποσό Ξ.Ν"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell2.Weight = 0.9082337732234784
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Ισοτιμία"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell3.Weight = 0.6700424379257239
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Ευρώ"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell4.Weight = 0.8209456005387945
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrCurr1, Me.xrCurrValue1, Me.xrCurrRate1, Me.xrNetValue1})
        Me.XrTableRow1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseFont = False
        Me.XrTableRow1.Weight = 0.6799999999999999
        '
        'xrCurr1
        '
        Me.xrCurr1.Name = "xrCurr1"
        Me.xrCurr1.Weight = 0.6007781883120031
        '
        'xrCurrValue1
        '
        Me.xrCurrValue1.Name = "xrCurrValue1"
        Me.xrCurrValue1.StylePriority.UseTextAlignment = False
        Me.xrCurrValue1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrCurrValue1.Weight = 0.9082337732234784
        '
        'xrCurrRate1
        '
        Me.xrCurrRate1.Name = "xrCurrRate1"
        Me.xrCurrRate1.StylePriority.UseTextAlignment = False
        Me.xrCurrRate1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrCurrRate1.Weight = 0.6700424379257239
        '
        'xrNetValue1
        '
        Me.xrNetValue1.Name = "xrNetValue1"
        Me.xrNetValue1.StylePriority.UseTextAlignment = False
        Me.xrNetValue1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrNetValue1.Weight = 0.8209456005387945
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrCurr2, Me.xrCurrValue2, Me.xrCurrRate2, Me.xrnetValue2})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.6799999999999999
        '
        'xrCurr2
        '
        Me.xrCurr2.Name = "xrCurr2"
        Me.xrCurr2.Weight = 0.6007781883120031
        '
        'xrCurrValue2
        '
        Me.xrCurrValue2.Name = "xrCurrValue2"
        Me.xrCurrValue2.StylePriority.UseTextAlignment = False
        Me.xrCurrValue2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrCurrValue2.Weight = 0.9082337732234784
        '
        'xrCurrRate2
        '
        Me.xrCurrRate2.Name = "xrCurrRate2"
        Me.xrCurrRate2.StylePriority.UseTextAlignment = False
        Me.xrCurrRate2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrCurrRate2.Weight = 0.6700424379257239
        '
        'xrnetValue2
        '
        Me.xrnetValue2.Name = "xrnetValue2"
        Me.xrnetValue2.StylePriority.UseTextAlignment = False
        Me.xrnetValue2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrnetValue2.Weight = 0.8209456005387945
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrCurr3, Me.xrCurrValue3, Me.xrCurrRate3, Me.xrNetValue3})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 0.6799999999999999
        '
        'xrCurr3
        '
        Me.xrCurr3.Name = "xrCurr3"
        Me.xrCurr3.Weight = 0.6007781883120031
        '
        'xrCurrValue3
        '
        Me.xrCurrValue3.Name = "xrCurrValue3"
        Me.xrCurrValue3.StylePriority.UseTextAlignment = False
        Me.xrCurrValue3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrCurrValue3.Weight = 0.9082337732234784
        '
        'xrCurrRate3
        '
        Me.xrCurrRate3.Name = "xrCurrRate3"
        Me.xrCurrRate3.StylePriority.UseTextAlignment = False
        Me.xrCurrRate3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrCurrRate3.Weight = 0.6700424379257239
        '
        'xrNetValue3
        '
        Me.xrNetValue3.Name = "xrNetValue3"
        Me.xrNetValue3.StylePriority.UseTextAlignment = False
        Me.xrNetValue3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrNetValue3.Weight = 0.8209456005387945
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrSum, Me.XrTableCell14, Me.XrTableCell15, Me.xrNetValueSum})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 0.6799999999999999
        '
        'xrSum
        '
        Me.xrSum.Name = "xrSum"
        Me.xrSum.Weight = 0.6007781883120031
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "Σύνολο"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell14.Weight = 0.9082337732234784
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Weight = 0.6700424379257239
        '
        'xrNetValueSum
        '
        Me.xrNetValueSum.Name = "xrNetValueSum"
        Me.xrNetValueSum.StylePriority.UseTextAlignment = False
        Me.xrNetValueSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrNetValueSum.Weight = 0.8209456005387945
        '
        'xrMsgReceiver
        '
        Me.xrMsgReceiver.CanGrow = False
        Me.xrMsgReceiver.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrMsgReceiver.LocationFloat = New DevExpress.Utils.PointFloat(535.4167!, 10.00001!)
        Me.xrMsgReceiver.Name = "xrMsgReceiver"
        Me.xrMsgReceiver.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrMsgReceiver.SizeF = New System.Drawing.SizeF(198.958!, 17.0!)
        Me.xrMsgReceiver.StylePriority.UseFont = False
        '
        'XrLabel61
        '
        Me.XrLabel61.CanGrow = False
        Me.XrLabel61.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(535.4167!, 44.0!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(198.9581!, 17.0!)
        Me.XrLabel61.StylePriority.UseFont = False
        Me.XrLabel61.Text = "ΑΡ.ΠΑΡ."
        '
        'XrLabel60
        '
        Me.XrLabel60.CanGrow = False
        Me.XrLabel60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.MRN")})
        Me.XrLabel60.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(535.4167!, 62.0!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(198.9581!, 17.0!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.Text = "XrLabel60"
        '
        'XrLabel59
        '
        Me.XrLabel59.CanGrow = False
        Me.XrLabel59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.LRN")})
        Me.XrLabel59.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(567.7083!, 109.5833!)
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(206.8334!, 17.0!)
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.Text = "XrLabel59"
        '
        'XrLabel58
        '
        Me.XrLabel58.CanGrow = False
        Me.XrLabel58.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.TotalPackages", "{0:n0}")})
        Me.XrLabel58.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(472.9166!, 108.0001!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(47.9166!, 17.0!)
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.Text = "XrLabel58"
        '
        'XrLabel57
        '
        Me.XrLabel57.CanGrow = False
        Me.XrLabel57.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.TotalItems", "{0:n0}")})
        Me.XrLabel57.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(420.8333!, 108.0001!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.Text = "XrLabel57"
        '
        'XrLabel56
        '
        Me.XrLabel56.CanGrow = False
        Me.XrLabel56.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DeclarationTypeB")})
        Me.XrLabel56.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(456.2501!, 29.0!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.Text = "XrLabel56"
        '
        'XrLabel55
        '
        Me.XrLabel55.CanGrow = False
        Me.XrLabel55.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DeclarationTypeA")})
        Me.XrLabel55.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(420.8333!, 29.0!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.Text = "XrLabel55"
        '
        'xrWarehouse
        '
        Me.xrWarehouse.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrWarehouse.LocationFloat = New DevExpress.Utils.PointFloat(614.5833!, 661.1666!)
        Me.xrWarehouse.Name = "xrWarehouse"
        Me.xrWarehouse.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrWarehouse.SizeF = New System.Drawing.SizeF(159.9584!, 17.0!)
        Me.xrWarehouse.StylePriority.UseFont = False
        '
        'XrLabel53
        '
        Me.XrLabel53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.DeferredPaymentKey")})
        Me.XrLabel53.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(455.2083!, 661.1666!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(94.79166!, 17.0!)
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.Text = "XrLabel53"
        '
        'XrLabel52
        '
        Me.XrLabel52.CanGrow = False
        Me.XrLabel52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Code43")})
        Me.XrLabel52.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(640.6249!, 593.0!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(32.29163!, 17.0!)
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.Text = "XrLabel52"
        '
        'xrSpecialMentions
        '
        Me.xrSpecialMentions.CanGrow = False
        Me.xrSpecialMentions.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrSpecialMentions.LocationFloat = New DevExpress.Utils.PointFloat(58.32999!, 577.4169!)
        Me.xrSpecialMentions.Multiline = True
        Me.xrSpecialMentions.Name = "xrSpecialMentions"
        Me.xrSpecialMentions.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrSpecialMentions.SizeF = New System.Drawing.SizeF(433.3332!, 35.0!)
        Me.xrSpecialMentions.StylePriority.UseFont = False
        '
        'XrLabel50
        '
        Me.XrLabel50.CanGrow = False
        Me.XrLabel50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Code44bKey")})
        Me.XrLabel50.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(537.2916!, 633.0!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(32.29163!, 17.0!)
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.Text = "XrLabel50"
        '
        'XrLabel49
        '
        Me.XrLabel49.CanGrow = False
        Me.XrLabel49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Code44aKey")})
        Me.XrLabel49.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 633.0!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(32.29163!, 17.0!)
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.Text = "XrLabel49"
        '
        'XrLabel48
        '
        Me.XrLabel48.CanGrow = False
        Me.XrLabel48.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.StatisticalValue", "{0:n2}")})
        Me.XrLabel48.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(633.3332!, 633.0!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(101.0416!, 19.875!)
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.Text = "XrLabel48"
        '
        'XrLabel47
        '
        Me.XrLabel47.CanGrow = False
        Me.XrLabel47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.SupplementaryUnits", "{0:n2}")})
        Me.XrLabel47.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 568.1667!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(93.75012!, 17.00003!)
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.Text = "XrLabel47"
        '
        'xrPreviousDocument
        '
        Me.xrPreviousDocument.CanGrow = False
        Me.xrPreviousDocument.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrPreviousDocument.LocationFloat = New DevExpress.Utils.PointFloat(503.125!, 534.1666!)
        Me.xrPreviousDocument.Name = "xrPreviousDocument"
        Me.xrPreviousDocument.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPreviousDocument.SizeF = New System.Drawing.SizeF(271.4167!, 15.70837!)
        Me.xrPreviousDocument.StylePriority.UseFont = False
        '
        'XrLabel46
        '
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.NetMass", "{0:n2}")})
        Me.XrLabel46.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(599.9999!, 508.0001!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(93.75012!, 17.00003!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.Text = "XrLabel46"
        '
        'XrLabel45
        '
        Me.XrLabel45.CanGrow = False
        Me.XrLabel45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Code37bKey")})
        Me.XrLabel45.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(564.2916!, 508.0001!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(32.29163!, 17.0!)
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.Text = "XrLabel45"
        '
        'XrLabel44
        '
        Me.XrLabel44.CanGrow = False
        Me.XrLabel44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.OldCustomsProcedureKey")})
        Me.XrLabel44.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(532.0!, 508.0001!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(32.29163!, 17.0!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.Text = "XrLabel44"
        '
        'XrLabel43
        '
        Me.XrLabel43.CanGrow = False
        Me.XrLabel43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.CustomsProcedureKey")})
        Me.XrLabel43.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(503.125!, 508.0001!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(27.0!, 17.0!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.Text = "XrLabel43"
        '
        'XrLabel42
        '
        Me.XrLabel42.CanGrow = False
        Me.XrLabel42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.GrossMass", "{0:n2}")})
        Me.XrLabel42.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(599.9999!, 474.1667!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(93.75012!, 19.87503!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.Text = "XrLabel42"
        '
        'XrLabel41
        '
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.CargoOrigin")})
        Me.XrLabel41.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(509.0!, 474.1667!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(69.79163!, 19.87503!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.Text = "XrLabel41"
        '
        'XrLabel40
        '
        Me.XrLabel40.CanGrow = False
        Me.XrLabel40.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.TaricB")})
        Me.XrLabel40.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(633.3331!, 442.0!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(147.9166!, 17.0!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.Text = "XrLabel40"
        '
        'XrLabel39
        '
        Me.XrLabel39.CanGrow = False
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Taric")})
        Me.XrLabel39.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(503.125!, 442.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(127.0832!, 17.0!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.Text = "XrLabel39"
        '
        'XrLabel38
        '
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.CargoSeqNr")})
        Me.XrLabel38.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(455.2083!, 442.0!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(36.45825!, 31.41669!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.Text = "XrLabel38"
        '
        'XrLabel37
        '
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Description")})
        Me.XrLabel37.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 504.0417!)
        Me.XrLabel37.Multiline = True
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(433.3332!, 73.37506!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.Text = "XrLabel37"
        '
        'XrLabel36
        '
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Containers")})
        Me.XrLabel36.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(58.33335!, 484.1667!)
        Me.XrLabel36.Multiline = True
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(433.3333!, 19.87506!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.Text = "XrLabel36"
        '
        'XrLabel35
        '
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.MarksAndNumbers")})
        Me.XrLabel35.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 461.1666!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(369.3333!, 20.50003!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.Text = "XrLabel35"
        '
        'XrLabel34
        '
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Packages")})
        Me.XrLabel34.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(58.33333!, 444.1666!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(369.3333!, 17.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "XrLabel34"
        '
        'xrLocationOfGoods
        '
        Me.xrLocationOfGoods.CanGrow = False
        Me.xrLocationOfGoods.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrLocationOfGoods.LocationFloat = New DevExpress.Utils.PointFloat(252.0833!, 397.0!)
        Me.xrLocationOfGoods.Name = "xrLocationOfGoods"
        Me.xrLocationOfGoods.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrLocationOfGoods.SizeF = New System.Drawing.SizeF(146.875!, 17.0!)
        Me.xrLocationOfGoods.StylePriority.UseFont = False
        '
        'XrLabel32
        '
        Me.XrLabel32.CanGrow = False
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DepartureCustom")})
        Me.XrLabel32.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 397.0!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(146.875!, 17.0!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.Text = "XrLabel32"
        '
        'XrLabel31
        '
        Me.XrLabel31.CanGrow = False
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.InlandTransportMode")})
        Me.XrLabel31.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(146.0!, 367.0!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(26.04163!, 15.70833!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.Text = "XrLabel31"
        '
        'XrLabel30
        '
        Me.XrLabel30.CanGrow = False
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.BorderTransportMode")})
        Me.XrLabel30.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 367.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(26.04163!, 15.70833!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.Text = "XrLabel30"
        '
        'XrLabel29
        '
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.CommercialType")})
        Me.XrLabel29.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(677.7499!, 335.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(45.83307!, 17.0!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.Text = "XrLabel29"
        '
        'XrLabel28
        '
        Me.XrLabel28.CanGrow = False
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.CurrencyRate", "{0:#.######}")})
        Me.XrLabel28.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(578.7917!, 335.0!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(98.95825!, 17.0!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "XrLabel28"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.CanGrow = False
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.CurrencyAmount", "{0:n2}")})
        Me.XrLabel27.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(456.25!, 335.0!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(122.5417!, 17.0!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "XrLabel27"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel26
        '
        Me.XrLabel26.CanGrow = False
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.CurrencyID")})
        Me.XrLabel26.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(419.7917!, 335.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(36.45828!, 17.0!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.Text = "XrLabel26"
        '
        'XrLabel25
        '
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.BorderVesselFlag")})
        Me.XrLabel25.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(304.1667!, 333.4167!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.Text = "XrLabel25"
        '
        'XrLabel24
        '
        Me.XrLabel24.CanGrow = False
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.BorderVesselName")})
        Me.XrLabel24.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 333.4167!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = "XrLabel24"
        '
        'XrLabel23
        '
        Me.XrLabel23.CanGrow = False
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DeliveryTermsInfo")})
        Me.XrLabel23.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(469.7916!, 303.2083!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(223.9583!, 17.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "XrLabel23"
        '
        'XrLabel14
        '
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DeliveryTerms")})
        Me.XrLabel14.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(420.8333!, 303.2083!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "XrLabel14"
        '
        'xrContainerized
        '
        Me.xrContainerized.CanGrow = False
        Me.xrContainerized.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrContainerized.LocationFloat = New DevExpress.Utils.PointFloat(375.5834!, 303.2083!)
        Me.xrContainerized.Name = "xrContainerized"
        Me.xrContainerized.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrContainerized.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.xrContainerized.StylePriority.UseFont = False
        Me.xrContainerized.StylePriority.UseTextAlignment = False
        Me.xrContainerized.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel21
        '
        Me.XrLabel21.CanGrow = False
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DepartureVesselFlag")})
        Me.XrLabel21.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(304.1666!, 303.2083!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "XrLabel21"
        '
        'XrLabel19
        '
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DepartureVesselName")})
        Me.XrLabel19.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(58.33329!, 303.2083!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.Text = "XrLabel19"
        '
        'XrLabel20
        '
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.CountryOfDestinationCode")})
        Me.XrLabel20.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(688.5417!, 242.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.Text = "XrLabel20"
        '
        'XrLabel18
        '
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.CountryOfDispatchCode")})
        Me.XrLabel18.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(614.5833!, 242.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "XrLabel18"
        '
        'XrLabel17
        '
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.TransportChargesPaymentType")})
        Me.XrLabel17.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(455.2083!, 242.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(146.4168!, 17.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.Text = "XrLabel17"
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(278.125!, 232.2916!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "2"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.BrokerCountryID")})
        Me.XrLabel15.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(252.0833!, 232.2916!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "XrLabel15"
        '
        'XrLabel13
        '
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.BrokerAddress")})
        Me.XrLabel13.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 265.1666!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(245.8333!, 33.41666!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel11
        '
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.MsgSender")})
        Me.XrLabel11.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(58.33329!, 249.4583!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(245.8333!, 15.70833!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "XrLabel11"
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.BrokerTIN")})
        Me.XrLabel10.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(304.1666!, 232.2916!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(123.5001!, 17.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "XrLabel10"
        '
        'XrLabel12
        '
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsigneeTIN")})
        Me.XrLabel12.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(252.6667!, 131.7083!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(148.9583!, 17.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "XrLabel12"
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsigneePostalCode")})
        Me.XrLabel6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(58.33333!, 199.7083!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel9
        '
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsigneeCityName")})
        Me.XrLabel9.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 183.7083!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(245.8333!, 16.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "XrLabel9"
        '
        'XrLabel8
        '
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsigneeAddressStreet")})
        Me.XrLabel8.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 165.7916!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsigneeName")})
        Me.XrLabel7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 148.7083!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsignorPostalCode")})
        Me.XrLabel5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(58.32999!, 98.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(108.3333!, 15.70834!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsignorCityName")})
        Me.XrLabel4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 82.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(245.8334!, 15.70834!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsignorAddressStreet")})
        Me.XrLabel3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 65.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsignorTIN")})
        Me.XrLabel2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(250.0!, 29.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(148.9583!, 17.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsignorName")})
        Me.XrLabel1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(58.33332!, 47.58336!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'xrEDEType
        '
        Me.xrEDEType.CanGrow = False
        Me.xrEDEType.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrEDEType.LocationFloat = New DevExpress.Utils.PointFloat(219.5833!, 7.000001!)
        Me.xrEDEType.Name = "xrEDEType"
        Me.xrEDEType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrEDEType.SizeF = New System.Drawing.SizeF(195.8333!, 22.0!)
        Me.xrEDEType.StylePriority.UseFont = False
        '
        'PageFooter
        '
        Me.PageFooter.Name = "PageFooter"
        '
        'DocEDE1
        '
        Me.DocEDE1.DataSetName = "docEDE"
        Me.DocEDE1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrLabel54
        '
        Me.XrLabel54.CanGrow = False
        Me.XrLabel54.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DeclarationDate", "{0:dd/MM/yyyy}")})
        Me.XrLabel54.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(535.4167!, 27.0!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(198.958!, 17.0!)
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.Text = "XrLabel6"
        '
        'rptEDESecurity
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "EDE_Operation"
        Me.DataSource = Me.DocEDE1
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 19, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "12.1"
        Me.Watermark.Image = CType(resources.GetObject("rptEDESecurity.Watermark.Image"), System.Drawing.Image)
        Me.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
        CType(Me.xrTaxTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrCargoValueTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocEDE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
