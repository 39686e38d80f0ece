Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDoctors"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsDoctors
    Inherits Global.System.Data.DataSet
    
    Private tableDoctors As DoctorsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Doctors")) Is Nothing) Then
                MyBase.Tables.Add(New DoctorsDataTable(ds.Tables("Doctors")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Doctors() As DoctorsDataTable
        Get
            Return Me.tableDoctors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDoctors = CType(MyBase.Clone,dsDoctors)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Doctors")) Is Nothing) Then
                MyBase.Tables.Add(New DoctorsDataTable(ds.Tables("Doctors")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDoctors = CType(MyBase.Tables("Doctors"),DoctorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDoctors) Is Nothing) Then
                Me.tableDoctors.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDoctors"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDoctors.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDoctors = New DoctorsDataTable(false)
        MyBase.Tables.Add(Me.tableDoctors)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDoctors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsDoctors = New dsDoctors
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.Doctors.BalanceColumn.Expression = "AmountService+MaterialBalance-Taxes"
        Me.Doctors.DoctorBalanceColumn.Expression = "AmountDoctor-DoctorTax-MaterialIncome"
        Me.Doctors.RefereeBalanceColumn.Expression = "AmountReferee-RefereeTax"
        Me.Doctors.MaterialBalanceColumn.Expression = "MaterialIncome-MaterialExpences"
        Me.Doctors.DoctorBalance2Column.Expression = "AmountDoctor-DoctorTax"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DoctorsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCaseID As Global.System.Data.DataColumn
        
        Private columnEntryDate As Global.System.Data.DataColumn
        
        Private columnExplanation As Global.System.Data.DataColumn
        
        Private columnCustomer As Global.System.Data.DataColumn
        
        Private columnAmountPayable As Global.System.Data.DataColumn
        
        Private columnAmountReceipt As Global.System.Data.DataColumn
        
        Private columnDoctor As Global.System.Data.DataColumn
        
        Private columnAmountDoctor As Global.System.Data.DataColumn
        
        Private columnDoctorTax As Global.System.Data.DataColumn
        
        Private columnReferee As Global.System.Data.DataColumn
        
        Private columnAmountReferee As Global.System.Data.DataColumn
        
        Private columnAmountService As Global.System.Data.DataColumn
        
        Private columnMaterialIncome As Global.System.Data.DataColumn
        
        Private columnMaterialExpences As Global.System.Data.DataColumn
        
        Private columnProfit As Global.System.Data.DataColumn
        
        Private columnOperationExpences As Global.System.Data.DataColumn
        
        Private columnOtherIncomes As Global.System.Data.DataColumn
        
        Private columnTaxes As Global.System.Data.DataColumn
        
        Private columnBalance As Global.System.Data.DataColumn
        
        Private columnRefereeTax As Global.System.Data.DataColumn
        
        Private columnTotalProfit As Global.System.Data.DataColumn
        
        Private columnDoctorBalance As Global.System.Data.DataColumn
        
        Private columnRefereeBalance As Global.System.Data.DataColumn
        
        Private columnMaterialBalance As Global.System.Data.DataColumn
        
        Private columnDoctorCash As Global.System.Data.DataColumn
        
        Private columnRefereeCash As Global.System.Data.DataColumn
        
        Private columnCompanyCash As Global.System.Data.DataColumn
        
        Private columnDoctorBalance2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Doctors"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExplanationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExplanation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountPayableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountPayable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoctorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountDoctorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountDoctor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoctorTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctorTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefereeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountRefereeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountReferee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountService
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaterialIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterialIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaterialExpencesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterialExpences
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperationExpencesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationExpences
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherIncomesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherIncomes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefereeTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefereeTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoctorBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctorBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefereeBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefereeBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaterialBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterialBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoctorCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctorCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefereeCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefereeCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoctorBalance2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctorBalance2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DoctorsRow
            Get
                Return CType(Me.Rows(index),DoctorsRow)
            End Get
        End Property
        
        Public Event DoctorsRowChanging As DoctorsRowChangeEventHandler
        
        Public Event DoctorsRowChanged As DoctorsRowChangeEventHandler
        
        Public Event DoctorsRowDeleting As DoctorsRowChangeEventHandler
        
        Public Event DoctorsRowDeleted As DoctorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDoctorsRow(ByVal row As DoctorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDoctorsRow( _
                    ByVal CaseID As String,  _
                    ByVal EntryDate As Date,  _
                    ByVal Explanation As String,  _
                    ByVal Customer As String,  _
                    ByVal AmountPayable As Decimal,  _
                    ByVal AmountReceipt As Decimal,  _
                    ByVal Doctor As String,  _
                    ByVal AmountDoctor As Decimal,  _
                    ByVal DoctorTax As Decimal,  _
                    ByVal Referee As String,  _
                    ByVal AmountReferee As Decimal,  _
                    ByVal AmountService As Decimal,  _
                    ByVal MaterialIncome As Decimal,  _
                    ByVal MaterialExpences As Decimal,  _
                    ByVal Profit As Decimal,  _
                    ByVal OperationExpences As Decimal,  _
                    ByVal OtherIncomes As Decimal,  _
                    ByVal Taxes As Decimal,  _
                    ByVal Balance As Decimal,  _
                    ByVal RefereeTax As Decimal,  _
                    ByVal TotalProfit As Decimal,  _
                    ByVal DoctorBalance As Decimal,  _
                    ByVal RefereeBalance As Decimal,  _
                    ByVal MaterialBalance As Decimal,  _
                    ByVal DoctorCash As Decimal,  _
                    ByVal RefereeCash As Decimal,  _
                    ByVal CompanyCash As Decimal,  _
                    ByVal DoctorBalance2 As Decimal) As DoctorsRow
            Dim rowDoctorsRow As DoctorsRow = CType(Me.NewRow,DoctorsRow)
            Dim columnValuesArray() As Object = New Object() {CaseID, EntryDate, Explanation, Customer, AmountPayable, AmountReceipt, Doctor, AmountDoctor, DoctorTax, Referee, AmountReferee, AmountService, MaterialIncome, MaterialExpences, Profit, OperationExpences, OtherIncomes, Taxes, Balance, RefereeTax, TotalProfit, DoctorBalance, RefereeBalance, MaterialBalance, DoctorCash, RefereeCash, CompanyCash, DoctorBalance2}
            rowDoctorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDoctorsRow)
            Return rowDoctorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDoctorsRow( _
                    ByVal CaseID As String,  _
                    ByVal EntryDate As Date,  _
                    ByVal Explanation As String,  _
                    ByVal Customer As String,  _
                    ByVal AmountPayable As Decimal,  _
                    ByVal AmountReceipt As Decimal,  _
                    ByVal Doctor As String,  _
                    ByVal AmountDoctor As Decimal,  _
                    ByVal DoctorTax As Decimal,  _
                    ByVal Referee As String,  _
                    ByVal AmountReferee As Decimal,  _
                    ByVal AmountService As Decimal,  _
                    ByVal MaterialIncome As Decimal,  _
                    ByVal MaterialExpences As Decimal,  _
                    ByVal Profit As Decimal,  _
                    ByVal OperationExpences As Decimal,  _
                    ByVal OtherIncomes As Decimal,  _
                    ByVal Taxes As Decimal,  _
                    ByVal RefereeTax As Decimal,  _
                    ByVal TotalProfit As Decimal,  _
                    ByVal DoctorCash As Decimal,  _
                    ByVal RefereeCash As Decimal,  _
                    ByVal CompanyCash As Decimal) As DoctorsRow
            Dim rowDoctorsRow As DoctorsRow = CType(Me.NewRow,DoctorsRow)
            Dim columnValuesArray() As Object = New Object() {CaseID, EntryDate, Explanation, Customer, AmountPayable, AmountReceipt, Doctor, AmountDoctor, DoctorTax, Referee, AmountReferee, AmountService, MaterialIncome, MaterialExpences, Profit, OperationExpences, OtherIncomes, Taxes, Nothing, RefereeTax, TotalProfit, Nothing, Nothing, Nothing, DoctorCash, RefereeCash, CompanyCash, Nothing}
            rowDoctorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDoctorsRow)
            Return rowDoctorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DoctorsDataTable = CType(MyBase.Clone,DoctorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DoctorsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCaseID = MyBase.Columns("CaseID")
            Me.columnEntryDate = MyBase.Columns("EntryDate")
            Me.columnExplanation = MyBase.Columns("Explanation")
            Me.columnCustomer = MyBase.Columns("Customer")
            Me.columnAmountPayable = MyBase.Columns("AmountPayable")
            Me.columnAmountReceipt = MyBase.Columns("AmountReceipt")
            Me.columnDoctor = MyBase.Columns("Doctor")
            Me.columnAmountDoctor = MyBase.Columns("AmountDoctor")
            Me.columnDoctorTax = MyBase.Columns("DoctorTax")
            Me.columnReferee = MyBase.Columns("Referee")
            Me.columnAmountReferee = MyBase.Columns("AmountReferee")
            Me.columnAmountService = MyBase.Columns("AmountService")
            Me.columnMaterialIncome = MyBase.Columns("MaterialIncome")
            Me.columnMaterialExpences = MyBase.Columns("MaterialExpences")
            Me.columnProfit = MyBase.Columns("Profit")
            Me.columnOperationExpences = MyBase.Columns("OperationExpences")
            Me.columnOtherIncomes = MyBase.Columns("OtherIncomes")
            Me.columnTaxes = MyBase.Columns("Taxes")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnRefereeTax = MyBase.Columns("RefereeTax")
            Me.columnTotalProfit = MyBase.Columns("TotalProfit")
            Me.columnDoctorBalance = MyBase.Columns("DoctorBalance")
            Me.columnRefereeBalance = MyBase.Columns("RefereeBalance")
            Me.columnMaterialBalance = MyBase.Columns("MaterialBalance")
            Me.columnDoctorCash = MyBase.Columns("DoctorCash")
            Me.columnRefereeCash = MyBase.Columns("RefereeCash")
            Me.columnCompanyCash = MyBase.Columns("CompanyCash")
            Me.columnDoctorBalance2 = MyBase.Columns("DoctorBalance2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCaseID = New Global.System.Data.DataColumn("CaseID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaseID)
            Me.columnEntryDate = New Global.System.Data.DataColumn("EntryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryDate)
            Me.columnExplanation = New Global.System.Data.DataColumn("Explanation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExplanation)
            Me.columnCustomer = New Global.System.Data.DataColumn("Customer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomer)
            Me.columnAmountPayable = New Global.System.Data.DataColumn("AmountPayable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountPayable)
            Me.columnAmountReceipt = New Global.System.Data.DataColumn("AmountReceipt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountReceipt)
            Me.columnDoctor = New Global.System.Data.DataColumn("Doctor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctor)
            Me.columnAmountDoctor = New Global.System.Data.DataColumn("AmountDoctor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDoctor)
            Me.columnDoctorTax = New Global.System.Data.DataColumn("DoctorTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctorTax)
            Me.columnReferee = New Global.System.Data.DataColumn("Referee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferee)
            Me.columnAmountReferee = New Global.System.Data.DataColumn("AmountReferee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountReferee)
            Me.columnAmountService = New Global.System.Data.DataColumn("AmountService", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountService)
            Me.columnMaterialIncome = New Global.System.Data.DataColumn("MaterialIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialIncome)
            Me.columnMaterialExpences = New Global.System.Data.DataColumn("MaterialExpences", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialExpences)
            Me.columnProfit = New Global.System.Data.DataColumn("Profit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfit)
            Me.columnOperationExpences = New Global.System.Data.DataColumn("OperationExpences", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperationExpences)
            Me.columnOtherIncomes = New Global.System.Data.DataColumn("OtherIncomes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherIncomes)
            Me.columnTaxes = New Global.System.Data.DataColumn("Taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxes)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnRefereeTax = New Global.System.Data.DataColumn("RefereeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefereeTax)
            Me.columnTotalProfit = New Global.System.Data.DataColumn("TotalProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalProfit)
            Me.columnDoctorBalance = New Global.System.Data.DataColumn("DoctorBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctorBalance)
            Me.columnRefereeBalance = New Global.System.Data.DataColumn("RefereeBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefereeBalance)
            Me.columnMaterialBalance = New Global.System.Data.DataColumn("MaterialBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialBalance)
            Me.columnDoctorCash = New Global.System.Data.DataColumn("DoctorCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctorCash)
            Me.columnRefereeCash = New Global.System.Data.DataColumn("RefereeCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefereeCash)
            Me.columnCompanyCash = New Global.System.Data.DataColumn("CompanyCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyCash)
            Me.columnDoctorBalance2 = New Global.System.Data.DataColumn("DoctorBalance2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctorBalance2)
            Me.columnBalance.ReadOnly = true
            Me.columnDoctorBalance.ReadOnly = true
            Me.columnRefereeBalance.ReadOnly = true
            Me.columnMaterialBalance.ReadOnly = true
            Me.columnMaterialBalance.Caption = "Αποτέλεσμα υλικών"
            Me.columnDoctorBalance2.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDoctorsRow() As DoctorsRow
            Return CType(Me.NewRow,DoctorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DoctorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DoctorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.BalanceColumn.Expression = "AmountService+MaterialBalance-Taxes"
            Me.DoctorBalanceColumn.Expression = "AmountDoctor-DoctorTax-MaterialIncome"
            Me.RefereeBalanceColumn.Expression = "AmountReferee-RefereeTax"
            Me.MaterialBalanceColumn.Expression = "MaterialIncome-MaterialExpences"
            Me.DoctorBalance2Column.Expression = "AmountDoctor-DoctorTax"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DoctorsRowChanged(Me, New DoctorsRowChangeEvent(CType(e.Row,DoctorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DoctorsRowChanging(Me, New DoctorsRowChangeEvent(CType(e.Row,DoctorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DoctorsRowDeleted(Me, New DoctorsRowChangeEvent(CType(e.Row,DoctorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DoctorsRowDeleting(Me, New DoctorsRowChangeEvent(CType(e.Row,DoctorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDoctorsRow(ByVal row As DoctorsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDoctors = New dsDoctors
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DoctorsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DoctorsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDoctors As DoctorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDoctors = CType(Me.Table,DoctorsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaseID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.CaseIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaseID' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.CaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.EntryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntryDate' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.EntryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Explanation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.ExplanationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Explanation' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.ExplanationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Customer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.CustomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Customer' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.CustomerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountPayable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.AmountPayableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountPayable' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.AmountPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountReceipt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.AmountReceiptColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountReceipt' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.AmountReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Doctor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.DoctorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Doctor' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.DoctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountDoctor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.AmountDoctorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountDoctor' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.AmountDoctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.DoctorTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorTax' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.DoctorTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Referee() As String
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.RefereeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referee' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.RefereeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountReferee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.AmountRefereeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountReferee' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.AmountRefereeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountService() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.AmountServiceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountService' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.AmountServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaterialIncome() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.MaterialIncomeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaterialIncome' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.MaterialIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaterialExpences() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.MaterialExpencesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaterialExpences' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.MaterialExpencesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Profit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.ProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profit' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.ProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OperationExpences() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.OperationExpencesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperationExpences' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.OperationExpencesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherIncomes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.OtherIncomesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherIncomes' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.OtherIncomesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.TaxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxes' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.TaxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefereeTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.RefereeTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefereeTax' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.RefereeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.TotalProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalProfit' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.TotalProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.DoctorBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorBalance' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.DoctorBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefereeBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.RefereeBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefereeBalance' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.RefereeBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaterialBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.MaterialBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaterialBalance' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.MaterialBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.DoctorCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorCash' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.DoctorCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefereeCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.RefereeCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefereeCash' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.RefereeCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.CompanyCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyCash' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.CompanyCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorBalance2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDoctors.DoctorBalance2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorBalance2' in table 'Doctors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDoctors.DoctorBalance2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaseIDNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.CaseIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaseIDNull()
            Me(Me.tableDoctors.CaseIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntryDateNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.EntryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntryDateNull()
            Me(Me.tableDoctors.EntryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExplanationNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.ExplanationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExplanationNull()
            Me(Me.tableDoctors.ExplanationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.CustomerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNull()
            Me(Me.tableDoctors.CustomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountPayableNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.AmountPayableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountPayableNull()
            Me(Me.tableDoctors.AmountPayableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountReceiptNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.AmountReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountReceiptNull()
            Me(Me.tableDoctors.AmountReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.DoctorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorNull()
            Me(Me.tableDoctors.DoctorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountDoctorNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.AmountDoctorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountDoctorNull()
            Me(Me.tableDoctors.AmountDoctorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorTaxNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.DoctorTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorTaxNull()
            Me(Me.tableDoctors.DoctorTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefereeNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.RefereeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefereeNull()
            Me(Me.tableDoctors.RefereeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountRefereeNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.AmountRefereeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountRefereeNull()
            Me(Me.tableDoctors.AmountRefereeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountServiceNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.AmountServiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountServiceNull()
            Me(Me.tableDoctors.AmountServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterialIncomeNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.MaterialIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterialIncomeNull()
            Me(Me.tableDoctors.MaterialIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterialExpencesNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.MaterialExpencesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterialExpencesNull()
            Me(Me.tableDoctors.MaterialExpencesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfitNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.ProfitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfitNull()
            Me(Me.tableDoctors.ProfitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperationExpencesNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.OperationExpencesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperationExpencesNull()
            Me(Me.tableDoctors.OperationExpencesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherIncomesNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.OtherIncomesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherIncomesNull()
            Me(Me.tableDoctors.OtherIncomesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxesNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.TaxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxesNull()
            Me(Me.tableDoctors.TaxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tableDoctors.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefereeTaxNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.RefereeTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefereeTaxNull()
            Me(Me.tableDoctors.RefereeTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalProfitNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.TotalProfitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalProfitNull()
            Me(Me.tableDoctors.TotalProfitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorBalanceNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.DoctorBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorBalanceNull()
            Me(Me.tableDoctors.DoctorBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefereeBalanceNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.RefereeBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefereeBalanceNull()
            Me(Me.tableDoctors.RefereeBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterialBalanceNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.MaterialBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterialBalanceNull()
            Me(Me.tableDoctors.MaterialBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorCashNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.DoctorCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorCashNull()
            Me(Me.tableDoctors.DoctorCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefereeCashNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.RefereeCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefereeCashNull()
            Me(Me.tableDoctors.RefereeCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyCashNull() As Boolean
            Return Me.IsNull(Me.tableDoctors.CompanyCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyCashNull()
            Me(Me.tableDoctors.CompanyCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorBalance2Null() As Boolean
            Return Me.IsNull(Me.tableDoctors.DoctorBalance2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorBalance2Null()
            Me(Me.tableDoctors.DoctorBalance2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DoctorsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DoctorsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DoctorsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DoctorsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub DoctorsRowChangeEventHandler(ByVal sender As Object, ByVal e As DoctorsRowChangeEvent)
End Class
