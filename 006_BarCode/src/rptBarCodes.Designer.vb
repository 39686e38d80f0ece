Partial Class rptBarCodes
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents xrCustomer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrItemName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrBarCode As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents xrFiscalCode As DevExpress.XtraReports.UI.XRLabel

    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.xrCustomer = New DevExpress.XtraReports.UI.XRLabel
        Me.xrItemName = New DevExpress.XtraReports.UI.XRLabel
        Me.xrBarCode = New DevExpress.XtraReports.UI.XRBarCode
        Me.xrFiscalCode = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrCustomer, Me.xrItemName, Me.xrBarCode, Me.xrFiscalCode})
        Me.Detail.Name = "Detail"
        Me.xrCustomer.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LabelTable.Customer_Descr")})
        Me.xrCustomer.Name = "xrCustomer"
        Me.xrCustomer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.xrItemName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LabelTable.Item_Name")})
        Me.xrItemName.Name = "xrItemName"
        Me.xrItemName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.xrBarCode.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LabelTable.Barcode")})
        Me.xrBarCode.Name = "xrBarCode"
        Me.xrBarCode.ShowText = True
        Me.xrFiscalCode.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LabelTable.Fiscal_Code")})
        Me.xrFiscalCode.Name = "xrFiscalCode"
        Me.xrFiscalCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
        Me.DataMember = "LabelTable"
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
