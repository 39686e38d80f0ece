Partial Public Class CasesPivot
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim PivotGridGroup1 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup7 As DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup8 As DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup9 As DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup10 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup11 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup12 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup13 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup14 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup15 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup16 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup
        Dim PivotGridGroup17 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup
        PivotGridGroup7 = New DevExpress.XtraPivotGrid.PivotGridGroup
        PivotGridGroup8 = New DevExpress.XtraPivotGrid.PivotGridGroup
        PivotGridGroup9 = New DevExpress.XtraPivotGrid.PivotGridGroup
        Me.fieldcustomercode = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldcustomername = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountCode01 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountName01 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountCode02 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountName02 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountCode03 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountName03 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountCode04 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountName04 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountCode05 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAccountName05 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldcustomercode1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldcustomername1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldeidos = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielditemname = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldqtyin = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldqtyout = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldqtybal = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldweightin = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldweightout = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldweightbal = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvaluein = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvalueout = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvaluebal = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvolumein = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvolumeout = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvolumebal = New DevExpress.XtraPivotGrid.PivotGridField
        Me.DsTest1 = New WindowsApplication1.dsTest
        Me.CasePivot = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.fieldcase = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldcaseline = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldentrydate = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldconsignee = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldagent = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvessel = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldpol = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldpod = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldterms = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldteu = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldweight = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvolume = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldentrydate2 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldimpexp = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldtranstype = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldrevenues = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldexpences = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldresult = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldshareflag = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldshipper = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldcasetype = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddocument = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldissdate = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddocflag = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldquantity = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldmunit = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldfortotiki = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldmeters = New DevExpress.XtraPivotGrid.PivotGridField
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.brFile = New DevExpress.XtraBars.BarSubItem
        Me.brLoad = New DevExpress.XtraBars.BarButtonItem
        Me.brExport = New DevExpress.XtraBars.BarSubItem
        Me.brExportToExcell = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.brView = New DevExpress.XtraBars.BarSubItem
        Me.brDate = New DevExpress.XtraBars.BarSubItem
        Me.br3Month = New DevExpress.XtraBars.BarCheckItem
        Me.brMonth = New DevExpress.XtraBars.BarCheckItem
        Me.brDay = New DevExpress.XtraBars.BarCheckItem
        Me.brLayout = New DevExpress.XtraBars.BarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
        Me.brExcell = New DevExpress.XtraBars.BarStaticItem
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.brYear = New DevExpress.XtraBars.BarCheckItem
        Me.LedgerPivot = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.DsLedger1 = New WindowsApplication1.dsLedger
        Me.fieldDosol = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDocSeira = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDocNumber = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldEntryDate1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDosolType = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDebit = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldCredit = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldComments = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldTzirosFlag = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldTziros = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldTzirosVat = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDiaqesimaFlag = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldBalance = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldCostCenter = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldGroup = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldProject = New DevExpress.XtraPivotGrid.PivotGridField
        Me.DsWarehouse1 = New WindowsApplication1.dsWarehouse
        Me.WhousePivot = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.fieldwhouse = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldentrydate3 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddoctype = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddocseira1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddocnumber1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldrampa = New DevExpress.XtraPivotGrid.PivotGridField
        Me.DsParCases1 = New WindowsApplication1.dsCases
        Me.ParPivot = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.fieldID = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldcase1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldentrydate4 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldcustomername2 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldclient = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldklados = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldcontract = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddiagnosis = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldagent1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldaction = New DevExpress.XtraPivotGrid.PivotGridField
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldrevenues1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldexpences1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldresult1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldcountry = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldactionflag = New DevExpress.XtraPivotGrid.PivotGridField
        Me.DsCommercial1 = New WindowsApplication1.dsCommercial
        Me.CommWHousePivot = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.fielddosol1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddocseira2 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddocnumber2 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldentrydate5 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielditemcode = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielditemname1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielditcategory = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielditgroup1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielditgroup2 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldaccountcode = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldaccountname = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldaccgroup1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldaccgroup2 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldwhouse1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldsite = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddosoltype1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldqtyin1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvaluein1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldqtyout1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvalueout1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielditemcost = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldgrprofit = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldsalesman = New DevExpress.XtraPivotGrid.PivotGridField
        Me.DsMisaVia1 = New WindowsApplication1.dsMisaVia
        Me.MisaViaPivot = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.dvMisaVia = New System.Data.DataView
        Me.fieldtype = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddosol2 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddocnumber3 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldentrydate6 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldaccountcode1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldaccountname1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvaluenet = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvaluevat = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldvaluetot = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddapdos1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddapdoc1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fielddapdate1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.DoctorsPivot = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.DoctorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDoctors1 = New WindowsApplication1.dsDoctors
        Me.fieldCaseID = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldEntryDate7 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldExplanation = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldCustomer = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAmountPayable = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAmountReceipt = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDoctor = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAmountDoctor = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDoctorTax = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldReferee = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAmountReferee = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldAmountService = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldMaterialIncome = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldMaterialExpences = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldOperationExpences = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldOtherIncomes = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldTaxes = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldBalance1 = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldRefereeTax = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDoctorBalance = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldRefereeBalance = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldMaterialBalance = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDoctorCash = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldCompanyCash = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldRefereeCash = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldDoctorBalance2 = New DevExpress.XtraPivotGrid.PivotGridField
        CType(Me.DsTest1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CasePivot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerPivot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLedger1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsWarehouse1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhousePivot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsParCases1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParPivot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCommercial1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommWHousePivot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMisaVia1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MisaViaPivot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvMisaVia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorsPivot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDoctors1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fieldcustomercode
        '
        Me.fieldcustomercode.AreaIndex = 2
        Me.fieldcustomercode.Caption = "Κωδ.Πελάτη"
        Me.fieldcustomercode.FieldName = "customercode"
        Me.fieldcustomercode.Name = "fieldcustomercode"
        '
        'fieldcustomername
        '
        Me.fieldcustomername.AreaIndex = 3
        Me.fieldcustomername.Caption = "Ονομασία πελάτη"
        Me.fieldcustomername.FieldName = "customername"
        Me.fieldcustomername.Name = "fieldcustomername"
        '
        'fieldAccountCode01
        '
        Me.fieldAccountCode01.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldAccountCode01.AreaIndex = 0
        Me.fieldAccountCode01.Caption = "Κωδ.1βαθμιου"
        Me.fieldAccountCode01.FieldName = "AccountCode01"
        Me.fieldAccountCode01.Name = "fieldAccountCode01"
        '
        'fieldAccountName01
        '
        Me.fieldAccountName01.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldAccountName01.AreaIndex = 1
        Me.fieldAccountName01.Caption = "Ονομ.1βαθμιου"
        Me.fieldAccountName01.FieldName = "AccountName01"
        Me.fieldAccountName01.Name = "fieldAccountName01"
        '
        'fieldAccountCode02
        '
        Me.fieldAccountCode02.AreaIndex = 3
        Me.fieldAccountCode02.Caption = "Κωδ.2βαθμιου"
        Me.fieldAccountCode02.FieldName = "AccountCode02"
        Me.fieldAccountCode02.Name = "fieldAccountCode02"
        '
        'fieldAccountName02
        '
        Me.fieldAccountName02.AreaIndex = 4
        Me.fieldAccountName02.Caption = "Ονομ.2βαθμιου"
        Me.fieldAccountName02.FieldName = "AccountName02"
        Me.fieldAccountName02.Name = "fieldAccountName02"
        '
        'fieldAccountCode03
        '
        Me.fieldAccountCode03.AreaIndex = 5
        Me.fieldAccountCode03.Caption = "Κωδ.3βαθμιου"
        Me.fieldAccountCode03.FieldName = "AccountCode03"
        Me.fieldAccountCode03.Name = "fieldAccountCode03"
        '
        'fieldAccountName03
        '
        Me.fieldAccountName03.AreaIndex = 6
        Me.fieldAccountName03.Caption = "Ονομ.3βαθμιου"
        Me.fieldAccountName03.FieldName = "AccountName03"
        Me.fieldAccountName03.Name = "fieldAccountName03"
        '
        'fieldAccountCode04
        '
        Me.fieldAccountCode04.AreaIndex = 7
        Me.fieldAccountCode04.Caption = "Κωδ.4βαθμιου"
        Me.fieldAccountCode04.FieldName = "AccountCode04"
        Me.fieldAccountCode04.Name = "fieldAccountCode04"
        '
        'fieldAccountName04
        '
        Me.fieldAccountName04.AreaIndex = 8
        Me.fieldAccountName04.Caption = "Ονομ.4βαθμιου"
        Me.fieldAccountName04.FieldName = "AccountName04"
        Me.fieldAccountName04.Name = "fieldAccountName04"
        '
        'fieldAccountCode05
        '
        Me.fieldAccountCode05.AreaIndex = 9
        Me.fieldAccountCode05.Caption = "Κωδ.5βαθμιου"
        Me.fieldAccountCode05.FieldName = "AccountCode05"
        Me.fieldAccountCode05.Name = "fieldAccountCode05"
        '
        'fieldAccountName05
        '
        Me.fieldAccountName05.AreaIndex = 10
        Me.fieldAccountName05.Caption = "Ονομ.5βαθμιου"
        Me.fieldAccountName05.FieldName = "AccountName05"
        Me.fieldAccountName05.Name = "fieldAccountName05"
        '
        'fieldcustomercode1
        '
        Me.fieldcustomercode1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldcustomercode1.AreaIndex = 1
        Me.fieldcustomercode1.Caption = "Κωδ.Πελάτη"
        Me.fieldcustomercode1.FieldName = "customercode"
        Me.fieldcustomercode1.Name = "fieldcustomercode1"
        '
        'fieldcustomername1
        '
        Me.fieldcustomername1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldcustomername1.AreaIndex = 2
        Me.fieldcustomername1.Caption = "Επωνυμία"
        Me.fieldcustomername1.FieldName = "customername"
        Me.fieldcustomername1.Name = "fieldcustomername1"
        '
        'fieldeidos
        '
        Me.fieldeidos.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldeidos.AreaIndex = 3
        Me.fieldeidos.Caption = "Κωδ.Είδους"
        Me.fieldeidos.FieldName = "eidos"
        Me.fieldeidos.Name = "fieldeidos"
        '
        'fielditemname
        '
        Me.fielditemname.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fielditemname.AreaIndex = 4
        Me.fielditemname.Caption = "Περιγραφή"
        Me.fielditemname.FieldName = "itemname"
        Me.fielditemname.Name = "fielditemname"
        '
        'fieldqtyin
        '
        Me.fieldqtyin.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldqtyin.AreaIndex = 0
        Me.fieldqtyin.Caption = "Ποσότητα(Εισαγ)"
        Me.fieldqtyin.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtyin.FieldName = "qtyin"
        Me.fieldqtyin.Name = "fieldqtyin"
        Me.fieldqtyin.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtyin.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtyin.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldqtyout
        '
        Me.fieldqtyout.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldqtyout.AreaIndex = 1
        Me.fieldqtyout.Caption = "Ποσότητα(Εξαγ)"
        Me.fieldqtyout.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtyout.FieldName = "qtyout"
        Me.fieldqtyout.Name = "fieldqtyout"
        Me.fieldqtyout.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtyout.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtyout.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldqtybal
        '
        Me.fieldqtybal.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldqtybal.AreaIndex = 2
        Me.fieldqtybal.Caption = "Υπολ.Ποσ."
        Me.fieldqtybal.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtybal.FieldName = "qtybal"
        Me.fieldqtybal.Name = "fieldqtybal"
        Me.fieldqtybal.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtybal.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtybal.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldweightin
        '
        Me.fieldweightin.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldweightin.AreaIndex = 3
        Me.fieldweightin.Caption = "Βάρος(Εισαγ)"
        Me.fieldweightin.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweightin.FieldName = "weightin"
        Me.fieldweightin.Name = "fieldweightin"
        Me.fieldweightin.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweightin.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweightin.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldweightout
        '
        Me.fieldweightout.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldweightout.AreaIndex = 4
        Me.fieldweightout.Caption = "Βάρος(Εξαγ)"
        Me.fieldweightout.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweightout.FieldName = "weightout"
        Me.fieldweightout.Name = "fieldweightout"
        Me.fieldweightout.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweightout.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweightout.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldweightbal
        '
        Me.fieldweightbal.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldweightbal.AreaIndex = 5
        Me.fieldweightbal.Caption = "Υπολ.Βαρος"
        Me.fieldweightbal.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweightbal.FieldName = "weightbal"
        Me.fieldweightbal.Name = "fieldweightbal"
        Me.fieldweightbal.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweightbal.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweightbal.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldvaluein
        '
        Me.fieldvaluein.AreaIndex = 5
        Me.fieldvaluein.Caption = "Αξία(Εισαγ)"
        Me.fieldvaluein.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvaluein.FieldName = "valuein"
        Me.fieldvaluein.Name = "fieldvaluein"
        Me.fieldvaluein.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvaluein.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvaluein.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldvalueout
        '
        Me.fieldvalueout.AreaIndex = 6
        Me.fieldvalueout.Caption = "Αξία(Εξαγ)"
        Me.fieldvalueout.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalueout.FieldName = "valueout"
        Me.fieldvalueout.Name = "fieldvalueout"
        Me.fieldvalueout.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalueout.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalueout.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldvaluebal
        '
        Me.fieldvaluebal.AreaIndex = 7
        Me.fieldvaluebal.Caption = "Αξία Υπολοίπου"
        Me.fieldvaluebal.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvaluebal.FieldName = "valuebal"
        Me.fieldvaluebal.Name = "fieldvaluebal"
        Me.fieldvaluebal.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvaluebal.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvaluebal.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldvolumein
        '
        Me.fieldvolumein.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvolumein.AreaIndex = 6
        Me.fieldvolumein.Caption = "Όγκος(Εισαγ)"
        Me.fieldvolumein.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolumein.FieldName = "volumein"
        Me.fieldvolumein.Name = "fieldvolumein"
        Me.fieldvolumein.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolumein.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolumein.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldvolumeout
        '
        Me.fieldvolumeout.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvolumeout.AreaIndex = 7
        Me.fieldvolumeout.Caption = "Όγκος(Εξαγ)"
        Me.fieldvolumeout.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolumeout.FieldName = "volumeout"
        Me.fieldvolumeout.Name = "fieldvolumeout"
        Me.fieldvolumeout.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolumeout.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolumeout.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldvolumebal
        '
        Me.fieldvolumebal.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvolumebal.AreaIndex = 8
        Me.fieldvolumebal.Caption = "Υπόλ.Όγκου"
        Me.fieldvolumebal.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolumebal.FieldName = "volumebal"
        Me.fieldvolumebal.Name = "fieldvolumebal"
        Me.fieldvolumebal.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolumebal.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolumebal.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'DsTest1
        '
        Me.DsTest1.DataSetName = "dsTest"
        Me.DsTest1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DsTest1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CasePivot
        '
        Me.CasePivot.Cursor = System.Windows.Forms.Cursors.Default
        Me.CasePivot.DataSource = Me.DsTest1.CaseTable
        Me.CasePivot.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldcase, Me.fieldcaseline, Me.fieldentrydate, Me.fieldcustomercode, Me.fieldcustomername, Me.fieldconsignee, Me.fieldagent, Me.fieldvessel, Me.fieldpol, Me.fieldpod, Me.fieldterms, Me.fieldteu, Me.fieldweight, Me.fieldvolume, Me.fieldentrydate2, Me.fieldimpexp, Me.fieldtranstype, Me.fieldrevenues, Me.fieldexpences, Me.fieldresult, Me.fieldshareflag, Me.fieldshipper, Me.fieldcasetype, Me.fielddocument, Me.fieldissdate, Me.fielddocflag, Me.fieldquantity, Me.fieldmunit, Me.fieldfortotiki, Me.fieldmeters})
        PivotGridGroup1.Caption = "Πελάτης"
        PivotGridGroup1.Fields.Add(Me.fieldcustomercode)
        PivotGridGroup1.Fields.Add(Me.fieldcustomername)
        PivotGridGroup1.Hierarchy = Nothing
        Me.CasePivot.Groups.AddRange(New DevExpress.XtraPivotGrid.PivotGridGroup() {PivotGridGroup1})
        Me.CasePivot.Location = New System.Drawing.Point(48, 24)
        Me.CasePivot.Name = "CasePivot"
        Me.CasePivot.Size = New System.Drawing.Size(624, 280)
        Me.CasePivot.TabIndex = 1
        Me.CasePivot.Visible = False
        '
        'fieldcase
        '
        Me.fieldcase.AreaIndex = 0
        Me.fieldcase.Caption = "Μερίδα"
        Me.fieldcase.FieldName = "case"
        Me.fieldcase.Name = "fieldcase"
        '
        'fieldcaseline
        '
        Me.fieldcaseline.AreaIndex = 1
        Me.fieldcaseline.Caption = "Υπομερίδα"
        Me.fieldcaseline.FieldName = "caseline"
        Me.fieldcaseline.Name = "fieldcaseline"
        '
        'fieldentrydate
        '
        Me.fieldentrydate.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldentrydate.AreaIndex = 1
        Me.fieldentrydate.Caption = "Ημερομηνία"
        Me.fieldentrydate.FieldName = "entrydate"
        Me.fieldentrydate.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateMonth
        Me.fieldentrydate.Name = "fieldentrydate"
        Me.fieldentrydate.UnboundFieldName = "fieldentrydate"
        '
        'fieldconsignee
        '
        Me.fieldconsignee.AreaIndex = 4
        Me.fieldconsignee.Caption = "Παραλήπτης"
        Me.fieldconsignee.FieldName = "consignee"
        Me.fieldconsignee.Name = "fieldconsignee"
        '
        'fieldagent
        '
        Me.fieldagent.AreaIndex = 5
        Me.fieldagent.Caption = "Πράκτορας"
        Me.fieldagent.FieldName = "agent"
        Me.fieldagent.Name = "fieldagent"
        '
        'fieldvessel
        '
        Me.fieldvessel.AreaIndex = 6
        Me.fieldvessel.Caption = "Μετ.Μέσο"
        Me.fieldvessel.FieldName = "vessel"
        Me.fieldvessel.Name = "fieldvessel"
        '
        'fieldpol
        '
        Me.fieldpol.AreaIndex = 7
        Me.fieldpol.Caption = "POD"
        Me.fieldpol.FieldName = "pod"
        Me.fieldpol.Name = "fieldpol"
        '
        'fieldpod
        '
        Me.fieldpod.AreaIndex = 8
        Me.fieldpod.Caption = "POL"
        Me.fieldpod.FieldName = "pol"
        Me.fieldpod.Name = "fieldpod"
        '
        'fieldterms
        '
        Me.fieldterms.AreaIndex = 9
        Me.fieldterms.Caption = "Terms"
        Me.fieldterms.FieldName = "terms"
        Me.fieldterms.Name = "fieldterms"
        '
        'fieldteu
        '
        Me.fieldteu.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldteu.AreaIndex = 0
        Me.fieldteu.Caption = "TEU"
        Me.fieldteu.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldteu.FieldName = "teu"
        Me.fieldteu.Name = "fieldteu"
        Me.fieldteu.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldteu.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldteu.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldweight
        '
        Me.fieldweight.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldweight.AreaIndex = 1
        Me.fieldweight.Caption = "Βάρος"
        Me.fieldweight.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweight.FieldName = "weight"
        Me.fieldweight.Name = "fieldweight"
        Me.fieldweight.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweight.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldweight.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldvolume
        '
        Me.fieldvolume.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvolume.AreaIndex = 2
        Me.fieldvolume.Caption = "Όγκος"
        Me.fieldvolume.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolume.FieldName = "volume"
        Me.fieldvolume.Name = "fieldvolume"
        Me.fieldvolume.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolume.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvolume.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldentrydate2
        '
        Me.fieldentrydate2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldentrydate2.AreaIndex = 0
        Me.fieldentrydate2.Caption = "Έτος"
        Me.fieldentrydate2.FieldName = "entrydate2"
        Me.fieldentrydate2.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.fieldentrydate2.Name = "fieldentrydate2"
        Me.fieldentrydate2.UnboundFieldName = "fieldentrydate2"
        '
        'fieldimpexp
        '
        Me.fieldimpexp.AreaIndex = 10
        Me.fieldimpexp.Caption = "Import/Export"
        Me.fieldimpexp.FieldName = "impexp"
        Me.fieldimpexp.Name = "fieldimpexp"
        '
        'fieldtranstype
        '
        Me.fieldtranstype.AreaIndex = 12
        Me.fieldtranstype.Caption = "Τρόπος μεταφοράς"
        Me.fieldtranstype.FieldName = "transtype"
        Me.fieldtranstype.Name = "fieldtranstype"
        '
        'fieldrevenues
        '
        Me.fieldrevenues.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldrevenues.AreaIndex = 3
        Me.fieldrevenues.Caption = "Έσοδα"
        Me.fieldrevenues.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldrevenues.FieldName = "revenues"
        Me.fieldrevenues.Name = "fieldrevenues"
        '
        'fieldexpences
        '
        Me.fieldexpences.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldexpences.AreaIndex = 4
        Me.fieldexpences.Caption = "Έξοδα"
        Me.fieldexpences.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldexpences.FieldName = "expences"
        Me.fieldexpences.Name = "fieldexpences"
        '
        'fieldresult
        '
        Me.fieldresult.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldresult.AreaIndex = 5
        Me.fieldresult.Caption = "Αποτέλεσμα"
        Me.fieldresult.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldresult.FieldName = "result"
        Me.fieldresult.Name = "fieldresult"
        '
        'fieldshareflag
        '
        Me.fieldshareflag.AreaIndex = 13
        Me.fieldshareflag.Caption = "Επιμερισμός"
        Me.fieldshareflag.FieldName = "shareflag"
        Me.fieldshareflag.Name = "fieldshareflag"
        '
        'fieldshipper
        '
        Me.fieldshipper.AreaIndex = 11
        Me.fieldshipper.Caption = "Αποστολέας"
        Me.fieldshipper.FieldName = "shipper"
        Me.fieldshipper.Name = "fieldshipper"
        '
        'fieldcasetype
        '
        Me.fieldcasetype.AreaIndex = 14
        Me.fieldcasetype.Caption = "Τύπος μερίδας"
        Me.fieldcasetype.FieldName = "casetype"
        Me.fieldcasetype.Name = "fieldcasetype"
        '
        'fielddocument
        '
        Me.fielddocument.AreaIndex = 15
        Me.fielddocument.Caption = "Αρ.Τιμολογίου"
        Me.fielddocument.FieldName = "document"
        Me.fielddocument.Name = "fielddocument"
        '
        'fieldissdate
        '
        Me.fieldissdate.AreaIndex = 16
        Me.fieldissdate.Caption = "Ημ/νία Τιμολογίου"
        Me.fieldissdate.FieldName = "issdate"
        Me.fieldissdate.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.[Date]
        Me.fieldissdate.Name = "fieldissdate"
        Me.fieldissdate.UnboundFieldName = "fieldissdate"
        '
        'fielddocflag
        '
        Me.fielddocflag.AreaIndex = 17
        Me.fielddocflag.Caption = "Ενδειξη Κλειστού Τιμολογίου"
        Me.fielddocflag.FieldName = "docflag"
        Me.fielddocflag.Name = "fielddocflag"
        '
        'fieldquantity
        '
        Me.fieldquantity.AreaIndex = 18
        Me.fieldquantity.Caption = "Ποσότητα"
        Me.fieldquantity.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldquantity.FieldName = "quantity"
        Me.fieldquantity.Name = "fieldquantity"
        Me.fieldquantity.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldquantity.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldquantity.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldmunit
        '
        Me.fieldmunit.AreaIndex = 19
        Me.fieldmunit.Caption = "Συσκευασία"
        Me.fieldmunit.FieldName = "munit"
        Me.fieldmunit.Name = "fieldmunit"
        '
        'fieldfortotiki
        '
        Me.fieldfortotiki.AreaIndex = 20
        Me.fieldfortotiki.Caption = "Φορτωτική"
        Me.fieldfortotiki.FieldName = "fortotiki"
        Me.fieldfortotiki.Name = "fieldfortotiki"
        '
        'fieldmeters
        '
        Me.fieldmeters.AreaIndex = 21
        Me.fieldmeters.Caption = "Τρ.Μέτρα"
        Me.fieldmeters.FieldName = "meters"
        Me.fieldmeters.Name = "fieldmeters"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.brFile, Me.BarSubItem2, Me.brExport, Me.brExcell, Me.BarStaticItem1, Me.brExportToExcell, Me.brLoad, Me.brView, Me.BarButtonItem1, Me.brDate, Me.BarButtonItem2, Me.brYear, Me.br3Month, Me.brMonth, Me.brDay, Me.BarButtonItem3, Me.brLayout})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 18
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 1"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.brFile), New DevExpress.XtraBars.LinkPersistInfo(Me.brView)})
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 1"
        '
        'brFile
        '
        Me.brFile.Caption = "Αρχείο"
        Me.brFile.Id = 0
        Me.brFile.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.brLoad), New DevExpress.XtraBars.LinkPersistInfo(Me.brExport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.brFile.Name = "brFile"
        '
        'brLoad
        '
        Me.brLoad.Caption = "Load Data"
        Me.brLoad.Id = 7
        Me.brLoad.Name = "brLoad"
        '
        'brExport
        '
        Me.brExport.Caption = "Export"
        Me.brExport.Id = 2
        Me.brExport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.brExportToExcell)})
        Me.brExport.Name = "brExport"
        '
        'brExportToExcell
        '
        Me.brExportToExcell.Caption = "Excell"
        Me.brExportToExcell.Id = 6
        Me.brExportToExcell.Name = "brExportToExcell"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Εκτύπωση"
        Me.BarButtonItem3.Id = 16
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'brView
        '
        Me.brView.Caption = "Προβολή"
        Me.brView.Id = 8
        Me.brView.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.brDate), New DevExpress.XtraBars.LinkPersistInfo(Me.brLayout)})
        Me.brView.Name = "brView"
        '
        'brDate
        '
        Me.brDate.Caption = "Ημερομηνία"
        Me.brDate.Id = 10
        Me.brDate.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.br3Month), New DevExpress.XtraBars.LinkPersistInfo(Me.brMonth), New DevExpress.XtraBars.LinkPersistInfo(Me.brDay)})
        Me.brDate.Name = "brDate"
        '
        'br3Month
        '
        Me.br3Month.Caption = "Τρίμηνο"
        Me.br3Month.Id = 13
        Me.br3Month.Name = "br3Month"
        '
        'brMonth
        '
        Me.brMonth.Caption = "Μήνας"
        Me.brMonth.Checked = True
        Me.brMonth.Id = 14
        Me.brMonth.Name = "brMonth"
        '
        'brDay
        '
        Me.brDay.Caption = "Ημέρα"
        Me.brDay.Id = 15
        Me.brDay.Name = "brDay"
        '
        'brLayout
        '
        Me.brLayout.Caption = "Layout"
        Me.brLayout.Id = 17
        Me.brLayout.Name = "brLayout"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(712, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 446)
        Me.barDockControlBottom.Size = New System.Drawing.Size(712, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 422)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(712, 24)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 422)
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "BarSubItem2"
        Me.BarSubItem2.Id = 1
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'brExcell
        '
        Me.brExcell.Caption = "Excel"
        Me.brExcell.Id = 3
        Me.brExcell.Name = "brExcell"
        Me.brExcell.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarStaticItem1.Id = 4
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 9
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 11
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'brYear
        '
        Me.brYear.Caption = "Έτος"
        Me.brYear.Id = 12
        Me.brYear.Name = "brYear"
        '
        'LedgerPivot
        '
        Me.LedgerPivot.Cursor = System.Windows.Forms.Cursors.Default
        Me.LedgerPivot.DataSource = Me.DsLedger1.LedgerTable
        Me.LedgerPivot.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldDosol, Me.fieldDocSeira, Me.fieldDocNumber, Me.fieldEntryDate1, Me.fieldAccountCode01, Me.fieldAccountName01, Me.fieldAccountCode02, Me.fieldAccountName02, Me.fieldAccountCode03, Me.fieldAccountName03, Me.fieldAccountCode04, Me.fieldAccountName04, Me.fieldAccountCode05, Me.fieldAccountName05, Me.fieldDosolType, Me.fieldDebit, Me.fieldCredit, Me.fieldComments, Me.fieldTzirosFlag, Me.fieldTziros, Me.fieldTzirosVat, Me.fieldDiaqesimaFlag, Me.fieldBalance, Me.fieldCostCenter, Me.fieldGroup, Me.fieldProject})
        PivotGridGroup10.Caption = "1βαθμιοι"
        PivotGridGroup10.Fields.Add(Me.fieldAccountCode01)
        PivotGridGroup10.Fields.Add(Me.fieldAccountName01)
        PivotGridGroup10.Hierarchy = Nothing
        PivotGridGroup11.Caption = "2βαθμιοι"
        PivotGridGroup11.Fields.Add(Me.fieldAccountCode02)
        PivotGridGroup11.Fields.Add(Me.fieldAccountName02)
        PivotGridGroup11.Hierarchy = Nothing
        PivotGridGroup12.Caption = "3βαθμιοι"
        PivotGridGroup12.Fields.Add(Me.fieldAccountCode03)
        PivotGridGroup12.Fields.Add(Me.fieldAccountName03)
        PivotGridGroup12.Hierarchy = Nothing
        PivotGridGroup13.Caption = "4βαθμιοι"
        PivotGridGroup13.Fields.Add(Me.fieldAccountCode04)
        PivotGridGroup13.Fields.Add(Me.fieldAccountName04)
        PivotGridGroup13.Hierarchy = Nothing
        PivotGridGroup14.Caption = "5βαθμιοι"
        PivotGridGroup14.Fields.Add(Me.fieldAccountCode05)
        PivotGridGroup14.Fields.Add(Me.fieldAccountName05)
        PivotGridGroup14.Hierarchy = Nothing
        Me.LedgerPivot.Groups.AddRange(New DevExpress.XtraPivotGrid.PivotGridGroup() {PivotGridGroup10, PivotGridGroup11, PivotGridGroup12, PivotGridGroup13, PivotGridGroup14})
        Me.LedgerPivot.Location = New System.Drawing.Point(232, 152)
        Me.LedgerPivot.Name = "LedgerPivot"
        Me.LedgerPivot.Size = New System.Drawing.Size(432, 224)
        Me.LedgerPivot.TabIndex = 4
        Me.LedgerPivot.Visible = False
        '
        'DsLedger1
        '
        Me.DsLedger1.DataSetName = "dsLedger"
        Me.DsLedger1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DsLedger1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldDosol
        '
        Me.fieldDosol.AreaIndex = 0
        Me.fieldDosol.Caption = "Δοσολήψία"
        Me.fieldDosol.FieldName = "Dosol"
        Me.fieldDosol.Name = "fieldDosol"
        '
        'fieldDocSeira
        '
        Me.fieldDocSeira.AreaIndex = 1
        Me.fieldDocSeira.Caption = "Σειρά"
        Me.fieldDocSeira.FieldName = "DocSeira"
        Me.fieldDocSeira.Name = "fieldDocSeira"
        '
        'fieldDocNumber
        '
        Me.fieldDocNumber.AreaIndex = 2
        Me.fieldDocNumber.Caption = "Αριθμός"
        Me.fieldDocNumber.FieldName = "DocNumber"
        Me.fieldDocNumber.Name = "fieldDocNumber"
        '
        'fieldEntryDate1
        '
        Me.fieldEntryDate1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldEntryDate1.AreaIndex = 2
        Me.fieldEntryDate1.Caption = "Ημερομηνία"
        Me.fieldEntryDate1.FieldName = "EntryDate"
        Me.fieldEntryDate1.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateMonth
        Me.fieldEntryDate1.Name = "fieldEntryDate1"
        Me.fieldEntryDate1.UnboundFieldName = "fieldEntryDate1"
        '
        'fieldDosolType
        '
        Me.fieldDosolType.AreaIndex = 14
        Me.fieldDosolType.Caption = "Τύπος δοσολ."
        Me.fieldDosolType.FieldName = "DosolType"
        Me.fieldDosolType.Name = "fieldDosolType"
        Me.fieldDosolType.Visible = False
        '
        'fieldDebit
        '
        Me.fieldDebit.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldDebit.AreaIndex = 0
        Me.fieldDebit.Caption = "Χρέωση"
        Me.fieldDebit.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldDebit.FieldName = "Debit"
        Me.fieldDebit.Name = "fieldDebit"
        Me.fieldDebit.TotalCellFormat.FormatString = "n2"
        Me.fieldDebit.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldDebit.TotalValueFormat.FormatString = "n2"
        Me.fieldDebit.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldDebit.ValueFormat.FormatString = "n2"
        Me.fieldDebit.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldCredit
        '
        Me.fieldCredit.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldCredit.AreaIndex = 1
        Me.fieldCredit.Caption = "Πίστωση"
        Me.fieldCredit.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldCredit.FieldName = "Credit"
        Me.fieldCredit.Name = "fieldCredit"
        Me.fieldCredit.TotalCellFormat.FormatString = "n2"
        Me.fieldCredit.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldCredit.TotalValueFormat.FormatString = "n2"
        Me.fieldCredit.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldCredit.ValueFormat.FormatString = "n2"
        Me.fieldCredit.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldComments
        '
        Me.fieldComments.AreaIndex = 15
        Me.fieldComments.Caption = "Σχόλια"
        Me.fieldComments.FieldName = "Comments"
        Me.fieldComments.Name = "fieldComments"
        Me.fieldComments.Visible = False
        '
        'fieldTzirosFlag
        '
        Me.fieldTzirosFlag.AreaIndex = 16
        Me.fieldTzirosFlag.Caption = "Ενδ.Τζίρου"
        Me.fieldTzirosFlag.FieldName = "TzirosFlag"
        Me.fieldTzirosFlag.Name = "fieldTzirosFlag"
        Me.fieldTzirosFlag.Visible = False
        '
        'fieldTziros
        '
        Me.fieldTziros.AreaIndex = 11
        Me.fieldTziros.Caption = "Τζίρος"
        Me.fieldTziros.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldTziros.FieldName = "tziros"
        Me.fieldTziros.Name = "fieldTziros"
        '
        'fieldTzirosVat
        '
        Me.fieldTzirosVat.AreaIndex = 18
        Me.fieldTzirosVat.Caption = "ΦΠΑ Τζίρου"
        Me.fieldTzirosVat.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldTzirosVat.FieldName = "TzirosVat"
        Me.fieldTzirosVat.Name = "fieldTzirosVat"
        Me.fieldTzirosVat.Visible = False
        '
        'fieldDiaqesimaFlag
        '
        Me.fieldDiaqesimaFlag.AreaIndex = 12
        Me.fieldDiaqesimaFlag.Caption = "Ενδ.Διαθεσίμων"
        Me.fieldDiaqesimaFlag.FieldName = "DiaqesimaFlag"
        Me.fieldDiaqesimaFlag.Name = "fieldDiaqesimaFlag"
        '
        'fieldBalance
        '
        Me.fieldBalance.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldBalance.AreaIndex = 2
        Me.fieldBalance.Caption = "Υπόλοιπο"
        Me.fieldBalance.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldBalance.FieldName = "Balance"
        Me.fieldBalance.Name = "fieldBalance"
        Me.fieldBalance.TotalCellFormat.FormatString = "n2"
        Me.fieldBalance.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldBalance.TotalValueFormat.FormatString = "n2"
        Me.fieldBalance.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldBalance.ValueFormat.FormatString = "n2"
        Me.fieldBalance.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldCostCenter
        '
        Me.fieldCostCenter.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldCostCenter.AreaIndex = 0
        Me.fieldCostCenter.Caption = "Κέντρο κόστους"
        Me.fieldCostCenter.FieldName = "CostCenter"
        Me.fieldCostCenter.Name = "fieldCostCenter"
        Me.fieldCostCenter.Visible = False
        '
        'fieldGroup
        '
        Me.fieldGroup.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldGroup.AreaIndex = 0
        Me.fieldGroup.Caption = "Ομάδα"
        Me.fieldGroup.FieldName = "Group"
        Me.fieldGroup.Name = "fieldGroup"
        Me.fieldGroup.Visible = False
        '
        'fieldProject
        '
        Me.fieldProject.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldProject.AreaIndex = 0
        Me.fieldProject.Caption = "Project"
        Me.fieldProject.FieldName = "Project"
        Me.fieldProject.Name = "fieldProject"
        Me.fieldProject.Visible = False
        '
        'DsWarehouse1
        '
        Me.DsWarehouse1.DataSetName = "dsWarehouse"
        Me.DsWarehouse1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DsWarehouse1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WhousePivot
        '
        Me.WhousePivot.Cursor = System.Windows.Forms.Cursors.Default
        Me.WhousePivot.DataSource = Me.DsWarehouse1.WhouseTable
        Me.WhousePivot.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldcustomercode1, Me.fieldcustomername1, Me.fieldeidos, Me.fielditemname, Me.fieldwhouse, Me.fieldentrydate3, Me.fielddoctype, Me.fielddocseira1, Me.fielddocnumber1, Me.fieldqtyin, Me.fieldqtybal, Me.fieldqtyout, Me.fieldweightout, Me.fieldvalueout, Me.fieldrampa, Me.fieldweightin, Me.fieldvaluein, Me.fieldweightbal, Me.fieldvaluebal, Me.fieldvolumein, Me.fieldvolumeout, Me.fieldvolumebal})
        PivotGridGroup15.Caption = "Πελάτης"
        PivotGridGroup15.Fields.Add(Me.fieldcustomercode1)
        PivotGridGroup15.Fields.Add(Me.fieldcustomername1)
        PivotGridGroup15.Hierarchy = Nothing
        PivotGridGroup16.Caption = "Είδος"
        PivotGridGroup16.Fields.Add(Me.fieldeidos)
        PivotGridGroup16.Fields.Add(Me.fielditemname)
        PivotGridGroup16.Hierarchy = Nothing
        PivotGridGroup17.Caption = "Ποσότητες"
        PivotGridGroup17.Fields.Add(Me.fieldqtyin)
        PivotGridGroup17.Fields.Add(Me.fieldqtyout)
        PivotGridGroup17.Fields.Add(Me.fieldqtybal)
        PivotGridGroup17.Hierarchy = Nothing
        PivotGridGroup7.Caption = "Βάρη"
        PivotGridGroup7.Fields.Add(Me.fieldweightin)
        PivotGridGroup7.Fields.Add(Me.fieldweightout)
        PivotGridGroup7.Fields.Add(Me.fieldweightbal)
        PivotGridGroup7.Hierarchy = Nothing
        PivotGridGroup8.Caption = "Αξίες"
        PivotGridGroup8.Fields.Add(Me.fieldvaluein)
        PivotGridGroup8.Fields.Add(Me.fieldvalueout)
        PivotGridGroup8.Fields.Add(Me.fieldvaluebal)
        PivotGridGroup8.Hierarchy = Nothing
        PivotGridGroup9.Caption = "Ογκοι"
        PivotGridGroup9.Fields.Add(Me.fieldvolumein)
        PivotGridGroup9.Fields.Add(Me.fieldvolumeout)
        PivotGridGroup9.Fields.Add(Me.fieldvolumebal)
        PivotGridGroup9.Hierarchy = Nothing
        Me.WhousePivot.Groups.AddRange(New DevExpress.XtraPivotGrid.PivotGridGroup() {PivotGridGroup15, PivotGridGroup16, PivotGridGroup17, PivotGridGroup7, PivotGridGroup8, PivotGridGroup9})
        Me.WhousePivot.Location = New System.Drawing.Point(40, 216)
        Me.WhousePivot.Name = "WhousePivot"
        Me.WhousePivot.Size = New System.Drawing.Size(400, 200)
        Me.WhousePivot.TabIndex = 5
        Me.WhousePivot.Visible = False
        '
        'fieldwhouse
        '
        Me.fieldwhouse.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldwhouse.AreaIndex = 0
        Me.fieldwhouse.Caption = "Αποθήκη"
        Me.fieldwhouse.FieldName = "whouse"
        Me.fieldwhouse.Name = "fieldwhouse"
        '
        'fieldentrydate3
        '
        Me.fieldentrydate3.AreaIndex = 3
        Me.fieldentrydate3.Caption = "Ημ/νία"
        Me.fieldentrydate3.FieldName = "entrydate"
        Me.fieldentrydate3.Name = "fieldentrydate3"
        '
        'fielddoctype
        '
        Me.fielddoctype.AreaIndex = 4
        Me.fielddoctype.Caption = "Δοσοληψία"
        Me.fielddoctype.FieldName = "doctype"
        Me.fielddoctype.Name = "fielddoctype"
        '
        'fielddocseira1
        '
        Me.fielddocseira1.AreaIndex = 1
        Me.fielddocseira1.Caption = "Σειρά"
        Me.fielddocseira1.FieldName = "docseira"
        Me.fielddocseira1.Name = "fielddocseira1"
        '
        'fielddocnumber1
        '
        Me.fielddocnumber1.AreaIndex = 2
        Me.fielddocnumber1.Caption = "Παρ/κό"
        Me.fielddocnumber1.FieldName = "docnumber"
        Me.fielddocnumber1.Name = "fielddocnumber1"
        '
        'fieldrampa
        '
        Me.fieldrampa.AreaIndex = 0
        Me.fieldrampa.Caption = "Ράμπα"
        Me.fieldrampa.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldrampa.FieldName = "rampa"
        Me.fieldrampa.Name = "fieldrampa"
        '
        'DsParCases1
        '
        Me.DsParCases1.DataSetName = "dsParCases"
        Me.DsParCases1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DsParCases1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ParPivot
        '
        Me.ParPivot.Cursor = System.Windows.Forms.Cursors.Default
        Me.ParPivot.DataSource = Me.DsParCases1.ParTable
        Me.ParPivot.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldID, Me.fieldcase1, Me.fieldentrydate4, Me.fieldcustomername2, Me.fieldclient, Me.fieldklados, Me.fieldcontract, Me.fielddiagnosis, Me.fieldagent1, Me.fieldaction, Me.PivotGridField1, Me.PivotGridField2, Me.fieldrevenues1, Me.fieldexpences1, Me.fieldresult1, Me.fieldcountry, Me.fieldactionflag})
        Me.ParPivot.Location = New System.Drawing.Point(256, 160)
        Me.ParPivot.Name = "ParPivot"
        Me.ParPivot.Size = New System.Drawing.Size(432, 248)
        Me.ParPivot.TabIndex = 6
        Me.ParPivot.Visible = False
        '
        'fieldID
        '
        Me.fieldID.AreaIndex = 0
        Me.fieldID.FieldName = "ID"
        Me.fieldID.Name = "fieldID"
        Me.fieldID.Visible = False
        '
        'fieldcase1
        '
        Me.fieldcase1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldcase1.AreaIndex = 1
        Me.fieldcase1.Caption = "Case No"
        Me.fieldcase1.FieldName = "case"
        Me.fieldcase1.Name = "fieldcase1"
        '
        'fieldentrydate4
        '
        Me.fieldentrydate4.AreaIndex = 0
        Me.fieldentrydate4.Caption = "Entry Date"
        Me.fieldentrydate4.FieldName = "entrydate"
        Me.fieldentrydate4.Name = "fieldentrydate4"
        '
        'fieldcustomername2
        '
        Me.fieldcustomername2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldcustomername2.AreaIndex = 0
        Me.fieldcustomername2.Caption = "Customer"
        Me.fieldcustomername2.FieldName = "customername"
        Me.fieldcustomername2.Name = "fieldcustomername2"
        '
        'fieldclient
        '
        Me.fieldclient.AreaIndex = 1
        Me.fieldclient.Caption = "Client"
        Me.fieldclient.FieldName = "client"
        Me.fieldclient.Name = "fieldclient"
        '
        'fieldklados
        '
        Me.fieldklados.AreaIndex = 2
        Me.fieldklados.Caption = "Branch"
        Me.fieldklados.FieldName = "klados"
        Me.fieldklados.Name = "fieldklados"
        '
        'fieldcontract
        '
        Me.fieldcontract.AreaIndex = 3
        Me.fieldcontract.Caption = "Contract"
        Me.fieldcontract.FieldName = "contract"
        Me.fieldcontract.Name = "fieldcontract"
        '
        'fielddiagnosis
        '
        Me.fielddiagnosis.AreaIndex = 4
        Me.fielddiagnosis.Caption = "Diagnose"
        Me.fielddiagnosis.FieldName = "diagnosis"
        Me.fielddiagnosis.Name = "fielddiagnosis"
        '
        'fieldagent1
        '
        Me.fieldagent1.AreaIndex = 5
        Me.fieldagent1.Caption = "Agent"
        Me.fieldagent1.FieldName = "agent"
        Me.fieldagent1.Name = "fieldagent1"
        '
        'fieldaction
        '
        Me.fieldaction.AreaIndex = 6
        Me.fieldaction.Caption = "Action"
        Me.fieldaction.FieldName = "action"
        Me.fieldaction.Name = "fieldaction"
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AreaIndex = 7
        Me.PivotGridField1.Caption = "Amount In"
        Me.PivotGridField1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField1.FieldName = "amount-in"
        Me.PivotGridField1.Name = "PivotGridField1"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.AreaIndex = 8
        Me.PivotGridField2.Caption = "Amount Out"
        Me.PivotGridField2.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField2.FieldName = "amount-out"
        Me.PivotGridField2.Name = "PivotGridField2"
        '
        'fieldrevenues1
        '
        Me.fieldrevenues1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldrevenues1.AreaIndex = 0
        Me.fieldrevenues1.Caption = "Revenues"
        Me.fieldrevenues1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldrevenues1.FieldName = "revenues"
        Me.fieldrevenues1.Name = "fieldrevenues1"
        '
        'fieldexpences1
        '
        Me.fieldexpences1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldexpences1.AreaIndex = 1
        Me.fieldexpences1.Caption = "Expences"
        Me.fieldexpences1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldexpences1.FieldName = "expences"
        Me.fieldexpences1.Name = "fieldexpences1"
        '
        'fieldresult1
        '
        Me.fieldresult1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldresult1.AreaIndex = 2
        Me.fieldresult1.Caption = "Result"
        Me.fieldresult1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldresult1.FieldName = "result"
        Me.fieldresult1.Name = "fieldresult1"
        '
        'fieldcountry
        '
        Me.fieldcountry.AreaIndex = 9
        Me.fieldcountry.FieldName = "country"
        Me.fieldcountry.Name = "fieldcountry"
        '
        'fieldactionflag
        '
        Me.fieldactionflag.AreaIndex = 10
        Me.fieldactionflag.FieldName = "actionflag"
        Me.fieldactionflag.Name = "fieldactionflag"
        '
        'DsCommercial1
        '
        Me.DsCommercial1.DataSetName = "dsCommercial"
        Me.DsCommercial1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CommWHousePivot
        '
        Me.CommWHousePivot.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommWHousePivot.DataSource = Me.DsCommercial1.WhouseTable
        Me.CommWHousePivot.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fielddosol1, Me.fielddocseira2, Me.fielddocnumber2, Me.fieldentrydate5, Me.fielditemcode, Me.fielditemname1, Me.fielditcategory, Me.fielditgroup1, Me.fielditgroup2, Me.fieldaccountcode, Me.fieldaccountname, Me.fieldaccgroup1, Me.fieldaccgroup2, Me.fieldwhouse1, Me.fieldsite, Me.fielddosoltype1, Me.fieldqtyin1, Me.fieldvaluein1, Me.fieldqtyout1, Me.fieldvalueout1, Me.fielditemcost, Me.fieldgrprofit, Me.fieldsalesman})
        Me.CommWHousePivot.Location = New System.Drawing.Point(168, 72)
        Me.CommWHousePivot.Name = "CommWHousePivot"
        Me.CommWHousePivot.Size = New System.Drawing.Size(400, 200)
        Me.CommWHousePivot.TabIndex = 7
        Me.CommWHousePivot.Visible = False
        '
        'fielddosol1
        '
        Me.fielddosol1.AreaIndex = 0
        Me.fielddosol1.Caption = "Δοσοληψία"
        Me.fielddosol1.FieldName = "dosol"
        Me.fielddosol1.Name = "fielddosol1"
        '
        'fielddocseira2
        '
        Me.fielddocseira2.AreaIndex = 1
        Me.fielddocseira2.Caption = "Σειρά"
        Me.fielddocseira2.FieldName = "docseira"
        Me.fielddocseira2.Name = "fielddocseira2"
        '
        'fielddocnumber2
        '
        Me.fielddocnumber2.AreaIndex = 6
        Me.fielddocnumber2.Caption = "Αρ.Παραστατικού"
        Me.fielddocnumber2.FieldName = "docnumber"
        Me.fielddocnumber2.Name = "fielddocnumber2"
        '
        'fieldentrydate5
        '
        Me.fieldentrydate5.AreaIndex = 7
        Me.fieldentrydate5.Caption = "Ημερομηνία"
        Me.fieldentrydate5.FieldName = "entrydate"
        Me.fieldentrydate5.Name = "fieldentrydate5"
        '
        'fielditemcode
        '
        Me.fielditemcode.AreaIndex = 8
        Me.fielditemcode.Caption = "Κωδ.Είδους"
        Me.fielditemcode.FieldName = "itemcode"
        Me.fielditemcode.Name = "fielditemcode"
        '
        'fielditemname1
        '
        Me.fielditemname1.AreaIndex = 9
        Me.fielditemname1.Caption = "Περιγραφή Είδους"
        Me.fielditemname1.FieldName = "itemname"
        Me.fielditemname1.Name = "fielditemname1"
        '
        'fielditcategory
        '
        Me.fielditcategory.AreaIndex = 10
        Me.fielditcategory.Caption = "Κατηγ.Είδους"
        Me.fielditcategory.FieldName = "itcategory"
        Me.fielditcategory.Name = "fielditcategory"
        '
        'fielditgroup1
        '
        Me.fielditgroup1.AreaIndex = 11
        Me.fielditgroup1.Caption = "Ομάδα -1 Ειδους"
        Me.fielditgroup1.FieldName = "itgroup1"
        Me.fielditgroup1.Name = "fielditgroup1"
        '
        'fielditgroup2
        '
        Me.fielditgroup2.AreaIndex = 12
        Me.fielditgroup2.Caption = "Ομάδα - 2 Είδους"
        Me.fielditgroup2.FieldName = "itgroup2"
        Me.fielditgroup2.Name = "fielditgroup2"
        '
        'fieldaccountcode
        '
        Me.fieldaccountcode.AreaIndex = 2
        Me.fieldaccountcode.Caption = "Κωδ.Λογιστικής"
        Me.fieldaccountcode.FieldName = "accountcode"
        Me.fieldaccountcode.Name = "fieldaccountcode"
        '
        'fieldaccountname
        '
        Me.fieldaccountname.AreaIndex = 3
        Me.fieldaccountname.Caption = "Ονομασία Λογαριασμού"
        Me.fieldaccountname.FieldName = "accountname"
        Me.fieldaccountname.Name = "fieldaccountname"
        '
        'fieldaccgroup1
        '
        Me.fieldaccgroup1.AreaIndex = 4
        Me.fieldaccgroup1.Caption = "Ομαδα Λογαριασμού"
        Me.fieldaccgroup1.FieldName = "accgroup1"
        Me.fieldaccgroup1.Name = "fieldaccgroup1"
        '
        'fieldaccgroup2
        '
        Me.fieldaccgroup2.AreaIndex = 5
        Me.fieldaccgroup2.Caption = "Ομάδα 2 Λογαριασμού"
        Me.fieldaccgroup2.FieldName = "accgroup2"
        Me.fieldaccgroup2.Name = "fieldaccgroup2"
        '
        'fieldwhouse1
        '
        Me.fieldwhouse1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldwhouse1.AreaIndex = 1
        Me.fieldwhouse1.Caption = "Αποθήκη"
        Me.fieldwhouse1.FieldName = "whouse"
        Me.fieldwhouse1.Name = "fieldwhouse1"
        '
        'fieldsite
        '
        Me.fieldsite.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldsite.AreaIndex = 0
        Me.fieldsite.Caption = "Υποκ/μα"
        Me.fieldsite.FieldName = "site"
        Me.fieldsite.Name = "fieldsite"
        '
        'fielddosoltype1
        '
        Me.fielddosoltype1.AreaIndex = 13
        Me.fielddosoltype1.Caption = "Τύπος Δοσοληψίας"
        Me.fielddosoltype1.FieldName = "dosoltype"
        Me.fielddosoltype1.Name = "fielddosoltype1"
        '
        'fieldqtyin1
        '
        Me.fieldqtyin1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldqtyin1.AreaIndex = 3
        Me.fieldqtyin1.Caption = "Ποσότητα Εισαγωγής"
        Me.fieldqtyin1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtyin1.FieldName = "qtyin"
        Me.fieldqtyin1.Name = "fieldqtyin1"
        '
        'fieldvaluein1
        '
        Me.fieldvaluein1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvaluein1.AreaIndex = 0
        Me.fieldvaluein1.Caption = "Αξία Εισαγωγής"
        Me.fieldvaluein1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvaluein1.FieldName = "valuein"
        Me.fieldvaluein1.Name = "fieldvaluein1"
        '
        'fieldqtyout1
        '
        Me.fieldqtyout1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldqtyout1.AreaIndex = 1
        Me.fieldqtyout1.Caption = "Ποσότητα Εξαγωγής"
        Me.fieldqtyout1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldqtyout1.FieldName = "qtyout"
        Me.fieldqtyout1.Name = "fieldqtyout1"
        '
        'fieldvalueout1
        '
        Me.fieldvalueout1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalueout1.AreaIndex = 2
        Me.fieldvalueout1.Caption = "Αξία Εξαγωγής"
        Me.fieldvalueout1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalueout1.FieldName = "valueout"
        Me.fieldvalueout1.Name = "fieldvalueout1"
        '
        'fielditemcost
        '
        Me.fielditemcost.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fielditemcost.AreaIndex = 4
        Me.fielditemcost.Caption = "Κόστος"
        Me.fielditemcost.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fielditemcost.FieldName = "itemcost"
        Me.fielditemcost.Name = "fielditemcost"
        '
        'fieldgrprofit
        '
        Me.fieldgrprofit.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldgrprofit.AreaIndex = 5
        Me.fieldgrprofit.Caption = "Profit"
        Me.fieldgrprofit.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldgrprofit.FieldName = "grprofit"
        Me.fieldgrprofit.Name = "fieldgrprofit"
        '
        'fieldsalesman
        '
        Me.fieldsalesman.AreaIndex = 14
        Me.fieldsalesman.Caption = "Πωλητής"
        Me.fieldsalesman.FieldName = "salesman"
        Me.fieldsalesman.Name = "fieldsalesman"
        '
        'DsMisaVia1
        '
        Me.DsMisaVia1.DataSetName = "dsMisaVia"
        Me.DsMisaVia1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MisaViaPivot
        '
        Me.MisaViaPivot.Cursor = System.Windows.Forms.Cursors.Default
        Me.MisaViaPivot.DataSource = Me.dvMisaVia
        Me.MisaViaPivot.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldtype, Me.fielddosol2, Me.fielddocnumber3, Me.fieldentrydate6, Me.fieldaccountcode1, Me.fieldaccountname1, Me.fieldvaluenet, Me.fieldvaluevat, Me.fieldvaluetot, Me.fielddapdos1, Me.fielddapdoc1, Me.fielddapdate1})
        Me.MisaViaPivot.Location = New System.Drawing.Point(143, 104)
        Me.MisaViaPivot.Name = "MisaViaPivot"
        Me.MisaViaPivot.Size = New System.Drawing.Size(600, 241)
        Me.MisaViaPivot.TabIndex = 8
        Me.MisaViaPivot.Visible = False
        '
        'dvMisaVia
        '
        Me.dvMisaVia.Table = Me.DsMisaVia1.MisaVia
        '
        'fieldtype
        '
        Me.fieldtype.AreaIndex = 0
        Me.fieldtype.Caption = "Τύπος"
        Me.fieldtype.FieldName = "type"
        Me.fieldtype.Name = "fieldtype"
        '
        'fielddosol2
        '
        Me.fielddosol2.AreaIndex = 1
        Me.fielddosol2.Caption = "Δοσοληψία"
        Me.fielddosol2.FieldName = "dosol"
        Me.fielddosol2.Name = "fielddosol2"
        '
        'fielddocnumber3
        '
        Me.fielddocnumber3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fielddocnumber3.AreaIndex = 2
        Me.fielddocnumber3.Caption = "Παραστατικό"
        Me.fielddocnumber3.FieldName = "docnumber"
        Me.fielddocnumber3.Name = "fielddocnumber3"
        '
        'fieldentrydate6
        '
        Me.fieldentrydate6.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldentrydate6.AreaIndex = 1
        Me.fieldentrydate6.Caption = "Ημερομηνία"
        Me.fieldentrydate6.FieldName = "entrydate"
        Me.fieldentrydate6.Name = "fieldentrydate6"
        '
        'fieldaccountcode1
        '
        Me.fieldaccountcode1.AreaIndex = 2
        Me.fieldaccountcode1.Caption = "Κωδικός"
        Me.fieldaccountcode1.FieldName = "accountcode"
        Me.fieldaccountcode1.Name = "fieldaccountcode1"
        '
        'fieldaccountname1
        '
        Me.fieldaccountname1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldaccountname1.AreaIndex = 0
        Me.fieldaccountname1.Caption = "Ονομασία"
        Me.fieldaccountname1.FieldName = "accountname"
        Me.fieldaccountname1.Name = "fieldaccountname1"
        '
        'fieldvaluenet
        '
        Me.fieldvaluenet.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvaluenet.AreaIndex = 0
        Me.fieldvaluenet.Caption = "Καθαρή αξία"
        Me.fieldvaluenet.FieldName = "valuenet"
        Me.fieldvaluenet.Name = "fieldvaluenet"
        Me.fieldvaluenet.TotalCellFormat.FormatString = "n2"
        Me.fieldvaluenet.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvaluenet.TotalValueFormat.FormatString = "n2"
        Me.fieldvaluenet.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvaluenet.ValueFormat.FormatString = "n2"
        Me.fieldvaluenet.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldvaluevat
        '
        Me.fieldvaluevat.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvaluevat.AreaIndex = 1
        Me.fieldvaluevat.Caption = "Ποσό ΦΠΑ"
        Me.fieldvaluevat.FieldName = "valuevat"
        Me.fieldvaluevat.Name = "fieldvaluevat"
        '
        'fieldvaluetot
        '
        Me.fieldvaluetot.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvaluetot.AreaIndex = 2
        Me.fieldvaluetot.Caption = "Σύνολο"
        Me.fieldvaluetot.FieldName = "valuetot"
        Me.fieldvaluetot.Name = "fieldvaluetot"
        '
        'fielddapdos1
        '
        Me.fielddapdos1.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fielddapdos1.AreaIndex = 9
        Me.fielddapdos1.Caption = "Δοσοληψία Δ.Α."
        Me.fielddapdos1.FieldName = "dapdos1"
        Me.fielddapdos1.Name = "fielddapdos1"
        Me.fielddapdos1.Visible = False
        '
        'fielddapdoc1
        '
        Me.fielddapdoc1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fielddapdoc1.AreaIndex = 3
        Me.fielddapdoc1.Caption = "Αριθμός Δ.Α."
        Me.fielddapdoc1.FieldName = "dapdoc1"
        Me.fielddapdoc1.Name = "fielddapdoc1"
        '
        'fielddapdate1
        '
        Me.fielddapdate1.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fielddapdate1.AreaIndex = 11
        Me.fielddapdate1.Caption = "Ημερομηνία Δ.Α."
        Me.fielddapdate1.FieldName = "dapdate1"
        Me.fielddapdate1.Name = "fielddapdate1"
        Me.fielddapdate1.Visible = False
        '
        'DoctorsPivot
        '
        Me.DoctorsPivot.DataSource = Me.DoctorsBindingSource
        Me.DoctorsPivot.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldCaseID, Me.fieldEntryDate7, Me.fieldExplanation, Me.fieldCustomer, Me.fieldAmountPayable, Me.fieldAmountReceipt, Me.fieldDoctor, Me.fieldAmountDoctor, Me.fieldDoctorTax, Me.fieldReferee, Me.fieldAmountReferee, Me.fieldAmountService, Me.fieldMaterialIncome, Me.fieldMaterialExpences, Me.fieldOperationExpences, Me.fieldOtherIncomes, Me.fieldTaxes, Me.fieldBalance1, Me.fieldRefereeTax, Me.fieldDoctorBalance, Me.fieldRefereeBalance, Me.fieldMaterialBalance, Me.fieldDoctorCash, Me.fieldCompanyCash, Me.fieldRefereeCash, Me.fieldDoctorBalance2})
        Me.DoctorsPivot.Location = New System.Drawing.Point(118, 12)
        Me.DoctorsPivot.Name = "DoctorsPivot"
        Me.DoctorsPivot.Size = New System.Drawing.Size(582, 404)
        Me.DoctorsPivot.TabIndex = 9
        Me.DoctorsPivot.Visible = False
        '
        'DoctorsBindingSource
        '
        Me.DoctorsBindingSource.DataMember = "Doctors"
        Me.DoctorsBindingSource.DataSource = Me.DsDoctors1
        '
        'DsDoctors1
        '
        Me.DsDoctors1.DataSetName = "dsDoctors"
        Me.DsDoctors1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldCaseID
        '
        Me.fieldCaseID.AreaIndex = 12
        Me.fieldCaseID.Caption = "Αρ.Επίσκεψης"
        Me.fieldCaseID.FieldName = "CaseID"
        Me.fieldCaseID.Name = "fieldCaseID"
        '
        'fieldEntryDate7
        '
        Me.fieldEntryDate7.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldEntryDate7.AreaIndex = 1
        Me.fieldEntryDate7.Caption = "Ημερομηνία"
        Me.fieldEntryDate7.FieldName = "EntryDate"
        Me.fieldEntryDate7.Name = "fieldEntryDate7"
        '
        'fieldExplanation
        '
        Me.fieldExplanation.AreaIndex = 0
        Me.fieldExplanation.Caption = "Λόγος επίσκεψης"
        Me.fieldExplanation.FieldName = "Explanation"
        Me.fieldExplanation.Name = "fieldExplanation"
        '
        'fieldCustomer
        '
        Me.fieldCustomer.AreaIndex = 11
        Me.fieldCustomer.Caption = "Ασθενής"
        Me.fieldCustomer.FieldName = "Customer"
        Me.fieldCustomer.Name = "fieldCustomer"
        '
        'fieldAmountPayable
        '
        Me.fieldAmountPayable.AreaIndex = 2
        Me.fieldAmountPayable.Caption = "Ποσό πληρωμής"
        Me.fieldAmountPayable.FieldName = "AmountPayable"
        Me.fieldAmountPayable.Name = "fieldAmountPayable"
        '
        'fieldAmountReceipt
        '
        Me.fieldAmountReceipt.AreaIndex = 13
        Me.fieldAmountReceipt.Caption = "Ποσό απόδειξης"
        Me.fieldAmountReceipt.FieldName = "AmountReceipt"
        Me.fieldAmountReceipt.Name = "fieldAmountReceipt"
        '
        'fieldDoctor
        '
        Me.fieldDoctor.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldDoctor.AreaIndex = 0
        Me.fieldDoctor.Caption = "Γιατρός"
        Me.fieldDoctor.FieldName = "Doctor"
        Me.fieldDoctor.Name = "fieldDoctor"
        '
        'fieldAmountDoctor
        '
        Me.fieldAmountDoctor.AreaIndex = 14
        Me.fieldAmountDoctor.Caption = "Ποσό γιατρού"
        Me.fieldAmountDoctor.FieldName = "AmountDoctor"
        Me.fieldAmountDoctor.Name = "fieldAmountDoctor"
        '
        'fieldDoctorTax
        '
        Me.fieldDoctorTax.AreaIndex = 16
        Me.fieldDoctorTax.Caption = "Φόρος γιατρού"
        Me.fieldDoctorTax.FieldName = "DoctorTax"
        Me.fieldDoctorTax.Name = "fieldDoctorTax"
        '
        'fieldReferee
        '
        Me.fieldReferee.AreaIndex = 1
        Me.fieldReferee.Caption = "Συστήσας"
        Me.fieldReferee.FieldName = "Referee"
        Me.fieldReferee.Name = "fieldReferee"
        '
        'fieldAmountReferee
        '
        Me.fieldAmountReferee.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldAmountReferee.AreaIndex = 0
        Me.fieldAmountReferee.Caption = "Ποσό σύστασης"
        Me.fieldAmountReferee.FieldName = "AmountReferee"
        Me.fieldAmountReferee.Name = "fieldAmountReferee"
        '
        'fieldAmountService
        '
        Me.fieldAmountService.AreaIndex = 17
        Me.fieldAmountService.Caption = "Ποσό εταιρείας"
        Me.fieldAmountService.FieldName = "AmountService"
        Me.fieldAmountService.Name = "fieldAmountService"
        '
        'fieldMaterialIncome
        '
        Me.fieldMaterialIncome.AreaIndex = 7
        Me.fieldMaterialIncome.Caption = "Έσοδα υλικών"
        Me.fieldMaterialIncome.FieldName = "MaterialIncome"
        Me.fieldMaterialIncome.Name = "fieldMaterialIncome"
        '
        'fieldMaterialExpences
        '
        Me.fieldMaterialExpences.AreaIndex = 5
        Me.fieldMaterialExpences.Caption = "Έξοδα υλικών"
        Me.fieldMaterialExpences.FieldName = "MaterialExpences"
        Me.fieldMaterialExpences.Name = "fieldMaterialExpences"
        '
        'fieldOperationExpences
        '
        Me.fieldOperationExpences.AreaIndex = 3
        Me.fieldOperationExpences.Caption = "Έξοδα λειτουργίας"
        Me.fieldOperationExpences.FieldName = "OperationExpences"
        Me.fieldOperationExpences.Name = "fieldOperationExpences"
        '
        'fieldOtherIncomes
        '
        Me.fieldOtherIncomes.AreaIndex = 6
        Me.fieldOtherIncomes.Caption = "Λοιπά έσοδα"
        Me.fieldOtherIncomes.FieldName = "OtherIncomes"
        Me.fieldOtherIncomes.Name = "fieldOtherIncomes"
        '
        'fieldTaxes
        '
        Me.fieldTaxes.AreaIndex = 4
        Me.fieldTaxes.Caption = "Φόρος Εταιρείας"
        Me.fieldTaxes.FieldName = "Taxes"
        Me.fieldTaxes.Name = "fieldTaxes"
        '
        'fieldBalance1
        '
        Me.fieldBalance1.AreaIndex = 8
        Me.fieldBalance1.Caption = "Συνολικό Αποτέλεσμα"
        Me.fieldBalance1.FieldName = "Balance"
        Me.fieldBalance1.Name = "fieldBalance1"
        '
        'fieldRefereeTax
        '
        Me.fieldRefereeTax.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldRefereeTax.AreaIndex = 1
        Me.fieldRefereeTax.Caption = "Φόρος σύστασης"
        Me.fieldRefereeTax.FieldName = "RefereeTax"
        Me.fieldRefereeTax.Name = "fieldRefereeTax"
        '
        'fieldDoctorBalance
        '
        Me.fieldDoctorBalance.AreaIndex = 9
        Me.fieldDoctorBalance.Caption = "Αποτέλεσμα γιατρού"
        Me.fieldDoctorBalance.FieldName = "DoctorBalance"
        Me.fieldDoctorBalance.Name = "fieldDoctorBalance"
        '
        'fieldRefereeBalance
        '
        Me.fieldRefereeBalance.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldRefereeBalance.AreaIndex = 2
        Me.fieldRefereeBalance.Caption = "Αποτέλεσμα σύστασης"
        Me.fieldRefereeBalance.FieldName = "RefereeBalance"
        Me.fieldRefereeBalance.Name = "fieldRefereeBalance"
        '
        'fieldMaterialBalance
        '
        Me.fieldMaterialBalance.AreaIndex = 10
        Me.fieldMaterialBalance.Caption = "Αποτέλεσμα υλικών"
        Me.fieldMaterialBalance.FieldName = "MaterialBalance"
        Me.fieldMaterialBalance.Name = "fieldMaterialBalance"
        '
        'fieldDoctorCash
        '
        Me.fieldDoctorCash.AreaIndex = 18
        Me.fieldDoctorCash.Caption = "Μετρητά Γιατρού"
        Me.fieldDoctorCash.FieldName = "DoctorCash"
        Me.fieldDoctorCash.Name = "fieldDoctorCash"
        '
        'fieldCompanyCash
        '
        Me.fieldCompanyCash.AreaIndex = 19
        Me.fieldCompanyCash.Caption = "Μετρητά Εταιρείας"
        Me.fieldCompanyCash.FieldName = "CompanyCash"
        Me.fieldCompanyCash.Name = "fieldCompanyCash"
        '
        'fieldRefereeCash
        '
        Me.fieldRefereeCash.AreaIndex = 20
        Me.fieldRefereeCash.Caption = "Μετρητά Σύστασης"
        Me.fieldRefereeCash.FieldName = "RefereeCash"
        Me.fieldRefereeCash.Name = "fieldRefereeCash"
        '
        'fieldDoctorBalance2
        '
        Me.fieldDoctorBalance2.AreaIndex = 15
        Me.fieldDoctorBalance2.Caption = "Αποτέλεσμα γιατρού (d)"
        Me.fieldDoctorBalance2.FieldName = "DoctorBalance2"
        Me.fieldDoctorBalance2.Name = "fieldDoctorBalance2"
        '
        'CasesPivot
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(712, 446)
        Me.Controls.Add(Me.DoctorsPivot)
        Me.Controls.Add(Me.LedgerPivot)
        Me.Controls.Add(Me.ParPivot)
        Me.Controls.Add(Me.MisaViaPivot)
        Me.Controls.Add(Me.CasePivot)
        Me.Controls.Add(Me.CommWHousePivot)
        Me.Controls.Add(Me.WhousePivot)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "CasesPivot"
        Me.Text = "Cases Pivot"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DsTest1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CasePivot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerPivot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLedger1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsWarehouse1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhousePivot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsParCases1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParPivot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCommercial1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommWHousePivot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMisaVia1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MisaViaPivot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvMisaVia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorsPivot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDoctors1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
