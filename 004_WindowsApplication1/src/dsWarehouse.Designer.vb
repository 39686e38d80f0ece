'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsWarehouse"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsWarehouse
    Inherits Global.System.Data.DataSet
    
    Private tableWhouseTable As WhouseTableDataTable
    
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
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("WhouseTable")) Is Nothing) Then
                MyBase.Tables.Add(New WhouseTableDataTable(ds.Tables("WhouseTable")))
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
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WhouseTable() As WhouseTableDataTable
        Get
            Return Me.tableWhouseTable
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
        Dim cln As dsWarehouse = CType(MyBase.Clone,dsWarehouse)
        cln.InitVars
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("WhouseTable")) Is Nothing) Then
                MyBase.Tables.Add(New WhouseTableDataTable(ds.Tables("WhouseTable")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableWhouseTable = CType(MyBase.Tables("WhouseTable"),WhouseTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWhouseTable) Is Nothing) Then
                Me.tableWhouseTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsWarehouse"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsWarehouse.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableWhouseTable = New WhouseTableDataTable()
        MyBase.Tables.Add(Me.tableWhouseTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWhouseTable() As Boolean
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
        Dim ds As dsWarehouse = New dsWarehouse()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    Public Delegate Sub WhouseTableRowChangeEventHandler(ByVal sender As Object, ByVal e As WhouseTableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class WhouseTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columncustomercode As Global.System.Data.DataColumn
        
        Private columncustomername As Global.System.Data.DataColumn
        
        Private columneidos As Global.System.Data.DataColumn
        
        Private columnitemname As Global.System.Data.DataColumn
        
        Private columnwhouse As Global.System.Data.DataColumn
        
        Private columnentrydate As Global.System.Data.DataColumn
        
        Private columndoctype As Global.System.Data.DataColumn
        
        Private columndocseira As Global.System.Data.DataColumn
        
        Private columndocnumber As Global.System.Data.DataColumn
        
        Private columnqtyin As Global.System.Data.DataColumn
        
        Private columnqtybal As Global.System.Data.DataColumn
        
        Private columnqtyout As Global.System.Data.DataColumn
        
        Private columnweightout As Global.System.Data.DataColumn
        
        Private columnvalueout As Global.System.Data.DataColumn
        
        Private columnrampa As Global.System.Data.DataColumn
        
        Private columnweightin As Global.System.Data.DataColumn
        
        Private columnvaluein As Global.System.Data.DataColumn
        
        Private columnweightbal As Global.System.Data.DataColumn
        
        Private columnvaluebal As Global.System.Data.DataColumn
        
        Private columnvolumein As Global.System.Data.DataColumn
        
        Private columnvolumeout As Global.System.Data.DataColumn
        
        Private columnvolumebal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WhouseTable"
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customercodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomercode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneidos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property itemnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property whouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwhouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entrydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentrydate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property doctypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoctype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property docseiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocseira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property docnumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocnumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtyinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtyin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtybalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtybal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtyoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtyout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property weightoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweightout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valueoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalueout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rampaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrampa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property weightinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweightin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valueinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaluein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property weightbalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweightbal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valuebalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaluebal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property volumeinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvolumein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property volumeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvolumeout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property volumebalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvolumebal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As WhouseTableRow
            Get
                Return CType(Me.Rows(index),WhouseTableRow)
            End Get
        End Property
        
        Public Event WhouseTableRowChanging As WhouseTableRowChangeEventHandler
        
        Public Event WhouseTableRowChanged As WhouseTableRowChangeEventHandler
        
        Public Event WhouseTableRowDeleting As WhouseTableRowChangeEventHandler
        
        Public Event WhouseTableRowDeleted As WhouseTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWhouseTableRow(ByVal row As WhouseTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWhouseTableRow(ByVal ID As String, ByVal customercode As String, ByVal customername As String, ByVal eidos As String, ByVal itemname As String, ByVal whouse As String, ByVal entrydate As Date, ByVal doctype As String, ByVal docseira As String, ByVal docnumber As Integer, ByVal qtyin As Decimal, ByVal qtybal As Decimal, ByVal qtyout As Decimal, ByVal weightout As Decimal, ByVal valueout As Decimal, ByVal rampa As String, ByVal weightin As Decimal, ByVal valuein As Decimal, ByVal weightbal As Decimal, ByVal valuebal As Decimal, ByVal volumein As Decimal, ByVal volumeout As Decimal, ByVal volumebal As Decimal) As WhouseTableRow
            Dim rowWhouseTableRow As WhouseTableRow = CType(Me.NewRow,WhouseTableRow)
            Dim columnValuesArray() As Object = New Object() {ID, customercode, customername, eidos, itemname, whouse, entrydate, doctype, docseira, docnumber, qtyin, qtybal, qtyout, weightout, valueout, rampa, weightin, valuein, weightbal, valuebal, volumein, volumeout, volumebal}
            rowWhouseTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWhouseTableRow)
            Return rowWhouseTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WhouseTableDataTable = CType(MyBase.Clone,WhouseTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WhouseTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columncustomercode = MyBase.Columns("customercode")
            Me.columncustomername = MyBase.Columns("customername")
            Me.columneidos = MyBase.Columns("eidos")
            Me.columnitemname = MyBase.Columns("itemname")
            Me.columnwhouse = MyBase.Columns("whouse")
            Me.columnentrydate = MyBase.Columns("entrydate")
            Me.columndoctype = MyBase.Columns("doctype")
            Me.columndocseira = MyBase.Columns("docseira")
            Me.columndocnumber = MyBase.Columns("docnumber")
            Me.columnqtyin = MyBase.Columns("qtyin")
            Me.columnqtybal = MyBase.Columns("qtybal")
            Me.columnqtyout = MyBase.Columns("qtyout")
            Me.columnweightout = MyBase.Columns("weightout")
            Me.columnvalueout = MyBase.Columns("valueout")
            Me.columnrampa = MyBase.Columns("rampa")
            Me.columnweightin = MyBase.Columns("weightin")
            Me.columnvaluein = MyBase.Columns("valuein")
            Me.columnweightbal = MyBase.Columns("weightbal")
            Me.columnvaluebal = MyBase.Columns("valuebal")
            Me.columnvolumein = MyBase.Columns("volumein")
            Me.columnvolumeout = MyBase.Columns("volumeout")
            Me.columnvolumebal = MyBase.Columns("volumebal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columncustomercode = New Global.System.Data.DataColumn("customercode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomercode)
            Me.columncustomername = New Global.System.Data.DataColumn("customername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomername)
            Me.columneidos = New Global.System.Data.DataColumn("eidos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneidos)
            Me.columnitemname = New Global.System.Data.DataColumn("itemname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemname)
            Me.columnwhouse = New Global.System.Data.DataColumn("whouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwhouse)
            Me.columnentrydate = New Global.System.Data.DataColumn("entrydate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentrydate)
            Me.columndoctype = New Global.System.Data.DataColumn("doctype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoctype)
            Me.columndocseira = New Global.System.Data.DataColumn("docseira", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocseira)
            Me.columndocnumber = New Global.System.Data.DataColumn("docnumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocnumber)
            Me.columnqtyin = New Global.System.Data.DataColumn("qtyin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtyin)
            Me.columnqtybal = New Global.System.Data.DataColumn("qtybal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtybal)
            Me.columnqtyout = New Global.System.Data.DataColumn("qtyout", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtyout)
            Me.columnweightout = New Global.System.Data.DataColumn("weightout", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweightout)
            Me.columnvalueout = New Global.System.Data.DataColumn("valueout", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalueout)
            Me.columnrampa = New Global.System.Data.DataColumn("rampa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrampa)
            Me.columnweightin = New Global.System.Data.DataColumn("weightin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweightin)
            Me.columnvaluein = New Global.System.Data.DataColumn("valuein", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaluein)
            Me.columnweightbal = New Global.System.Data.DataColumn("weightbal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweightbal)
            Me.columnvaluebal = New Global.System.Data.DataColumn("valuebal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaluebal)
            Me.columnvolumein = New Global.System.Data.DataColumn("volumein", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvolumein)
            Me.columnvolumeout = New Global.System.Data.DataColumn("volumeout", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvolumeout)
            Me.columnvolumebal = New Global.System.Data.DataColumn("volumebal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvolumebal)
            Me.columncustomercode.Caption = "Κωδ.Πελάτη"
            Me.columncustomername.Caption = "Επωνυμία"
            Me.columneidos.Caption = "Κωδ.Είδους"
            Me.columnitemname.Caption = "Περιγραφή Είδους"
            Me.columnwhouse.Caption = "Αποθήκη"
            Me.columnentrydate.Caption = "Ημερ/νία"
            Me.columndoctype.Caption = "Δοσοληψία"
            Me.columndocseira.Caption = "Σειρά"
            Me.columndocnumber.Caption = "Αρ.Παραστ/κού"
            Me.columnqtyin.Caption = "Ποσότητα(Εισαγ)"
            Me.columnqtybal.Caption = "Υπόλοιπο(Ποσότητα)"
            Me.columnqtyout.Caption = "Ποσότητα(Εξαγ)"
            Me.columnweightout.Caption = "Βάρος(Εξαγ)"
            Me.columnvalueout.Caption = "Αξία(Εξαγ)"
            Me.columnrampa.Caption = "Ραμπα"
            Me.columnweightin.Caption = "Βάρος(Εισαγ)"
            Me.columnvaluein.Caption = "Αξία(Εισαγ)"
            Me.columnweightbal.Caption = "Υπόλοιπο(Βαρος)"
            Me.columnvaluebal.Caption = "Αξία Υπολοίπου"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWhouseTableRow() As WhouseTableRow
            Return CType(Me.NewRow,WhouseTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WhouseTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WhouseTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WhouseTableRowChangedEvent) Is Nothing) Then
                RaiseEvent WhouseTableRowChanged(Me, New WhouseTableRowChangeEvent(CType(e.Row,WhouseTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WhouseTableRowChangingEvent) Is Nothing) Then
                RaiseEvent WhouseTableRowChanging(Me, New WhouseTableRowChangeEvent(CType(e.Row,WhouseTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WhouseTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent WhouseTableRowDeleted(Me, New WhouseTableRowChangeEvent(CType(e.Row,WhouseTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WhouseTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent WhouseTableRowDeleting(Me, New WhouseTableRowChangeEvent(CType(e.Row,WhouseTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWhouseTableRow(ByVal row As WhouseTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsWarehouse = New dsWarehouse()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WhouseTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class WhouseTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableWhouseTable As WhouseTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWhouseTable = CType(Me.Table,WhouseTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customercode() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.customercodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customercode' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.customercodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customername() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.customernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customername' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.customernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eidos() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.eidosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eidos' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.eidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itemname() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.itemnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itemname' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.itemnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property whouse() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.whouseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'whouse' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.whouseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entrydate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.entrydateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entrydate' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.entrydateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doctype() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.doctypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctype' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.doctypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property docseira() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.docseiraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'docseira' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.docseiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property docnumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.docnumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'docnumber' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.docnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtyin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.qtyinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtyin' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.qtyinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtybal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.qtybalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtybal' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.qtybalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtyout() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.qtyoutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtyout' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.qtyoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property weightout() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.weightoutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'weightout' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.weightoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valueout() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.valueoutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valueout' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.valueoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rampa() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.rampaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rampa' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.rampaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property weightin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.weightinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'weightin' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.weightinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valuein() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.valueinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valuein' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.valueinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property weightbal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.weightbalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'weightbal' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.weightbalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valuebal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.valuebalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valuebal' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.valuebalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property volumein() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.volumeinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'volumein' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.volumeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property volumeout() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.volumeoutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'volumeout' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.volumeoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property volumebal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.volumebalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'volumebal' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.volumebalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableWhouseTable.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustomercodeNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.customercodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustomercodeNull()
            Me(Me.tableWhouseTable.customercodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustomernameNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.customernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustomernameNull()
            Me(Me.tableWhouseTable.customernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseidosNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.eidosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteidosNull()
            Me(Me.tableWhouseTable.eidosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsitemnameNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.itemnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetitemnameNull()
            Me(Me.tableWhouseTable.itemnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswhouseNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.whouseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwhouseNull()
            Me(Me.tableWhouseTable.whouseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsentrydateNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.entrydateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetentrydateNull()
            Me(Me.tableWhouseTable.entrydateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoctypeNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.doctypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoctypeNull()
            Me(Me.tableWhouseTable.doctypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdocseiraNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.docseiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdocseiraNull()
            Me(Me.tableWhouseTable.docseiraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdocnumberNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.docnumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdocnumberNull()
            Me(Me.tableWhouseTable.docnumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyinNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.qtyinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyinNull()
            Me(Me.tableWhouseTable.qtyinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtybalNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.qtybalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtybalNull()
            Me(Me.tableWhouseTable.qtybalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyoutNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.qtyoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyoutNull()
            Me(Me.tableWhouseTable.qtyoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsweightoutNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.weightoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetweightoutNull()
            Me(Me.tableWhouseTable.weightoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalueoutNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.valueoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalueoutNull()
            Me(Me.tableWhouseTable.valueoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrampaNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.rampaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrampaNull()
            Me(Me.tableWhouseTable.rampaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsweightinNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.weightinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetweightinNull()
            Me(Me.tableWhouseTable.weightinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalueinNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.valueinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalueinNull()
            Me(Me.tableWhouseTable.valueinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsweightbalNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.weightbalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetweightbalNull()
            Me(Me.tableWhouseTable.weightbalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvaluebalNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.valuebalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvaluebalNull()
            Me(Me.tableWhouseTable.valuebalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvolumeinNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.volumeinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvolumeinNull()
            Me(Me.tableWhouseTable.volumeinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvolumeoutNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.volumeoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvolumeoutNull()
            Me(Me.tableWhouseTable.volumeoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvolumebalNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.volumebalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvolumebalNull()
            Me(Me.tableWhouseTable.volumebalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WhouseTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WhouseTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As WhouseTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As WhouseTableRow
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
End Class
