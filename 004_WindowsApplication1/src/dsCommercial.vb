' Defines an ADO.NET DataSet subclass that holds one table, WhouseTable, with 23 typed columns,
' along with a typed row class and an event-argument class for row events. The outer dataset
' creates the table in InitClass and keeps a cached reference to it. The table keeps cached
' references to its columns, and each row reaches its columns through the table reference it
' captures when it is built. Deserialization, XML reading and cloning all replace or rebuild these
' objects, so each of those paths calls InitVars to look the table and columns up again by name.
' The two shared schema-provider functions give XML serialization the dataset schema, and they do
' not add it to a schema set that already holds a byte-identical copy.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCommercial"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsCommercial
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table registered in Tables under the name "WhouseTable". InitClass
    ''' sets it, and InitVars sets it again after anything that swaps the table object. It is
    ''' Nothing when that name is absent, for example after the table is removed or after a
    ''' deserialized schema that lacks it.
    ''' </summary>
    Private tableWhouseTable As WhouseTableDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so by default a serialized instance carries its schema and the
    ''' deserialization constructor takes the branch that rebuilds the typed table from that schema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset with its full schema. BeginInit and EndInit bracket InitClass so the
    ''' table and its columns are added as one initialization. The collection-change handlers are
    ''' attached only after the schema exists, so they track later changes to Tables and Relations
    ''' rather than the initial Add.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single handler serves both collections. Removing a table or relation must refresh the
        ' cached tableWhouseTable field, or WhouseTable would go on returning a table that no
        ' longer belongs to this dataset.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor with two paths. A binary payload already holds the tables, so it
    ''' only rebinds fields. An XML payload first rebuilds the schema, from the stored schema string
    ''' or straight into this instance, and then loads the row data. On both paths the schema-change
    ''' handlers are attached last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false makes the base constructor skip building the schema, so this constructor
        ' decides how the schema and typed table are created.
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the tables as typed objects, and the
        ' table's own deserialization constructor binds its columns. InitVars(False) therefore
        ' only rebinds the dataset's table field and skips the column pass.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string under the "XmlSchema" key of the serialization info and
        ' is needed on both of the branches below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a throwaway plain DataSet so the typed
        ' WhouseTableDataTable can be put in place before any columns arrive. Otherwise Merge
        ' would create a plain DataTable under that name, and the CType in InitVars would fail.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the stored schema has no "WhouseTable", no typed table is added, and after
            ' InitVars the WhouseTable property returns Nothing.
            If (Not (ds.Tables("WhouseTable")) Is Nothing) Then
                ' The Friend constructor copies only the table name and some table-level
                ' properties. The table is still empty of columns here, and they are added by the
                ' Merge call below.
                MyBase.Tables.Add(New WhouseTableDataTable(ds.Tables("WhouseTable")))
            End If
            ' Dataset-level settings are copied from the parsed schema before merging, so the
            ' merged content is judged against the same case sensitivity, locale and constraint
            ' setting as the source.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False plus MissingSchemaAction.Add lets the merge add the parsed
            ' columns, and any other tables and relations, into this instance.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after the merge so the column fields bind to the columns that Merge has just
            ' created. Run earlier, every column field would be Nothing.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema text is read straight into this instance instead of
            ' going through a temporary dataset.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only after the schema is in place, because the data is loaded into the
        ' tables and columns that the schema defines.
        Me.GetSerializationData(info, context)
        ' The handlers are attached after all loading, so the table and column changes made above
        ' do not raise SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up on each call, so the result is
    ''' only as current as the last InitVars run. It can be Nothing; see the field comment above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WhouseTable() As WhouseTableDataTable
        Get
            Return Me.tableWhouseTable
        End Get
    End Property
    
    ''' <summary>
    ''' Stores the mode in this class's own field. Clone copies it over by hand, because a new
    ''' instance starts with IncludeSchema from InitClass.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadowed only to mark the collection Hidden for design-time serialization. It returns the
    ''' same collection as the base, and callers reach the table through the typed property instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadowed for the same reason as Tables: hidden from design-time serialization while
    ''' returning the base relations unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' An override the base DataSet can call when the typed schema must be rebuilt. It repeats the
    ''' default constructor's BeginInit, InitClass and EndInit sequence but attaches no
    ''' collection-change handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone returns a new dsCommercial with the same schema. InitVars then points the
    ''' clone's cached table and column fields at its own objects rather than leaving them at
    ''' whatever the new instance set up. The serialization mode is copied last because the clone
    ''' starts with IncludeSchema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsCommercial = CType(MyBase.Clone,dsCommercial)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the Tables collection out of design-time serialization. The table is
    ''' defined by InitClass and not rebuilt from serialized collection content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' XML-serializer read path. It mirrors the deserialization constructor: with IncludeSchema it
    ''' rebuilds the typed table from a throwaway dataset and merges; otherwise it reads straight
    ''' into this instance. Both branches end with InitVars so the cached fields match the tables
    ''' that now exist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode inspects the incoming XML to see which of the two forms
        ' was written.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables and relations so the reader's schema starts fresh.
            ' The removal also raises SchemaChanged, which leaves tableWhouseTable as Nothing
            ' until the rebuild below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads both schema and data into the plain dataset. The typed table is then created
            ' from its table definition and filled by Merge, as in the constructor.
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
            ' Without an embedded schema, the XML is read against the schema this instance already
            ' has, and InitVars then refreshes the cached references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the dataset schema as an XmlSchema object by writing it to a MemoryStream and
    ''' parsing it back. Both shared schema providers use this result for their namespace check and
    ''' for adding the schema to a set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is needed because WriteXmlSchema leaves the position at the end of the stream,
        ' and reading from there would find no schema to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that rebinds both the dataset's table field and the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks "WhouseTable" up by name and caches it. If that entry is a plain DataTable rather than
    ''' a WhouseTableDataTable, the CType conversion throws InvalidCastException. If the entry is
    ''' absent, the field becomes Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableWhouseTable = CType(MyBase.Tables("WhouseTable"),WhouseTableDataTable)
        ' With initTable True the table's column fields are rebound too. The binary
        ' deserialization path passes False because the table's own deserialization constructor
        ' has already done it.
        If (initTable = true) Then
            If (Not (Me.tableWhouseTable) Is Nothing) Then
                Me.tableWhouseTable.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset identity that both XML serialization and the schema providers read: its
    ''' name, an empty prefix, its namespace, enforced constraints and IncludeSchema mode. It then
    ''' creates the single table and registers it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCommercial"
        Me.Prefix = ""
        ' Both schema providers read this value back through ds.Namespace. Changing it changes the
        ' namespace of the xs:any element in GetTypedDataSetSchema and the fixed "namespace"
        ' attribute in GetTypedTableSchema.
        Me.Namespace = "http://tempuri.org/dsCommercial.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before the Add, so the cached reference and the collection entry
        ' are the same object from the start, with no InitVars call needed.
        Me.tableWhouseTable = New WhouseTableDataTable()
        MyBase.Tables.Add(Me.tableWhouseTable)
    End Sub
    
    ''' <summary>
    ''' Returns False so the WhouseTable property, like Tables, stays out of design-time
    ''' serialization. This follows the ShouldSerialize naming convention that component
    ''' serialization looks for.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWhouseTable() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Refreshes the cached fields only when a table or relation is removed. Additions are not
    ''' handled here, because the code paths above that add tables call InitVars themselves.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Shared schema provider named by the XmlSchemaProvider attribute on the class. It returns a
    ''' complex type made of one xs:any element in the dataset namespace. Before returning, it adds
    ''' the dataset schema to xs unless xs already holds a byte-for-byte identical schema for the
    ''' same target namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new instance exists only to supply the namespace and schema that InitClass defines.
        Dim ds As dsCommercial = New dsCommercial()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte comparison runs only when xs already has schemas for this target namespace;
        ' otherwise the schema is added straight away.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The dataset schema is written to s1 once and compared against each candidate in
                ' turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate, so bytes from an earlier
                    ' schema cannot remain behind a shorter later one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot match, so the byte loop is skipped. For
                    ' example, a 1200-byte s1 against a 1180-byte candidate moves straight on to
                    ' the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams one byte at a time and stops at the first
                        ' differing pair or at the end of s1. Because the lengths are equal,
                        ' reaching the end of s1 means every byte matched.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' An identical schema is already in xs, so the type is returned without
                        ' adding a second copy of the same schema.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams whether the method returns early on a
                ' match or falls through after checking every candidate.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema for this namespace exists in xs or none of them is
        ' byte-identical, so the dataset schema is added to xs.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events, so handlers receive the typed row
    ''' instead of a plain DataRow.
    ''' </summary>
    Public Delegate Sub WhouseTableRowChangeEventHandler(ByVal sender As Object, ByVal e As WhouseTableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class WhouseTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references for the 23 columns, used by the typed row accessors and the
        ''' public Column properties. InitClass sets them on a new table, and InitVars sets them
        ''' again after deserialization, cloning or merging. A field stays Nothing if no column of
        ''' that name exists.
        ''' </summary>
        Private columndosol As Global.System.Data.DataColumn
        
        Private columndocseira As Global.System.Data.DataColumn
        
        Private columndocnumber As Global.System.Data.DataColumn
        
        Private columnentrydate As Global.System.Data.DataColumn
        
        Private columnitemcode As Global.System.Data.DataColumn
        
        Private columnitemname As Global.System.Data.DataColumn
        
        Private columnitcategory As Global.System.Data.DataColumn
        
        Private columnitgroup1 As Global.System.Data.DataColumn
        
        Private columnitgroup2 As Global.System.Data.DataColumn
        
        Private columnaccountcode As Global.System.Data.DataColumn
        
        Private columnaccountname As Global.System.Data.DataColumn
        
        Private columnaccgroup1 As Global.System.Data.DataColumn
        
        Private columnaccgroup2 As Global.System.Data.DataColumn
        
        Private columnwhouse As Global.System.Data.DataColumn
        
        Private columnsite As Global.System.Data.DataColumn
        
        Private columndosoltype As Global.System.Data.DataColumn
        
        Private columnqtyin As Global.System.Data.DataColumn
        
        Private columnvaluein As Global.System.Data.DataColumn
        
        Private columnqtyout As Global.System.Data.DataColumn
        
        Private columnvalueout As Global.System.Data.DataColumn
        
        Private columnitemcost As Global.System.Data.DataColumn
        
        Private columngrprofit As Global.System.Data.DataColumn
        
        Private columnsalesman As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Default constructor. TableName is set first so the table has its "WhouseTable" name
        ''' before the columns are defined. InitClass runs between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WhouseTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed table from a table parsed out of a schema, copying only
        ''' table-level settings and adding no columns. Case sensitivity, locale and namespace are
        ''' copied only when they differ from the source dataset, so matching values are left to
        ''' come from whichever dataset this table joins. The source table must belong to a DataSet,
        ''' because table.DataSet is dereferenced here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores the columns from the serialization info, and InitVars then binds the
        ''' cached column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each of the 23 Column properties returns its cached field, so the result reflects the
        ''' last InitClass or InitVars run and is Nothing for a column the table does not have.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dosolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndosol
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
        Public ReadOnly Property entrydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentrydate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property itemcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property itemnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property itcategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitcategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property itgroup1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnitgroup1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property itgroup2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnitgroup2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property accountcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccountcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property accountnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccountname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property accgroup1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccgroup1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property accgroup2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccgroup2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property whouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwhouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property siteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dosoltypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndosoltype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtyinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtyin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valueinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaluein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtyoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtyout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valueoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalueout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property itemcostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemcost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grprofitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrprofit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property salesmanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalesman
            End Get
        End Property
        
        ''' <summary>
        ''' Convenience count that equals Rows.Count, deleted-but-not-yet-accepted rows included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count-1 throws from Rows, and the CType
        ''' succeeds because NewRowFromBuilder makes every row of this table a WhouseTableRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WhouseTableRow
            Get
                Return CType(Me.Rows(index),WhouseTableRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow* overrides below, each after the base
        ''' event for the same change.
        ''' </summary>
        Public Event WhouseTableRowChanging As WhouseTableRowChangeEventHandler
        
        Public Event WhouseTableRowChanged As WhouseTableRowChangeEventHandler
        
        Public Event WhouseTableRowDeleting As WhouseTableRowChangeEventHandler
        
        Public Event WhouseTableRowDeleted As WhouseTableRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built elsewhere. It should come from NewWhouseTableRow on this table, because
        ''' DataRowCollection.Add rejects a row that belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWhouseTableRow(ByVal row As WhouseTableRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, then returns it. The parameters are positional
        ''' and are applied to the columns by index, not by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWhouseTableRow(ByVal dosol As String, ByVal docseira As String, ByVal docnumber As Integer, ByVal entrydate As Date, ByVal itemcode As String, ByVal itemname As String, ByVal itcategory As String, ByVal itgroup1 As String, ByVal itgroup2 As String, ByVal accountcode As String, ByVal accountname As String, ByVal accgroup1 As String, ByVal accgroup2 As String, ByVal whouse As String, ByVal site As String, ByVal dosoltype As String, ByVal qtyin As Decimal, ByVal valuein As Decimal, ByVal qtyout As Decimal, ByVal valueout As Decimal, ByVal itemcost As Decimal, ByVal grprofit As Decimal, ByVal salesman As String) As WhouseTableRow
            Dim rowWhouseTableRow As WhouseTableRow = CType(Me.NewRow,WhouseTableRow)
            ' The array order must follow the column order in InitClass. For example, qtyin is
            ' element 16 and valuein element 17, matching the seventeenth and eighteenth columns
            ' added. Reordering either list would put values in the wrong columns without any
            ' error while the types still convert.
            Dim columnValuesArray() As Object = New Object() {dosol, docseira, docnumber, entrydate, itemcode, itemname, itcategory, itgroup1, itgroup2, accountcode, accountname, accgroup1, accgroup2, whouse, site, dosoltype, qtyin, valuein, qtyout, valueout, itemcost, grprofit, salesman}
            ' Assigning ItemArray sets all 23 cells while the row is still detached, so constraint
            ' and change checks take place at the Add that follows.
            rowWhouseTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWhouseTableRow)
            Return rowWhouseTableRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly. Each item can be cast to WhouseTableRow because this table
        ''' creates only typed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base clone copies the columns into a new WhouseTableDataTable from
        ''' CreateInstance, InitVars binds the clone's column fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WhouseTableDataTable = CType(MyBase.Clone,WhouseTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this factory to create an instance of the typed class
        ''' instead of a plain DataTable. It uses the default constructor, so the new table already
        ''' has the full column set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WhouseTableDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each cached column up by name in Columns. A name that is missing leaves its field
        ''' Nothing, and the matching row property will then fail when it passes that field to the
        ''' row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndosol = MyBase.Columns("dosol")
            Me.columndocseira = MyBase.Columns("docseira")
            Me.columndocnumber = MyBase.Columns("docnumber")
            Me.columnentrydate = MyBase.Columns("entrydate")
            Me.columnitemcode = MyBase.Columns("itemcode")
            Me.columnitemname = MyBase.Columns("itemname")
            Me.columnitcategory = MyBase.Columns("itcategory")
            Me.columnitgroup1 = MyBase.Columns("itgroup1")
            Me.columnitgroup2 = MyBase.Columns("itgroup2")
            Me.columnaccountcode = MyBase.Columns("accountcode")
            Me.columnaccountname = MyBase.Columns("accountname")
            Me.columnaccgroup1 = MyBase.Columns("accgroup1")
            Me.columnaccgroup2 = MyBase.Columns("accgroup2")
            Me.columnwhouse = MyBase.Columns("whouse")
            Me.columnsite = MyBase.Columns("site")
            Me.columndosoltype = MyBase.Columns("dosoltype")
            Me.columnqtyin = MyBase.Columns("qtyin")
            Me.columnvaluein = MyBase.Columns("valuein")
            Me.columnqtyout = MyBase.Columns("qtyout")
            Me.columnvalueout = MyBase.Columns("valueout")
            Me.columnitemcost = MyBase.Columns("itemcost")
            Me.columngrprofit = MyBase.Columns("grprofit")
            Me.columnsalesman = MyBase.Columns("salesman")
        End Sub
        
        ''' <summary>
        ''' Defines the 23 columns in a fixed order, which is the order AddWhouseTableRow and
        ''' ItemArray rely on. No default values, keys or unique constraints are set, so every
        ''' column accepts DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndosol = New Global.System.Data.DataColumn("dosol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndosol)
            Me.columndocseira = New Global.System.Data.DataColumn("docseira", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocseira)
            ' docnumber is the one Integer column and entrydate the one Date column. The other
            ' columns are String, except for the six Decimal columns qtyin, valuein, qtyout,
            ' valueout, itemcost and grprofit.
            Me.columndocnumber = New Global.System.Data.DataColumn("docnumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocnumber)
            Me.columnentrydate = New Global.System.Data.DataColumn("entrydate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentrydate)
            Me.columnitemcode = New Global.System.Data.DataColumn("itemcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemcode)
            Me.columnitemname = New Global.System.Data.DataColumn("itemname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemname)
            Me.columnitcategory = New Global.System.Data.DataColumn("itcategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitcategory)
            Me.columnitgroup1 = New Global.System.Data.DataColumn("itgroup1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitgroup1)
            Me.columnitgroup2 = New Global.System.Data.DataColumn("itgroup2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitgroup2)
            Me.columnaccountcode = New Global.System.Data.DataColumn("accountcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccountcode)
            Me.columnaccountname = New Global.System.Data.DataColumn("accountname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccountname)
            Me.columnaccgroup1 = New Global.System.Data.DataColumn("accgroup1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccgroup1)
            Me.columnaccgroup2 = New Global.System.Data.DataColumn("accgroup2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccgroup2)
            Me.columnwhouse = New Global.System.Data.DataColumn("whouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwhouse)
            Me.columnsite = New Global.System.Data.DataColumn("site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsite)
            Me.columndosoltype = New Global.System.Data.DataColumn("dosoltype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndosoltype)
            Me.columnqtyin = New Global.System.Data.DataColumn("qtyin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtyin)
            Me.columnvaluein = New Global.System.Data.DataColumn("valuein", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaluein)
            Me.columnqtyout = New Global.System.Data.DataColumn("qtyout", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtyout)
            Me.columnvalueout = New Global.System.Data.DataColumn("valueout", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalueout)
            Me.columnitemcost = New Global.System.Data.DataColumn("itemcost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemcost)
            Me.columngrprofit = New Global.System.Data.DataColumn("grprofit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrprofit)
            Me.columnsalesman = New Global.System.Data.DataColumn("salesman", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalesman)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row shaped like this table. It joins the table only when passed to
        ''' AddWhouseTableRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWhouseTableRow() As WhouseTableRow
            Return CType(Me.NewRow,WhouseTableRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row this table creates is a WhouseTableRow. Both
        ''' the typed indexer and NewWhouseTableRow rely on that in their CType conversions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WhouseTableRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type this table uses, so arrays of rows it allocates have the
        ''' typed element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WhouseTableRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the plain RowChanged subscribers see the change before
        ''' the typed WhouseTableRowChanged subscribers do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WhouseTableRowChanged(Me, New WhouseTableRowChangeEvent(CType(e.Row,WhouseTableRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same order for the changing notification. Each event receives the same row and action
        ''' taken from the base arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WhouseTableRowChanging(Me, New WhouseTableRowChangeEvent(CType(e.Row,WhouseTableRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same pattern for deletions: the base event first, then the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WhouseTableRowDeleted(Me, New WhouseTableRowChangeEvent(CType(e.Row,WhouseTableRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The typed Deleting event comes after the base RowDeleting event, with the same row and
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WhouseTableRowDeleting(Me, New WhouseTableRowChangeEvent(CType(e.Row,WhouseTableRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately instead of marking it
        ''' Deleted, so no deletion is kept for a later AcceptChanges or data-adapter update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWhouseTableRow(ByVal row As WhouseTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Shared schema provider for the table type. It returns a complex type whose sequence
        ''' holds an optional, unbounded lax xs:any in the XML Schema namespace and then a lax
        ''' xs:any in the diffgram namespace, plus fixed "namespace" and "tableTypeName" attributes.
        ''' It then adds the whole dataset schema to xs using the same duplicate check as
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCommercial = New dsCommercial()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value is the dataset namespace set in InitClass, read here from a new
            ' dsCommercial.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WhouseTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema added to xs describes the whole dataset, not just this table, so the
            ' table's type is resolved against the dataset's target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Skipped when xs has no schema in this namespace yet. Otherwise each existing schema
            ' is serialized and compared byte by byte.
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
                            ' Only a full byte match returns early, leaving xs unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both MemoryStreams are closed on the early return as well as after every
                    ' candidate has been checked.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset schema when no identical copy was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WhouseTableRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table cast once when the row is built, so each typed accessor can reach its
        ''' column without another lookup.
        ''' </summary>
        Private tableWhouseTable As WhouseTableDataTable
        
        ''' <summary>
        ''' The row builder attaches the row to its table during MyBase.New, so Me.Table is already
        ''' set when the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWhouseTable = CType(Me.Table,WhouseTableDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter reads the cell through the cached column. A DBNull cell fails the String
        ''' CType with InvalidCastException, which is rethrown as StrongTypingException with the
        ''' column and table named. Call IsdosolNull before reading a column that may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dosol() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.dosolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dosol' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the column-based indexer, so the value is converted to
                ' the column's String type and the table's row-changing and row-changed events
                ' fire.
                Me(Me.tableWhouseTable.dosolColumn) = value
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
        
        ''' <summary>
        ''' Integer value property, so DBNull cannot be represented in the return type and reading
        ''' it throws StrongTypingException. To clear the cell, call SetdocnumberNull rather than
        ''' assigning a value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Date column. An empty cell fails the Date cast in the same way and is reported as
        ''' StrongTypingException instead of a plain cast error.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same read pattern as dosol, against the itemcode column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itemcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.itemcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itemcode' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.itemcodeColumn) = value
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
        Public Property itcategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.itcategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itcategory' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.itcategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itgroup1() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.itgroup1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itgroup1' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.itgroup1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itgroup2() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.itgroup2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itgroup2' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.itgroup2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property accountcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.accountcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accountcode' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.accountcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property accountname() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.accountnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accountname' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.accountnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property accgroup1() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.accgroup1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accgroup1' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.accgroup1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property accgroup2() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.accgroup2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accgroup2' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.accgroup2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as dosol, for the whouse column.
        ''' </summary>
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
        Public Property site() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.siteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'site' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.siteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dosoltype() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.dosoltypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dosoltype' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.dosoltypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of the six Decimal properties. Each unboxes its cell to Decimal, and an empty cell
        ''' raises StrongTypingException, so callers that add these values together need to check
        ''' each IsNull method first.
        ''' </summary>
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
        Public Property itemcost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.itemcostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itemcost' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.itemcostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' grprofit is stored like the other Decimal columns and is set only through this property
        ''' or the row's array and indexer. Nothing in this class derives it from the other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grprofit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.grprofitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grprofit' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.grprofitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last typed accessor, for the salesman column. It matches the final position in the
        ''' ItemArray order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property salesman() As String
            Get
                Try 
                    Return CType(Me(Me.tableWhouseTable.salesmanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'salesman' in table 'WhouseTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWhouseTable.salesmanColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks DBNull through the cached column. This is the safe test to run before the dosol
        ''' getter, which throws on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdosolNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.dosolColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the cell through the indexer, which raises the change events. From then
        ''' on IsdosolNull returns True and the getter throws until a value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdosolNull()
            Me(Me.tableWhouseTable.dosolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdocseiraNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.docseiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdocseiraNull()
            Me(Me.tableWhouseTable.docseiraColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only way to detect an empty docnumber, since the Integer property cannot return a
        ''' null value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdocnumberNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.docnumberColumn)
        End Function
        
        ''' <summary>
        ''' Clearing is done here because the Integer setter cannot take a value that stands for
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdocnumberNull()
            Me(Me.tableWhouseTable.docnumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The test to run before reading entrydate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsentrydateNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.entrydateColumn)
        End Function
        
        ''' <summary>
        ''' Leaves entrydate empty. Later reads through the Date property then throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetentrydateNull()
            Me(Me.tableWhouseTable.entrydateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsitemcodeNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.itemcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetitemcodeNull()
            Me(Me.tableWhouseTable.itemcodeColumn) = Global.System.Convert.DBNull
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
        Public Function IsitcategoryNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.itcategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetitcategoryNull()
            Me(Me.tableWhouseTable.itcategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitgroup1Null() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.itgroup1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitgroup1Null()
            Me(Me.tableWhouseTable.itgroup1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitgroup2Null() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.itgroup2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitgroup2Null()
            Me(Me.tableWhouseTable.itgroup2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaccountcodeNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.accountcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaccountcodeNull()
            Me(Me.tableWhouseTable.accountcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaccountnameNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.accountnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaccountnameNull()
            Me(Me.tableWhouseTable.accountnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaccgroup1Null() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.accgroup1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaccgroup1Null()
            Me(Me.tableWhouseTable.accgroup1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaccgroup2Null() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.accgroup2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaccgroup2Null()
            Me(Me.tableWhouseTable.accgroup2Column) = Global.System.Convert.DBNull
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
        Public Function IssiteNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.siteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsiteNull()
            Me(Me.tableWhouseTable.siteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdosoltypeNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.dosoltypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdosoltypeNull()
            Me(Me.tableWhouseTable.dosoltypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The test to run before reading or adding up qtyin.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyinNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.qtyinColumn)
        End Function
        
        ''' <summary>
        ''' Clears qtyin to DBNull. An empty cell is a separate state from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyinNull()
            Me(Me.tableWhouseTable.qtyinColumn) = Global.System.Convert.DBNull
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
        Public Function IsqtyoutNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.qtyoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyoutNull()
            Me(Me.tableWhouseTable.qtyoutColumn) = Global.System.Convert.DBNull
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
        Public Function IsitemcostNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.itemcostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetitemcostNull()
            Me(Me.tableWhouseTable.itemcostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrprofitNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.grprofitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrprofitNull()
            Me(Me.tableWhouseTable.grprofitColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for the final column, salesman.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssalesmanNull() As Boolean
            Return Me.IsNull(Me.tableWhouseTable.salesmanColumn)
        End Function
        
        ''' <summary>
        ''' Clears the salesman cell through the same indexer path as the other Set...Null methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsalesmanNull()
            Me(Me.tableWhouseTable.salesmanColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WhouseTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, as passed in by the table's OnRow* overrides.
        ''' </summary>
        Private eventRow As WhouseTableRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values with no checks, so the arguments carry exactly what the table took
        ''' from the base DataRowChangeEventArgs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As WhouseTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row for the event, the same object as e.Row in the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As WhouseTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action reported by the base event for this row change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
