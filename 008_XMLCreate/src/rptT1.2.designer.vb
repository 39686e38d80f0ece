Partial Class rptT1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptT1))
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
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrContainerized = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrLocationOfGoods = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPreviousDocument = New DevExpress.XtraReports.UI.XRLabel
        Me.xrSpecialMentions = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrMsgReceiver = New DevExpress.XtraReports.UI.XRLabel
        Me.xrEDEType = New DevExpress.XtraReports.UI.XRLabel
        Me.xrCertificates = New DevExpress.XtraReports.UI.XRLabel
        Me.xrAEOF = New DevExpress.XtraReports.UI.XRLabel
        Me.DocT1 = New XMLCreate.docT1
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPrincipalName = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPrincipalTIN = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPrincipalAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPrincipalCity = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPrincipalPostCode = New DevExpress.XtraReports.UI.XRLabel
        Me.xrCustoms1 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrCustoms2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrCustoms3 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrCustoms4 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrGuaranteeRef = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPlace = New DevExpress.XtraReports.UI.XRLabel
        Me.xrBrokerName = New DevExpress.XtraReports.UI.XRLabel
        Me.xrResult = New DevExpress.XtraReports.UI.XRLabel
        Me.xrSeals = New DevExpress.XtraReports.UI.XRLabel
        Me.xrsealtext = New DevExpress.XtraReports.UI.XRLabel
        Me.xrEndDate = New DevExpress.XtraReports.UI.XRLabel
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
        Me.xrDepCustom = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrNoValidGuarantee = New DevExpress.XtraReports.UI.XRLabel
        Me.xrGuaranteeType = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrStatisticValue = New DevExpress.XtraReports.UI.XRLabel
        Me.xrBrokerPtyxio = New DevExpress.XtraReports.UI.XRLabel
        Me.xrDocumentTypeNr = New DevExpress.XtraReports.UI.XRLabel
        Me.xrDocumentTypeNrBottom = New DevExpress.XtraReports.UI.XRLabel
        Me.xrDocTitleLeft = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.DocT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrCargoValueTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrDocTitleLeft, Me.xrDocumentTypeNrBottom, Me.xrDocumentTypeNr, Me.xrBrokerPtyxio, Me.xrStatisticValue, Me.XrLabel32, Me.xrGuaranteeType, Me.xrNoValidGuarantee, Me.XrLabel33, Me.xrDepCustom, Me.xrCargoValueTable, Me.xrEndDate, Me.xrsealtext, Me.xrSeals, Me.xrResult, Me.xrBrokerName, Me.xrPlace, Me.XrLabel29, Me.xrGuaranteeRef, Me.xrCustoms4, Me.xrCustoms3, Me.xrCustoms2, Me.xrCustoms1, Me.xrPrincipalPostCode, Me.xrPrincipalCity, Me.xrPrincipalAddress, Me.xrPrincipalTIN, Me.xrPrincipalName, Me.XrLabel22, Me.xrAEOF, Me.xrCertificates, Me.xrMsgReceiver, Me.XrLabel61, Me.XrLabel60, Me.XrLabel59, Me.XrLabel58, Me.XrLabel57, Me.XrLabel56, Me.XrLabel55, Me.xrSpecialMentions, Me.xrPreviousDocument, Me.XrLabel46, Me.XrLabel42, Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.XrLabel36, Me.XrLabel35, Me.XrLabel34, Me.xrLocationOfGoods, Me.XrLabel30, Me.XrLabel25, Me.XrLabel24, Me.xrContainerized, Me.XrLabel21, Me.XrLabel19, Me.XrLabel20, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel13, Me.XrLabel11, Me.XrLabel10, Me.XrLabel12, Me.XrLabel6, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1, Me.xrEDEType})
        Me.PageHeader.HeightF = 1143.625!
        Me.PageHeader.Controls.SetChildIndex(Me.xrEDEType, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel1, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel2, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel3, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel4, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel5, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel7, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel8, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel9, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel6, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel12, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel10, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel11, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel13, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel15, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel16, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel17, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel18, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel20, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel19, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel21, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrContainerized, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel24, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel25, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel30, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrLocationOfGoods, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel34, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel35, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel36, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel37, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel38, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel39, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel42, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel46, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrPreviousDocument, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrSpecialMentions, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel55, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel56, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel57, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel58, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel59, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel60, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel61, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrMsgReceiver, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrCertificates, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrAEOF, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel22, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrPrincipalName, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrPrincipalTIN, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrPrincipalAddress, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrPrincipalCity, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrPrincipalPostCode, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrCustoms1, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrCustoms2, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrCustoms3, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrCustoms4, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrGuaranteeRef, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel29, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrPlace, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrBrokerName, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrResult, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrSeals, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrsealtext, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrEndDate, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrCargoValueTable, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrDepCustom, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel33, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrNoValidGuarantee, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrGuaranteeType, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel32, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrStatisticValue, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrBrokerPtyxio, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrDocumentTypeNr, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrDocumentTypeNrBottom, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrDocTitleLeft, 0)
        '
        'PageFooter
        '
        Me.PageFooter.HeightF = 20.0!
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
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorName")})
        Me.XrLabel1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(73.95832!, 46.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorTIN")})
        Me.XrLabel2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(278.125!, 29.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(137.2916!, 17.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorAddressStreet")})
        Me.XrLabel3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(73.95832!, 63.41664!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorCityName")})
        Me.XrLabel4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(73.95832!, 80.41665!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(245.8334!, 15.70834!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorPostalCode")})
        Me.XrLabel5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(73.95499!, 96.41666!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(108.3333!, 15.70834!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneeName")})
        Me.XrLabel7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(73.95843!, 149.7499!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrLabel8
        '
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneeAddressStreet")})
        Me.XrLabel8.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(73.95843!, 166.8332!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel9
        '
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneeCityName")})
        Me.XrLabel9.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(73.95843!, 184.75!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(245.8333!, 16.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "XrLabel9"
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneePostalCode")})
        Me.XrLabel6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(73.95844!, 200.75!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel12
        '
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneeTIN")})
        Me.XrLabel12.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(278.125!, 131.7083!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(137.2916!, 17.00002!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "XrLabel12"
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.BrokerTIN")})
        Me.XrLabel10.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(319.7918!, 250.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(123.5001!, 17.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "XrLabel10"
        '
        'XrLabel11
        '
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.MsgSender")})
        Me.XrLabel11.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(73.95846!, 271.0833!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(219.7917!, 15.70834!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "XrLabel11"
        '
        'XrLabel13
        '
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.BrokerAddress")})
        Me.XrLabel13.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(73.95499!, 286.7917!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(245.8333!, 33.41666!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel15
        '
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(267.7085!, 250.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "GR"
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(293.7502!, 250.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.CountryOfDispatchName")})
        Me.XrLabel17.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(456.2501!, 260.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(146.4168!, 17.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.Text = "XrLabel17"
        '
        'XrLabel18
        '
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.CountryOfDispatchCode")})
        Me.XrLabel18.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(633.3331!, 260.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "XrLabel18"
        '
        'XrLabel20
        '
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.CountryOfDestinationCode")})
        Me.XrLabel20.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(711.0!, 260.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.Text = "XrLabel20"
        '
        'XrLabel19
        '
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DepartureVesselName")})
        Me.XrLabel19.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(73.95846!, 335.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.Text = "XrLabel19"
        '
        'XrLabel21
        '
        Me.XrLabel21.CanGrow = False
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DepartureVesselFlag")})
        Me.XrLabel21.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(357.2916!, 335.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "XrLabel21"
        '
        'xrContainerized
        '
        Me.xrContainerized.CanGrow = False
        Me.xrContainerized.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrContainerized.LocationFloat = New DevExpress.Utils.PointFloat(401.625!, 335.0!)
        Me.xrContainerized.Name = "xrContainerized"
        Me.xrContainerized.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrContainerized.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.xrContainerized.StylePriority.UseFont = False
        Me.xrContainerized.StylePriority.UseTextAlignment = False
        Me.xrContainerized.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel24
        '
        Me.XrLabel24.CanGrow = False
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.BorderVesselName")})
        Me.XrLabel24.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(73.95499!, 370.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(245.8333!, 17.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = "XrLabel24"
        '
        'XrLabel25
        '
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.BorderVesselFlag")})
        Me.XrLabel25.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(401.625!, 368.5417!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.Text = "XrLabel25"
        '
        'XrLabel30
        '
        Me.XrLabel30.CanGrow = False
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.BorderTransportMode")})
        Me.XrLabel30.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(73.95499!, 398.2917!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(26.04163!, 15.70833!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.Text = "XrLabel30"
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
        'XrLabel34
        '
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Packages")})
        Me.XrLabel34.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(73.95846!, 475.7499!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(353.7116!, 17.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "XrLabel34"
        '
        'XrLabel35
        '
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.MarksAndNumbers")})
        Me.XrLabel35.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(73.95846!, 492.7499!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(353.7116!, 20.50003!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.Text = "XrLabel35"
        '
        'XrLabel36
        '
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Containers")})
        Me.XrLabel36.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(73.95846!, 515.75!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(382.295!, 19.87506!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.Text = "XrLabel36"
        '
        'XrLabel37
        '
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Description")})
        Me.XrLabel37.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(73.95846!, 535.625!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(417.7115!, 73.37506!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.Text = "XrLabel37"
        '
        'XrLabel38
        '
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.CargoSeqNr")})
        Me.XrLabel38.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(489.58!, 470.0!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(36.45825!, 31.41669!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.Text = "XrLabel38"
        '
        'XrLabel39
        '
        Me.XrLabel39.CanGrow = False
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Taric")})
        Me.XrLabel39.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(545.83!, 470.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(127.0832!, 17.0!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.Text = "XrLabel39"
        '
        'XrLabel42
        '
        Me.XrLabel42.CanGrow = False
        Me.XrLabel42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.GrossMass", "{0:n2}")})
        Me.XrLabel42.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(633.33!, 500.0!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(93.75012!, 19.87503!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.Text = "XrLabel42"
        '
        'XrLabel46
        '
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.NetMass", "{0:n2}")})
        Me.XrLabel46.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(633.33!, 527.0!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(93.75012!, 17.00003!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.Text = "XrLabel46"
        '
        'xrPreviousDocument
        '
        Me.xrPreviousDocument.CanGrow = False
        Me.xrPreviousDocument.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrPreviousDocument.LocationFloat = New DevExpress.Utils.PointFloat(545.8333!, 561.7084!)
        Me.xrPreviousDocument.Name = "xrPreviousDocument"
        Me.xrPreviousDocument.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPreviousDocument.SizeF = New System.Drawing.SizeF(227.4584!, 15.70837!)
        Me.xrPreviousDocument.StylePriority.UseFont = False
        '
        'xrSpecialMentions
        '
        Me.xrSpecialMentions.CanGrow = False
        Me.xrSpecialMentions.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrSpecialMentions.LocationFloat = New DevExpress.Utils.PointFloat(73.95498!, 614.9166!)
        Me.xrSpecialMentions.Multiline = True
        Me.xrSpecialMentions.Name = "xrSpecialMentions"
        Me.xrSpecialMentions.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrSpecialMentions.SizeF = New System.Drawing.SizeF(417.7115!, 35.00006!)
        Me.xrSpecialMentions.StylePriority.UseFont = False
        '
        'XrLabel55
        '
        Me.XrLabel55.CanGrow = False
        Me.XrLabel55.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(443.75!, 43.0!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.Text = "CO"
        '
        'XrLabel56
        '
        Me.XrLabel56.CanGrow = False
        Me.XrLabel56.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DeclarationType")})
        Me.XrLabel56.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(501.875!, 43.0!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.Text = "XrLabel56"
        '
        'XrLabel57
        '
        Me.XrLabel57.CanGrow = False
        Me.XrLabel57.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.TotalItems", "{0:n0}")})
        Me.XrLabel57.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(443.75!, 109.5833!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.Text = "XrLabel57"
        '
        'XrLabel58
        '
        Me.XrLabel58.CanGrow = False
        Me.XrLabel58.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.TotalPackages", "{0:n0}")})
        Me.XrLabel58.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(502.0834!, 109.5833!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(47.9166!, 17.0!)
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.Text = "XrLabel58"
        '
        'XrLabel59
        '
        Me.XrLabel59.CanGrow = False
        Me.XrLabel59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.LRN")})
        Me.XrLabel59.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(578.7917!, 109.5833!)
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(195.75!, 17.0!)
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.Text = "XrLabel59"
        '
        'XrLabel60
        '
        Me.XrLabel60.CanGrow = False
        Me.XrLabel60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.MRN")})
        Me.XrLabel60.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(567.7083!, 79.12499!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(206.8334!, 17.0!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.Text = "XrLabel60"
        '
        'XrLabel61
        '
        Me.XrLabel61.CanGrow = False
        Me.XrLabel61.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(567.7084!, 62.12498!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(166.6665!, 17.0!)
        Me.XrLabel61.StylePriority.UseFont = False
        Me.XrLabel61.Text = "ΑΡ.ΠΑΡ."
        '
        'xrMsgReceiver
        '
        Me.xrMsgReceiver.CanGrow = False
        Me.xrMsgReceiver.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrMsgReceiver.LocationFloat = New DevExpress.Utils.PointFloat(567.7084!, 25.99999!)
        Me.xrMsgReceiver.Name = "xrMsgReceiver"
        Me.xrMsgReceiver.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrMsgReceiver.SizeF = New System.Drawing.SizeF(166.6664!, 17.0!)
        Me.xrMsgReceiver.StylePriority.UseFont = False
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
        'xrCertificates
        '
        Me.xrCertificates.CanGrow = False
        Me.xrCertificates.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrCertificates.LocationFloat = New DevExpress.Utils.PointFloat(73.95498!, 649.9167!)
        Me.xrCertificates.Multiline = True
        Me.xrCertificates.Name = "xrCertificates"
        Me.xrCertificates.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCertificates.SizeF = New System.Drawing.SizeF(417.7082!, 35.0!)
        Me.xrCertificates.StylePriority.UseFont = False
        '
        'xrAEOF
        '
        Me.xrAEOF.CanGrow = False
        Me.xrAEOF.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrAEOF.LocationFloat = New DevExpress.Utils.PointFloat(293.7502!, 271.0834!)
        Me.xrAEOF.Name = "xrAEOF"
        Me.xrAEOF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrAEOF.SizeF = New System.Drawing.SizeF(149.5417!, 15.70831!)
        Me.xrAEOF.StylePriority.UseFont = False
        '
        'DocT1
        '
        Me.DocT1.DataSetName = "docT1"
        Me.DocT1.Locale = New System.Globalization.CultureInfo("")
        Me.DocT1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrLabel22
        '
        Me.XrLabel22.CanGrow = False
        Me.XrLabel22.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(443.75!, 79.12499!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "1"
        '
        'xrPrincipalName
        '
        Me.xrPrincipalName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalName")})
        Me.xrPrincipalName.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalName.LocationFloat = New DevExpress.Utils.PointFloat(73.95498!, 891.625!)
        Me.xrPrincipalName.Name = "xrPrincipalName"
        Me.xrPrincipalName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalName.SizeF = New System.Drawing.SizeF(309.3782!, 17.00006!)
        Me.xrPrincipalName.StylePriority.UseFont = False
        '
        'xrPrincipalTIN
        '
        Me.xrPrincipalTIN.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalTIN")})
        Me.xrPrincipalTIN.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalTIN.LocationFloat = New DevExpress.Utils.PointFloat(293.2887!, 874.6249!)
        Me.xrPrincipalTIN.Name = "xrPrincipalTIN"
        Me.xrPrincipalTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalTIN.SizeF = New System.Drawing.SizeF(162.9613!, 17.00006!)
        Me.xrPrincipalTIN.StylePriority.UseFont = False
        '
        'xrPrincipalAddress
        '
        Me.xrPrincipalAddress.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalAddressStreet")})
        Me.xrPrincipalAddress.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalAddress.LocationFloat = New DevExpress.Utils.PointFloat(73.95846!, 908.6251!)
        Me.xrPrincipalAddress.Name = "xrPrincipalAddress"
        Me.xrPrincipalAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalAddress.SizeF = New System.Drawing.SizeF(309.3782!, 17.00006!)
        Me.xrPrincipalAddress.StylePriority.UseFont = False
        '
        'xrPrincipalCity
        '
        Me.xrPrincipalCity.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalCityName")})
        Me.xrPrincipalCity.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalCity.LocationFloat = New DevExpress.Utils.PointFloat(73.95498!, 925.6251!)
        Me.xrPrincipalCity.Name = "xrPrincipalCity"
        Me.xrPrincipalCity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalCity.SizeF = New System.Drawing.SizeF(177.0866!, 17.00006!)
        Me.xrPrincipalCity.StylePriority.UseFont = False
        '
        'xrPrincipalPostCode
        '
        Me.xrPrincipalPostCode.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalPostalCode")})
        Me.xrPrincipalPostCode.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalPostCode.LocationFloat = New DevExpress.Utils.PointFloat(252.0833!, 925.6251!)
        Me.xrPrincipalPostCode.Name = "xrPrincipalPostCode"
        Me.xrPrincipalPostCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalPostCode.SizeF = New System.Drawing.SizeF(131.2499!, 17.00006!)
        Me.xrPrincipalPostCode.StylePriority.UseFont = False
        '
        'xrCustoms1
        '
        Me.xrCustoms1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCustoms1.LocationFloat = New DevExpress.Utils.PointFloat(73.96!, 985.0!)
        Me.xrCustoms1.Name = "xrCustoms1"
        Me.xrCustoms1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCustoms1.SizeF = New System.Drawing.SizeF(135.878!, 17.00012!)
        Me.xrCustoms1.StylePriority.UseFont = False
        '
        'xrCustoms2
        '
        Me.xrCustoms2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCustoms2.LocationFloat = New DevExpress.Utils.PointFloat(209.838!, 985.0!)
        Me.xrCustoms2.Name = "xrCustoms2"
        Me.xrCustoms2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCustoms2.SizeF = New System.Drawing.SizeF(135.878!, 17.00012!)
        Me.xrCustoms2.StylePriority.UseFont = False
        '
        'xrCustoms3
        '
        Me.xrCustoms3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCustoms3.LocationFloat = New DevExpress.Utils.PointFloat(345.716!, 985.0!)
        Me.xrCustoms3.Name = "xrCustoms3"
        Me.xrCustoms3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCustoms3.SizeF = New System.Drawing.SizeF(135.878!, 17.00012!)
        Me.xrCustoms3.StylePriority.UseFont = False
        '
        'xrCustoms4
        '
        Me.xrCustoms4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCustoms4.LocationFloat = New DevExpress.Utils.PointFloat(489.5834!, 985.0!)
        Me.xrCustoms4.Name = "xrCustoms4"
        Me.xrCustoms4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCustoms4.SizeF = New System.Drawing.SizeF(135.878!, 17.00012!)
        Me.xrCustoms4.StylePriority.UseFont = False
        '
        'xrGuaranteeRef
        '
        Me.xrGuaranteeRef.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrGuaranteeRef.LocationFloat = New DevExpress.Utils.PointFloat(73.96!, 1007.0!)
        Me.xrGuaranteeRef.Name = "xrGuaranteeRef"
        Me.xrGuaranteeRef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrGuaranteeRef.SizeF = New System.Drawing.SizeF(309.3747!, 17.00012!)
        Me.xrGuaranteeRef.StylePriority.UseFont = False
        '
        'XrLabel29
        '
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.CountryOfDestinationName")})
        Me.XrLabel29.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(633.3331!, 300.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(146.4168!, 17.0!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.Text = "XrLabel29"
        '
        'xrPlace
        '
        Me.xrPlace.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPlace.LocationFloat = New DevExpress.Utils.PointFloat(532.5!, 1050.0!)
        Me.xrPlace.Name = "xrPlace"
        Me.xrPlace.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPlace.SizeF = New System.Drawing.SizeF(212.6666!, 17.0!)
        Me.xrPlace.StylePriority.UseFont = False
        '
        'xrBrokerName
        '
        Me.xrBrokerName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.MsgSender")})
        Me.xrBrokerName.Font = New System.Drawing.Font("Segoe UI Semibold", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrBrokerName.LocationFloat = New DevExpress.Utils.PointFloat(523.96!, 1075.0!)
        Me.xrBrokerName.Name = "xrBrokerName"
        Me.xrBrokerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrBrokerName.SizeF = New System.Drawing.SizeF(242.0417!, 15.0!)
        Me.xrBrokerName.StylePriority.UseFont = False
        Me.xrBrokerName.Text = "xrBrokerName"
        '
        'xrResult
        '
        Me.xrResult.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.Result")})
        Me.xrResult.Font = New System.Drawing.Font("Segoe UI Semibold", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrResult.LocationFloat = New DevExpress.Utils.PointFloat(73.96!, 1055.0!)
        Me.xrResult.Name = "xrResult"
        Me.xrResult.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrResult.SizeF = New System.Drawing.SizeF(94.41673!, 17.0!)
        Me.xrResult.StylePriority.UseFont = False
        Me.xrResult.Text = "xrResult"
        '
        'xrSeals
        '
        Me.xrSeals.Font = New System.Drawing.Font("Segoe UI Semibold", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrSeals.LocationFloat = New DevExpress.Utils.PointFloat(168.38!, 1064.0!)
        Me.xrSeals.Name = "xrSeals"
        Me.xrSeals.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrSeals.SizeF = New System.Drawing.SizeF(214.9532!, 14.99988!)
        Me.xrSeals.StylePriority.UseFont = False
        '
        'xrsealtext
        '
        Me.xrsealtext.CanGrow = False
        Me.xrsealtext.Font = New System.Drawing.Font("Segoe UI Semibold", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrsealtext.LocationFloat = New DevExpress.Utils.PointFloat(73.96!, 1080.0!)
        Me.xrsealtext.Name = "xrsealtext"
        Me.xrsealtext.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrsealtext.SizeF = New System.Drawing.SizeF(121.5!, 15.0!)
        Me.xrsealtext.StylePriority.UseFont = False
        '
        'xrEndDate
        '
        Me.xrEndDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ArrivalDateLimit", "{0:dd/MM/yyyy}")})
        Me.xrEndDate.Font = New System.Drawing.Font("Segoe UI Semibold", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrEndDate.LocationFloat = New DevExpress.Utils.PointFloat(195.46!, 1085.0!)
        Me.xrEndDate.Name = "xrEndDate"
        Me.xrEndDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrEndDate.SizeF = New System.Drawing.SizeF(98.28835!, 15.0!)
        Me.xrEndDate.StylePriority.UseFont = False
        '
        'xrCargoValueTable
        '
        Me.xrCargoValueTable.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrCargoValueTable.LocationFloat = New DevExpress.Utils.PointFloat(456.2501!, 335.0!)
        Me.xrCargoValueTable.Name = "xrCargoValueTable"
        Me.xrCargoValueTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13, Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4})
        Me.xrCargoValueTable.SizeF = New System.Drawing.SizeF(323.4999!, 85.0!)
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
        Me.XrTableCell1.Text = "Λογιστικά"
        Me.XrTableCell1.Weight = 0.6007781883120031
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Στοιχεία"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell2.Weight = 0.9082337732234784
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell3.Weight = 0.6700424379257239
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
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
        'xrDepCustom
        '
        Me.xrDepCustom.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrDepCustom.LocationFloat = New DevExpress.Utils.PointFloat(597.5934!, 891.625!)
        Me.xrDepCustom.Name = "xrDepCustom"
        Me.xrDepCustom.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrDepCustom.SizeF = New System.Drawing.SizeF(93.63121!, 17.00006!)
        Me.xrDepCustom.StylePriority.UseFont = False
        '
        'XrLabel33
        '
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DeclarationDate", "{0:dd/MM/yyyy}")})
        Me.XrLabel33.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(597.59!, 928.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(93.63121!, 17.00006!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.Text = "XrLabel33"
        '
        'xrNoValidGuarantee
        '
        Me.xrNoValidGuarantee.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrNoValidGuarantee.LocationFloat = New DevExpress.Utils.PointFloat(73.96!, 1025.0!)
        Me.xrNoValidGuarantee.Name = "xrNoValidGuarantee"
        Me.xrNoValidGuarantee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrNoValidGuarantee.SizeF = New System.Drawing.SizeF(309.3747!, 17.00012!)
        Me.xrNoValidGuarantee.StylePriority.UseFont = False
        '
        'xrGuaranteeType
        '
        Me.xrGuaranteeType.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrGuaranteeType.LocationFloat = New DevExpress.Utils.PointFloat(523.96!, 1023.0!)
        Me.xrGuaranteeType.Name = "xrGuaranteeType"
        Me.xrGuaranteeType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrGuaranteeType.SizeF = New System.Drawing.SizeF(26.04163!, 17.00012!)
        Me.xrGuaranteeType.StylePriority.UseFont = False
        '
        'XrLabel32
        '
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DestinationCustom")})
        Me.XrLabel32.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(578.79!, 1023.0!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(134.7499!, 17.00012!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.Text = "XrLabel32"
        '
        'xrStatisticValue
        '
        Me.xrStatisticValue.CanGrow = False
        Me.xrStatisticValue.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.xrStatisticValue.LocationFloat = New DevExpress.Utils.PointFloat(659.5416!, 669.2083!)
        Me.xrStatisticValue.Name = "xrStatisticValue"
        Me.xrStatisticValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrStatisticValue.SizeF = New System.Drawing.SizeF(120.2084!, 15.70837!)
        Me.xrStatisticValue.StylePriority.UseFont = False
        '
        'xrBrokerPtyxio
        '
        Me.xrBrokerPtyxio.Font = New System.Drawing.Font("Segoe UI Semibold", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrBrokerPtyxio.LocationFloat = New DevExpress.Utils.PointFloat(532.5!, 1090.0!)
        Me.xrBrokerPtyxio.Name = "xrBrokerPtyxio"
        Me.xrBrokerPtyxio.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrBrokerPtyxio.SizeF = New System.Drawing.SizeF(181.04!, 15.0!)
        Me.xrBrokerPtyxio.StylePriority.UseFont = False
        '
        'xrDocumentTypeNr
        '
        Me.xrDocumentTypeNr.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!)
        Me.xrDocumentTypeNr.LocationFloat = New DevExpress.Utils.PointFloat(43.33334!, 37.0!)
        Me.xrDocumentTypeNr.Name = "xrDocumentTypeNr"
        Me.xrDocumentTypeNr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrDocumentTypeNr.SizeF = New System.Drawing.SizeF(19.79166!, 23.0!)
        Me.xrDocumentTypeNr.StylePriority.UseFont = False
        '
        'xrDocumentTypeNrBottom
        '
        Me.xrDocumentTypeNrBottom.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!)
        Me.xrDocumentTypeNrBottom.LocationFloat = New DevExpress.Utils.PointFloat(43.33334!, 420.1667!)
        Me.xrDocumentTypeNrBottom.Name = "xrDocumentTypeNrBottom"
        Me.xrDocumentTypeNrBottom.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrDocumentTypeNrBottom.SizeF = New System.Drawing.SizeF(19.79166!, 23.0!)
        Me.xrDocumentTypeNrBottom.StylePriority.UseFont = False
        '
        'xrDocTitleLeft
        '
        Me.xrDocTitleLeft.Angle = 90.0!
        Me.xrDocTitleLeft.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.xrDocTitleLeft.LocationFloat = New DevExpress.Utils.PointFloat(43.33334!, 63.0!)
        Me.xrDocTitleLeft.Name = "xrDocTitleLeft"
        Me.xrDocTitleLeft.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrDocTitleLeft.SizeF = New System.Drawing.SizeF(19.79166!, 340.0!)
        Me.xrDocTitleLeft.StylePriority.UseFont = False
        Me.xrDocTitleLeft.StylePriority.UseTextAlignment = False
        Me.xrDocTitleLeft.Text = "Αντίτυπο για το τελωνείο προορισμού"
        Me.xrDocTitleLeft.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleJustify
        '
        'rptT1
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "T1_Cargoes"
        Me.DataSource = Me.DocT1
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 19, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "14.1"
        Me.Watermark.Image = CType(resources.GetObject("rptT1.Watermark.Image"), System.Drawing.Image)
        Me.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Stretch
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.PageFooter, 0)
        Me.Controls.SetChildIndex(Me.PageHeader, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.DocT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrCargoValueTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
