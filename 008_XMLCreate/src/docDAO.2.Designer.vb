Option Strict Off
Option Explicit On

Partial Public Class docDAO
    Inherits Global.System.Data.DataSet
    
    Private tableDAO_Operation As DAO_OperationDataTable
    
    Private tableDAO_Cargoes As DAO_CargoesDataTable
    
    Private tableDAO_Inventory As DAO_InventoryDataTable
    
    Private relationDAO_Cargoes_DAO_Inventory As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DAO_Operation() As DAO_OperationDataTable
        Get
            Return Me.tableDAO_Operation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DAO_Cargoes() As DAO_CargoesDataTable
        Get
            Return Me.tableDAO_Cargoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DAO_Inventory() As DAO_InventoryDataTable
        Get
            Return Me.tableDAO_Inventory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDAO_Operation = CType(MyBase.Tables("DAO_Operation"),DAO_OperationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDAO_Operation) Is Nothing) Then
                Me.tableDAO_Operation.InitVars
            End If
        End If
        Me.tableDAO_Cargoes = CType(MyBase.Tables("DAO_Cargoes"),DAO_CargoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDAO_Cargoes) Is Nothing) Then
                Me.tableDAO_Cargoes.InitVars
            End If
        End If
        Me.tableDAO_Inventory = CType(MyBase.Tables("DAO_Inventory"),DAO_InventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDAO_Inventory) Is Nothing) Then
                Me.tableDAO_Inventory.InitVars
            End If
        End If
        Me.relationDAO_Cargoes_DAO_Inventory = Me.Relations("DAO_Cargoes_DAO_Inventory")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docDAO"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docDAO.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDAO_Operation = New DAO_OperationDataTable()
        MyBase.Tables.Add(Me.tableDAO_Operation)
        Me.tableDAO_Cargoes = New DAO_CargoesDataTable()
        MyBase.Tables.Add(Me.tableDAO_Cargoes)
        Me.tableDAO_Inventory = New DAO_InventoryDataTable()
        MyBase.Tables.Add(Me.tableDAO_Inventory)
        Me.relationDAO_Cargoes_DAO_Inventory = New Global.System.Data.DataRelation("DAO_Cargoes_DAO_Inventory", New Global.System.Data.DataColumn() {Me.tableDAO_Cargoes.DAOIDColumn, Me.tableDAO_Cargoes.CargoSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableDAO_Inventory.DAOIDColumn, Me.tableDAO_Inventory.CargoSeqNrColumn}, false)
        Me.Relations.Add(Me.relationDAO_Cargoes_DAO_Inventory)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class DAO_OperationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        Private columnLRN As Global.System.Data.DataColumn
        
        Private columnDeclarationDate As Global.System.Data.DataColumn
        
        Private columnDepartureVessel As Global.System.Data.DataColumn
        
        Private columnDepartureVesselName As Global.System.Data.DataColumn
        
        Private columnDepartureVesselFlag As Global.System.Data.DataColumn
        
        Private columnAcceptDate As Global.System.Data.DataColumn
        
        Private columnConsignorID As Global.System.Data.DataColumn
        
        Private columnConsignorName As Global.System.Data.DataColumn
        
        Private columnConsignorTINFlag As Global.System.Data.DataColumn
        
        Private columnConsignorTIN As Global.System.Data.DataColumn
        
        Private columnConsignorAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsignorPostalCode As Global.System.Data.DataColumn
        
        Private columnConsignorCityName As Global.System.Data.DataColumn
        
        Private columnConsignorCountryID As Global.System.Data.DataColumn
        
        Private columnConsignorPhone As Global.System.Data.DataColumn
        
        Private columnConsigneeID As Global.System.Data.DataColumn
        
        Private columnConsigneeName As Global.System.Data.DataColumn
        
        Private columnConsigneeTINFlag As Global.System.Data.DataColumn
        
        Private columnConsigneeTIN As Global.System.Data.DataColumn
        
        Private columnConsigneeAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsigneePostalCode As Global.System.Data.DataColumn
        
        Private columnConsigneeCityName As Global.System.Data.DataColumn
        
        Private columnConsigneeCountryID As Global.System.Data.DataColumn
        
        Private columnMsgSender As Global.System.Data.DataColumn
        
        Private columnMsgReceiver As Global.System.Data.DataColumn
        
        Private columnDeclarationSeqNr As Global.System.Data.DataColumn
        
        Private columnCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columnCountryOfOriginName As Global.System.Data.DataColumn
        
        Private columnCaseID As Global.System.Data.DataColumn
        
        Private columnCaseRef As Global.System.Data.DataColumn
        
        Private columnMRN As Global.System.Data.DataColumn
        
        Private columnSavingNumber As Global.System.Data.DataColumn
        
        Private columnManualEntryReference As Global.System.Data.DataColumn
        
        Private columnManualEntryOffice As Global.System.Data.DataColumn
        
        Private columnManualEntryYear As Global.System.Data.DataColumn
        
        Private columnDispatchOffice As Global.System.Data.DataColumn
        
        Private columnDays As Global.System.Data.DataColumn
        
        Private columnTransportType As Global.System.Data.DataColumn
        
        Private columnWarehouseLicense As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DAO_Operation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAOIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAOID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeclarationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartureVesselColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartureVessel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartureVesselNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartureVesselName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartureVesselFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartureVesselFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcceptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcceptDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsignorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsignorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsignorTINFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignorTINFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsignorTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignorTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsignorAddressStreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignorAddressStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsignorPostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignorPostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsignorCityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignorCityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsignorCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignorCountryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsignorPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignorPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsigneeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsigneeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsigneeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsigneeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsigneeTINFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsigneeTINFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsigneeTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsigneeTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsigneeAddressStreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsigneeAddressStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsigneePostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsigneePostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsigneeCityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsigneeCityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsigneeCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsigneeCountryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MsgSenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgSender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MsgReceiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgReceiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeclarationSeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationSeqNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryOfOriginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryOfOrigin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryOfOriginNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryOfOriginName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaseRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaseRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SavingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSavingNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManualEntryReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualEntryReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManualEntryOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualEntryOffice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManualEntryYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualEntryYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispatchOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispatchOffice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransportTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransportType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WarehouseLicenseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarehouseLicense
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DAO_OperationRow
            Get
                Return CType(Me.Rows(index),DAO_OperationRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDAO_OperationRow(ByVal row As DAO_OperationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDAOID = MyBase.Columns("DAOID")
            Me.columnLRN = MyBase.Columns("LRN")
            Me.columnDeclarationDate = MyBase.Columns("DeclarationDate")
            Me.columnDepartureVessel = MyBase.Columns("DepartureVessel")
            Me.columnDepartureVesselName = MyBase.Columns("DepartureVesselName")
            Me.columnDepartureVesselFlag = MyBase.Columns("DepartureVesselFlag")
            Me.columnAcceptDate = MyBase.Columns("AcceptDate")
            Me.columnConsignorID = MyBase.Columns("ConsignorID")
            Me.columnConsignorName = MyBase.Columns("ConsignorName")
            Me.columnConsignorTINFlag = MyBase.Columns("ConsignorTINFlag")
            Me.columnConsignorTIN = MyBase.Columns("ConsignorTIN")
            Me.columnConsignorAddressStreet = MyBase.Columns("ConsignorAddressStreet")
            Me.columnConsignorPostalCode = MyBase.Columns("ConsignorPostalCode")
            Me.columnConsignorCityName = MyBase.Columns("ConsignorCityName")
            Me.columnConsignorCountryID = MyBase.Columns("ConsignorCountryID")
            Me.columnConsignorPhone = MyBase.Columns("ConsignorPhone")
            Me.columnConsigneeID = MyBase.Columns("ConsigneeID")
            Me.columnConsigneeName = MyBase.Columns("ConsigneeName")
            Me.columnConsigneeTINFlag = MyBase.Columns("ConsigneeTINFlag")
            Me.columnConsigneeTIN = MyBase.Columns("ConsigneeTIN")
            Me.columnConsigneeAddressStreet = MyBase.Columns("ConsigneeAddressStreet")
            Me.columnConsigneePostalCode = MyBase.Columns("ConsigneePostalCode")
            Me.columnConsigneeCityName = MyBase.Columns("ConsigneeCityName")
            Me.columnConsigneeCountryID = MyBase.Columns("ConsigneeCountryID")
            Me.columnMsgSender = MyBase.Columns("MsgSender")
            Me.columnMsgReceiver = MyBase.Columns("MsgReceiver")
            Me.columnDeclarationSeqNr = MyBase.Columns("DeclarationSeqNr")
            Me.columnCountryOfOrigin = MyBase.Columns("CountryOfOrigin")
            Me.columnCountryOfOriginName = MyBase.Columns("CountryOfOriginName")
            Me.columnCaseID = MyBase.Columns("CaseID")
            Me.columnCaseRef = MyBase.Columns("CaseRef")
            Me.columnMRN = MyBase.Columns("MRN")
            Me.columnSavingNumber = MyBase.Columns("SavingNumber")
            Me.columnManualEntryReference = MyBase.Columns("ManualEntryReference")
            Me.columnManualEntryOffice = MyBase.Columns("ManualEntryOffice")
            Me.columnManualEntryYear = MyBase.Columns("ManualEntryYear")
            Me.columnDispatchOffice = MyBase.Columns("DispatchOffice")
            Me.columnDays = MyBase.Columns("Days")
            Me.columnTransportType = MyBase.Columns("TransportType")
            Me.columnWarehouseLicense = MyBase.Columns("WarehouseLicense")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
            Me.columnLRN = New Global.System.Data.DataColumn("LRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLRN)
            Me.columnDeclarationDate = New Global.System.Data.DataColumn("DeclarationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationDate)
            Me.columnDepartureVessel = New Global.System.Data.DataColumn("DepartureVessel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureVessel)
            Me.columnDepartureVesselName = New Global.System.Data.DataColumn("DepartureVesselName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureVesselName)
            Me.columnDepartureVesselFlag = New Global.System.Data.DataColumn("DepartureVesselFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureVesselFlag)
            Me.columnAcceptDate = New Global.System.Data.DataColumn("AcceptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptDate)
            Me.columnConsignorID = New Global.System.Data.DataColumn("ConsignorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorID)
            Me.columnConsignorName = New Global.System.Data.DataColumn("ConsignorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorName)
            Me.columnConsignorTINFlag = New Global.System.Data.DataColumn("ConsignorTINFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorTINFlag)
            Me.columnConsignorTIN = New Global.System.Data.DataColumn("ConsignorTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorTIN)
            Me.columnConsignorAddressStreet = New Global.System.Data.DataColumn("ConsignorAddressStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorAddressStreet)
            Me.columnConsignorPostalCode = New Global.System.Data.DataColumn("ConsignorPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorPostalCode)
            Me.columnConsignorCityName = New Global.System.Data.DataColumn("ConsignorCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorCityName)
            Me.columnConsignorCountryID = New Global.System.Data.DataColumn("ConsignorCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorCountryID)
            Me.columnConsignorPhone = New Global.System.Data.DataColumn("ConsignorPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorPhone)
            Me.columnConsigneeID = New Global.System.Data.DataColumn("ConsigneeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeID)
            Me.columnConsigneeName = New Global.System.Data.DataColumn("ConsigneeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeName)
            Me.columnConsigneeTINFlag = New Global.System.Data.DataColumn("ConsigneeTINFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeTINFlag)
            Me.columnConsigneeTIN = New Global.System.Data.DataColumn("ConsigneeTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeTIN)
            Me.columnConsigneeAddressStreet = New Global.System.Data.DataColumn("ConsigneeAddressStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeAddressStreet)
            Me.columnConsigneePostalCode = New Global.System.Data.DataColumn("ConsigneePostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneePostalCode)
            Me.columnConsigneeCityName = New Global.System.Data.DataColumn("ConsigneeCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeCityName)
            Me.columnConsigneeCountryID = New Global.System.Data.DataColumn("ConsigneeCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeCountryID)
            Me.columnMsgSender = New Global.System.Data.DataColumn("MsgSender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgSender)
            Me.columnMsgReceiver = New Global.System.Data.DataColumn("MsgReceiver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgReceiver)
            Me.columnDeclarationSeqNr = New Global.System.Data.DataColumn("DeclarationSeqNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationSeqNr)
            Me.columnCountryOfOrigin = New Global.System.Data.DataColumn("CountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfOrigin)
            Me.columnCountryOfOriginName = New Global.System.Data.DataColumn("CountryOfOriginName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfOriginName)
            Me.columnCaseID = New Global.System.Data.DataColumn("CaseID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaseID)
            Me.columnCaseRef = New Global.System.Data.DataColumn("CaseRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaseRef)
            Me.columnMRN = New Global.System.Data.DataColumn("MRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRN)
            Me.columnSavingNumber = New Global.System.Data.DataColumn("SavingNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSavingNumber)
            Me.columnManualEntryReference = New Global.System.Data.DataColumn("ManualEntryReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualEntryReference)
            Me.columnManualEntryOffice = New Global.System.Data.DataColumn("ManualEntryOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualEntryOffice)
            Me.columnManualEntryYear = New Global.System.Data.DataColumn("ManualEntryYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualEntryYear)
            Me.columnDispatchOffice = New Global.System.Data.DataColumn("DispatchOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispatchOffice)
            Me.columnDays = New Global.System.Data.DataColumn("Days", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays)
            Me.columnTransportType = New Global.System.Data.DataColumn("TransportType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportType)
            Me.columnWarehouseLicense = New Global.System.Data.DataColumn("WarehouseLicense", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarehouseLicense)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDAOID}, true))
            Me.columnDAOID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDAO_OperationRow() As DAO_OperationRow
            Return CType(Me.NewRow,DAO_OperationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DAO_OperationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DAO_OperationRow)
        End Function
    End Class
    
    Partial Public Class DAO_OperationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDAO_Operation = CType(Me.Table,DAO_OperationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcceptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.AcceptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcceptDate' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.AcceptDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsignorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorName' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsignorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsignorTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorTIN' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsignorTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorTINFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsignorTINFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorTINFlag' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsignorTINFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAOID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableDAO_Operation.DAOIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDAO_Operation.DAOIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.DeclarationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationDate' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.DeclarationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.LRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LRN' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.LRNColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class DAO_CargoesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        Private columnCargoSeqNr As Global.System.Data.DataColumn
        
        Private columnFrameNumber As Global.System.Data.DataColumn
        
        Private columnVehicleModelName As Global.System.Data.DataColumn
        
        Private columnVehicleLicenceReference As Global.System.Data.DataColumn
        
        Private columnCarKindKey As Global.System.Data.DataColumn
        
        Private columnFirstAllowanceDate As Global.System.Data.DataColumn
        
        Private columnImporterCodeOrBrandName As Global.System.Data.DataColumn
        
        Private columnVehicleFactoryType As Global.System.Data.DataColumn
        
        Private columnVehicleRegistrationPlate As Global.System.Data.DataColumn
        
        Private columnVehicleUsedFlag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DAO_Cargoes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAOIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAOID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoSeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoSeqNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FrameNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrameNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VehicleModelNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehicleModelName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VehicleLicenceReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehicleLicenceReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CarKindKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarKindKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstAllowanceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstAllowanceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DAO_CargoesRow
            Get
                Return CType(Me.Rows(index),DAO_CargoesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDAO_CargoesRow(ByVal row As DAO_CargoesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDAOID = MyBase.Columns("DAOID")
            Me.columnCargoSeqNr = MyBase.Columns("CargoSeqNr")
            Me.columnFrameNumber = MyBase.Columns("FrameNumber")
            Me.columnVehicleModelName = MyBase.Columns("VehicleModelName")
            Me.columnVehicleLicenceReference = MyBase.Columns("VehicleLicenceReference")
            Me.columnCarKindKey = MyBase.Columns("CarKindKey")
            Me.columnFirstAllowanceDate = MyBase.Columns("FirstAllowanceDate")
            Me.columnImporterCodeOrBrandName = MyBase.Columns("ImporterCodeOrBrandName")
            Me.columnVehicleFactoryType = MyBase.Columns("VehicleFactoryType")
            Me.columnVehicleRegistrationPlate = MyBase.Columns("VehicleRegistrationPlate")
            Me.columnVehicleUsedFlag = MyBase.Columns("VehicleUsedFlag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
            Me.columnCargoSeqNr = New Global.System.Data.DataColumn("CargoSeqNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoSeqNr)
            Me.columnFrameNumber = New Global.System.Data.DataColumn("FrameNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrameNumber)
            Me.columnVehicleModelName = New Global.System.Data.DataColumn("VehicleModelName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleModelName)
            Me.columnVehicleLicenceReference = New Global.System.Data.DataColumn("VehicleLicenceReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleLicenceReference)
            Me.columnCarKindKey = New Global.System.Data.DataColumn("CarKindKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarKindKey)
            Me.columnFirstAllowanceDate = New Global.System.Data.DataColumn("FirstAllowanceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstAllowanceDate)
            Me.columnImporterCodeOrBrandName = New Global.System.Data.DataColumn("ImporterCodeOrBrandName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporterCodeOrBrandName)
            Me.columnVehicleFactoryType = New Global.System.Data.DataColumn("VehicleFactoryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleFactoryType)
            Me.columnVehicleRegistrationPlate = New Global.System.Data.DataColumn("VehicleRegistrationPlate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleRegistrationPlate)
            Me.columnVehicleUsedFlag = New Global.System.Data.DataColumn("VehicleUsedFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleUsedFlag)
            Me.columnDAOID.AllowDBNull = false
            Me.columnCargoSeqNr.AllowDBNull = false
            Me.columnCarKindKey.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDAO_CargoesRow() As DAO_CargoesRow
            Return CType(Me.NewRow,DAO_CargoesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DAO_CargoesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DAO_CargoesRow)
        End Function
    End Class
    
    Partial Public Class DAO_CargoesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDAO_Cargoes As DAO_CargoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDAO_Cargoes = CType(Me.Table,DAO_CargoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarKindKey() As String
            Get
                Return CType(Me(Me.tableDAO_Cargoes.CarKindKeyColumn),String)
            End Get
            Set
                Me(Me.tableDAO_Cargoes.CarKindKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableDAO_Cargoes.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableDAO_Cargoes.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAOID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableDAO_Cargoes.DAOIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDAO_Cargoes.DAOIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstAllowanceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Cargoes.FirstAllowanceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstAllowanceDate' in table 'DAO_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Cargoes.FirstAllowanceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FrameNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Cargoes.FrameNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrameNumber' in table 'DAO_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Cargoes.FrameNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDAO_InventoryRows() As DAO_InventoryRow()
            If (Me.Table.ChildRelations("DAO_Cargoes_DAO_Inventory") Is Nothing) Then
                Return New DAO_InventoryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DAO_Cargoes_DAO_Inventory")),DAO_InventoryRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleLicenceReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Cargoes.VehicleLicenceReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleLicenceReference' in table 'DAO_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Cargoes.VehicleLicenceReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleModelName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Cargoes.VehicleModelNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleModelName' in table 'DAO_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Cargoes.VehicleModelNameColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class DAO_InventoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        Private columnCargoSeqNr As Global.System.Data.DataColumn
        
        Private columnInventorySeqNr As Global.System.Data.DataColumn
        
        Private columnInventoryTypeKey As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DAO_Inventory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAOIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAOID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoSeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoSeqNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InventorySeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventorySeqNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InventoryTypeKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventoryTypeKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DAO_InventoryRow
            Get
                Return CType(Me.Rows(index),DAO_InventoryRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDAO_InventoryRow(ByVal row As DAO_InventoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDAOID = MyBase.Columns("DAOID")
            Me.columnCargoSeqNr = MyBase.Columns("CargoSeqNr")
            Me.columnInventorySeqNr = MyBase.Columns("InventorySeqNr")
            Me.columnInventoryTypeKey = MyBase.Columns("InventoryTypeKey")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
            Me.columnCargoSeqNr = New Global.System.Data.DataColumn("CargoSeqNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoSeqNr)
            Me.columnInventorySeqNr = New Global.System.Data.DataColumn("InventorySeqNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventorySeqNr)
            Me.columnInventoryTypeKey = New Global.System.Data.DataColumn("InventoryTypeKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventoryTypeKey)
            Me.columnDAOID.AllowDBNull = false
            Me.columnCargoSeqNr.AllowDBNull = false
            Me.columnInventorySeqNr.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDAO_InventoryRow() As DAO_InventoryRow
            Return CType(Me.NewRow,DAO_InventoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DAO_InventoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DAO_InventoryRow)
        End Function
    End Class
    
    Partial Public Class DAO_InventoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableDAO_Inventory As DAO_InventoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDAO_Inventory = CType(Me.Table,DAO_InventoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InventorySeqNr() As Integer
            Get
                Return CType(Me(Me.tableDAO_Inventory.InventorySeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableDAO_Inventory.InventorySeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InventoryTypeKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Inventory.InventoryTypeKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InventoryTypeKey' in table 'DAO_Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Inventory.InventoryTypeKeyColumn) = value
            End Set
        End Property
    End Class
End Class
