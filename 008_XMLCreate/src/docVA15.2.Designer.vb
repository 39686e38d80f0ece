Option Strict Off
Option Explicit On

Partial Public Class docVA15
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVehicleArrival = CType(MyBase.Tables("VehicleArrival"),VehicleArrivalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleArrival) Is Nothing) Then
                Me.tableVehicleArrival.InitVars
            End If
        End If
        Me.tableVehicleArrivalConsignor = CType(MyBase.Tables("VehicleArrivalConsignor"),VehicleArrivalConsignorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleArrivalConsignor) Is Nothing) Then
                Me.tableVehicleArrivalConsignor.InitVars
            End If
        End If
        Me.tableConsignorContactDetails = CType(MyBase.Tables("ConsignorContactDetails"),ConsignorContactDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsignorContactDetails) Is Nothing) Then
                Me.tableConsignorContactDetails.InitVars
            End If
        End If
        Me.tableVehicleArrivalConsignee = CType(MyBase.Tables("VehicleArrivalConsignee"),VehicleArrivalConsigneeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleArrivalConsignee) Is Nothing) Then
                Me.tableVehicleArrivalConsignee.InitVars
            End If
        End If
        Me.tableContactDetails = CType(MyBase.Tables("ContactDetails"),ContactDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContactDetails) Is Nothing) Then
                Me.tableContactDetails.InitVars
            End If
        End If
        Me.tableDeliveryPlace = CType(MyBase.Tables("DeliveryPlace"),DeliveryPlaceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeliveryPlace) Is Nothing) Then
                Me.tableDeliveryPlace.InitVars
            End If
        End If
        Me.tableVehicleDetails = CType(MyBase.Tables("VehicleDetails"),VehicleDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleDetails) Is Nothing) Then
                Me.tableVehicleDetails.InitVars
            End If
        End If
        Me.tableVehicleInventory = CType(MyBase.Tables("VehicleInventory"),VehicleInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleInventory) Is Nothing) Then
                Me.tableVehicleInventory.InitVars
            End If
        End If
        Me.tableROOT = CType(MyBase.Tables("ROOT"),ROOTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableROOT) Is Nothing) Then
                Me.tableROOT.InitVars
            End If
        End If
        Me.tableVehicleArrivalDeclarationRegistration = CType(MyBase.Tables("VehicleArrivalDeclarationRegistration"),VehicleArrivalDeclarationRegistrationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleArrivalDeclarationRegistration) Is Nothing) Then
                Me.tableVehicleArrivalDeclarationRegistration.InitVars
            End If
        End If
        Me.tableSubmittingOperator = CType(MyBase.Tables("SubmittingOperator"),SubmittingOperatorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubmittingOperator) Is Nothing) Then
                Me.tableSubmittingOperator.InitVars
            End If
        End If
        Me.tableHeader = CType(MyBase.Tables("Header"),HeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHeader) Is Nothing) Then
                Me.tableHeader.InitVars
            End If
        End If
        Me.relationVehicleArrivalDeclarationRegistration_SubmittingOperator = Me.Relations("VehicleArrivalDeclarationRegistration_SubmittingOperator")
        Me.relationVehicleArrivalDeclarationRegistration_VehicleArrival = Me.Relations("VehicleArrivalDeclarationRegistration_VehicleArrival")
        Me.relationVehicleArrivalDeclarationRegistration_VehicleArrivalConsignee = Me.Relations("VehicleArrivalDeclarationRegistration_VehicleArrivalConsignee")
        Me.relationVehicleArrivalDeclarationRegistration_VehicleArrivalConsignor = Me.Relations("VehicleArrivalDeclarationRegistration_VehicleArrivalConsignor")
        Me.relationVehicleArrivalConsignor_ConsignorContactDetails = Me.Relations("VehicleArrivalConsignor_ConsignorContactDetails")
        Me.relationVehicleArrivalConsignee_ContactDetails = Me.Relations("VehicleArrivalConsignee_ContactDetails")
        Me.relationVehicleArrivalConsignee_DeliveryPlace = Me.Relations("VehicleArrivalConsignee_DeliveryPlace")
        Me.relationVehicleDetails_VehicleInventory = Me.Relations("VehicleDetails_VehicleInventory")
        Me.relationVehicleArrivalDeclarationRegistration_VehicleDetails = Me.Relations("VehicleArrivalDeclarationRegistration_VehicleDetails")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docVA15"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docVA15.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVehicleArrival = New VehicleArrivalDataTable()
        MyBase.Tables.Add(Me.tableVehicleArrival)
        Me.tableVehicleArrivalConsignor = New VehicleArrivalConsignorDataTable()
        MyBase.Tables.Add(Me.tableVehicleArrivalConsignor)
        Me.tableConsignorContactDetails = New ConsignorContactDetailsDataTable()
        MyBase.Tables.Add(Me.tableConsignorContactDetails)
        Me.tableVehicleArrivalConsignee = New VehicleArrivalConsigneeDataTable()
        MyBase.Tables.Add(Me.tableVehicleArrivalConsignee)
        Me.tableContactDetails = New ContactDetailsDataTable()
        MyBase.Tables.Add(Me.tableContactDetails)
        Me.tableDeliveryPlace = New DeliveryPlaceDataTable()
        MyBase.Tables.Add(Me.tableDeliveryPlace)
        Me.tableVehicleDetails = New VehicleDetailsDataTable()
        MyBase.Tables.Add(Me.tableVehicleDetails)
        Me.tableVehicleInventory = New VehicleInventoryDataTable()
        MyBase.Tables.Add(Me.tableVehicleInventory)
        Me.tableROOT = New ROOTDataTable()
        MyBase.Tables.Add(Me.tableROOT)
        Me.tableVehicleArrivalDeclarationRegistration = New VehicleArrivalDeclarationRegistrationDataTable()
        MyBase.Tables.Add(Me.tableVehicleArrivalDeclarationRegistration)
        Me.tableSubmittingOperator = New SubmittingOperatorDataTable()
        MyBase.Tables.Add(Me.tableSubmittingOperator)
        Me.tableHeader = New HeaderDataTable()
        MyBase.Tables.Add(Me.tableHeader)
        Me.relationVehicleArrivalDeclarationRegistration_SubmittingOperator = New Global.System.Data.DataRelation("VehicleArrivalDeclarationRegistration_SubmittingOperator", New Global.System.Data.DataColumn() {Me.tableVehicleArrivalDeclarationRegistration.DAOIDColumn}, New Global.System.Data.DataColumn() {Me.tableSubmittingOperator.DAOIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleArrivalDeclarationRegistration_SubmittingOperator)
        Me.relationVehicleArrivalDeclarationRegistration_VehicleArrival = New Global.System.Data.DataRelation("VehicleArrivalDeclarationRegistration_VehicleArrival", New Global.System.Data.DataColumn() {Me.tableVehicleArrivalDeclarationRegistration.DAOIDColumn}, New Global.System.Data.DataColumn() {Me.tableVehicleArrival.DAOIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleArrivalDeclarationRegistration_VehicleArrival)
        Me.relationVehicleArrivalDeclarationRegistration_VehicleArrivalConsignee = New Global.System.Data.DataRelation("VehicleArrivalDeclarationRegistration_VehicleArrivalConsignee", New Global.System.Data.DataColumn() {Me.tableVehicleArrivalDeclarationRegistration.DAOIDColumn}, New Global.System.Data.DataColumn() {Me.tableVehicleArrivalConsignee.DAOIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleArrivalDeclarationRegistration_VehicleArrivalConsignee)
        Me.relationVehicleArrivalDeclarationRegistration_VehicleArrivalConsignor = New Global.System.Data.DataRelation("VehicleArrivalDeclarationRegistration_VehicleArrivalConsignor", New Global.System.Data.DataColumn() {Me.tableVehicleArrivalDeclarationRegistration.DAOIDColumn}, New Global.System.Data.DataColumn() {Me.tableVehicleArrivalConsignor.DAOIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleArrivalDeclarationRegistration_VehicleArrivalConsignor)
        Me.relationVehicleArrivalConsignor_ConsignorContactDetails = New Global.System.Data.DataRelation("VehicleArrivalConsignor_ConsignorContactDetails", New Global.System.Data.DataColumn() {Me.tableVehicleArrivalConsignor.DAOIDColumn}, New Global.System.Data.DataColumn() {Me.tableConsignorContactDetails.DAOIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleArrivalConsignor_ConsignorContactDetails)
        Me.relationVehicleArrivalConsignee_ContactDetails = New Global.System.Data.DataRelation("VehicleArrivalConsignee_ContactDetails", New Global.System.Data.DataColumn() {Me.tableVehicleArrivalConsignee.DAOIDColumn}, New Global.System.Data.DataColumn() {Me.tableContactDetails.DAOIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleArrivalConsignee_ContactDetails)
        Me.relationVehicleArrivalConsignee_DeliveryPlace = New Global.System.Data.DataRelation("VehicleArrivalConsignee_DeliveryPlace", New Global.System.Data.DataColumn() {Me.tableVehicleArrivalConsignee.DAOIDColumn}, New Global.System.Data.DataColumn() {Me.tableDeliveryPlace.DAOIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleArrivalConsignee_DeliveryPlace)
        Me.relationVehicleDetails_VehicleInventory = New Global.System.Data.DataRelation("VehicleDetails_VehicleInventory", New Global.System.Data.DataColumn() {Me.tableVehicleDetails.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tableVehicleInventory.RowIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleDetails_VehicleInventory)
        Me.relationVehicleArrivalDeclarationRegistration_VehicleDetails = New Global.System.Data.DataRelation("VehicleArrivalDeclarationRegistration_VehicleDetails", New Global.System.Data.DataColumn() {Me.tableVehicleArrivalDeclarationRegistration.DAOIDColumn}, New Global.System.Data.DataColumn() {Me.tableVehicleDetails.DAOIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleArrivalDeclarationRegistration_VehicleDetails)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class VehicleArrivalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        Private columnDurationInDays As Global.System.Data.DataColumn
        
        Private columnFallbackDocumentReference As Global.System.Data.DataColumn
        
        Private columnFallbackflag As Global.System.Data.DataColumn
        
        Private columnFallbackOffice As Global.System.Data.DataColumn
        
        Private columnLocalReferenceNumber As Global.System.Data.DataColumn
        
        Private columnOfficeOfOrigin As Global.System.Data.DataColumn
        
        Private columnRegistrationDate As Global.System.Data.DataColumn
        
        Private columnTransportVehicleCountry As Global.System.Data.DataColumn
        
        Private columnTransportVehicleRegistrationPlate As Global.System.Data.DataColumn
        
        Private columnVehicleMovementMeans As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleArrival"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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
        Public ReadOnly Property FallbackflagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFallbackflag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegistrationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VehicleArrivalRow
            Get
                Return CType(Me.Rows(index),VehicleArrivalRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVehicleArrivalRow(ByVal row As VehicleArrivalRow)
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
            Me.columnCountryOfOrigin = MyBase.Columns("CountryOfOrigin")
            Me.columnDAOID = MyBase.Columns("DAOID")
            Me.columnDurationInDays = MyBase.Columns("DurationInDays")
            Me.columnFallbackDocumentReference = MyBase.Columns("FallbackDocumentReference")
            Me.columnFallbackflag = MyBase.Columns("Fallbackflag")
            Me.columnFallbackOffice = MyBase.Columns("FallbackOffice")
            Me.columnLocalReferenceNumber = MyBase.Columns("LocalReferenceNumber")
            Me.columnOfficeOfOrigin = MyBase.Columns("OfficeOfOrigin")
            Me.columnRegistrationDate = MyBase.Columns("RegistrationDate")
            Me.columnTransportVehicleCountry = MyBase.Columns("TransportVehicleCountry")
            Me.columnTransportVehicleRegistrationPlate = MyBase.Columns("TransportVehicleRegistrationPlate")
            Me.columnVehicleMovementMeans = MyBase.Columns("VehicleMovementMeans")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCountryOfOrigin = New Global.System.Data.DataColumn("CountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfOrigin)
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
            Me.columnDurationInDays = New Global.System.Data.DataColumn("DurationInDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurationInDays)
            Me.columnFallbackDocumentReference = New Global.System.Data.DataColumn("FallbackDocumentReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFallbackDocumentReference)
            Me.columnFallbackflag = New Global.System.Data.DataColumn("Fallbackflag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFallbackflag)
            Me.columnFallbackOffice = New Global.System.Data.DataColumn("FallbackOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFallbackOffice)
            Me.columnLocalReferenceNumber = New Global.System.Data.DataColumn("LocalReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalReferenceNumber)
            Me.columnOfficeOfOrigin = New Global.System.Data.DataColumn("OfficeOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficeOfOrigin)
            Me.columnRegistrationDate = New Global.System.Data.DataColumn("RegistrationDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationDate)
            Me.columnTransportVehicleCountry = New Global.System.Data.DataColumn("TransportVehicleCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportVehicleCountry)
            Me.columnTransportVehicleRegistrationPlate = New Global.System.Data.DataColumn("TransportVehicleRegistrationPlate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportVehicleRegistrationPlate)
            Me.columnVehicleMovementMeans = New Global.System.Data.DataColumn("VehicleMovementMeans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleMovementMeans)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVehicleArrivalRow() As VehicleArrivalRow
            Return CType(Me.NewRow,VehicleArrivalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VehicleArrivalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VehicleArrivalRow)
        End Function
    End Class
    
    Partial Public Class VehicleArrivalRow
        Inherits Global.System.Data.DataRow
        
        Private tableVehicleArrival As VehicleArrivalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVehicleArrival = CType(Me.Table,VehicleArrivalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAOID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVehicleArrival.DAOIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAOID' in table 'VehicleArrival' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleArrival.DAOIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fallbackflag() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleArrival.FallbackflagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fallbackflag' in table 'VehicleArrival' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleArrival.FallbackflagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegistrationDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleArrival.RegistrationDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationDate' in table 'VehicleArrival' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleArrival.RegistrationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleArrivalDeclarationRegistrationRow() As VehicleArrivalDeclarationRegistrationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("VehicleArrivalDeclarationRegistration_VehicleArrival")),VehicleArrivalDeclarationRegistrationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("VehicleArrivalDeclarationRegistration_VehicleArrival"))
            End Set
        End Property
    End Class
    
    Partial Public Class VehicleArrivalConsignorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        Private columnPersonIdentificationType As Global.System.Data.DataColumn
        
        Private columnTaxIdNumber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleArrivalConsignor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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
        Public ReadOnly Property PersonIdentificationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonIdentificationType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VehicleArrivalConsignorRow
            Get
                Return CType(Me.Rows(index),VehicleArrivalConsignorRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVehicleArrivalConsignorRow(ByVal row As VehicleArrivalConsignorRow)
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
            Me.columnPersonIdentificationType = MyBase.Columns("PersonIdentificationType")
            Me.columnTaxIdNumber = MyBase.Columns("TaxIdNumber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
            Me.columnPersonIdentificationType = New Global.System.Data.DataColumn("PersonIdentificationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonIdentificationType)
            Me.columnTaxIdNumber = New Global.System.Data.DataColumn("TaxIdNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxIdNumber)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVehicleArrivalConsignorRow() As VehicleArrivalConsignorRow
            Return CType(Me.NewRow,VehicleArrivalConsignorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VehicleArrivalConsignorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VehicleArrivalConsignorRow)
        End Function
    End Class
    
    Partial Public Class VehicleArrivalConsignorRow
        Inherits Global.System.Data.DataRow
        
        Private tableVehicleArrivalConsignor As VehicleArrivalConsignorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVehicleArrivalConsignor = CType(Me.Table,VehicleArrivalConsignorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAOID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVehicleArrivalConsignor.DAOIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAOID' in table 'VehicleArrivalConsignor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleArrivalConsignor.DAOIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonIdentificationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleArrivalConsignor.PersonIdentificationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonIdentificationType' in table 'VehicleArrivalConsignor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleArrivalConsignor.PersonIdentificationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleArrivalDeclarationRegistrationRow() As VehicleArrivalDeclarationRegistrationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("VehicleArrivalDeclarationRegistration_VehicleArrivalConsignor")),VehicleArrivalDeclarationRegistrationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("VehicleArrivalDeclarationRegistration_VehicleArrivalConsignor"))
            End Set
        End Property
    End Class
    
    Partial Public Class ConsignorContactDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        Private columnForenames As Global.System.Data.DataColumn
        
        Private columnLastNames As Global.System.Data.DataColumn
        
        Private columnNameOfFather As Global.System.Data.DataColumn
        
        Private columnPersonIdentification As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ConsignorContactDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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
        Public ReadOnly Property ForenamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForenames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastNamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastNames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameOfFatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameOfFather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ConsignorContactDetailsRow
            Get
                Return CType(Me.Rows(index),ConsignorContactDetailsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddConsignorContactDetailsRow(ByVal row As ConsignorContactDetailsRow)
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
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnDAOID = MyBase.Columns("DAOID")
            Me.columnForenames = MyBase.Columns("Forenames")
            Me.columnLastNames = MyBase.Columns("LastNames")
            Me.columnNameOfFather = MyBase.Columns("NameOfFather")
            Me.columnPersonIdentification = MyBase.Columns("PersonIdentification")
            Me.columnPhone = MyBase.Columns("Phone")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
            Me.columnForenames = New Global.System.Data.DataColumn("Forenames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForenames)
            Me.columnLastNames = New Global.System.Data.DataColumn("LastNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastNames)
            Me.columnNameOfFather = New Global.System.Data.DataColumn("NameOfFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOfFather)
            Me.columnPersonIdentification = New Global.System.Data.DataColumn("PersonIdentification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonIdentification)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewConsignorContactDetailsRow() As ConsignorContactDetailsRow
            Return CType(Me.NewRow,ConsignorContactDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConsignorContactDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConsignorContactDetailsRow)
        End Function
    End Class
    
    Partial Public Class ConsignorContactDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableConsignorContactDetails As ConsignorContactDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConsignorContactDetails = CType(Me.Table,ConsignorContactDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAOID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableConsignorContactDetails.DAOIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAOID' in table 'ConsignorContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignorContactDetails.DAOIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Forenames() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignorContactDetails.ForenamesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forenames' in table 'ConsignorContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignorContactDetails.ForenamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastNames() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignorContactDetails.LastNamesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastNames' in table 'ConsignorContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignorContactDetails.LastNamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameOfFather() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignorContactDetails.NameOfFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameOfFather' in table 'ConsignorContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignorContactDetails.NameOfFatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignorContactDetails.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'ConsignorContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignorContactDetails.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleArrivalConsignorRow() As VehicleArrivalConsignorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("VehicleArrivalConsignor_ConsignorContactDetails")),VehicleArrivalConsignorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("VehicleArrivalConsignor_ConsignorContactDetails"))
            End Set
        End Property
    End Class
    
    Partial Public Class VehicleArrivalConsigneeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        Private columnOfficeOfResponsibility As Global.System.Data.DataColumn
        
        Private columnPersonIdentificationType As Global.System.Data.DataColumn
        
        Private columnTaxIdNumber As Global.System.Data.DataColumn
        
        Private columnVehicleTaxWarehouseReference As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleArrivalConsignee"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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
        Public ReadOnly Property PersonIdentificationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonIdentificationType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VehicleArrivalConsigneeRow
            Get
                Return CType(Me.Rows(index),VehicleArrivalConsigneeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVehicleArrivalConsigneeRow(ByVal row As VehicleArrivalConsigneeRow)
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
            Me.columnOfficeOfResponsibility = MyBase.Columns("OfficeOfResponsibility")
            Me.columnPersonIdentificationType = MyBase.Columns("PersonIdentificationType")
            Me.columnTaxIdNumber = MyBase.Columns("TaxIdNumber")
            Me.columnVehicleTaxWarehouseReference = MyBase.Columns("VehicleTaxWarehouseReference")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
            Me.columnOfficeOfResponsibility = New Global.System.Data.DataColumn("OfficeOfResponsibility", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficeOfResponsibility)
            Me.columnPersonIdentificationType = New Global.System.Data.DataColumn("PersonIdentificationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonIdentificationType)
            Me.columnTaxIdNumber = New Global.System.Data.DataColumn("TaxIdNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxIdNumber)
            Me.columnVehicleTaxWarehouseReference = New Global.System.Data.DataColumn("VehicleTaxWarehouseReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleTaxWarehouseReference)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVehicleArrivalConsigneeRow() As VehicleArrivalConsigneeRow
            Return CType(Me.NewRow,VehicleArrivalConsigneeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VehicleArrivalConsigneeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VehicleArrivalConsigneeRow)
        End Function
    End Class
    
    Partial Public Class VehicleArrivalConsigneeRow
        Inherits Global.System.Data.DataRow
        
        Private tableVehicleArrivalConsignee As VehicleArrivalConsigneeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVehicleArrivalConsignee = CType(Me.Table,VehicleArrivalConsigneeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAOID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVehicleArrivalConsignee.DAOIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAOID' in table 'VehicleArrivalConsignee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleArrivalConsignee.DAOIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonIdentificationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleArrivalConsignee.PersonIdentificationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonIdentificationType' in table 'VehicleArrivalConsignee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleArrivalConsignee.PersonIdentificationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleArrivalDeclarationRegistrationRow() As VehicleArrivalDeclarationRegistrationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("VehicleArrivalDeclarationRegistration_VehicleArrivalConsignee")),VehicleArrivalDeclarationRegistrationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("VehicleArrivalDeclarationRegistration_VehicleArrivalConsignee"))
            End Set
        End Property
    End Class
    
    Partial Public Class ContactDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        Private columnForenames As Global.System.Data.DataColumn
        
        Private columnLastNames As Global.System.Data.DataColumn
        
        Private columnNameOfFather As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnStreetName As Global.System.Data.DataColumn
        
        Private columnStreetNumber As Global.System.Data.DataColumn
        
        Private columnMunicipality As Global.System.Data.DataColumn
        
        Private columnPrefecture As Global.System.Data.DataColumn
        
        Private columnPersonIdentification As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ContactDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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
        Public ReadOnly Property ForenamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForenames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameOfFatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameOfFather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StreetNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreetNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MunicipalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrefectureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefecture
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContactDetailsRow
            Get
                Return CType(Me.Rows(index),ContactDetailsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddContactDetailsRow(ByVal row As ContactDetailsRow)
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
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnDAOID = MyBase.Columns("DAOID")
            Me.columnForenames = MyBase.Columns("Forenames")
            Me.columnLastNames = MyBase.Columns("LastNames")
            Me.columnNameOfFather = MyBase.Columns("NameOfFather")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnStreetName = MyBase.Columns("StreetName")
            Me.columnStreetNumber = MyBase.Columns("StreetNumber")
            Me.columnMunicipality = MyBase.Columns("Municipality")
            Me.columnPrefecture = MyBase.Columns("Prefecture")
            Me.columnPersonIdentification = MyBase.Columns("PersonIdentification")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
            Me.columnForenames = New Global.System.Data.DataColumn("Forenames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForenames)
            Me.columnLastNames = New Global.System.Data.DataColumn("LastNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastNames)
            Me.columnNameOfFather = New Global.System.Data.DataColumn("NameOfFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOfFather)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnStreetName = New Global.System.Data.DataColumn("StreetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreetName)
            Me.columnStreetNumber = New Global.System.Data.DataColumn("StreetNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreetNumber)
            Me.columnMunicipality = New Global.System.Data.DataColumn("Municipality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipality)
            Me.columnPrefecture = New Global.System.Data.DataColumn("Prefecture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefecture)
            Me.columnPersonIdentification = New Global.System.Data.DataColumn("PersonIdentification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonIdentification)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewContactDetailsRow() As ContactDetailsRow
            Return CType(Me.NewRow,ContactDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContactDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContactDetailsRow)
        End Function
    End Class
    
    Partial Public Class ContactDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableContactDetails As ContactDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContactDetails = CType(Me.Table,ContactDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAOID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableContactDetails.DAOIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAOID' in table 'ContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactDetails.DAOIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Forenames() As String
            Get
                Try 
                    Return CType(Me(Me.tableContactDetails.ForenamesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forenames' in table 'ContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactDetails.ForenamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Municipality() As String
            Get
                Try 
                    Return CType(Me(Me.tableContactDetails.MunicipalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Municipality' in table 'ContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactDetails.MunicipalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameOfFather() As String
            Get
                Try 
                    Return CType(Me(Me.tableContactDetails.NameOfFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameOfFather' in table 'ContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactDetails.NameOfFatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prefecture() As String
            Get
                Try 
                    Return CType(Me(Me.tableContactDetails.PrefectureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefecture' in table 'ContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactDetails.PrefectureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StreetNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableContactDetails.StreetNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StreetNumber' in table 'ContactDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactDetails.StreetNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleArrivalConsigneeRow() As VehicleArrivalConsigneeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("VehicleArrivalConsignee_ContactDetails")),VehicleArrivalConsigneeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("VehicleArrivalConsignee_ContactDetails"))
            End Set
        End Property
    End Class
    
    Partial Public Class DeliveryPlaceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DeliveryPlace"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAOIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAOID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeliveryPlaceRow
            Get
                Return CType(Me.Rows(index),DeliveryPlaceRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDeliveryPlaceRow(ByVal row As DeliveryPlaceRow)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDeliveryPlaceRow() As DeliveryPlaceRow
            Return CType(Me.NewRow,DeliveryPlaceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeliveryPlaceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeliveryPlaceRow)
        End Function
    End Class
    
    Partial Public Class DeliveryPlaceRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeliveryPlace As DeliveryPlaceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeliveryPlace = CType(Me.Table,DeliveryPlaceDataTable)
        End Sub
    End Class
    
    Partial Public Class VehicleDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCarKind As Global.System.Data.DataColumn
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        Private columnFirstAllowanceDate As Global.System.Data.DataColumn
        
        Private columnFrameNumber As Global.System.Data.DataColumn
        
        Private columnImporterCodeOrBrandName As Global.System.Data.DataColumn
        
        Private columnRowID As Global.System.Data.DataColumn
        
        Private columnVehicleFactoryType As Global.System.Data.DataColumn
        
        Private columnVehicleLicenceReference As Global.System.Data.DataColumn
        
        Private columnVehicleModelName As Global.System.Data.DataColumn
        
        Private columnVehicleRegistrationPlate As Global.System.Data.DataColumn
        
        Private columnVehicleUsedFlag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CarKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAOIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAOID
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FrameNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrameNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImporterCodeOrBrandNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporterCodeOrBrandName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VehicleFactoryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehicleFactoryType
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
        Public ReadOnly Property VehicleUsedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehicleUsedFlag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VehicleDetailsRow
            Get
                Return CType(Me.Rows(index),VehicleDetailsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVehicleDetailsRow(ByVal row As VehicleDetailsRow)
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
            Me.columnCarKind = MyBase.Columns("CarKind")
            Me.columnDAOID = MyBase.Columns("DAOID")
            Me.columnFirstAllowanceDate = MyBase.Columns("FirstAllowanceDate")
            Me.columnFrameNumber = MyBase.Columns("FrameNumber")
            Me.columnImporterCodeOrBrandName = MyBase.Columns("ImporterCodeOrBrandName")
            Me.columnRowID = MyBase.Columns("RowID")
            Me.columnVehicleFactoryType = MyBase.Columns("VehicleFactoryType")
            Me.columnVehicleLicenceReference = MyBase.Columns("VehicleLicenceReference")
            Me.columnVehicleModelName = MyBase.Columns("VehicleModelName")
            Me.columnVehicleRegistrationPlate = MyBase.Columns("VehicleRegistrationPlate")
            Me.columnVehicleUsedFlag = MyBase.Columns("VehicleUsedFlag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCarKind = New Global.System.Data.DataColumn("CarKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarKind)
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
            Me.columnFirstAllowanceDate = New Global.System.Data.DataColumn("FirstAllowanceDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstAllowanceDate)
            Me.columnFrameNumber = New Global.System.Data.DataColumn("FrameNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrameNumber)
            Me.columnImporterCodeOrBrandName = New Global.System.Data.DataColumn("ImporterCodeOrBrandName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporterCodeOrBrandName)
            Me.columnRowID = New Global.System.Data.DataColumn("RowID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowID)
            Me.columnVehicleFactoryType = New Global.System.Data.DataColumn("VehicleFactoryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleFactoryType)
            Me.columnVehicleLicenceReference = New Global.System.Data.DataColumn("VehicleLicenceReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleLicenceReference)
            Me.columnVehicleModelName = New Global.System.Data.DataColumn("VehicleModelName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleModelName)
            Me.columnVehicleRegistrationPlate = New Global.System.Data.DataColumn("VehicleRegistrationPlate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleRegistrationPlate)
            Me.columnVehicleUsedFlag = New Global.System.Data.DataColumn("VehicleUsedFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleUsedFlag)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVehicleDetailsRow() As VehicleDetailsRow
            Return CType(Me.NewRow,VehicleDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VehicleDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VehicleDetailsRow)
        End Function
    End Class
    
    Partial Public Class VehicleDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableVehicleDetails As VehicleDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVehicleDetails = CType(Me.Table,VehicleDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAOID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.DAOIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAOID' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.DAOIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstAllowanceDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.FirstAllowanceDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstAllowanceDate' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.FirstAllowanceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.RowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowID' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleUsedFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.VehicleUsedFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleUsedFlag' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.VehicleUsedFlagColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class VehicleInventoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDetailRowID As Global.System.Data.DataColumn
        
        Private columnRowID As Global.System.Data.DataColumn
        
        Private columnVehicleInventoryType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleInventory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DetailRowIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailRowID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VehicleInventoryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehicleInventoryType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VehicleInventoryRow
            Get
                Return CType(Me.Rows(index),VehicleInventoryRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVehicleInventoryRow(ByVal row As VehicleInventoryRow)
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
            Me.columnDetailRowID = MyBase.Columns("DetailRowID")
            Me.columnRowID = MyBase.Columns("RowID")
            Me.columnVehicleInventoryType = MyBase.Columns("VehicleInventoryType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDetailRowID = New Global.System.Data.DataColumn("DetailRowID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailRowID)
            Me.columnRowID = New Global.System.Data.DataColumn("RowID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowID)
            Me.columnVehicleInventoryType = New Global.System.Data.DataColumn("VehicleInventoryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleInventoryType)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVehicleInventoryRow() As VehicleInventoryRow
            Return CType(Me.NewRow,VehicleInventoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VehicleInventoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VehicleInventoryRow)
        End Function
    End Class
    
    Partial Public Class VehicleInventoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableVehicleInventory As VehicleInventoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVehicleInventory = CType(Me.Table,VehicleInventoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailRowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVehicleInventory.DetailRowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailRowID' in table 'VehicleInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleInventory.DetailRowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVehicleInventory.RowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowID' in table 'VehicleInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleInventory.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleDetailsRow() As VehicleDetailsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("VehicleDetails_VehicleInventory")),VehicleDetailsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("VehicleDetails_VehicleInventory"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleInventoryType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleInventory.VehicleInventoryTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleInventoryType' in table 'VehicleInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleInventory.VehicleInventoryTypeColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class ROOTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ROOT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ROOTRow
            Get
                Return CType(Me.Rows(index),ROOTRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddROOTRow(ByVal row As ROOTRow)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewROOTRow() As ROOTRow
            Return CType(Me.NewRow,ROOTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ROOTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ROOTRow)
        End Function
    End Class
    
    Partial Public Class ROOTRow
        Inherits Global.System.Data.DataRow
        
        Private tableROOT As ROOTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableROOT = CType(Me.Table,ROOTDataTable)
        End Sub
    End Class
    
    Partial Public Class VehicleArrivalDeclarationRegistrationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleArrivalDeclarationRegistration"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAOIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAOID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VehicleArrivalDeclarationRegistrationRow
            Get
                Return CType(Me.Rows(index),VehicleArrivalDeclarationRegistrationRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVehicleArrivalDeclarationRegistrationRow(ByVal row As VehicleArrivalDeclarationRegistrationRow)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVehicleArrivalDeclarationRegistrationRow() As VehicleArrivalDeclarationRegistrationRow
            Return CType(Me.NewRow,VehicleArrivalDeclarationRegistrationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VehicleArrivalDeclarationRegistrationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VehicleArrivalDeclarationRegistrationRow)
        End Function
    End Class
    
    Partial Public Class VehicleArrivalDeclarationRegistrationRow
        Inherits Global.System.Data.DataRow
        
        Private tableVehicleArrivalDeclarationRegistration As VehicleArrivalDeclarationRegistrationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVehicleArrivalDeclarationRegistration = CType(Me.Table,VehicleArrivalDeclarationRegistrationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAOID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVehicleArrivalDeclarationRegistration.DAOIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAOID' in table 'VehicleArrivalDeclarationRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleArrivalDeclarationRegistration.DAOIDColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class SubmittingOperatorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDAOID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SubmittingOperator"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAOIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAOID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SubmittingOperatorRow
            Get
                Return CType(Me.Rows(index),SubmittingOperatorRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSubmittingOperatorRow(ByVal row As SubmittingOperatorRow)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAOID = New Global.System.Data.DataColumn("DAOID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAOID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSubmittingOperatorRow() As SubmittingOperatorRow
            Return CType(Me.NewRow,SubmittingOperatorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubmittingOperatorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubmittingOperatorRow)
        End Function
    End Class
    
    Partial Public Class SubmittingOperatorRow
        Inherits Global.System.Data.DataRow
        
        Private tableSubmittingOperator As SubmittingOperatorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubmittingOperator = CType(Me.Table,SubmittingOperatorDataTable)
        End Sub
    End Class
    
    Partial Public Class HeaderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMessageSender As Global.System.Data.DataColumn
        
        Private columnMessageRecipient As Global.System.Data.DataColumn
        
        Private columnDateOfPreparation As Global.System.Data.DataColumn
        
        Private columnTimeOfPreparation As Global.System.Data.DataColumn
        
        Private columnMessageIdentifier As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Header"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageSenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageSender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageRecipientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageRecipient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateOfPreparationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfPreparation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeOfPreparationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeOfPreparation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageIdentifier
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As HeaderRow
            Get
                Return CType(Me.Rows(index),HeaderRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddHeaderRow(ByVal row As HeaderRow)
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
            Me.columnMessageSender = MyBase.Columns("MessageSender")
            Me.columnMessageRecipient = MyBase.Columns("MessageRecipient")
            Me.columnDateOfPreparation = MyBase.Columns("DateOfPreparation")
            Me.columnTimeOfPreparation = MyBase.Columns("TimeOfPreparation")
            Me.columnMessageIdentifier = MyBase.Columns("MessageIdentifier")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMessageSender = New Global.System.Data.DataColumn("MessageSender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageSender)
            Me.columnMessageRecipient = New Global.System.Data.DataColumn("MessageRecipient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageRecipient)
            Me.columnDateOfPreparation = New Global.System.Data.DataColumn("DateOfPreparation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfPreparation)
            Me.columnTimeOfPreparation = New Global.System.Data.DataColumn("TimeOfPreparation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeOfPreparation)
            Me.columnMessageIdentifier = New Global.System.Data.DataColumn("MessageIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageIdentifier)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewHeaderRow() As HeaderRow
            Return CType(Me.NewRow,HeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HeaderRow)
        End Function
    End Class
    
    Partial Public Class HeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableHeader As HeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHeader = CType(Me.Table,HeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateOfPreparation() As String
            Get
                Try 
                    Return CType(Me(Me.tableHeader.DateOfPreparationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfPreparation' in table 'Header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHeader.DateOfPreparationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableHeader.MessageIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageIdentifier' in table 'Header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHeader.MessageIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableHeader.MessageRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageRecipient' in table 'Header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHeader.MessageRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageSender() As String
            Get
                Try 
                    Return CType(Me(Me.tableHeader.MessageSenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageSender' in table 'Header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHeader.MessageSenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeOfPreparation() As String
            Get
                Try 
                    Return CType(Me(Me.tableHeader.TimeOfPreparationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeOfPreparation' in table 'Header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHeader.TimeOfPreparationColumn) = value
            End Set
        End Property
    End Class
End Class
