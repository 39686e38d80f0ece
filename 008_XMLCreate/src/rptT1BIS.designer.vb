Partial Class rptT1BIS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptT1BIS))
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrDescription = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPreviousDocument = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrMsgReceiver = New DevExpress.XtraReports.UI.XRLabel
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
        Me.xrEDEType = New DevExpress.XtraReports.UI.XRLabel
        Me.xrTaxTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValueSum2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxBaseValue21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPercent21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxPayment21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValueSum3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrCertificates = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrTotals = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xr111 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrTaxID28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTaxNetValue28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrTotalTax = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrCargoValue = New DevExpress.XtraReports.UI.XRLabel
        Me.DocT1 = New XMLCreate.docT1
        CType(Me.xrTaxTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrTaxTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrTaxTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrCargoValue, Me.XrLabel8, Me.XrLabel7, Me.xrCertificates, Me.XrLabel35, Me.XrLabel34, Me.XrLabel36, Me.xrDescription, Me.XrLabel38, Me.XrLabel39, Me.XrLabel40, Me.XrLabel41, Me.XrLabel42, Me.XrLabel43, Me.XrLabel44, Me.XrLabel45, Me.XrLabel46, Me.xrPreviousDocument, Me.XrLabel47, Me.XrLabel48, Me.XrLabel49, Me.XrLabel50, Me.XrLabel52, Me.XrLabel53})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 580.0!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.xrMsgReceiver, Me.XrLabel61, Me.XrLabel60, Me.XrLabel56, Me.XrLabel55, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1, Me.xrEDEType})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 284.0!
        Me.PageHeader.Controls.SetChildIndex(Me.xrEDEType, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel1, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel2, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel3, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel4, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel5, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel55, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel56, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel60, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel61, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrMsgReceiver, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel6, 0)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrTotals, Me.xrTaxTable3, Me.xrTaxTable2, Me.xrTaxTable})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 868.0!
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 48.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorName")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(148.1666!, 120.8617!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(624.4166!, 43.18!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorTIN")})
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(635.0!, 73.66!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(378.3541!, 43.17999!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorAddressStreet")})
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(148.1666!, 165.1!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(624.4166!, 43.17999!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorCityName")})
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(319.6082!, 208.28!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(452.9747!, 43.18001!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorPostalCode")})
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(148.1666!, 208.28!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(171.4417!, 43.18001!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel34
        '
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Packages")})
        Me.XrLabel34.Dpi = 254.0!
        Me.XrLabel34.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(148.1666!, 0.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(938.1066!, 43.18!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "XrLabel34"
        '
        'XrLabel35
        '
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.MarksAndNumbers")})
        Me.XrLabel35.Dpi = 254.0!
        Me.XrLabel35.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(148.1666!, 44.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(938.1066!, 52.07008!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.Text = "XrLabel35"
        '
        'XrLabel36
        '
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Containers")})
        Me.XrLabel36.Dpi = 254.0!
        Me.XrLabel36.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(148.1667!, 101.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(1100.667!, 50.48264!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.Text = "XrLabel36"
        '
        'xrDescription
        '
        Me.xrDescription.CanGrow = False
        Me.xrDescription.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Description")})
        Me.xrDescription.Dpi = 254.0!
        Me.xrDescription.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrDescription.LocationFloat = New DevExpress.Utils.PointFloat(148.1666!, 152.0!)
        Me.xrDescription.Multiline = True
        Me.xrDescription.Name = "xrDescription"
        Me.xrDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrDescription.SizeF = New System.Drawing.SizeF(1100.666!, 199.3723!)
        Me.xrDescription.StylePriority.UseFont = False
        Me.xrDescription.Text = "xrDescription"
        '
        'XrLabel38
        '
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.CargoSeqNr")})
        Me.XrLabel38.Dpi = 254.0!
        Me.XrLabel38.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(1156.229!, 10.58333!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(92.60388!, 79.79839!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.Text = "XrLabel38"
        '
        'XrLabel39
        '
        Me.XrLabel39.CanGrow = False
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Taric")})
        Me.XrLabel39.Dpi = 254.0!
        Me.XrLabel39.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(1277.937!, 10.58333!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(322.7914!, 43.18!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.Text = "XrLabel39"
        '
        'XrLabel40
        '
        Me.XrLabel40.CanGrow = False
        Me.XrLabel40.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.TaricB")})
        Me.XrLabel40.Dpi = 254.0!
        Me.XrLabel40.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(1608.665!, 10.58333!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(375.7083!, 43.18!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.Text = "XrLabel40"
        '
        'XrLabel41
        '
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.CargoOrigin")})
        Me.XrLabel41.Dpi = 254.0!
        Me.XrLabel41.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(1292.86!, 86.78362!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(177.2708!, 50.48258!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.Text = "XrLabel41"
        '
        'XrLabel42
        '
        Me.XrLabel42.CanGrow = False
        Me.XrLabel42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.GrossMass", "{0:n2}")})
        Me.XrLabel42.Dpi = 254.0!
        Me.XrLabel42.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(1523.999!, 86.78362!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(238.1252!, 50.48258!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.Text = "XrLabel42"
        '
        'XrLabel43
        '
        Me.XrLabel43.CanGrow = False
        Me.XrLabel43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.CustomsProcedureKey")})
        Me.XrLabel43.Dpi = 254.0!
        Me.XrLabel43.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(1277.937!, 172.7206!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(68.57983!, 43.17999!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.Text = "XrLabel43"
        '
        'XrLabel44
        '
        Me.XrLabel44.CanGrow = False
        Me.XrLabel44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.OldCustomsProcedureKey")})
        Me.XrLabel44.Dpi = 254.0!
        Me.XrLabel44.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(1351.279!, 172.7206!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(82.02075!, 43.17999!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.Text = "XrLabel44"
        '
        'XrLabel45
        '
        Me.XrLabel45.CanGrow = False
        Me.XrLabel45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Code37bKey")})
        Me.XrLabel45.Dpi = 254.0!
        Me.XrLabel45.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(1435.099!, 176.0012!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(82.02075!, 39.8992!)
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.Text = "XrLabel45"
        '
        'XrLabel46
        '
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.NetMass", "{0:n2}")})
        Me.XrLabel46.Dpi = 254.0!
        Me.XrLabel46.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(1523.999!, 172.7206!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(238.1252!, 43.18007!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.Text = "XrLabel46"
        '
        'xrPreviousDocument
        '
        Me.xrPreviousDocument.CanGrow = False
        Me.xrPreviousDocument.Dpi = 254.0!
        Me.xrPreviousDocument.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrPreviousDocument.LocationFloat = New DevExpress.Utils.PointFloat(1277.937!, 239.1837!)
        Me.xrPreviousDocument.Name = "xrPreviousDocument"
        Me.xrPreviousDocument.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrPreviousDocument.SizeF = New System.Drawing.SizeF(689.3984!, 39.89928!)
        Me.xrPreviousDocument.StylePriority.UseFont = False
        '
        'XrLabel47
        '
        Me.XrLabel47.CanGrow = False
        Me.XrLabel47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.SupplementaryUnits", "{0:n2}")})
        Me.XrLabel47.Dpi = 254.0!
        Me.XrLabel47.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(1282.7!, 325.5436!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(238.1252!, 43.18005!)
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.Text = "XrLabel47"
        '
        'XrLabel48
        '
        Me.XrLabel48.CanGrow = False
        Me.XrLabel48.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.StatisticalValue", "{0:n2}")})
        Me.XrLabel48.Dpi = 254.0!
        Me.XrLabel48.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(1608.666!, 490.2204!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(256.6458!, 50.48248!)
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.Text = "XrLabel48"
        '
        'XrLabel49
        '
        Me.XrLabel49.CanGrow = False
        Me.XrLabel49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Code44aKey")})
        Me.XrLabel49.Dpi = 254.0!
        Me.XrLabel49.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(1282.7!, 490.2204!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(82.02075!, 43.17999!)
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.Text = "XrLabel49"
        '
        'XrLabel50
        '
        Me.XrLabel50.CanGrow = False
        Me.XrLabel50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Code44bKey")})
        Me.XrLabel50.Dpi = 254.0!
        Me.XrLabel50.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(1364.721!, 490.2204!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(82.02063!, 43.17999!)
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.Text = "XrLabel50"
        '
        'XrLabel52
        '
        Me.XrLabel52.CanGrow = False
        Me.XrLabel52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Code43")})
        Me.XrLabel52.Dpi = 254.0!
        Me.XrLabel52.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(1627.188!, 388.6202!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(82.02063!, 43.18002!)
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.Text = "XrLabel52"
        '
        'XrLabel53
        '
        Me.XrLabel53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.DeferredPaymentKey")})
        Me.XrLabel53.Dpi = 254.0!
        Me.XrLabel53.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(1282.7!, 388.6202!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(240.7708!, 43.18002!)
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.Text = "XrLabel53"
        '
        'XrLabel55
        '
        Me.XrLabel55.CanGrow = False
        Me.XrLabel55.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DeclarationTypeA")})
        Me.XrLabel55.Dpi = 254.0!
        Me.XrLabel55.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(1068.917!, 73.66!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(89.95825!, 43.17999!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.Text = "XrLabel55"
        '
        'XrLabel56
        '
        Me.XrLabel56.CanGrow = False
        Me.XrLabel56.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DeclarationTypeB")})
        Me.XrLabel56.Dpi = 254.0!
        Me.XrLabel56.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(1158.875!, 73.66!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(89.95825!, 43.17999!)
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.Text = "XrLabel56"
        '
        'XrLabel60
        '
        Me.XrLabel60.CanGrow = False
        Me.XrLabel60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.MRN")})
        Me.XrLabel60.Dpi = 254.0!
        Me.XrLabel60.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(1364.713!, 208.28!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(500.5906!, 43.18001!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.Text = "XrLabel60"
        '
        'XrLabel61
        '
        Me.XrLabel61.CanGrow = False
        Me.XrLabel61.Dpi = 254.0!
        Me.XrLabel61.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(1364.712!, 165.1!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(505.3536!, 43.18001!)
        Me.XrLabel61.StylePriority.UseFont = False
        Me.XrLabel61.Text = "ΑΡ.ΠΑΡ."
        '
        'xrMsgReceiver
        '
        Me.xrMsgReceiver.CanGrow = False
        Me.xrMsgReceiver.Dpi = 254.0!
        Me.xrMsgReceiver.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrMsgReceiver.LocationFloat = New DevExpress.Utils.PointFloat(1364.712!, 25.40002!)
        Me.xrMsgReceiver.Name = "xrMsgReceiver"
        Me.xrMsgReceiver.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrMsgReceiver.SizeF = New System.Drawing.SizeF(500.5995!, 43.18!)
        Me.xrMsgReceiver.StylePriority.UseFont = False
        '
        'xrTaxTable
        '
        Me.xrTaxTable.Dpi = 254.0!
        Me.xrTaxTable.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrTaxTable.LocationFloat = New DevExpress.Utils.PointFloat(148.1581!, 68.58002!)
        Me.xrTaxTable.Name = "xrTaxTable"
        Me.xrTaxTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow8})
        Me.xrTaxTable.SizeF = New System.Drawing.SizeF(898.4194!, 345.44!)
        Me.xrTaxTable.StylePriority.UseFont = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID1, Me.xrTaxBaseValue1, Me.xrTaxPercent1, Me.xrTaxNetValue1, Me.xrTaxPayment1})
        Me.XrTableRow5.Dpi = 254.0!
        Me.XrTableRow5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.StylePriority.UseFont = False
        Me.XrTableRow5.Weight = 0.40800007324220067
        '
        'xrTaxID1
        '
        Me.xrTaxID1.CanGrow = False
        Me.xrTaxID1.Dpi = 254.0!
        Me.xrTaxID1.Name = "xrTaxID1"
        Me.xrTaxID1.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue1
        '
        Me.xrTaxBaseValue1.CanGrow = False
        Me.xrTaxBaseValue1.Dpi = 254.0!
        Me.xrTaxBaseValue1.Name = "xrTaxBaseValue1"
        Me.xrTaxBaseValue1.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue1.Weight = 0.6961948164973026
        '
        'xrTaxPercent1
        '
        Me.xrTaxPercent1.CanGrow = False
        Me.xrTaxPercent1.Dpi = 254.0!
        Me.xrTaxPercent1.Name = "xrTaxPercent1"
        Me.xrTaxPercent1.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent1.Weight = 0.8499228250402917
        '
        'xrTaxNetValue1
        '
        Me.xrTaxNetValue1.CanGrow = False
        Me.xrTaxNetValue1.Dpi = 254.0!
        Me.xrTaxNetValue1.Name = "xrTaxNetValue1"
        Me.xrTaxNetValue1.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue1.Weight = 0.7932029077056064
        '
        'xrTaxPayment1
        '
        Me.xrTaxPayment1.CanGrow = False
        Me.xrTaxPayment1.Dpi = 254.0!
        Me.xrTaxPayment1.Name = "xrTaxPayment1"
        Me.xrTaxPayment1.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment1.Weight = 0.21009560356543502
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID2, Me.xrTaxBaseValue2, Me.xrTaxPercent2, Me.xrTaxNetValue2, Me.xrTaxPayment2})
        Me.XrTableRow6.Dpi = 254.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 0.40800007324220067
        '
        'xrTaxID2
        '
        Me.xrTaxID2.CanGrow = False
        Me.xrTaxID2.Dpi = 254.0!
        Me.xrTaxID2.Name = "xrTaxID2"
        Me.xrTaxID2.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue2
        '
        Me.xrTaxBaseValue2.CanGrow = False
        Me.xrTaxBaseValue2.Dpi = 254.0!
        Me.xrTaxBaseValue2.Name = "xrTaxBaseValue2"
        Me.xrTaxBaseValue2.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue2.Weight = 0.6961948164973026
        '
        'xrTaxPercent2
        '
        Me.xrTaxPercent2.CanGrow = False
        Me.xrTaxPercent2.Dpi = 254.0!
        Me.xrTaxPercent2.Name = "xrTaxPercent2"
        Me.xrTaxPercent2.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent2.Weight = 0.8499228250402917
        '
        'xrTaxNetValue2
        '
        Me.xrTaxNetValue2.CanGrow = False
        Me.xrTaxNetValue2.Dpi = 254.0!
        Me.xrTaxNetValue2.Name = "xrTaxNetValue2"
        Me.xrTaxNetValue2.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue2.Weight = 0.7932029077056064
        '
        'xrTaxPayment2
        '
        Me.xrTaxPayment2.CanGrow = False
        Me.xrTaxPayment2.Dpi = 254.0!
        Me.xrTaxPayment2.Name = "xrTaxPayment2"
        Me.xrTaxPayment2.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment2.Weight = 0.21009560356543502
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID3, Me.xrTaxBaseValue3, Me.xrTaxPercent3, Me.xrTaxNetValue3, Me.xrTaxPayment3})
        Me.XrTableRow7.Dpi = 254.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 0.40800007324220067
        '
        'xrTaxID3
        '
        Me.xrTaxID3.CanGrow = False
        Me.xrTaxID3.Dpi = 254.0!
        Me.xrTaxID3.Name = "xrTaxID3"
        Me.xrTaxID3.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue3
        '
        Me.xrTaxBaseValue3.CanGrow = False
        Me.xrTaxBaseValue3.Dpi = 254.0!
        Me.xrTaxBaseValue3.Name = "xrTaxBaseValue3"
        Me.xrTaxBaseValue3.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue3.Weight = 0.6961948164973026
        '
        'xrTaxPercent3
        '
        Me.xrTaxPercent3.CanGrow = False
        Me.xrTaxPercent3.Dpi = 254.0!
        Me.xrTaxPercent3.Name = "xrTaxPercent3"
        Me.xrTaxPercent3.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent3.Weight = 0.8499228250402917
        '
        'xrTaxNetValue3
        '
        Me.xrTaxNetValue3.CanGrow = False
        Me.xrTaxNetValue3.Dpi = 254.0!
        Me.xrTaxNetValue3.Name = "xrTaxNetValue3"
        Me.xrTaxNetValue3.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue3.Weight = 0.7932029077056064
        '
        'xrTaxPayment3
        '
        Me.xrTaxPayment3.CanGrow = False
        Me.xrTaxPayment3.Dpi = 254.0!
        Me.xrTaxPayment3.Name = "xrTaxPayment3"
        Me.xrTaxPayment3.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment3.Weight = 0.21009560356543502
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID4, Me.xrTaxBaseValue4, Me.xrTaxPercent4, Me.xrTaxNetValue4, Me.xrTaxPayment4})
        Me.XrTableRow9.Dpi = 254.0!
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 0.40800007324220067
        '
        'xrTaxID4
        '
        Me.xrTaxID4.CanGrow = False
        Me.xrTaxID4.Dpi = 254.0!
        Me.xrTaxID4.Name = "xrTaxID4"
        Me.xrTaxID4.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue4
        '
        Me.xrTaxBaseValue4.CanGrow = False
        Me.xrTaxBaseValue4.Dpi = 254.0!
        Me.xrTaxBaseValue4.Name = "xrTaxBaseValue4"
        Me.xrTaxBaseValue4.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue4.Weight = 0.6961948164973026
        '
        'xrTaxPercent4
        '
        Me.xrTaxPercent4.CanGrow = False
        Me.xrTaxPercent4.Dpi = 254.0!
        Me.xrTaxPercent4.Name = "xrTaxPercent4"
        Me.xrTaxPercent4.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent4.Weight = 0.8499228250402917
        '
        'xrTaxNetValue4
        '
        Me.xrTaxNetValue4.CanGrow = False
        Me.xrTaxNetValue4.Dpi = 254.0!
        Me.xrTaxNetValue4.Name = "xrTaxNetValue4"
        Me.xrTaxNetValue4.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue4.Weight = 0.7932029077056064
        '
        'xrTaxPayment4
        '
        Me.xrTaxPayment4.CanGrow = False
        Me.xrTaxPayment4.Dpi = 254.0!
        Me.xrTaxPayment4.Name = "xrTaxPayment4"
        Me.xrTaxPayment4.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment4.Weight = 0.21009560356543502
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID5, Me.xrTaxBaseValue5, Me.xrTaxPercent5, Me.xrTaxNetValue5, Me.xrTaxPayment5})
        Me.XrTableRow10.Dpi = 254.0!
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 0.40800007324220067
        '
        'xrTaxID5
        '
        Me.xrTaxID5.CanGrow = False
        Me.xrTaxID5.Dpi = 254.0!
        Me.xrTaxID5.Name = "xrTaxID5"
        Me.xrTaxID5.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue5
        '
        Me.xrTaxBaseValue5.CanGrow = False
        Me.xrTaxBaseValue5.Dpi = 254.0!
        Me.xrTaxBaseValue5.Name = "xrTaxBaseValue5"
        Me.xrTaxBaseValue5.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue5.Weight = 0.6961948164973026
        '
        'xrTaxPercent5
        '
        Me.xrTaxPercent5.CanGrow = False
        Me.xrTaxPercent5.Dpi = 254.0!
        Me.xrTaxPercent5.Name = "xrTaxPercent5"
        Me.xrTaxPercent5.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent5.Weight = 0.8499228250402917
        '
        'xrTaxNetValue5
        '
        Me.xrTaxNetValue5.CanGrow = False
        Me.xrTaxNetValue5.Dpi = 254.0!
        Me.xrTaxNetValue5.Name = "xrTaxNetValue5"
        Me.xrTaxNetValue5.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue5.Weight = 0.7932029077056064
        '
        'xrTaxPayment5
        '
        Me.xrTaxPayment5.CanGrow = False
        Me.xrTaxPayment5.Dpi = 254.0!
        Me.xrTaxPayment5.Name = "xrTaxPayment5"
        Me.xrTaxPayment5.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment5.Weight = 0.21009560356543502
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID6, Me.xrTaxBaseValue6, Me.xrTaxPercent6, Me.xrTaxNetValue6, Me.xrTaxPayment6})
        Me.XrTableRow11.Dpi = 254.0!
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 0.40800007324220067
        '
        'xrTaxID6
        '
        Me.xrTaxID6.CanGrow = False
        Me.xrTaxID6.Dpi = 254.0!
        Me.xrTaxID6.Name = "xrTaxID6"
        Me.xrTaxID6.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue6
        '
        Me.xrTaxBaseValue6.CanGrow = False
        Me.xrTaxBaseValue6.Dpi = 254.0!
        Me.xrTaxBaseValue6.Name = "xrTaxBaseValue6"
        Me.xrTaxBaseValue6.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue6.Weight = 0.6961948164973026
        '
        'xrTaxPercent6
        '
        Me.xrTaxPercent6.CanGrow = False
        Me.xrTaxPercent6.Dpi = 254.0!
        Me.xrTaxPercent6.Name = "xrTaxPercent6"
        Me.xrTaxPercent6.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent6.Weight = 0.8499228250402917
        '
        'xrTaxNetValue6
        '
        Me.xrTaxNetValue6.CanGrow = False
        Me.xrTaxNetValue6.Dpi = 254.0!
        Me.xrTaxNetValue6.Name = "xrTaxNetValue6"
        Me.xrTaxNetValue6.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue6.Weight = 0.7932029077056064
        '
        'xrTaxPayment6
        '
        Me.xrTaxPayment6.CanGrow = False
        Me.xrTaxPayment6.Dpi = 254.0!
        Me.xrTaxPayment6.Name = "xrTaxPayment6"
        Me.xrTaxPayment6.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment6.Weight = 0.21009560356543502
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID7, Me.xrTaxBaseValue7, Me.xrTaxPercent7, Me.xrTaxNetValue7, Me.xrTaxPayment7})
        Me.XrTableRow12.Dpi = 254.0!
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 0.40800007324220067
        '
        'xrTaxID7
        '
        Me.xrTaxID7.CanGrow = False
        Me.xrTaxID7.Dpi = 254.0!
        Me.xrTaxID7.Name = "xrTaxID7"
        Me.xrTaxID7.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue7
        '
        Me.xrTaxBaseValue7.CanGrow = False
        Me.xrTaxBaseValue7.Dpi = 254.0!
        Me.xrTaxBaseValue7.Name = "xrTaxBaseValue7"
        Me.xrTaxBaseValue7.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue7.Weight = 0.6961948164973026
        '
        'xrTaxPercent7
        '
        Me.xrTaxPercent7.CanGrow = False
        Me.xrTaxPercent7.Dpi = 254.0!
        Me.xrTaxPercent7.Name = "xrTaxPercent7"
        Me.xrTaxPercent7.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent7.Weight = 0.8499228250402917
        '
        'xrTaxNetValue7
        '
        Me.xrTaxNetValue7.CanGrow = False
        Me.xrTaxNetValue7.Dpi = 254.0!
        Me.xrTaxNetValue7.Name = "xrTaxNetValue7"
        Me.xrTaxNetValue7.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue7.Weight = 0.7932029077056064
        '
        'xrTaxPayment7
        '
        Me.xrTaxPayment7.CanGrow = False
        Me.xrTaxPayment7.Dpi = 254.0!
        Me.xrTaxPayment7.Name = "xrTaxPayment7"
        Me.xrTaxPayment7.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment7.Weight = 0.21009560356543502
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell16, Me.XrTableCell17, Me.xrTaxNetValueSum, Me.XrTableCell8})
        Me.XrTableRow8.Dpi = 254.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 0.4080000732422
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 254.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Weight = 0.45058384719136413
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 254.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Weight = 0.6961948164973026
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 254.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Weight = 0.8499228250402917
        '
        'xrTaxNetValueSum
        '
        Me.xrTaxNetValueSum.Dpi = 254.0!
        Me.xrTaxNetValueSum.Name = "xrTaxNetValueSum"
        Me.xrTaxNetValueSum.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValueSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.xrTaxNetValueSum.Weight = 0.7932029077056064
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 254.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell8.Weight = 0.21009560356543502
        '
        'xrEDEType
        '
        Me.xrEDEType.CanGrow = False
        Me.xrEDEType.Dpi = 254.0!
        Me.xrEDEType.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrEDEType.LocationFloat = New DevExpress.Utils.PointFloat(635.0!, 17.78!)
        Me.xrEDEType.Name = "xrEDEType"
        Me.xrEDEType.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrEDEType.SizeF = New System.Drawing.SizeF(523.8746!, 55.88!)
        Me.xrEDEType.StylePriority.UseFont = False
        Me.xrEDEType.StylePriority.UseTextAlignment = False
        Me.xrEDEType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrTaxTable2
        '
        Me.xrTaxTable2.Dpi = 254.0!
        Me.xrTaxTable2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrTaxTable2.LocationFloat = New DevExpress.Utils.PointFloat(1066.8!, 68.58002!)
        Me.xrTaxTable2.Name = "xrTaxTable2"
        Me.xrTaxTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow13, Me.XrTableRow14, Me.XrTableRow15, Me.XrTableRow16})
        Me.xrTaxTable2.SizeF = New System.Drawing.SizeF(898.4192!, 345.44!)
        Me.xrTaxTable2.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID8, Me.xrTaxBaseValue8, Me.xrTaxPercent8, Me.xrTaxNetValue8, Me.xrTaxPayment8})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseFont = False
        Me.XrTableRow1.Weight = 0.40800007324220067
        '
        'xrTaxID8
        '
        Me.xrTaxID8.CanGrow = False
        Me.xrTaxID8.Dpi = 254.0!
        Me.xrTaxID8.Name = "xrTaxID8"
        Me.xrTaxID8.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue8
        '
        Me.xrTaxBaseValue8.CanGrow = False
        Me.xrTaxBaseValue8.Dpi = 254.0!
        Me.xrTaxBaseValue8.Name = "xrTaxBaseValue8"
        Me.xrTaxBaseValue8.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue8.Weight = 0.6961948164973026
        '
        'xrTaxPercent8
        '
        Me.xrTaxPercent8.CanGrow = False
        Me.xrTaxPercent8.Dpi = 254.0!
        Me.xrTaxPercent8.Name = "xrTaxPercent8"
        Me.xrTaxPercent8.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent8.Weight = 0.8499228250402917
        '
        'xrTaxNetValue8
        '
        Me.xrTaxNetValue8.CanGrow = False
        Me.xrTaxNetValue8.Dpi = 254.0!
        Me.xrTaxNetValue8.Name = "xrTaxNetValue8"
        Me.xrTaxNetValue8.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue8.Weight = 0.7932029077056064
        '
        'xrTaxPayment8
        '
        Me.xrTaxPayment8.CanGrow = False
        Me.xrTaxPayment8.Dpi = 254.0!
        Me.xrTaxPayment8.Name = "xrTaxPayment8"
        Me.xrTaxPayment8.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment8.Weight = 0.21009560356543502
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID9, Me.xrTaxBaseValue9, Me.xrTaxPercent9, Me.xrTaxNetValue9, Me.xrTaxPayment9})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.40800007324220067
        '
        'xrTaxID9
        '
        Me.xrTaxID9.CanGrow = False
        Me.xrTaxID9.Dpi = 254.0!
        Me.xrTaxID9.Name = "xrTaxID9"
        Me.xrTaxID9.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue9
        '
        Me.xrTaxBaseValue9.CanGrow = False
        Me.xrTaxBaseValue9.Dpi = 254.0!
        Me.xrTaxBaseValue9.Name = "xrTaxBaseValue9"
        Me.xrTaxBaseValue9.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue9.Weight = 0.6961948164973026
        '
        'xrTaxPercent9
        '
        Me.xrTaxPercent9.CanGrow = False
        Me.xrTaxPercent9.Dpi = 254.0!
        Me.xrTaxPercent9.Name = "xrTaxPercent9"
        Me.xrTaxPercent9.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent9.Weight = 0.8499228250402917
        '
        'xrTaxNetValue9
        '
        Me.xrTaxNetValue9.CanGrow = False
        Me.xrTaxNetValue9.Dpi = 254.0!
        Me.xrTaxNetValue9.Name = "xrTaxNetValue9"
        Me.xrTaxNetValue9.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue9.Weight = 0.7932029077056064
        '
        'xrTaxPayment9
        '
        Me.xrTaxPayment9.CanGrow = False
        Me.xrTaxPayment9.Dpi = 254.0!
        Me.xrTaxPayment9.Name = "xrTaxPayment9"
        Me.xrTaxPayment9.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment9.Weight = 0.21009560356543502
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID10, Me.xrTaxBaseValue10, Me.xrTaxPercent10, Me.xrTaxNetValue10, Me.xrTaxPayment10})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 0.40800007324220067
        '
        'xrTaxID10
        '
        Me.xrTaxID10.CanGrow = False
        Me.xrTaxID10.Dpi = 254.0!
        Me.xrTaxID10.Name = "xrTaxID10"
        Me.xrTaxID10.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue10
        '
        Me.xrTaxBaseValue10.CanGrow = False
        Me.xrTaxBaseValue10.Dpi = 254.0!
        Me.xrTaxBaseValue10.Name = "xrTaxBaseValue10"
        Me.xrTaxBaseValue10.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue10.Weight = 0.6961948164973026
        '
        'xrTaxPercent10
        '
        Me.xrTaxPercent10.CanGrow = False
        Me.xrTaxPercent10.Dpi = 254.0!
        Me.xrTaxPercent10.Name = "xrTaxPercent10"
        Me.xrTaxPercent10.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent10.Weight = 0.8499228250402917
        '
        'xrTaxNetValue10
        '
        Me.xrTaxNetValue10.CanGrow = False
        Me.xrTaxNetValue10.Dpi = 254.0!
        Me.xrTaxNetValue10.Name = "xrTaxNetValue10"
        Me.xrTaxNetValue10.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue10.Weight = 0.7932029077056064
        '
        'xrTaxPayment10
        '
        Me.xrTaxPayment10.CanGrow = False
        Me.xrTaxPayment10.Dpi = 254.0!
        Me.xrTaxPayment10.Name = "xrTaxPayment10"
        Me.xrTaxPayment10.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment10.Weight = 0.21009560356543502
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID11, Me.xrTaxBaseValue11, Me.xrTaxPercent11, Me.xrTaxNetValue11, Me.xrTaxPayment11})
        Me.XrTableRow4.Dpi = 254.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 0.40800007324220067
        '
        'xrTaxID11
        '
        Me.xrTaxID11.CanGrow = False
        Me.xrTaxID11.Dpi = 254.0!
        Me.xrTaxID11.Name = "xrTaxID11"
        Me.xrTaxID11.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue11
        '
        Me.xrTaxBaseValue11.CanGrow = False
        Me.xrTaxBaseValue11.Dpi = 254.0!
        Me.xrTaxBaseValue11.Name = "xrTaxBaseValue11"
        Me.xrTaxBaseValue11.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue11.Weight = 0.6961948164973026
        '
        'xrTaxPercent11
        '
        Me.xrTaxPercent11.CanGrow = False
        Me.xrTaxPercent11.Dpi = 254.0!
        Me.xrTaxPercent11.Name = "xrTaxPercent11"
        Me.xrTaxPercent11.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent11.Weight = 0.8499228250402917
        '
        'xrTaxNetValue11
        '
        Me.xrTaxNetValue11.CanGrow = False
        Me.xrTaxNetValue11.Dpi = 254.0!
        Me.xrTaxNetValue11.Name = "xrTaxNetValue11"
        Me.xrTaxNetValue11.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue11.Weight = 0.7932029077056064
        '
        'xrTaxPayment11
        '
        Me.xrTaxPayment11.CanGrow = False
        Me.xrTaxPayment11.Dpi = 254.0!
        Me.xrTaxPayment11.Name = "xrTaxPayment11"
        Me.xrTaxPayment11.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment11.Weight = 0.21009560356543502
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID12, Me.xrTaxBaseValue12, Me.xrTaxPercent12, Me.xrTaxNetValue12, Me.xrTaxPayment12})
        Me.XrTableRow13.Dpi = 254.0!
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 0.40800007324220067
        '
        'xrTaxID12
        '
        Me.xrTaxID12.CanGrow = False
        Me.xrTaxID12.Dpi = 254.0!
        Me.xrTaxID12.Name = "xrTaxID12"
        Me.xrTaxID12.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue12
        '
        Me.xrTaxBaseValue12.CanGrow = False
        Me.xrTaxBaseValue12.Dpi = 254.0!
        Me.xrTaxBaseValue12.Name = "xrTaxBaseValue12"
        Me.xrTaxBaseValue12.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue12.Weight = 0.6961948164973026
        '
        'xrTaxPercent12
        '
        Me.xrTaxPercent12.CanGrow = False
        Me.xrTaxPercent12.Dpi = 254.0!
        Me.xrTaxPercent12.Name = "xrTaxPercent12"
        Me.xrTaxPercent12.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent12.Weight = 0.8499228250402917
        '
        'xrTaxNetValue12
        '
        Me.xrTaxNetValue12.CanGrow = False
        Me.xrTaxNetValue12.Dpi = 254.0!
        Me.xrTaxNetValue12.Name = "xrTaxNetValue12"
        Me.xrTaxNetValue12.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue12.Weight = 0.7932029077056064
        '
        'xrTaxPayment12
        '
        Me.xrTaxPayment12.CanGrow = False
        Me.xrTaxPayment12.Dpi = 254.0!
        Me.xrTaxPayment12.Name = "xrTaxPayment12"
        Me.xrTaxPayment12.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment12.Weight = 0.21009560356543502
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID13, Me.xrTaxBaseValue13, Me.xrTaxPercent13, Me.xrTaxNetValue13, Me.xrTaxPayment13})
        Me.XrTableRow14.Dpi = 254.0!
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 0.40800007324220067
        '
        'xrTaxID13
        '
        Me.xrTaxID13.CanGrow = False
        Me.xrTaxID13.Dpi = 254.0!
        Me.xrTaxID13.Name = "xrTaxID13"
        Me.xrTaxID13.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue13
        '
        Me.xrTaxBaseValue13.CanGrow = False
        Me.xrTaxBaseValue13.Dpi = 254.0!
        Me.xrTaxBaseValue13.Name = "xrTaxBaseValue13"
        Me.xrTaxBaseValue13.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue13.Weight = 0.6961948164973026
        '
        'xrTaxPercent13
        '
        Me.xrTaxPercent13.CanGrow = False
        Me.xrTaxPercent13.Dpi = 254.0!
        Me.xrTaxPercent13.Name = "xrTaxPercent13"
        Me.xrTaxPercent13.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent13.Weight = 0.8499228250402917
        '
        'xrTaxNetValue13
        '
        Me.xrTaxNetValue13.CanGrow = False
        Me.xrTaxNetValue13.Dpi = 254.0!
        Me.xrTaxNetValue13.Name = "xrTaxNetValue13"
        Me.xrTaxNetValue13.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue13.Weight = 0.7932029077056064
        '
        'xrTaxPayment13
        '
        Me.xrTaxPayment13.CanGrow = False
        Me.xrTaxPayment13.Dpi = 254.0!
        Me.xrTaxPayment13.Name = "xrTaxPayment13"
        Me.xrTaxPayment13.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment13.Weight = 0.21009560356543502
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID14, Me.xrTaxBaseValue14, Me.xrTaxPercent14, Me.xrTaxNetValue14, Me.xrTaxPayment14})
        Me.XrTableRow15.Dpi = 254.0!
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 0.40800007324220067
        '
        'xrTaxID14
        '
        Me.xrTaxID14.CanGrow = False
        Me.xrTaxID14.Dpi = 254.0!
        Me.xrTaxID14.Name = "xrTaxID14"
        Me.xrTaxID14.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue14
        '
        Me.xrTaxBaseValue14.CanGrow = False
        Me.xrTaxBaseValue14.Dpi = 254.0!
        Me.xrTaxBaseValue14.Name = "xrTaxBaseValue14"
        Me.xrTaxBaseValue14.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue14.Weight = 0.6961948164973026
        '
        'xrTaxPercent14
        '
        Me.xrTaxPercent14.CanGrow = False
        Me.xrTaxPercent14.Dpi = 254.0!
        Me.xrTaxPercent14.Name = "xrTaxPercent14"
        Me.xrTaxPercent14.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent14.Weight = 0.8499228250402917
        '
        'xrTaxNetValue14
        '
        Me.xrTaxNetValue14.CanGrow = False
        Me.xrTaxNetValue14.Dpi = 254.0!
        Me.xrTaxNetValue14.Name = "xrTaxNetValue14"
        Me.xrTaxNetValue14.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue14.Weight = 0.7932029077056064
        '
        'xrTaxPayment14
        '
        Me.xrTaxPayment14.CanGrow = False
        Me.xrTaxPayment14.Dpi = 254.0!
        Me.xrTaxPayment14.Name = "xrTaxPayment14"
        Me.xrTaxPayment14.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment14.Weight = 0.21009560356543502
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42, Me.xrTaxNetValueSum2, Me.XrTableCell44})
        Me.XrTableRow16.Dpi = 254.0!
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Weight = 0.4080000732422
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 254.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Weight = 0.45058384719136413
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 254.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Weight = 0.6961948164973026
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 254.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Weight = 0.8499228250402917
        '
        'xrTaxNetValueSum2
        '
        Me.xrTaxNetValueSum2.Dpi = 254.0!
        Me.xrTaxNetValueSum2.Name = "xrTaxNetValueSum2"
        Me.xrTaxNetValueSum2.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValueSum2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.xrTaxNetValueSum2.Weight = 0.7932029077056064
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Dpi = 254.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.StylePriority.UseTextAlignment = False
        Me.XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell44.Weight = 0.21009560356543502
        '
        'xrTaxTable3
        '
        Me.xrTaxTable3.Dpi = 254.0!
        Me.xrTaxTable3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrTaxTable3.LocationFloat = New DevExpress.Utils.PointFloat(148.1581!, 482.6!)
        Me.xrTaxTable3.Name = "xrTaxTable3"
        Me.xrTaxTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17, Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow20, Me.XrTableRow21, Me.XrTableRow22, Me.XrTableRow23, Me.XrTableRow24})
        Me.xrTaxTable3.SizeF = New System.Drawing.SizeF(898.4194!, 345.44!)
        Me.xrTaxTable3.StylePriority.UseFont = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID15, Me.xrTaxBaseValue15, Me.xrTaxPercent15, Me.xrTaxNetValue15, Me.xrTaxPayment15})
        Me.XrTableRow17.Dpi = 254.0!
        Me.XrTableRow17.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.StylePriority.UseFont = False
        Me.XrTableRow17.Weight = 0.40800007324220067
        '
        'xrTaxID15
        '
        Me.xrTaxID15.CanGrow = False
        Me.xrTaxID15.Dpi = 254.0!
        Me.xrTaxID15.Name = "xrTaxID15"
        Me.xrTaxID15.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue15
        '
        Me.xrTaxBaseValue15.CanGrow = False
        Me.xrTaxBaseValue15.Dpi = 254.0!
        Me.xrTaxBaseValue15.Name = "xrTaxBaseValue15"
        Me.xrTaxBaseValue15.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue15.Weight = 0.6961948164973026
        '
        'xrTaxPercent15
        '
        Me.xrTaxPercent15.CanGrow = False
        Me.xrTaxPercent15.Dpi = 254.0!
        Me.xrTaxPercent15.Name = "xrTaxPercent15"
        Me.xrTaxPercent15.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent15.Weight = 0.8499228250402917
        '
        'xrTaxNetValue15
        '
        Me.xrTaxNetValue15.CanGrow = False
        Me.xrTaxNetValue15.Dpi = 254.0!
        Me.xrTaxNetValue15.Name = "xrTaxNetValue15"
        Me.xrTaxNetValue15.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue15.Weight = 0.7932029077056064
        '
        'xrTaxPayment15
        '
        Me.xrTaxPayment15.CanGrow = False
        Me.xrTaxPayment15.Dpi = 254.0!
        Me.xrTaxPayment15.Name = "xrTaxPayment15"
        Me.xrTaxPayment15.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment15.Weight = 0.21009560356543502
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID16, Me.xrTaxBaseValue16, Me.xrTaxPercent16, Me.xrTaxNetValue16, Me.xrTaxPayment16})
        Me.XrTableRow18.Dpi = 254.0!
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Weight = 0.40800007324220067
        '
        'xrTaxID16
        '
        Me.xrTaxID16.CanGrow = False
        Me.xrTaxID16.Dpi = 254.0!
        Me.xrTaxID16.Name = "xrTaxID16"
        Me.xrTaxID16.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue16
        '
        Me.xrTaxBaseValue16.CanGrow = False
        Me.xrTaxBaseValue16.Dpi = 254.0!
        Me.xrTaxBaseValue16.Name = "xrTaxBaseValue16"
        Me.xrTaxBaseValue16.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue16.Weight = 0.6961948164973026
        '
        'xrTaxPercent16
        '
        Me.xrTaxPercent16.CanGrow = False
        Me.xrTaxPercent16.Dpi = 254.0!
        Me.xrTaxPercent16.Name = "xrTaxPercent16"
        Me.xrTaxPercent16.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent16.Weight = 0.8499228250402917
        '
        'xrTaxNetValue16
        '
        Me.xrTaxNetValue16.CanGrow = False
        Me.xrTaxNetValue16.Dpi = 254.0!
        Me.xrTaxNetValue16.Name = "xrTaxNetValue16"
        Me.xrTaxNetValue16.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue16.Weight = 0.7932029077056064
        '
        'xrTaxPayment16
        '
        Me.xrTaxPayment16.CanGrow = False
        Me.xrTaxPayment16.Dpi = 254.0!
        Me.xrTaxPayment16.Name = "xrTaxPayment16"
        Me.xrTaxPayment16.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment16.Weight = 0.21009560356543502
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID17, Me.xrTaxBaseValue17, Me.xrTaxPercent17, Me.xrTaxNetValue17, Me.xrTaxPayment17})
        Me.XrTableRow19.Dpi = 254.0!
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Weight = 0.40800007324220067
        '
        'xrTaxID17
        '
        Me.xrTaxID17.CanGrow = False
        Me.xrTaxID17.Dpi = 254.0!
        Me.xrTaxID17.Name = "xrTaxID17"
        Me.xrTaxID17.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue17
        '
        Me.xrTaxBaseValue17.CanGrow = False
        Me.xrTaxBaseValue17.Dpi = 254.0!
        Me.xrTaxBaseValue17.Name = "xrTaxBaseValue17"
        Me.xrTaxBaseValue17.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue17.Weight = 0.6961948164973026
        '
        'xrTaxPercent17
        '
        Me.xrTaxPercent17.CanGrow = False
        Me.xrTaxPercent17.Dpi = 254.0!
        Me.xrTaxPercent17.Name = "xrTaxPercent17"
        Me.xrTaxPercent17.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent17.Weight = 0.8499228250402917
        '
        'xrTaxNetValue17
        '
        Me.xrTaxNetValue17.CanGrow = False
        Me.xrTaxNetValue17.Dpi = 254.0!
        Me.xrTaxNetValue17.Name = "xrTaxNetValue17"
        Me.xrTaxNetValue17.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue17.Weight = 0.7932029077056064
        '
        'xrTaxPayment17
        '
        Me.xrTaxPayment17.CanGrow = False
        Me.xrTaxPayment17.Dpi = 254.0!
        Me.xrTaxPayment17.Name = "xrTaxPayment17"
        Me.xrTaxPayment17.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment17.Weight = 0.21009560356543502
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID18, Me.xrTaxBaseValue18, Me.xrTaxPercent18, Me.xrTaxNetValue18, Me.xrTaxPayment18})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Weight = 0.40800007324220067
        '
        'xrTaxID18
        '
        Me.xrTaxID18.CanGrow = False
        Me.xrTaxID18.Dpi = 254.0!
        Me.xrTaxID18.Name = "xrTaxID18"
        Me.xrTaxID18.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue18
        '
        Me.xrTaxBaseValue18.CanGrow = False
        Me.xrTaxBaseValue18.Dpi = 254.0!
        Me.xrTaxBaseValue18.Name = "xrTaxBaseValue18"
        Me.xrTaxBaseValue18.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue18.Weight = 0.6961948164973026
        '
        'xrTaxPercent18
        '
        Me.xrTaxPercent18.CanGrow = False
        Me.xrTaxPercent18.Dpi = 254.0!
        Me.xrTaxPercent18.Name = "xrTaxPercent18"
        Me.xrTaxPercent18.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent18.Weight = 0.8499228250402917
        '
        'xrTaxNetValue18
        '
        Me.xrTaxNetValue18.CanGrow = False
        Me.xrTaxNetValue18.Dpi = 254.0!
        Me.xrTaxNetValue18.Name = "xrTaxNetValue18"
        Me.xrTaxNetValue18.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue18.Weight = 0.7932029077056064
        '
        'xrTaxPayment18
        '
        Me.xrTaxPayment18.CanGrow = False
        Me.xrTaxPayment18.Dpi = 254.0!
        Me.xrTaxPayment18.Name = "xrTaxPayment18"
        Me.xrTaxPayment18.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment18.Weight = 0.21009560356543502
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID19, Me.xrTaxBaseValue19, Me.xrTaxPercent19, Me.xrTaxNetValue19, Me.xrTaxPayment19})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Weight = 0.40800007324220067
        '
        'xrTaxID19
        '
        Me.xrTaxID19.CanGrow = False
        Me.xrTaxID19.Dpi = 254.0!
        Me.xrTaxID19.Name = "xrTaxID19"
        Me.xrTaxID19.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue19
        '
        Me.xrTaxBaseValue19.CanGrow = False
        Me.xrTaxBaseValue19.Dpi = 254.0!
        Me.xrTaxBaseValue19.Name = "xrTaxBaseValue19"
        Me.xrTaxBaseValue19.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue19.Weight = 0.6961948164973026
        '
        'xrTaxPercent19
        '
        Me.xrTaxPercent19.CanGrow = False
        Me.xrTaxPercent19.Dpi = 254.0!
        Me.xrTaxPercent19.Name = "xrTaxPercent19"
        Me.xrTaxPercent19.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent19.Weight = 0.8499228250402917
        '
        'xrTaxNetValue19
        '
        Me.xrTaxNetValue19.CanGrow = False
        Me.xrTaxNetValue19.Dpi = 254.0!
        Me.xrTaxNetValue19.Name = "xrTaxNetValue19"
        Me.xrTaxNetValue19.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue19.Weight = 0.7932029077056064
        '
        'xrTaxPayment19
        '
        Me.xrTaxPayment19.CanGrow = False
        Me.xrTaxPayment19.Dpi = 254.0!
        Me.xrTaxPayment19.Name = "xrTaxPayment19"
        Me.xrTaxPayment19.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment19.Weight = 0.21009560356543502
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID20, Me.xrTaxBaseValue20, Me.xrTaxPercent20, Me.xrTaxNetValue20, Me.xrTaxPayment20})
        Me.XrTableRow22.Dpi = 254.0!
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Weight = 0.40800007324220067
        '
        'xrTaxID20
        '
        Me.xrTaxID20.CanGrow = False
        Me.xrTaxID20.Dpi = 254.0!
        Me.xrTaxID20.Name = "xrTaxID20"
        Me.xrTaxID20.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue20
        '
        Me.xrTaxBaseValue20.CanGrow = False
        Me.xrTaxBaseValue20.Dpi = 254.0!
        Me.xrTaxBaseValue20.Name = "xrTaxBaseValue20"
        Me.xrTaxBaseValue20.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue20.Weight = 0.6961948164973026
        '
        'xrTaxPercent20
        '
        Me.xrTaxPercent20.CanGrow = False
        Me.xrTaxPercent20.Dpi = 254.0!
        Me.xrTaxPercent20.Name = "xrTaxPercent20"
        Me.xrTaxPercent20.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent20.Weight = 0.8499228250402917
        '
        'xrTaxNetValue20
        '
        Me.xrTaxNetValue20.CanGrow = False
        Me.xrTaxNetValue20.Dpi = 254.0!
        Me.xrTaxNetValue20.Name = "xrTaxNetValue20"
        Me.xrTaxNetValue20.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue20.Weight = 0.7932029077056064
        '
        'xrTaxPayment20
        '
        Me.xrTaxPayment20.CanGrow = False
        Me.xrTaxPayment20.Dpi = 254.0!
        Me.xrTaxPayment20.Name = "xrTaxPayment20"
        Me.xrTaxPayment20.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment20.Weight = 0.21009560356543502
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID21, Me.xrTaxBaseValue21, Me.xrTaxPercent21, Me.xrTaxNetValue21, Me.xrTaxPayment21})
        Me.XrTableRow23.Dpi = 254.0!
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Weight = 0.40800007324220067
        '
        'xrTaxID21
        '
        Me.xrTaxID21.CanGrow = False
        Me.xrTaxID21.Dpi = 254.0!
        Me.xrTaxID21.Name = "xrTaxID21"
        Me.xrTaxID21.Weight = 0.45058384719136413
        '
        'xrTaxBaseValue21
        '
        Me.xrTaxBaseValue21.CanGrow = False
        Me.xrTaxBaseValue21.Dpi = 254.0!
        Me.xrTaxBaseValue21.Name = "xrTaxBaseValue21"
        Me.xrTaxBaseValue21.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue21.Weight = 0.6961948164973026
        '
        'xrTaxPercent21
        '
        Me.xrTaxPercent21.CanGrow = False
        Me.xrTaxPercent21.Dpi = 254.0!
        Me.xrTaxPercent21.Name = "xrTaxPercent21"
        Me.xrTaxPercent21.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent21.Weight = 0.8499228250402917
        '
        'xrTaxNetValue21
        '
        Me.xrTaxNetValue21.CanGrow = False
        Me.xrTaxNetValue21.Dpi = 254.0!
        Me.xrTaxNetValue21.Name = "xrTaxNetValue21"
        Me.xrTaxNetValue21.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue21.Weight = 0.7932029077056064
        '
        'xrTaxPayment21
        '
        Me.xrTaxPayment21.CanGrow = False
        Me.xrTaxPayment21.Dpi = 254.0!
        Me.xrTaxPayment21.Name = "xrTaxPayment21"
        Me.xrTaxPayment21.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment21.Weight = 0.21009560356543502
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.xrTaxNetValueSum3, Me.XrTableCell84})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Weight = 0.4080000732422
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Dpi = 254.0!
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Weight = 0.45058384719136413
        '
        'XrTableCell81
        '
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Weight = 0.6961948164973026
        '
        'XrTableCell82
        '
        Me.XrTableCell82.Dpi = 254.0!
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Weight = 0.8499228250402917
        '
        'xrTaxNetValueSum3
        '
        Me.xrTaxNetValueSum3.Dpi = 254.0!
        Me.xrTaxNetValueSum3.Name = "xrTaxNetValueSum3"
        Me.xrTaxNetValueSum3.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValueSum3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.xrTaxNetValueSum3.Weight = 0.7932029077056064
        '
        'XrTableCell84
        '
        Me.XrTableCell84.Dpi = 254.0!
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.StylePriority.UseTextAlignment = False
        Me.XrTableCell84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell84.Weight = 0.21009560356543502
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DeclarationDate", "{0:dd/MM/yyyy}")})
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1364.713!, 111.76!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(505.3533!, 43.18!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'xrCertificates
        '
        Me.xrCertificates.CanGrow = False
        Me.xrCertificates.Dpi = 254.0!
        Me.xrCertificates.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrCertificates.LocationFloat = New DevExpress.Utils.PointFloat(148.1677!, 465.4973!)
        Me.xrCertificates.Multiline = True
        Me.xrCertificates.Name = "xrCertificates"
        Me.xrCertificates.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrCertificates.SizeF = New System.Drawing.SizeF(1100.666!, 75.20554!)
        Me.xrCertificates.StylePriority.UseFont = False
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.PreferenceKey", "{0:n2}")})
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1827.667!, 86.78362!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(156.7069!, 50.48258!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrLabel8
        '
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.TarrifQuota", "{0:n2}")})
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1827.667!, 172.7203!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(156.7069!, 43.18008!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'xrTotals
        '
        Me.xrTotals.Dpi = 254.0!
        Me.xrTotals.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrTotals.LocationFloat = New DevExpress.Utils.PointFloat(1066.8!, 482.6001!)
        Me.xrTotals.Name = "xrTotals"
        Me.xrTotals.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25, Me.XrTableRow26, Me.XrTableRow27, Me.XrTableRow28, Me.XrTableRow29, Me.XrTableRow30, Me.XrTableRow31, Me.XrTableRow32})
        Me.xrTotals.SizeF = New System.Drawing.SizeF(898.4192!, 345.44!)
        Me.xrTotals.StylePriority.UseFont = False
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID22, Me.xrTaxNetValue22, Me.xr111, Me.XrTableCell4})
        Me.XrTableRow25.Dpi = 254.0!
        Me.XrTableRow25.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.StylePriority.UseFont = False
        Me.XrTableRow25.Weight = 0.40800007324220067
        '
        'xrTaxID22
        '
        Me.xrTaxID22.CanGrow = False
        Me.xrTaxID22.Dpi = 254.0!
        Me.xrTaxID22.Name = "xrTaxID22"
        Me.xrTaxID22.Weight = 0.45058384719136413
        '
        'xrTaxNetValue22
        '
        Me.xrTaxNetValue22.CanGrow = False
        Me.xrTaxNetValue22.Dpi = 254.0!
        Me.xrTaxNetValue22.Name = "xrTaxNetValue22"
        Me.xrTaxNetValue22.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue22.Weight = 0.6961948164973026
        '
        'xr111
        '
        Me.xr111.CanGrow = False
        Me.xr111.Dpi = 254.0!
        Me.xr111.Name = "xr111"
        Me.xr111.StylePriority.UseTextAlignment = False
        Me.xr111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xr111.Weight = 0.8499228250402917
        '
        'XrTableCell4
        '
        Me.XrTableCell4.CanGrow = False
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell4.Weight = 1.0032985112710415
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID23, Me.xrTaxNetValue23, Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow26.Dpi = 254.0!
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Weight = 0.40800007324220067
        '
        'xrTaxID23
        '
        Me.xrTaxID23.CanGrow = False
        Me.xrTaxID23.Dpi = 254.0!
        Me.xrTaxID23.Name = "xrTaxID23"
        Me.xrTaxID23.Weight = 0.45058384719136413
        '
        'xrTaxNetValue23
        '
        Me.xrTaxNetValue23.CanGrow = False
        Me.xrTaxNetValue23.Dpi = 254.0!
        Me.xrTaxNetValue23.Name = "xrTaxNetValue23"
        Me.xrTaxNetValue23.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue23.Weight = 0.6961948164973026
        '
        'XrTableCell9
        '
        Me.XrTableCell9.CanGrow = False
        Me.XrTableCell9.Dpi = 254.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell9.Weight = 0.8499228250402917
        '
        'XrTableCell10
        '
        Me.XrTableCell10.CanGrow = False
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell10.Weight = 1.0032985112710415
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID24, Me.xrTaxNetValue24, Me.XrTableCell15, Me.XrTableCell18})
        Me.XrTableRow27.Dpi = 254.0!
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Weight = 0.40800007324220067
        '
        'xrTaxID24
        '
        Me.xrTaxID24.CanGrow = False
        Me.xrTaxID24.Dpi = 254.0!
        Me.xrTaxID24.Name = "xrTaxID24"
        Me.xrTaxID24.Weight = 0.45058384719136413
        '
        'xrTaxNetValue24
        '
        Me.xrTaxNetValue24.CanGrow = False
        Me.xrTaxNetValue24.Dpi = 254.0!
        Me.xrTaxNetValue24.Name = "xrTaxNetValue24"
        Me.xrTaxNetValue24.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue24.Weight = 0.6961948164973026
        '
        'XrTableCell15
        '
        Me.XrTableCell15.CanGrow = False
        Me.XrTableCell15.Dpi = 254.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell15.Weight = 0.8499228250402917
        '
        'XrTableCell18
        '
        Me.XrTableCell18.CanGrow = False
        Me.XrTableCell18.Dpi = 254.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell18.Weight = 1.0032985112710415
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID25, Me.xrTaxNetValue25, Me.XrTableCell22, Me.XrTableCell23})
        Me.XrTableRow28.Dpi = 254.0!
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Weight = 0.40800007324220067
        '
        'xrTaxID25
        '
        Me.xrTaxID25.CanGrow = False
        Me.xrTaxID25.Dpi = 254.0!
        Me.xrTaxID25.Name = "xrTaxID25"
        Me.xrTaxID25.Weight = 0.45058384719136413
        '
        'xrTaxNetValue25
        '
        Me.xrTaxNetValue25.CanGrow = False
        Me.xrTaxNetValue25.Dpi = 254.0!
        Me.xrTaxNetValue25.Name = "xrTaxNetValue25"
        Me.xrTaxNetValue25.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue25.Weight = 0.6961948164973026
        '
        'XrTableCell22
        '
        Me.XrTableCell22.CanGrow = False
        Me.XrTableCell22.Dpi = 254.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell22.Weight = 0.8499228250402917
        '
        'XrTableCell23
        '
        Me.XrTableCell23.CanGrow = False
        Me.XrTableCell23.Dpi = 254.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell23.Weight = 1.0032985112710415
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID26, Me.xrTaxNetValue26, Me.XrTableCell27, Me.XrTableCell28})
        Me.XrTableRow29.Dpi = 254.0!
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Weight = 0.40800007324220067
        '
        'xrTaxID26
        '
        Me.xrTaxID26.CanGrow = False
        Me.xrTaxID26.Dpi = 254.0!
        Me.xrTaxID26.Name = "xrTaxID26"
        Me.xrTaxID26.Weight = 0.45058384719136413
        '
        'xrTaxNetValue26
        '
        Me.xrTaxNetValue26.CanGrow = False
        Me.xrTaxNetValue26.Dpi = 254.0!
        Me.xrTaxNetValue26.Name = "xrTaxNetValue26"
        Me.xrTaxNetValue26.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue26.Weight = 0.6961948164973026
        '
        'XrTableCell27
        '
        Me.XrTableCell27.CanGrow = False
        Me.XrTableCell27.Dpi = 254.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell27.Weight = 0.8499228250402917
        '
        'XrTableCell28
        '
        Me.XrTableCell28.CanGrow = False
        Me.XrTableCell28.Dpi = 254.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell28.Weight = 1.0032985112710415
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID27, Me.xrTaxNetValue27, Me.XrTableCell32, Me.XrTableCell33})
        Me.XrTableRow30.Dpi = 254.0!
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Weight = 0.40800007324220067
        '
        'xrTaxID27
        '
        Me.xrTaxID27.CanGrow = False
        Me.xrTaxID27.Dpi = 254.0!
        Me.xrTaxID27.Name = "xrTaxID27"
        Me.xrTaxID27.Weight = 0.45058384719136413
        '
        'xrTaxNetValue27
        '
        Me.xrTaxNetValue27.CanGrow = False
        Me.xrTaxNetValue27.Dpi = 254.0!
        Me.xrTaxNetValue27.Name = "xrTaxNetValue27"
        Me.xrTaxNetValue27.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue27.Weight = 0.6961948164973026
        '
        'XrTableCell32
        '
        Me.XrTableCell32.CanGrow = False
        Me.XrTableCell32.Dpi = 254.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell32.Weight = 0.8499228250402917
        '
        'XrTableCell33
        '
        Me.XrTableCell33.CanGrow = False
        Me.XrTableCell33.Dpi = 254.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell33.Weight = 1.0032985112710415
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID28, Me.xrTaxNetValue28, Me.XrTableCell37, Me.XrTableCell38})
        Me.XrTableRow31.Dpi = 254.0!
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Weight = 0.40800007324220067
        '
        'xrTaxID28
        '
        Me.xrTaxID28.CanGrow = False
        Me.xrTaxID28.Dpi = 254.0!
        Me.xrTaxID28.Name = "xrTaxID28"
        Me.xrTaxID28.Weight = 0.45058384719136413
        '
        'xrTaxNetValue28
        '
        Me.xrTaxNetValue28.CanGrow = False
        Me.xrTaxNetValue28.Dpi = 254.0!
        Me.xrTaxNetValue28.Name = "xrTaxNetValue28"
        Me.xrTaxNetValue28.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue28.Weight = 0.6961948164973026
        '
        'XrTableCell37
        '
        Me.XrTableCell37.CanGrow = False
        Me.XrTableCell37.Dpi = 254.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell37.Weight = 0.8499228250402917
        '
        'XrTableCell38
        '
        Me.XrTableCell38.CanGrow = False
        Me.XrTableCell38.Dpi = 254.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.StylePriority.UseTextAlignment = False
        Me.XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell38.Weight = 1.0032985112710415
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell43, Me.xrTotalTax, Me.XrTableCell46, Me.XrTableCell47})
        Me.XrTableRow32.Dpi = 254.0!
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Weight = 0.4080000732422
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Dpi = 254.0!
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Weight = 0.45058384719136413
        '
        'xrTotalTax
        '
        Me.xrTotalTax.Dpi = 254.0!
        Me.xrTotalTax.Name = "xrTotalTax"
        Me.xrTotalTax.StylePriority.UseTextAlignment = False
        Me.xrTotalTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTotalTax.Weight = 0.6961948164973026
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Dpi = 254.0!
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Weight = 0.8499228250402917
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Dpi = 254.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.StylePriority.UseTextAlignment = False
        Me.XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell47.Weight = 1.0032985112710415
        '
        'xrCargoValue
        '
        Me.xrCargoValue.CanGrow = False
        Me.xrCargoValue.Dpi = 254.0!
        Me.xrCargoValue.Font = New System.Drawing.Font("Segoe UI Semibold", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrCargoValue.LocationFloat = New DevExpress.Utils.PointFloat(148.1676!, 351.3723!)
        Me.xrCargoValue.Multiline = True
        Me.xrCargoValue.Name = "xrCargoValue"
        Me.xrCargoValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrCargoValue.SizeF = New System.Drawing.SizeF(1100.666!, 114.1252!)
        Me.xrCargoValue.StylePriority.UseFont = False
        '
        'DocT1
        '
        Me.DocT1.DataSetName = "docT1"
        Me.DocT1.Locale = New System.Globalization.CultureInfo("")
        Me.DocT1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptT1BIS
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "T1_Cargoes"
        Me.DataSource = Me.DocT1
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(51, 53, 48, 50)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 31.75!
        Me.Version = "12.1"
        Me.Watermark.Image = CType(resources.GetObject("rptT1BIS.Watermark.Image"), System.Drawing.Image)
        Me.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.PageFooter, 0)
        Me.Controls.SetChildIndex(Me.PageHeader, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.xrTaxTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrTaxTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrTaxTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrTotals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
