Partial Class rptEDEBIS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEDEBIS))
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrCertificates = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrDescription = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrPreviousDocument = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrSpecialMentions = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrMsgReceiver = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrEDEType = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.xrTaxTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValueSum3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValueSum2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxTable = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxBaseValue7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPercent7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxPayment7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValueSum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DocEDE1 = New XMLCreate.docEDE()
        Me.xrTotals = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xr111 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrTaxID28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTaxNetValue28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTotalTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.xrTaxTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrTaxTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrTaxTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocEDE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrTotals, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel51, Me.XrLabel33, Me.xrCertificates, Me.XrLabel35, Me.XrLabel34, Me.XrLabel36, Me.xrDescription, Me.XrLabel38, Me.XrLabel39, Me.XrLabel40, Me.XrLabel41, Me.XrLabel42, Me.XrLabel43, Me.XrLabel44, Me.XrLabel45, Me.XrLabel46, Me.xrPreviousDocument, Me.XrLabel47, Me.XrLabel48, Me.XrLabel49, Me.XrLabel50, Me.xrSpecialMentions, Me.XrLabel52, Me.XrLabel53})
        Me.Detail.HeightF = 228.0!
        Me.Detail.Name = "Detail"
        '
        'XrLabel51
        '
        Me.XrLabel51.CanGrow = False
        Me.XrLabel51.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.TarrifQuota", "{0:n2}")})
        Me.XrLabel51.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(716.7084!, 68.00016!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(59.29163!, 17.0!)
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.Text = "XrLabel51"
        '
        'XrLabel33
        '
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.PreferenceKey", "{0:n2}")})
        Me.XrLabel33.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(716.7084!, 34.16678!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(59.29163!, 19.87497!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.Text = "XrLabel33"
        '
        'xrCertificates
        '
        Me.xrCertificates.CanGrow = False
        Me.xrCertificates.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrCertificates.LocationFloat = New DevExpress.Utils.PointFloat(58.33378!, 172.4169!)
        Me.xrCertificates.Multiline = True
        Me.xrCertificates.Name = "xrCertificates"
        Me.xrCertificates.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCertificates.SizeF = New System.Drawing.SizeF(433.3331!, 35.0!)
        Me.xrCertificates.StylePriority.UseFont = False
        '
        'XrLabel35
        '
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.MarksAndNumbers")})
        Me.XrLabel35.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(58.33331!, 21.16667!)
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
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(58.33331!, 4.166666!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(369.3333!, 17.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "XrLabel34"
        '
        'XrLabel36
        '
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Containers")})
        Me.XrLabel36.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(58.33335!, 44.16677!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(433.3335!, 19.87506!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.Text = "XrLabel36"
        '
        'xrDescription
        '
        Me.xrDescription.CanGrow = False
        Me.xrDescription.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrDescription.LocationFloat = New DevExpress.Utils.PointFloat(58.33331!, 64.04177!)
        Me.xrDescription.Multiline = True
        Me.xrDescription.Name = "xrDescription"
        Me.xrDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrDescription.SizeF = New System.Drawing.SizeF(433.3331!, 73.37504!)
        Me.xrDescription.StylePriority.UseFont = False
        '
        'XrLabel38
        '
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.CargoSeqNr")})
        Me.XrLabel38.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(455.2083!, 4.166666!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(36.45822!, 31.41669!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.Text = "XrLabel38"
        '
        'XrLabel39
        '
        Me.XrLabel39.CanGrow = False
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Taric")})
        Me.XrLabel39.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(503.1248!, 4.166666!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(127.0832!, 17.0!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.Text = "XrLabel39"
        '
        'XrLabel40
        '
        Me.XrLabel40.CanGrow = False
        Me.XrLabel40.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.TaricB")})
        Me.XrLabel40.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(633.3327!, 4.166666!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(147.9166!, 17.0!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.Text = "XrLabel40"
        '
        'XrLabel41
        '
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.CargoOrigin")})
        Me.XrLabel41.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(509.0!, 34.16678!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(69.79163!, 19.87503!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.Text = "XrLabel41"
        '
        'XrLabel42
        '
        Me.XrLabel42.CanGrow = False
        Me.XrLabel42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.GrossMass", "{0:n2}")})
        Me.XrLabel42.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(599.9996!, 34.16678!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(93.75006!, 19.87503!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.Text = "XrLabel42"
        '
        'XrLabel43
        '
        Me.XrLabel43.CanGrow = False
        Me.XrLabel43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.CustomsProcedureKey")})
        Me.XrLabel43.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(503.1248!, 68.00024!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(26.99994!, 16.99999!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.Text = "XrLabel43"
        '
        'XrLabel44
        '
        Me.XrLabel44.CanGrow = False
        Me.XrLabel44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.OldCustomsProcedureKey")})
        Me.XrLabel44.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(531.9996!, 68.00024!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(32.29163!, 16.99999!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.Text = "XrLabel44"
        '
        'XrLabel45
        '
        Me.XrLabel45.CanGrow = False
        Me.XrLabel45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Code37bKey")})
        Me.XrLabel45.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(564.9996!, 69.29182!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(32.29163!, 15.70834!)
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.Text = "XrLabel45"
        '
        'XrLabel46
        '
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.NetMass", "{0:n2}")})
        Me.XrLabel46.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(599.9996!, 68.00022!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(93.75006!, 17.00002!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.Text = "XrLabel46"
        '
        'xrPreviousDocument
        '
        Me.xrPreviousDocument.CanGrow = False
        Me.xrPreviousDocument.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrPreviousDocument.LocationFloat = New DevExpress.Utils.PointFloat(503.1248!, 94.16681!)
        Me.xrPreviousDocument.Name = "xrPreviousDocument"
        Me.xrPreviousDocument.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPreviousDocument.SizeF = New System.Drawing.SizeF(271.4167!, 15.70838!)
        Me.xrPreviousDocument.StylePriority.UseFont = False
        '
        'XrLabel47
        '
        Me.XrLabel47.CanGrow = False
        Me.XrLabel47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.SupplementaryUnits", "{0:n2}")})
        Me.XrLabel47.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 128.1668!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(93.75009!, 17.00002!)
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.Text = "XrLabel47"
        '
        'XrLabel48
        '
        Me.XrLabel48.CanGrow = False
        Me.XrLabel48.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.StatisticalValue", "{0:n2}")})
        Me.XrLabel48.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(633.3331!, 193.0002!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(101.0416!, 19.875!)
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.Text = "XrLabel48"
        '
        'XrLabel49
        '
        Me.XrLabel49.CanGrow = False
        Me.XrLabel49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Code44aKey")})
        Me.XrLabel49.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 193.0002!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(32.29166!, 17.0!)
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.Text = "XrLabel49"
        '
        'XrLabel50
        '
        Me.XrLabel50.CanGrow = False
        Me.XrLabel50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Code44bKey")})
        Me.XrLabel50.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(537.2917!, 193.0002!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(32.29163!, 17.0!)
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.Text = "XrLabel50"
        '
        'xrSpecialMentions
        '
        Me.xrSpecialMentions.CanGrow = False
        Me.xrSpecialMentions.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrSpecialMentions.LocationFloat = New DevExpress.Utils.PointFloat(58.33331!, 137.4169!)
        Me.xrSpecialMentions.Multiline = True
        Me.xrSpecialMentions.Name = "xrSpecialMentions"
        Me.xrSpecialMentions.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrSpecialMentions.SizeF = New System.Drawing.SizeF(433.3331!, 35.0!)
        Me.xrSpecialMentions.StylePriority.UseFont = False
        '
        'XrLabel52
        '
        Me.XrLabel52.CanGrow = False
        Me.XrLabel52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.Code43")})
        Me.XrLabel52.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(640.6252!, 153.0001!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(32.29163!, 17.00002!)
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.Text = "XrLabel52"
        '
        'XrLabel53
        '
        Me.XrLabel53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Cargoes.DeferredPaymentKey")})
        Me.XrLabel53.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(505.0!, 153.0001!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(94.79166!, 17.00002!)
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.Text = "XrLabel53"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrLabel6, Me.xrMsgReceiver, Me.XrLabel61, Me.XrLabel60, Me.XrLabel56, Me.XrLabel55, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1, Me.xrEDEType})
        Me.PageHeader.HeightF = 112.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(748.9374!, 23.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.Number
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(21.66656!, 23.0!)
        Me.XrPageInfo1.Visible = False
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DeclarationDate", "{0:dd/MM/yyyy}")})
        Me.XrLabel6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(537.2886!, 44.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(198.958!, 17.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'xrMsgReceiver
        '
        Me.xrMsgReceiver.CanGrow = False
        Me.xrMsgReceiver.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrMsgReceiver.LocationFloat = New DevExpress.Utils.PointFloat(537.2882!, 10.00001!)
        Me.xrMsgReceiver.Name = "xrMsgReceiver"
        Me.xrMsgReceiver.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrMsgReceiver.SizeF = New System.Drawing.SizeF(197.0864!, 17.0!)
        Me.xrMsgReceiver.StylePriority.UseFont = False
        '
        'XrLabel61
        '
        Me.XrLabel61.CanGrow = False
        Me.XrLabel61.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(537.2882!, 65.0!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(198.9581!, 17.00001!)
        Me.XrLabel61.StylePriority.UseFont = False
        Me.XrLabel61.Text = "ΑΡ.ΠΑΡ."
        '
        'XrLabel60
        '
        Me.XrLabel60.CanGrow = False
        Me.XrLabel60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.MRN")})
        Me.XrLabel60.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(537.2886!, 82.0!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(197.0829!, 17.0!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.Text = "XrLabel60"
        '
        'XrLabel56
        '
        Me.XrLabel56.CanGrow = False
        Me.XrLabel56.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.DeclarationTypeB")})
        Me.XrLabel56.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(456.25!, 29.0!)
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
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(420.8335!, 29.0!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.Text = "XrLabel55"
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsignorPostalCode")})
        Me.XrLabel5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(58.33331!, 82.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(67.49673!, 17.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsignorCityName")})
        Me.XrLabel4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(125.83!, 82.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(178.3365!, 17.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EDE_Operation.ConsignorAddressStreet")})
        Me.XrLabel3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(58.33331!, 65.0!)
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
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(58.33331!, 47.58335!)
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
        Me.xrEDEType.LocationFloat = New DevExpress.Utils.PointFloat(250.0!, 7.0!)
        Me.xrEDEType.Name = "xrEDEType"
        Me.xrEDEType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrEDEType.SizeF = New System.Drawing.SizeF(206.2498!, 22.0!)
        Me.xrEDEType.StylePriority.UseFont = False
        Me.xrEDEType.StylePriority.UseTextAlignment = False
        Me.xrEDEType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrTotals, Me.xrTaxTable3, Me.xrTaxTable2, Me.xrTaxTable})
        Me.PageFooter.HeightF = 342.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'xrTaxTable3
        '
        Me.xrTaxTable3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrTaxTable3.LocationFloat = New DevExpress.Utils.PointFloat(58.32996!, 190.0!)
        Me.xrTaxTable3.Name = "xrTaxTable3"
        Me.xrTaxTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17, Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow20, Me.XrTableRow21, Me.XrTableRow22, Me.XrTableRow23, Me.XrTableRow24})
        Me.xrTaxTable3.SizeF = New System.Drawing.SizeF(353.7084!, 136.0!)
        Me.xrTaxTable3.StylePriority.UseFont = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID15, Me.xrTaxBaseValue15, Me.xrTaxPercent15, Me.xrTaxNetValue15, Me.xrTaxPayment15})
        Me.XrTableRow17.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.StylePriority.UseFont = False
        Me.XrTableRow17.Weight = 0.40800007324220067R
        '
        'xrTaxID15
        '
        Me.xrTaxID15.CanGrow = False
        Me.xrTaxID15.Name = "xrTaxID15"
        Me.xrTaxID15.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue15
        '
        Me.xrTaxBaseValue15.CanGrow = False
        Me.xrTaxBaseValue15.Name = "xrTaxBaseValue15"
        Me.xrTaxBaseValue15.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue15.Weight = 0.69619481649730263R
        '
        'xrTaxPercent15
        '
        Me.xrTaxPercent15.CanGrow = False
        Me.xrTaxPercent15.Name = "xrTaxPercent15"
        Me.xrTaxPercent15.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent15.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue15
        '
        Me.xrTaxNetValue15.CanGrow = False
        Me.xrTaxNetValue15.Name = "xrTaxNetValue15"
        Me.xrTaxNetValue15.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue15.Weight = 0.7932029077056064R
        '
        'xrTaxPayment15
        '
        Me.xrTaxPayment15.CanGrow = False
        Me.xrTaxPayment15.Name = "xrTaxPayment15"
        Me.xrTaxPayment15.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment15.Weight = 0.21009560356543503R
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID16, Me.xrTaxBaseValue16, Me.xrTaxPercent16, Me.xrTaxNetValue16, Me.xrTaxPayment16})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Weight = 0.40800007324220067R
        '
        'xrTaxID16
        '
        Me.xrTaxID16.CanGrow = False
        Me.xrTaxID16.Name = "xrTaxID16"
        Me.xrTaxID16.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue16
        '
        Me.xrTaxBaseValue16.CanGrow = False
        Me.xrTaxBaseValue16.Name = "xrTaxBaseValue16"
        Me.xrTaxBaseValue16.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue16.Weight = 0.69619481649730263R
        '
        'xrTaxPercent16
        '
        Me.xrTaxPercent16.CanGrow = False
        Me.xrTaxPercent16.Name = "xrTaxPercent16"
        Me.xrTaxPercent16.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent16.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue16
        '
        Me.xrTaxNetValue16.CanGrow = False
        Me.xrTaxNetValue16.Name = "xrTaxNetValue16"
        Me.xrTaxNetValue16.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue16.Weight = 0.7932029077056064R
        '
        'xrTaxPayment16
        '
        Me.xrTaxPayment16.CanGrow = False
        Me.xrTaxPayment16.Name = "xrTaxPayment16"
        Me.xrTaxPayment16.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment16.Weight = 0.21009560356543503R
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID17, Me.xrTaxBaseValue17, Me.xrTaxPercent17, Me.xrTaxNetValue17, Me.xrTaxPayment17})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Weight = 0.40800007324220067R
        '
        'xrTaxID17
        '
        Me.xrTaxID17.CanGrow = False
        Me.xrTaxID17.Name = "xrTaxID17"
        Me.xrTaxID17.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue17
        '
        Me.xrTaxBaseValue17.CanGrow = False
        Me.xrTaxBaseValue17.Name = "xrTaxBaseValue17"
        Me.xrTaxBaseValue17.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue17.Weight = 0.69619481649730263R
        '
        'xrTaxPercent17
        '
        Me.xrTaxPercent17.CanGrow = False
        Me.xrTaxPercent17.Name = "xrTaxPercent17"
        Me.xrTaxPercent17.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent17.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue17
        '
        Me.xrTaxNetValue17.CanGrow = False
        Me.xrTaxNetValue17.Name = "xrTaxNetValue17"
        Me.xrTaxNetValue17.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue17.Weight = 0.7932029077056064R
        '
        'xrTaxPayment17
        '
        Me.xrTaxPayment17.CanGrow = False
        Me.xrTaxPayment17.Name = "xrTaxPayment17"
        Me.xrTaxPayment17.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment17.Weight = 0.21009560356543503R
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID18, Me.xrTaxBaseValue18, Me.xrTaxPercent18, Me.xrTaxNetValue18, Me.xrTaxPayment18})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Weight = 0.40800007324220067R
        '
        'xrTaxID18
        '
        Me.xrTaxID18.CanGrow = False
        Me.xrTaxID18.Name = "xrTaxID18"
        Me.xrTaxID18.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue18
        '
        Me.xrTaxBaseValue18.CanGrow = False
        Me.xrTaxBaseValue18.Name = "xrTaxBaseValue18"
        Me.xrTaxBaseValue18.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue18.Weight = 0.69619481649730263R
        '
        'xrTaxPercent18
        '
        Me.xrTaxPercent18.CanGrow = False
        Me.xrTaxPercent18.Name = "xrTaxPercent18"
        Me.xrTaxPercent18.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent18.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue18
        '
        Me.xrTaxNetValue18.CanGrow = False
        Me.xrTaxNetValue18.Name = "xrTaxNetValue18"
        Me.xrTaxNetValue18.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue18.Weight = 0.7932029077056064R
        '
        'xrTaxPayment18
        '
        Me.xrTaxPayment18.CanGrow = False
        Me.xrTaxPayment18.Name = "xrTaxPayment18"
        Me.xrTaxPayment18.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment18.Weight = 0.21009560356543503R
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID19, Me.xrTaxBaseValue19, Me.xrTaxPercent19, Me.xrTaxNetValue19, Me.xrTaxPayment19})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Weight = 0.40800007324220067R
        '
        'xrTaxID19
        '
        Me.xrTaxID19.CanGrow = False
        Me.xrTaxID19.Name = "xrTaxID19"
        Me.xrTaxID19.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue19
        '
        Me.xrTaxBaseValue19.CanGrow = False
        Me.xrTaxBaseValue19.Name = "xrTaxBaseValue19"
        Me.xrTaxBaseValue19.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue19.Weight = 0.69619481649730263R
        '
        'xrTaxPercent19
        '
        Me.xrTaxPercent19.CanGrow = False
        Me.xrTaxPercent19.Name = "xrTaxPercent19"
        Me.xrTaxPercent19.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent19.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue19
        '
        Me.xrTaxNetValue19.CanGrow = False
        Me.xrTaxNetValue19.Name = "xrTaxNetValue19"
        Me.xrTaxNetValue19.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue19.Weight = 0.7932029077056064R
        '
        'xrTaxPayment19
        '
        Me.xrTaxPayment19.CanGrow = False
        Me.xrTaxPayment19.Name = "xrTaxPayment19"
        Me.xrTaxPayment19.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment19.Weight = 0.21009560356543503R
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID20, Me.xrTaxBaseValue20, Me.xrTaxPercent20, Me.xrTaxNetValue20, Me.xrTaxPayment20})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Weight = 0.40800007324220067R
        '
        'xrTaxID20
        '
        Me.xrTaxID20.CanGrow = False
        Me.xrTaxID20.Name = "xrTaxID20"
        Me.xrTaxID20.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue20
        '
        Me.xrTaxBaseValue20.CanGrow = False
        Me.xrTaxBaseValue20.Name = "xrTaxBaseValue20"
        Me.xrTaxBaseValue20.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue20.Weight = 0.69619481649730263R
        '
        'xrTaxPercent20
        '
        Me.xrTaxPercent20.CanGrow = False
        Me.xrTaxPercent20.Name = "xrTaxPercent20"
        Me.xrTaxPercent20.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent20.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue20
        '
        Me.xrTaxNetValue20.CanGrow = False
        Me.xrTaxNetValue20.Name = "xrTaxNetValue20"
        Me.xrTaxNetValue20.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue20.Weight = 0.7932029077056064R
        '
        'xrTaxPayment20
        '
        Me.xrTaxPayment20.CanGrow = False
        Me.xrTaxPayment20.Name = "xrTaxPayment20"
        Me.xrTaxPayment20.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment20.Weight = 0.21009560356543503R
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID21, Me.xrTaxBaseValue21, Me.xrTaxPercent21, Me.xrTaxNetValue21, Me.xrTaxPayment21})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Weight = 0.40800007324220067R
        '
        'xrTaxID21
        '
        Me.xrTaxID21.CanGrow = False
        Me.xrTaxID21.Name = "xrTaxID21"
        Me.xrTaxID21.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue21
        '
        Me.xrTaxBaseValue21.CanGrow = False
        Me.xrTaxBaseValue21.Name = "xrTaxBaseValue21"
        Me.xrTaxBaseValue21.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue21.Weight = 0.69619481649730263R
        '
        'xrTaxPercent21
        '
        Me.xrTaxPercent21.CanGrow = False
        Me.xrTaxPercent21.Name = "xrTaxPercent21"
        Me.xrTaxPercent21.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent21.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue21
        '
        Me.xrTaxNetValue21.CanGrow = False
        Me.xrTaxNetValue21.Name = "xrTaxNetValue21"
        Me.xrTaxNetValue21.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue21.Weight = 0.7932029077056064R
        '
        'xrTaxPayment21
        '
        Me.xrTaxPayment21.CanGrow = False
        Me.xrTaxPayment21.Name = "xrTaxPayment21"
        Me.xrTaxPayment21.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment21.Weight = 0.21009560356543503R
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.xrTaxNetValueSum3, Me.XrTableCell84})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Weight = 0.4080000732422R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Weight = 0.45058384719136413R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Weight = 0.69619481649730263R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Weight = 0.84992282504029168R
        '
        'xrTaxNetValueSum3
        '
        Me.xrTaxNetValueSum3.Name = "xrTaxNetValueSum3"
        Me.xrTaxNetValueSum3.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValueSum3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.xrTaxNetValueSum3.Weight = 0.7932029077056064R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.StylePriority.UseTextAlignment = False
        Me.XrTableCell84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell84.Weight = 0.21009560356543503R
        '
        'xrTaxTable2
        '
        Me.xrTaxTable2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrTaxTable2.LocationFloat = New DevExpress.Utils.PointFloat(420.0!, 27.00001!)
        Me.xrTaxTable2.Name = "xrTaxTable2"
        Me.xrTaxTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow13, Me.XrTableRow14, Me.XrTableRow15, Me.XrTableRow16})
        Me.xrTaxTable2.SizeF = New System.Drawing.SizeF(353.7083!, 136.0!)
        Me.xrTaxTable2.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID8, Me.xrTaxBaseValue8, Me.xrTaxPercent8, Me.xrTaxNetValue8, Me.xrTaxPayment8})
        Me.XrTableRow1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseFont = False
        Me.XrTableRow1.Weight = 0.40800007324220067R
        '
        'xrTaxID8
        '
        Me.xrTaxID8.CanGrow = False
        Me.xrTaxID8.Name = "xrTaxID8"
        Me.xrTaxID8.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue8
        '
        Me.xrTaxBaseValue8.CanGrow = False
        Me.xrTaxBaseValue8.Name = "xrTaxBaseValue8"
        Me.xrTaxBaseValue8.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue8.Weight = 0.69619481649730263R
        '
        'xrTaxPercent8
        '
        Me.xrTaxPercent8.CanGrow = False
        Me.xrTaxPercent8.Name = "xrTaxPercent8"
        Me.xrTaxPercent8.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent8.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue8
        '
        Me.xrTaxNetValue8.CanGrow = False
        Me.xrTaxNetValue8.Name = "xrTaxNetValue8"
        Me.xrTaxNetValue8.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue8.Weight = 0.7932029077056064R
        '
        'xrTaxPayment8
        '
        Me.xrTaxPayment8.CanGrow = False
        Me.xrTaxPayment8.Name = "xrTaxPayment8"
        Me.xrTaxPayment8.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment8.Weight = 0.21009560356543503R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID9, Me.xrTaxBaseValue9, Me.xrTaxPercent9, Me.xrTaxNetValue9, Me.xrTaxPayment9})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.40800007324220067R
        '
        'xrTaxID9
        '
        Me.xrTaxID9.CanGrow = False
        Me.xrTaxID9.Name = "xrTaxID9"
        Me.xrTaxID9.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue9
        '
        Me.xrTaxBaseValue9.CanGrow = False
        Me.xrTaxBaseValue9.Name = "xrTaxBaseValue9"
        Me.xrTaxBaseValue9.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue9.Weight = 0.69619481649730263R
        '
        'xrTaxPercent9
        '
        Me.xrTaxPercent9.CanGrow = False
        Me.xrTaxPercent9.Name = "xrTaxPercent9"
        Me.xrTaxPercent9.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent9.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue9
        '
        Me.xrTaxNetValue9.CanGrow = False
        Me.xrTaxNetValue9.Name = "xrTaxNetValue9"
        Me.xrTaxNetValue9.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue9.Weight = 0.7932029077056064R
        '
        'xrTaxPayment9
        '
        Me.xrTaxPayment9.CanGrow = False
        Me.xrTaxPayment9.Name = "xrTaxPayment9"
        Me.xrTaxPayment9.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment9.Weight = 0.21009560356543503R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID10, Me.xrTaxBaseValue10, Me.xrTaxPercent10, Me.xrTaxNetValue10, Me.xrTaxPayment10})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 0.40800007324220067R
        '
        'xrTaxID10
        '
        Me.xrTaxID10.CanGrow = False
        Me.xrTaxID10.Name = "xrTaxID10"
        Me.xrTaxID10.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue10
        '
        Me.xrTaxBaseValue10.CanGrow = False
        Me.xrTaxBaseValue10.Name = "xrTaxBaseValue10"
        Me.xrTaxBaseValue10.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue10.Weight = 0.69619481649730263R
        '
        'xrTaxPercent10
        '
        Me.xrTaxPercent10.CanGrow = False
        Me.xrTaxPercent10.Name = "xrTaxPercent10"
        Me.xrTaxPercent10.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent10.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue10
        '
        Me.xrTaxNetValue10.CanGrow = False
        Me.xrTaxNetValue10.Name = "xrTaxNetValue10"
        Me.xrTaxNetValue10.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue10.Weight = 0.7932029077056064R
        '
        'xrTaxPayment10
        '
        Me.xrTaxPayment10.CanGrow = False
        Me.xrTaxPayment10.Name = "xrTaxPayment10"
        Me.xrTaxPayment10.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment10.Weight = 0.21009560356543503R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID11, Me.xrTaxBaseValue11, Me.xrTaxPercent11, Me.xrTaxNetValue11, Me.xrTaxPayment11})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 0.40800007324220067R
        '
        'xrTaxID11
        '
        Me.xrTaxID11.CanGrow = False
        Me.xrTaxID11.Name = "xrTaxID11"
        Me.xrTaxID11.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue11
        '
        Me.xrTaxBaseValue11.CanGrow = False
        Me.xrTaxBaseValue11.Name = "xrTaxBaseValue11"
        Me.xrTaxBaseValue11.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue11.Weight = 0.69619481649730263R
        '
        'xrTaxPercent11
        '
        Me.xrTaxPercent11.CanGrow = False
        Me.xrTaxPercent11.Name = "xrTaxPercent11"
        Me.xrTaxPercent11.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent11.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue11
        '
        Me.xrTaxNetValue11.CanGrow = False
        Me.xrTaxNetValue11.Name = "xrTaxNetValue11"
        Me.xrTaxNetValue11.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue11.Weight = 0.7932029077056064R
        '
        'xrTaxPayment11
        '
        Me.xrTaxPayment11.CanGrow = False
        Me.xrTaxPayment11.Name = "xrTaxPayment11"
        Me.xrTaxPayment11.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment11.Weight = 0.21009560356543503R
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID12, Me.xrTaxBaseValue12, Me.xrTaxPercent12, Me.xrTaxNetValue12, Me.xrTaxPayment12})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 0.40800007324220067R
        '
        'xrTaxID12
        '
        Me.xrTaxID12.CanGrow = False
        Me.xrTaxID12.Name = "xrTaxID12"
        Me.xrTaxID12.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue12
        '
        Me.xrTaxBaseValue12.CanGrow = False
        Me.xrTaxBaseValue12.Name = "xrTaxBaseValue12"
        Me.xrTaxBaseValue12.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue12.Weight = 0.69619481649730263R
        '
        'xrTaxPercent12
        '
        Me.xrTaxPercent12.CanGrow = False
        Me.xrTaxPercent12.Name = "xrTaxPercent12"
        Me.xrTaxPercent12.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent12.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue12
        '
        Me.xrTaxNetValue12.CanGrow = False
        Me.xrTaxNetValue12.Name = "xrTaxNetValue12"
        Me.xrTaxNetValue12.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue12.Weight = 0.7932029077056064R
        '
        'xrTaxPayment12
        '
        Me.xrTaxPayment12.CanGrow = False
        Me.xrTaxPayment12.Name = "xrTaxPayment12"
        Me.xrTaxPayment12.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment12.Weight = 0.21009560356543503R
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID13, Me.xrTaxBaseValue13, Me.xrTaxPercent13, Me.xrTaxNetValue13, Me.xrTaxPayment13})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 0.40800007324220067R
        '
        'xrTaxID13
        '
        Me.xrTaxID13.CanGrow = False
        Me.xrTaxID13.Name = "xrTaxID13"
        Me.xrTaxID13.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue13
        '
        Me.xrTaxBaseValue13.CanGrow = False
        Me.xrTaxBaseValue13.Name = "xrTaxBaseValue13"
        Me.xrTaxBaseValue13.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue13.Weight = 0.69619481649730263R
        '
        'xrTaxPercent13
        '
        Me.xrTaxPercent13.CanGrow = False
        Me.xrTaxPercent13.Name = "xrTaxPercent13"
        Me.xrTaxPercent13.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent13.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue13
        '
        Me.xrTaxNetValue13.CanGrow = False
        Me.xrTaxNetValue13.Name = "xrTaxNetValue13"
        Me.xrTaxNetValue13.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue13.Weight = 0.7932029077056064R
        '
        'xrTaxPayment13
        '
        Me.xrTaxPayment13.CanGrow = False
        Me.xrTaxPayment13.Name = "xrTaxPayment13"
        Me.xrTaxPayment13.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment13.Weight = 0.21009560356543503R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID14, Me.xrTaxBaseValue14, Me.xrTaxPercent14, Me.xrTaxNetValue14, Me.xrTaxPayment14})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 0.40800007324220067R
        '
        'xrTaxID14
        '
        Me.xrTaxID14.CanGrow = False
        Me.xrTaxID14.Name = "xrTaxID14"
        Me.xrTaxID14.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue14
        '
        Me.xrTaxBaseValue14.CanGrow = False
        Me.xrTaxBaseValue14.Name = "xrTaxBaseValue14"
        Me.xrTaxBaseValue14.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue14.Weight = 0.69619481649730263R
        '
        'xrTaxPercent14
        '
        Me.xrTaxPercent14.CanGrow = False
        Me.xrTaxPercent14.Name = "xrTaxPercent14"
        Me.xrTaxPercent14.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent14.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue14
        '
        Me.xrTaxNetValue14.CanGrow = False
        Me.xrTaxNetValue14.Name = "xrTaxNetValue14"
        Me.xrTaxNetValue14.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue14.Weight = 0.7932029077056064R
        '
        'xrTaxPayment14
        '
        Me.xrTaxPayment14.CanGrow = False
        Me.xrTaxPayment14.Name = "xrTaxPayment14"
        Me.xrTaxPayment14.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment14.Weight = 0.21009560356543503R
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42, Me.xrTaxNetValueSum2, Me.XrTableCell44})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Weight = 0.4080000732422R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Weight = 0.45058384719136413R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Weight = 0.69619481649730263R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Weight = 0.84992282504029168R
        '
        'xrTaxNetValueSum2
        '
        Me.xrTaxNetValueSum2.Name = "xrTaxNetValueSum2"
        Me.xrTaxNetValueSum2.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValueSum2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.xrTaxNetValueSum2.Weight = 0.7932029077056064R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.StylePriority.UseTextAlignment = False
        Me.XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell44.Weight = 0.21009560356543503R
        '
        'xrTaxTable
        '
        Me.xrTaxTable.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrTaxTable.LocationFloat = New DevExpress.Utils.PointFloat(58.32996!, 27.00001!)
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
        Me.XrTableRow5.Weight = 0.40800007324220067R
        '
        'xrTaxID1
        '
        Me.xrTaxID1.CanGrow = False
        Me.xrTaxID1.Name = "xrTaxID1"
        Me.xrTaxID1.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue1
        '
        Me.xrTaxBaseValue1.CanGrow = False
        Me.xrTaxBaseValue1.Name = "xrTaxBaseValue1"
        Me.xrTaxBaseValue1.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue1.Weight = 0.69619481649730263R
        '
        'xrTaxPercent1
        '
        Me.xrTaxPercent1.CanGrow = False
        Me.xrTaxPercent1.Name = "xrTaxPercent1"
        Me.xrTaxPercent1.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent1.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue1
        '
        Me.xrTaxNetValue1.CanGrow = False
        Me.xrTaxNetValue1.Name = "xrTaxNetValue1"
        Me.xrTaxNetValue1.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue1.Weight = 0.7932029077056064R
        '
        'xrTaxPayment1
        '
        Me.xrTaxPayment1.CanGrow = False
        Me.xrTaxPayment1.Name = "xrTaxPayment1"
        Me.xrTaxPayment1.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment1.Weight = 0.21009560356543503R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID2, Me.xrTaxBaseValue2, Me.xrTaxPercent2, Me.xrTaxNetValue2, Me.xrTaxPayment2})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 0.40800007324220067R
        '
        'xrTaxID2
        '
        Me.xrTaxID2.CanGrow = False
        Me.xrTaxID2.Name = "xrTaxID2"
        Me.xrTaxID2.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue2
        '
        Me.xrTaxBaseValue2.CanGrow = False
        Me.xrTaxBaseValue2.Name = "xrTaxBaseValue2"
        Me.xrTaxBaseValue2.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue2.Weight = 0.69619481649730263R
        '
        'xrTaxPercent2
        '
        Me.xrTaxPercent2.CanGrow = False
        Me.xrTaxPercent2.Name = "xrTaxPercent2"
        Me.xrTaxPercent2.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent2.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue2
        '
        Me.xrTaxNetValue2.CanGrow = False
        Me.xrTaxNetValue2.Name = "xrTaxNetValue2"
        Me.xrTaxNetValue2.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue2.Weight = 0.7932029077056064R
        '
        'xrTaxPayment2
        '
        Me.xrTaxPayment2.CanGrow = False
        Me.xrTaxPayment2.Name = "xrTaxPayment2"
        Me.xrTaxPayment2.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment2.Weight = 0.21009560356543503R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID3, Me.xrTaxBaseValue3, Me.xrTaxPercent3, Me.xrTaxNetValue3, Me.xrTaxPayment3})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 0.40800007324220067R
        '
        'xrTaxID3
        '
        Me.xrTaxID3.CanGrow = False
        Me.xrTaxID3.Name = "xrTaxID3"
        Me.xrTaxID3.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue3
        '
        Me.xrTaxBaseValue3.CanGrow = False
        Me.xrTaxBaseValue3.Name = "xrTaxBaseValue3"
        Me.xrTaxBaseValue3.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue3.Weight = 0.69619481649730263R
        '
        'xrTaxPercent3
        '
        Me.xrTaxPercent3.CanGrow = False
        Me.xrTaxPercent3.Name = "xrTaxPercent3"
        Me.xrTaxPercent3.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent3.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue3
        '
        Me.xrTaxNetValue3.CanGrow = False
        Me.xrTaxNetValue3.Name = "xrTaxNetValue3"
        Me.xrTaxNetValue3.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue3.Weight = 0.7932029077056064R
        '
        'xrTaxPayment3
        '
        Me.xrTaxPayment3.CanGrow = False
        Me.xrTaxPayment3.Name = "xrTaxPayment3"
        Me.xrTaxPayment3.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment3.Weight = 0.21009560356543503R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID4, Me.xrTaxBaseValue4, Me.xrTaxPercent4, Me.xrTaxNetValue4, Me.xrTaxPayment4})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 0.40800007324220067R
        '
        'xrTaxID4
        '
        Me.xrTaxID4.CanGrow = False
        Me.xrTaxID4.Name = "xrTaxID4"
        Me.xrTaxID4.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue4
        '
        Me.xrTaxBaseValue4.CanGrow = False
        Me.xrTaxBaseValue4.Name = "xrTaxBaseValue4"
        Me.xrTaxBaseValue4.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue4.Weight = 0.69619481649730263R
        '
        'xrTaxPercent4
        '
        Me.xrTaxPercent4.CanGrow = False
        Me.xrTaxPercent4.Name = "xrTaxPercent4"
        Me.xrTaxPercent4.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent4.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue4
        '
        Me.xrTaxNetValue4.CanGrow = False
        Me.xrTaxNetValue4.Name = "xrTaxNetValue4"
        Me.xrTaxNetValue4.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue4.Weight = 0.7932029077056064R
        '
        'xrTaxPayment4
        '
        Me.xrTaxPayment4.CanGrow = False
        Me.xrTaxPayment4.Name = "xrTaxPayment4"
        Me.xrTaxPayment4.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment4.Weight = 0.21009560356543503R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID5, Me.xrTaxBaseValue5, Me.xrTaxPercent5, Me.xrTaxNetValue5, Me.xrTaxPayment5})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 0.40800007324220067R
        '
        'xrTaxID5
        '
        Me.xrTaxID5.CanGrow = False
        Me.xrTaxID5.Name = "xrTaxID5"
        Me.xrTaxID5.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue5
        '
        Me.xrTaxBaseValue5.CanGrow = False
        Me.xrTaxBaseValue5.Name = "xrTaxBaseValue5"
        Me.xrTaxBaseValue5.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue5.Weight = 0.69619481649730263R
        '
        'xrTaxPercent5
        '
        Me.xrTaxPercent5.CanGrow = False
        Me.xrTaxPercent5.Name = "xrTaxPercent5"
        Me.xrTaxPercent5.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent5.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue5
        '
        Me.xrTaxNetValue5.CanGrow = False
        Me.xrTaxNetValue5.Name = "xrTaxNetValue5"
        Me.xrTaxNetValue5.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue5.Weight = 0.7932029077056064R
        '
        'xrTaxPayment5
        '
        Me.xrTaxPayment5.CanGrow = False
        Me.xrTaxPayment5.Name = "xrTaxPayment5"
        Me.xrTaxPayment5.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment5.Weight = 0.21009560356543503R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID6, Me.xrTaxBaseValue6, Me.xrTaxPercent6, Me.xrTaxNetValue6, Me.xrTaxPayment6})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 0.40800007324220067R
        '
        'xrTaxID6
        '
        Me.xrTaxID6.CanGrow = False
        Me.xrTaxID6.Name = "xrTaxID6"
        Me.xrTaxID6.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue6
        '
        Me.xrTaxBaseValue6.CanGrow = False
        Me.xrTaxBaseValue6.Name = "xrTaxBaseValue6"
        Me.xrTaxBaseValue6.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue6.Weight = 0.69619481649730263R
        '
        'xrTaxPercent6
        '
        Me.xrTaxPercent6.CanGrow = False
        Me.xrTaxPercent6.Name = "xrTaxPercent6"
        Me.xrTaxPercent6.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent6.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue6
        '
        Me.xrTaxNetValue6.CanGrow = False
        Me.xrTaxNetValue6.Name = "xrTaxNetValue6"
        Me.xrTaxNetValue6.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue6.Weight = 0.7932029077056064R
        '
        'xrTaxPayment6
        '
        Me.xrTaxPayment6.CanGrow = False
        Me.xrTaxPayment6.Name = "xrTaxPayment6"
        Me.xrTaxPayment6.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment6.Weight = 0.21009560356543503R
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID7, Me.xrTaxBaseValue7, Me.xrTaxPercent7, Me.xrTaxNetValue7, Me.xrTaxPayment7})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 0.40800007324220067R
        '
        'xrTaxID7
        '
        Me.xrTaxID7.CanGrow = False
        Me.xrTaxID7.Name = "xrTaxID7"
        Me.xrTaxID7.Weight = 0.45058384719136413R
        '
        'xrTaxBaseValue7
        '
        Me.xrTaxBaseValue7.CanGrow = False
        Me.xrTaxBaseValue7.Name = "xrTaxBaseValue7"
        Me.xrTaxBaseValue7.StylePriority.UseTextAlignment = False
        Me.xrTaxBaseValue7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxBaseValue7.Weight = 0.69619481649730263R
        '
        'xrTaxPercent7
        '
        Me.xrTaxPercent7.CanGrow = False
        Me.xrTaxPercent7.Name = "xrTaxPercent7"
        Me.xrTaxPercent7.StylePriority.UseTextAlignment = False
        Me.xrTaxPercent7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPercent7.Weight = 0.84992282504029168R
        '
        'xrTaxNetValue7
        '
        Me.xrTaxNetValue7.CanGrow = False
        Me.xrTaxNetValue7.Name = "xrTaxNetValue7"
        Me.xrTaxNetValue7.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue7.Weight = 0.7932029077056064R
        '
        'xrTaxPayment7
        '
        Me.xrTaxPayment7.CanGrow = False
        Me.xrTaxPayment7.Name = "xrTaxPayment7"
        Me.xrTaxPayment7.StylePriority.UseTextAlignment = False
        Me.xrTaxPayment7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxPayment7.Weight = 0.21009560356543503R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell16, Me.XrTableCell17, Me.xrTaxNetValueSum, Me.XrTableCell8})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 0.4080000732422R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Weight = 0.45058384719136413R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Weight = 0.69619481649730263R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Weight = 0.84992282504029168R
        '
        'xrTaxNetValueSum
        '
        Me.xrTaxNetValueSum.Name = "xrTaxNetValueSum"
        Me.xrTaxNetValueSum.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValueSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.xrTaxNetValueSum.Weight = 0.7932029077056064R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell8.Weight = 0.21009560356543503R
        '
        'DocEDE1
        '
        Me.DocEDE1.DataSetName = "docEDE"
        Me.DocEDE1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xrTotals
        '
        Me.xrTotals.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrTotals.LocationFloat = New DevExpress.Utils.PointFloat(420.8335!, 190.0!)
        Me.xrTotals.Name = "xrTotals"
        Me.xrTotals.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25, Me.XrTableRow26, Me.XrTableRow27, Me.XrTableRow28, Me.XrTableRow29, Me.XrTableRow30, Me.XrTableRow31, Me.XrTableRow32})
        Me.xrTotals.SizeF = New System.Drawing.SizeF(353.7083!, 136.0!)
        Me.xrTotals.StylePriority.UseFont = False
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID22, Me.xrTaxNetValue22, Me.xr111, Me.XrTableCell4})
        Me.XrTableRow25.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.StylePriority.UseFont = False
        Me.XrTableRow25.Weight = 0.40800007324220067R
        '
        'xrTaxID22
        '
        Me.xrTaxID22.CanGrow = False
        Me.xrTaxID22.Name = "xrTaxID22"
        Me.xrTaxID22.Weight = 0.45058384719136413R
        '
        'xrTaxNetValue22
        '
        Me.xrTaxNetValue22.CanGrow = False
        Me.xrTaxNetValue22.Name = "xrTaxNetValue22"
        Me.xrTaxNetValue22.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue22.Weight = 0.69619481649730263R
        '
        'xr111
        '
        Me.xr111.CanGrow = False
        Me.xr111.Name = "xr111"
        Me.xr111.StylePriority.UseTextAlignment = False
        Me.xr111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xr111.Weight = 0.84992282504029168R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.CanGrow = False
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell4.Weight = 1.0032985112710414R
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID23, Me.xrTaxNetValue23, Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Weight = 0.40800007324220067R
        '
        'xrTaxID23
        '
        Me.xrTaxID23.CanGrow = False
        Me.xrTaxID23.Name = "xrTaxID23"
        Me.xrTaxID23.Weight = 0.45058384719136413R
        '
        'xrTaxNetValue23
        '
        Me.xrTaxNetValue23.CanGrow = False
        Me.xrTaxNetValue23.Name = "xrTaxNetValue23"
        Me.xrTaxNetValue23.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue23.Weight = 0.69619481649730263R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.CanGrow = False
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell9.Weight = 0.84992282504029168R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.CanGrow = False
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell10.Weight = 1.0032985112710414R
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID24, Me.xrTaxNetValue24, Me.XrTableCell15, Me.XrTableCell18})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Weight = 0.40800007324220067R
        '
        'xrTaxID24
        '
        Me.xrTaxID24.CanGrow = False
        Me.xrTaxID24.Name = "xrTaxID24"
        Me.xrTaxID24.Weight = 0.45058384719136413R
        '
        'xrTaxNetValue24
        '
        Me.xrTaxNetValue24.CanGrow = False
        Me.xrTaxNetValue24.Name = "xrTaxNetValue24"
        Me.xrTaxNetValue24.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue24.Weight = 0.69619481649730263R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.CanGrow = False
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell15.Weight = 0.84992282504029168R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.CanGrow = False
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell18.Weight = 1.0032985112710414R
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID25, Me.xrTaxNetValue25, Me.XrTableCell22, Me.XrTableCell23})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Weight = 0.40800007324220067R
        '
        'xrTaxID25
        '
        Me.xrTaxID25.CanGrow = False
        Me.xrTaxID25.Name = "xrTaxID25"
        Me.xrTaxID25.Weight = 0.45058384719136413R
        '
        'xrTaxNetValue25
        '
        Me.xrTaxNetValue25.CanGrow = False
        Me.xrTaxNetValue25.Name = "xrTaxNetValue25"
        Me.xrTaxNetValue25.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue25.Weight = 0.69619481649730263R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.CanGrow = False
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell22.Weight = 0.84992282504029168R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.CanGrow = False
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell23.Weight = 1.0032985112710414R
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID26, Me.xrTaxNetValue26, Me.XrTableCell27, Me.XrTableCell28})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Weight = 0.40800007324220067R
        '
        'xrTaxID26
        '
        Me.xrTaxID26.CanGrow = False
        Me.xrTaxID26.Name = "xrTaxID26"
        Me.xrTaxID26.Weight = 0.45058384719136413R
        '
        'xrTaxNetValue26
        '
        Me.xrTaxNetValue26.CanGrow = False
        Me.xrTaxNetValue26.Name = "xrTaxNetValue26"
        Me.xrTaxNetValue26.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue26.Weight = 0.69619481649730263R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.CanGrow = False
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell27.Weight = 0.84992282504029168R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.CanGrow = False
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell28.Weight = 1.0032985112710414R
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID27, Me.xrTaxNetValue27, Me.XrTableCell32, Me.XrTableCell33})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Weight = 0.40800007324220067R
        '
        'xrTaxID27
        '
        Me.xrTaxID27.CanGrow = False
        Me.xrTaxID27.Name = "xrTaxID27"
        Me.xrTaxID27.Weight = 0.45058384719136413R
        '
        'xrTaxNetValue27
        '
        Me.xrTaxNetValue27.CanGrow = False
        Me.xrTaxNetValue27.Name = "xrTaxNetValue27"
        Me.xrTaxNetValue27.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue27.Weight = 0.69619481649730263R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.CanGrow = False
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell32.Weight = 0.84992282504029168R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.CanGrow = False
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell33.Weight = 1.0032985112710414R
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrTaxID28, Me.xrTaxNetValue28, Me.XrTableCell37, Me.XrTableCell38})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Weight = 0.40800007324220067R
        '
        'xrTaxID28
        '
        Me.xrTaxID28.CanGrow = False
        Me.xrTaxID28.Name = "xrTaxID28"
        Me.xrTaxID28.Weight = 0.45058384719136413R
        '
        'xrTaxNetValue28
        '
        Me.xrTaxNetValue28.CanGrow = False
        Me.xrTaxNetValue28.Name = "xrTaxNetValue28"
        Me.xrTaxNetValue28.StylePriority.UseTextAlignment = False
        Me.xrTaxNetValue28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTaxNetValue28.Weight = 0.69619481649730263R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.CanGrow = False
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell37.Weight = 0.84992282504029168R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.CanGrow = False
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.StylePriority.UseTextAlignment = False
        Me.XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell38.Weight = 1.0032985112710414R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell43, Me.xrTotalTax, Me.XrTableCell46, Me.XrTableCell47})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Weight = 0.4080000732422R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Weight = 0.45058384719136413R
        '
        'xrTotalTax
        '
        Me.xrTotalTax.Name = "xrTotalTax"
        Me.xrTotalTax.StylePriority.UseTextAlignment = False
        Me.xrTotalTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.xrTotalTax.Weight = 0.69619481649730263R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Weight = 0.84992282504029168R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.StylePriority.UseTextAlignment = False
        Me.XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell47.Weight = 1.0032985112710414R
        '
        'rptEDEBIS
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "EDE_Cargoes"
        Me.DataSource = Me.DocEDE1
        Me.Margins = New System.Drawing.Printing.Margins(20, 21, 19, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "12.1"
        Me.Watermark.Image = CType(resources.GetObject("rptEDEBIS.Watermark.Image"), System.Drawing.Image)
        Me.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
        CType(Me.xrTaxTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrTaxTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrTaxTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocEDE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrTotals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
