Partial Class rptT2L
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
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrContainerized As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrLocationOfGoods As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPreviousDocument As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrSpecialMentions As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCertificates As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrAEOF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalTIN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalCity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPrincipalPostCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCustoms1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCustoms2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCustoms3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCustoms4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrGuaranteeRef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrPlace As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrResult As DevExpress.XtraReports.UI.XRLabel

    'NOTE: The following procedure is required by the report Designer
    'It can be modified using the report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EAN128Generator1 As DevExpress.XtraPrinting.BarCode.EAN128Generator = New DevExpress.XtraPrinting.BarCode.EAN128Generator
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptT2L))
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
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrContainerized = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrLocationOfGoods = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrPreviousDocument = New DevExpress.XtraReports.UI.XRLabel
        Me.xrSpecialMentions = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel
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
        Me.xrNoValidGuarantee = New DevExpress.XtraReports.UI.XRLabel
        Me.xrGuaranteeType = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRBarCode
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.xrDepCustom = New DevExpress.XtraReports.UI.XRLabel
        Me.xrSender = New DevExpress.XtraReports.UI.XRLabel
        Me.xrSenderAEO = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.xrSenderAEO, Me.xrSender, Me.xrDepCustom, Me.XrPictureBox1, Me.XrBarCode1, Me.XrLabel32, Me.xrGuaranteeType, Me.xrNoValidGuarantee, Me.xrCargoValueTable, Me.xrEndDate, Me.xrsealtext, Me.xrSeals, Me.xrResult, Me.xrPlace, Me.XrLabel29, Me.xrGuaranteeRef, Me.xrCustoms4, Me.xrCustoms3, Me.xrCustoms2, Me.xrCustoms1, Me.xrPrincipalPostCode, Me.xrPrincipalCity, Me.xrPrincipalAddress, Me.xrPrincipalTIN, Me.xrPrincipalName, Me.XrLabel22, Me.xrAEOF, Me.xrCertificates, Me.XrLabel60, Me.XrLabel59, Me.XrLabel58, Me.XrLabel57, Me.XrLabel55, Me.xrSpecialMentions, Me.xrPreviousDocument, Me.XrLabel46, Me.XrLabel42, Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.XrLabel36, Me.XrLabel34, Me.xrLocationOfGoods, Me.XrLabel30, Me.XrLabel25, Me.XrLabel24, Me.xrContainerized, Me.XrLabel21, Me.XrLabel19, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel13, Me.XrLabel11, Me.XrLabel10, Me.XrLabel12, Me.XrLabel6, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.PageHeader.HeightF = 1143.625!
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
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel19, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel21, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrContainerized, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel24, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel25, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel30, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrLocationOfGoods, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel34, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel36, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel37, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel38, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel39, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel42, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel46, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrPreviousDocument, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrSpecialMentions, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel55, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel57, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel58, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel59, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel60, 0)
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
        Me.PageHeader.Controls.SetChildIndex(Me.xrResult, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrSeals, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrsealtext, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrEndDate, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrCargoValueTable, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrNoValidGuarantee, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrGuaranteeType, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel32, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrBarCode1, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrPictureBox1, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrDepCustom, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrSender, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.xrSenderAEO, 0)
        Me.PageHeader.Controls.SetChildIndex(Me.XrLabel14, 0)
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
        Me.XrLabel1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 43.0!)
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
        Me.XrLabel2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(252.0817!, 25.99999!)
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
        Me.XrLabel3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 60.41663!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(244.165!, 16.99999!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorCityName")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 77.41664!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(244.1651!, 15.70834!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsignorPostalCode")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 93.41666!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(106.6617!, 15.70834!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneeName")})
        Me.XrLabel7.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 146.7499!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(244.1617!, 16.99998!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrLabel8
        '
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneeAddressStreet")})
        Me.XrLabel8.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 163.8332!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(244.1617!, 17.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel9
        '
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneeCityName")})
        Me.XrLabel9.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 181.75!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(244.1617!, 16.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "XrLabel9"
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneePostalCode")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 197.75!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(244.1617!, 17.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel12
        '
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ConsigneeTIN")})
        Me.XrLabel12.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(252.0817!, 128.7083!)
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
        Me.XrLabel10.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(293.7485!, 223.2083!)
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
        Me.XrLabel11.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(59.99999!, 244.2917!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(207.7068!, 15.70834!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "XrLabel11"
        '
        'XrLabel13
        '
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.BrokerAddress")})
        Me.XrLabel13.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 260.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(244.1617!, 33.41666!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel15
        '
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(241.6652!, 223.2083!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "GR"
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(267.7069!, 223.2083!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel16.Text = "2"
        '
        'XrLabel17
        '
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.CountryOfDispatchCode")})
        Me.XrLabel17.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(420.8368!, 230.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(146.4168!, 17.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        '
        'XrLabel19
        '
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DepartureVesselName")})
        Me.XrLabel19.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(73.95493!, 300.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(219.7936!, 17.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.Text = "XrLabel19"
        '
        'XrLabel21
        '
        Me.XrLabel21.CanGrow = False
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DepartureVesselFlag")})
        Me.XrLabel21.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(332.0!, 300.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(26.04163!, 17.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "XrLabel21"
        '
        'xrContainerized
        '
        Me.xrContainerized.CanGrow = False
        Me.xrContainerized.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrContainerized.LocationFloat = New DevExpress.Utils.PointFloat(375.5818!, 300.0!)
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
        Me.XrLabel24.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(73.95493!, 333.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(219.7902!, 17.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = "XrLabel24"
        '
        'XrLabel25
        '
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.BorderVesselFlag")})
        Me.XrLabel25.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(375.5818!, 333.0!)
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
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(73.95493!, 370.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(26.04163!, 15.70833!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.Text = "XrLabel30"
        '
        'xrLocationOfGoods
        '
        Me.xrLocationOfGoods.CanGrow = False
        Me.xrLocationOfGoods.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrLocationOfGoods.LocationFloat = New DevExpress.Utils.PointFloat(226.0401!, 370.0!)
        Me.xrLocationOfGoods.Name = "xrLocationOfGoods"
        Me.xrLocationOfGoods.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrLocationOfGoods.SizeF = New System.Drawing.SizeF(146.875!, 17.0!)
        Me.xrLocationOfGoods.StylePriority.UseFont = False
        '
        'XrLabel34
        '
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Packages")})
        Me.XrLabel34.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 425.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(341.6234!, 17.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "XrLabel34"
        '
        'XrLabel36
        '
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Containers")})
        Me.XrLabel36.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 442.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(370.2068!, 40.87509!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.Text = "XrLabel36"
        '
        'XrLabel37
        '
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.Description")})
        Me.XrLabel37.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 483.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(405.6232!, 73.37503!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.Text = "XrLabel37"
        '
        'XrLabel38
        '
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.CargoSeqNr")})
        Me.XrLabel38.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(449.9924!, 425.0!)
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
        Me.XrLabel39.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(506.2424!, 425.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(127.0832!, 17.0!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.Text = "XrLabel39"
        '
        'XrLabel42
        '
        Me.XrLabel42.CanGrow = False
        Me.XrLabel42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.GrossMass", "{0:n0}")})
        Me.XrLabel42.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(593.7424!, 459.0!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(93.75012!, 19.87503!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.Text = "XrLabel42"
        '
        'XrLabel46
        '
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Cargoes.NetMass", "{0:n0}")})
        Me.XrLabel46.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(593.7424!, 487.0!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(93.75012!, 17.00003!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.Text = "XrLabel46"
        '
        'xrPreviousDocument
        '
        Me.xrPreviousDocument.CanGrow = False
        Me.xrPreviousDocument.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPreviousDocument.LocationFloat = New DevExpress.Utils.PointFloat(506.2457!, 525.0!)
        Me.xrPreviousDocument.Name = "xrPreviousDocument"
        Me.xrPreviousDocument.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPreviousDocument.SizeF = New System.Drawing.SizeF(227.4584!, 15.70837!)
        Me.xrPreviousDocument.StylePriority.UseFont = False
        '
        'xrSpecialMentions
        '
        Me.xrSpecialMentions.CanGrow = False
        Me.xrSpecialMentions.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrSpecialMentions.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 562.0!)
        Me.xrSpecialMentions.Multiline = True
        Me.xrSpecialMentions.Name = "xrSpecialMentions"
        Me.xrSpecialMentions.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrSpecialMentions.SizeF = New System.Drawing.SizeF(405.6198!, 35.00006!)
        Me.xrSpecialMentions.StylePriority.UseFont = False
        '
        'XrLabel55
        '
        Me.XrLabel55.CanGrow = False
        Me.XrLabel55.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(420.8368!, 43.0!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.Text = "CO"
        '
        'XrLabel57
        '
        Me.XrLabel57.CanGrow = False
        Me.XrLabel57.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.TotalItems", "{0:n0}")})
        Me.XrLabel57.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(420.8368!, 109.5833!)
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
        Me.XrLabel58.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(473.1174!, 109.5833!)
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
        Me.XrLabel59.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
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
        Me.XrLabel60.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(578.79!, 4.0!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(206.8334!, 24.0!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.Text = "XrLabel60"
        '
        'xrCertificates
        '
        Me.xrCertificates.CanGrow = False
        Me.xrCertificates.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCertificates.LocationFloat = New DevExpress.Utils.PointFloat(60.00001!, 597.0!)
        Me.xrCertificates.Multiline = True
        Me.xrCertificates.Name = "xrCertificates"
        Me.xrCertificates.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCertificates.SizeF = New System.Drawing.SizeF(405.6165!, 35.0!)
        Me.xrCertificates.StylePriority.UseFont = False
        '
        'xrAEOF
        '
        Me.xrAEOF.CanGrow = False
        Me.xrAEOF.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.xrAEOF.LocationFloat = New DevExpress.Utils.PointFloat(267.7069!, 244.2917!)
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
        Me.XrLabel22.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(420.8334!, 79.12499!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(35.41663!, 17.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "1"
        '
        'xrPrincipalName
        '
        Me.xrPrincipalName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalName")})
        Me.xrPrincipalName.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalName.LocationFloat = New DevExpress.Utils.PointFloat(73.95495!, 812.4584!)
        Me.xrPrincipalName.Name = "xrPrincipalName"
        Me.xrPrincipalName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalName.SizeF = New System.Drawing.SizeF(309.3782!, 17.00006!)
        Me.xrPrincipalName.StylePriority.UseFont = False
        '
        'xrPrincipalTIN
        '
        Me.xrPrincipalTIN.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalTIN")})
        Me.xrPrincipalTIN.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalTIN.LocationFloat = New DevExpress.Utils.PointFloat(293.2887!, 795.4583!)
        Me.xrPrincipalTIN.Name = "xrPrincipalTIN"
        Me.xrPrincipalTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalTIN.SizeF = New System.Drawing.SizeF(162.9613!, 17.00006!)
        Me.xrPrincipalTIN.StylePriority.UseFont = False
        '
        'xrPrincipalAddress
        '
        Me.xrPrincipalAddress.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalAddressStreet")})
        Me.xrPrincipalAddress.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalAddress.LocationFloat = New DevExpress.Utils.PointFloat(73.95843!, 829.4584!)
        Me.xrPrincipalAddress.Name = "xrPrincipalAddress"
        Me.xrPrincipalAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalAddress.SizeF = New System.Drawing.SizeF(309.3782!, 17.00006!)
        Me.xrPrincipalAddress.StylePriority.UseFont = False
        '
        'xrPrincipalCity
        '
        Me.xrPrincipalCity.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalCityName")})
        Me.xrPrincipalCity.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalCity.LocationFloat = New DevExpress.Utils.PointFloat(73.95495!, 846.4584!)
        Me.xrPrincipalCity.Name = "xrPrincipalCity"
        Me.xrPrincipalCity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalCity.SizeF = New System.Drawing.SizeF(177.0866!, 17.00006!)
        Me.xrPrincipalCity.StylePriority.UseFont = False
        '
        'xrPrincipalPostCode
        '
        Me.xrPrincipalPostCode.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.PrincipalPostalCode")})
        Me.xrPrincipalPostCode.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPrincipalPostCode.LocationFloat = New DevExpress.Utils.PointFloat(252.0833!, 846.4584!)
        Me.xrPrincipalPostCode.Name = "xrPrincipalPostCode"
        Me.xrPrincipalPostCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPrincipalPostCode.SizeF = New System.Drawing.SizeF(131.2499!, 17.00006!)
        Me.xrPrincipalPostCode.StylePriority.UseFont = False
        '
        'xrCustoms1
        '
        Me.xrCustoms1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCustoms1.LocationFloat = New DevExpress.Utils.PointFloat(73.95997!, 905.8333!)
        Me.xrCustoms1.Name = "xrCustoms1"
        Me.xrCustoms1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCustoms1.SizeF = New System.Drawing.SizeF(108.7947!, 17.00012!)
        Me.xrCustoms1.StylePriority.UseFont = False
        Me.xrCustoms1.StylePriority.UseTextAlignment = False
        Me.xrCustoms1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrCustoms2
        '
        Me.xrCustoms2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCustoms2.LocationFloat = New DevExpress.Utils.PointFloat(182.7581!, 905.8333!)
        Me.xrCustoms2.Name = "xrCustoms2"
        Me.xrCustoms2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCustoms2.SizeF = New System.Drawing.SizeF(110.9904!, 17.00012!)
        Me.xrCustoms2.StylePriority.UseFont = False
        Me.xrCustoms2.StylePriority.UseTextAlignment = False
        Me.xrCustoms2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrCustoms3
        '
        Me.xrCustoms3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCustoms3.LocationFloat = New DevExpress.Utils.PointFloat(293.7485!, 905.8333!)
        Me.xrCustoms3.Name = "xrCustoms3"
        Me.xrCustoms3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCustoms3.SizeF = New System.Drawing.SizeF(107.8749!, 17.00012!)
        Me.xrCustoms3.StylePriority.UseFont = False
        Me.xrCustoms3.StylePriority.UseTextAlignment = False
        Me.xrCustoms3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrCustoms4
        '
        Me.xrCustoms4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCustoms4.LocationFloat = New DevExpress.Utils.PointFloat(401.6234!, 905.8333!)
        Me.xrCustoms4.Name = "xrCustoms4"
        Me.xrCustoms4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrCustoms4.SizeF = New System.Drawing.SizeF(104.628!, 17.00012!)
        Me.xrCustoms4.StylePriority.UseFont = False
        Me.xrCustoms4.StylePriority.UseTextAlignment = False
        Me.xrCustoms4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrGuaranteeRef
        '
        Me.xrGuaranteeRef.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrGuaranteeRef.LocationFloat = New DevExpress.Utils.PointFloat(73.95997!, 927.8333!)
        Me.xrGuaranteeRef.Name = "xrGuaranteeRef"
        Me.xrGuaranteeRef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrGuaranteeRef.SizeF = New System.Drawing.SizeF(309.3747!, 17.00012!)
        Me.xrGuaranteeRef.StylePriority.UseFont = False
        '
        'XrLabel29
        '
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.CountryOfDestinationCode")})
        Me.XrLabel29.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(612.955!, 257.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(114.1252!, 17.0!)
        Me.XrLabel29.StylePriority.UseFont = False
        '
        'xrPlace
        '
        Me.xrPlace.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrPlace.LocationFloat = New DevExpress.Utils.PointFloat(578.79!, 977.0!)
        Me.xrPlace.Name = "xrPlace"
        Me.xrPlace.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrPlace.SizeF = New System.Drawing.SizeF(166.3766!, 17.0!)
        Me.xrPlace.StylePriority.UseFont = False
        '
        'xrResult
        '
        Me.xrResult.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrResult.LocationFloat = New DevExpress.Utils.PointFloat(73.95997!, 962.8335!)
        Me.xrResult.Name = "xrResult"
        Me.xrResult.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrResult.SizeF = New System.Drawing.SizeF(94.41674!, 29.99988!)
        Me.xrResult.StylePriority.UseFont = False
        Me.xrResult.Text = "ΕΓΚΕΚΡΙΜΕΝΟΣ ΑΠΟΣΤΟΛΕΑΣ"
        '
        'xrSeals
        '
        Me.xrSeals.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrSeals.LocationFloat = New DevExpress.Utils.PointFloat(168.38!, 984.8333!)
        Me.xrSeals.Name = "xrSeals"
        Me.xrSeals.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrSeals.SizeF = New System.Drawing.SizeF(214.9532!, 14.99988!)
        Me.xrSeals.StylePriority.UseFont = False
        '
        'xrsealtext
        '
        Me.xrsealtext.CanGrow = False
        Me.xrsealtext.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrsealtext.LocationFloat = New DevExpress.Utils.PointFloat(73.95997!, 1000.833!)
        Me.xrsealtext.Name = "xrsealtext"
        Me.xrsealtext.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrsealtext.SizeF = New System.Drawing.SizeF(121.5!, 15.0!)
        Me.xrsealtext.StylePriority.UseFont = False
        '
        'xrEndDate
        '
        Me.xrEndDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.ArrivalDateLimit", "{0:dd/MM/yyyy}")})
        Me.xrEndDate.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrEndDate.LocationFloat = New DevExpress.Utils.PointFloat(195.46!, 1005.833!)
        Me.xrEndDate.Name = "xrEndDate"
        Me.xrEndDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrEndDate.SizeF = New System.Drawing.SizeF(98.28835!, 15.0!)
        Me.xrEndDate.StylePriority.UseFont = False
        '
        'xrCargoValueTable
        '
        Me.xrCargoValueTable.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrCargoValueTable.LocationFloat = New DevExpress.Utils.PointFloat(421.6666!, 284.7917!)
        Me.xrCargoValueTable.Name = "xrCargoValueTable"
        Me.xrCargoValueTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13, Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4})
        Me.xrCargoValueTable.SizeF = New System.Drawing.SizeF(323.4999!, 85.0!)
        Me.xrCargoValueTable.StylePriority.UseFont = False
        Me.xrCargoValueTable.Visible = False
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
        'xrNoValidGuarantee
        '
        Me.xrNoValidGuarantee.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrNoValidGuarantee.LocationFloat = New DevExpress.Utils.PointFloat(73.95997!, 945.8333!)
        Me.xrNoValidGuarantee.Name = "xrNoValidGuarantee"
        Me.xrNoValidGuarantee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrNoValidGuarantee.SizeF = New System.Drawing.SizeF(309.3747!, 17.00012!)
        Me.xrNoValidGuarantee.StylePriority.UseFont = False
        '
        'xrGuaranteeType
        '
        Me.xrGuaranteeType.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrGuaranteeType.LocationFloat = New DevExpress.Utils.PointFloat(506.2457!, 940.0!)
        Me.xrGuaranteeType.Name = "xrGuaranteeType"
        Me.xrGuaranteeType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrGuaranteeType.SizeF = New System.Drawing.SizeF(26.04163!, 17.00012!)
        Me.xrGuaranteeType.StylePriority.UseFont = False
        '
        'XrLabel32
        '
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DestinationCustom")})
        Me.XrLabel32.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(578.79!, 943.8334!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(134.7499!, 17.00012!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.Text = "XrLabel32"
        '
        'XrBarCode1
        '
        Me.XrBarCode1.AutoModule = True
        Me.XrBarCode1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.MRN")})
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(532.4999!, 29.0!)
        Me.XrBarCode1.Module = 1.2!
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 100.0!)
        Me.XrBarCode1.ShowText = False
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(247.25!, 34.70833!)
        Me.XrBarCode1.Symbology = EAN128Generator1
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(557.4985!, 807.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(199.1263!, 92.00012!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'xrDepCustom
        '
        Me.xrDepCustom.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "T1_Operation.DepartureCustom")})
        Me.xrDepCustom.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.xrDepCustom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xrDepCustom.LocationFloat = New DevExpress.Utils.PointFloat(645.1664!, 812.4584!)
        Me.xrDepCustom.Name = "xrDepCustom"
        Me.xrDepCustom.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrDepCustom.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.xrDepCustom.StylePriority.UseFont = False
        Me.xrDepCustom.StylePriority.UseForeColor = False
        '
        'xrSender
        '
        Me.xrSender.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Bold)
        Me.xrSender.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xrSender.LocationFloat = New DevExpress.Utils.PointFloat(557.4985!, 870.0!)
        Me.xrSender.Multiline = True
        Me.xrSender.Name = "xrSender"
        Me.xrSender.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrSender.SizeF = New System.Drawing.SizeF(129.994!, 30.29163!)
        Me.xrSender.StylePriority.UseFont = False
        Me.xrSender.StylePriority.UseForeColor = False
        '
        'xrSenderAEO
        '
        Me.xrSenderAEO.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.xrSenderAEO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xrSenderAEO.LocationFloat = New DevExpress.Utils.PointFloat(687.4925!, 870.0!)
        Me.xrSenderAEO.Multiline = True
        Me.xrSenderAEO.Name = "xrSenderAEO"
        Me.xrSenderAEO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrSenderAEO.SizeF = New System.Drawing.SizeF(69.13232!, 29.00012!)
        Me.xrSenderAEO.StylePriority.UseFont = False
        Me.xrSenderAEO.StylePriority.UseForeColor = False
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(568.3734!, 1055.708!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(184.8768!, 18.54175!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "ΔΕΝ ΑΠΑΙΤΕΙΤΑΙ ΥΠΟΓΡΑΦΗ"
        '
        'rptT2L
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "T1_Cargoes"
        Me.DataSource = Me.DocT1
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 19, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "14.1"
        Me.Watermark.Image = CType(resources.GetObject("rptT2L.Watermark.Image"), System.Drawing.Image)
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
