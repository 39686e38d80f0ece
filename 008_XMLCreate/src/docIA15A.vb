'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("docIA15A"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class docIA15A
    Inherits Global.System.Data.DataSet
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty typed set. InitClass runs inside the BeginInit/EndInit bracket, so the
    ''' schema is assembled while initialization is in progress. The schema-change handler is
    ''' attached only after InitClass, so the tables and relations that InitClass adds never reach
    ''' SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections. After construction, adding or removing
        ' any table or any relation is routed to the same SchemaChanged method.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the bracket opened by BeginInit. It must stay after InitClass and the
        ' handler wiring, so the set is only reported as initialized once its schema is complete.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Runtime deserialization constructor, with three paths: binary format, XML with the schema
    ''' included, and XML with the schema excluded. Event handlers are attached last on every path,
    ''' so the table additions made here never raise SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false asks the base constructor not to build the schema from info itself. The
        ' XML paths below read the schema on their own.
        MyBase.New(info, context, false)
        ' The binary path reads no schema here. It calls InitVars(false), attaches the handlers
        ' and returns early, so neither schema reading nor GetSerializationData further down runs
        ' on this path.
        If (Me.IsBinarySerialized(info, context) = true) then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The stored schema text is fetched under the "XmlSchema" key before branching, because
        ' both remaining paths parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With the schema included, the schema is first parsed into a scratch untyped DataSet.
        ' Each known table found there is then wrapped in its typed table class before any data
        ' arrives.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each lookup is by table name, and a name missing from the schema is skipped without
            ' error. For example, a schema holding only MESSAGE and GOODSITEM produces just those
            ' two typed tables. The other seventeen checks add nothing, and any further tables in
            ' the schema arrive through the Merge call below.
            If (Not (ds.Tables("MESSAGE")) Is Nothing) then
                MyBase.Tables.Add(New MESSAGEDataTable(ds.Tables("MESSAGE")))
            End If
            If (Not (ds.Tables("HEADER")) Is Nothing) then
                MyBase.Tables.Add(New HEADERDataTable(ds.Tables("HEADER")))
            End If
            If (Not (ds.Tables("EXPORTER")) Is Nothing) then
                MyBase.Tables.Add(New EXPORTERDataTable(ds.Tables("EXPORTER")))
            End If
            If (Not (ds.Tables("CONSIGNEE")) Is Nothing) then
                MyBase.Tables.Add(New CONSIGNEEDataTable(ds.Tables("CONSIGNEE")))
            End If
            If (Not (ds.Tables("IMPORTCUSTOMSOFFICE")) Is Nothing) then
                MyBase.Tables.Add(New IMPORTCUSTOMSOFFICEDataTable(ds.Tables("IMPORTCUSTOMSOFFICE")))
            End If
            If (Not (ds.Tables("ENTRYCUSTOMSOFFICE")) Is Nothing) then
                MyBase.Tables.Add(New ENTRYCUSTOMSOFFICEDataTable(ds.Tables("ENTRYCUSTOMSOFFICE")))
            End If
            If (Not (ds.Tables("CONTROLRESULT")) Is Nothing) then
                MyBase.Tables.Add(New CONTROLRESULTDataTable(ds.Tables("CONTROLRESULT")))
            End If
            If (Not (ds.Tables("GOODSITEM")) Is Nothing) then
                MyBase.Tables.Add(New GOODSITEMDataTable(ds.Tables("GOODSITEM")))
            End If
            If (Not (ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable(ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")))
            End If
            If (Not (ds.Tables("GOODS_COMMODITY")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_COMMODITYDataTable(ds.Tables("GOODS_COMMODITY")))
            End If
            If (Not (ds.Tables("GOODS_TAXES")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_TAXESDataTable(ds.Tables("GOODS_TAXES")))
            End If
            If (Not (ds.Tables("GOODS_PACKAGES")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_PACKAGESDataTable(ds.Tables("GOODS_PACKAGES")))
            End If
            If (Not (ds.Tables("DECLARANT")) Is Nothing) then
                MyBase.Tables.Add(New DECLARANTDataTable(ds.Tables("DECLARANT")))
            End If
            ' The mixed-case names here and in the next two checks are matched as written. A
            ' change in the name's case in the schema would need the same change in these lookups.
            If (Not (ds.Tables("Goods_Warehouse")) Is Nothing) then
                MyBase.Tables.Add(New Goods_WarehouseDataTable(ds.Tables("Goods_Warehouse")))
            End If
            If (Not (ds.Tables("GOODS_Relief")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_ReliefDataTable(ds.Tables("GOODS_Relief")))
            End If
            If (Not (ds.Tables("REPRESENATIVE")) Is Nothing) then
                MyBase.Tables.Add(New REPRESENATIVEDataTable(ds.Tables("REPRESENATIVE")))
            End If
            If (Not (ds.Tables("GOODS_POSTPONE")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_POSTPONEDataTable(ds.Tables("GOODS_POSTPONE")))
            End If
            If (Not (ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable(ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")))
            End If
            If (Not (ds.Tables("Goods_SupUnits")) Is Nothing) then
                MyBase.Tables.Add(New Goods_SupUnitsDataTable(ds.Tables("Goods_SupUnits")))
            End If
            ' Set-level settings are copied from the scratch set before Merge. This makes the
            ' typed set's name, namespace, locale, case sensitivity and constraint enforcement
            ' match the stored schema while content is merged in.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is false, and MissingSchemaAction.Add brings over any table, column,
            ' relation or constraint from the scratch set that the typed tables do not already
            ' define.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars is called only after every typed table has been added and the merge is
            ' done.
            Me.InitVars
        Else
            ' With the schema excluded, the stored schema is loaded straight into this instance
            ' rather than through a scratch set. No typed table classes are constructed explicitly
            ' on this path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded from info only after either XML path has put the schema in place, so
        ' the rows go into tables that already exist.
        Me.GetSerializationData(info, context)
        ' Attached after all tables are added and the data is loaded, so none of that work above
        ' is reported to SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the stored field directly instead of looking the name up in Tables. Browsable(false)
    ''' hides it from property grids, and Content visibility makes the designer persist the table's
    ''' contents rather than the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MESSAGE() As MESSAGEDataTable
        Get
            Return Me.tableMESSAGE
        End Get
    End Property
    
    ''' <summary>
    ''' Same pattern as MESSAGE: a field read with no search of the Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HEADER() As HEADERDataTable
        Get
            Return Me.tableHEADER
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the field as it stands, with no null check, so the caller sees whatever the field
    ''' held at the time of the call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EXPORTER() As EXPORTERDataTable
        Get
            Return Me.tableEXPORTER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONSIGNEE() As CONSIGNEEDataTable
        Get
            Return Me.tableCONSIGNEE
        End Get
    End Property
    
    ''' <summary>
    ''' The property name matches the table name used in the deserialization lookups.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IMPORTCUSTOMSOFFICE() As IMPORTCUSTOMSOFFICEDataTable
        Get
            Return Me.tableIMPORTCUSTOMSOFFICE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENTRYCUSTOMSOFFICE() As ENTRYCUSTOMSOFFICEDataTable
        Get
            Return Me.tableENTRYCUSTOMSOFFICE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTROLRESULT() As CONTROLRESULTDataTable
        Get
            Return Me.tableCONTROLRESULT
        End Get
    End Property
    
    ''' <summary>
    ''' This field is read on every access, so no table search happens when the property is used in
    ''' a loop.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODSITEM() As GOODSITEMDataTable
        Get
            Return Me.tableGOODSITEM
        End Get
    End Property
    
    ''' <summary>
    ''' Long-named table exposed the same way as the others, through a read-only field access.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_PREVIOUSADMINISTRATIVEREFERENCES() As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
        Get
            Return Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_COMMODITY() As GOODS_COMMODITYDataTable
        Get
            Return Me.tableGOODS_COMMODITY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_TAXES() As GOODS_TAXESDataTable
        Get
            Return Me.tableGOODS_TAXES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_PACKAGES() As GOODS_PACKAGESDataTable
        Get
            Return Me.tableGOODS_PACKAGES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DECLARANT() As DECLARANTDataTable
        Get
            Return Me.tableDECLARANT
        End Get
    End Property
    
    ''' <summary>
    ''' Mixed-case property that mirrors the mixed-case table name "Goods_Warehouse" used in both
    ''' loading methods.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Goods_Warehouse() As Goods_WarehouseDataTable
        Get
            Return Me.tableGoods_Warehouse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_Relief() As GOODS_ReliefDataTable
        Get
            Return Me.tableGOODS_Relief
        End Get
    End Property
    
    ''' <summary>
    ''' The name REPRESENATIVE is spelled as written, both here and in the table lookups. Renaming
    ''' one without the others would break the name matching used when loading.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REPRESENATIVE() As REPRESENATIVEDataTable
        Get
            Return Me.tableREPRESENATIVE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_POSTPONE() As GOODS_POSTPONEDataTable
        Get
            Return Me.tableGOODS_POSTPONE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_PRODUCEDDOCUMENTSCERTIFICATES() As GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable
        Get
            Return Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES
        End Get
    End Property
    
    ''' <summary>
    ''' Last of the nineteen typed table accessors. All nineteen share the same read-only,
    ''' field-backed shape.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Goods_SupUnits() As Goods_SupUnitsDataTable
        Get
            Return Me.tableGoods_SupUnits
        End Get
    End Property
    
    ''' <summary>
    ''' This override keeps the mode in the private field instead of passing it to the base. The
    ''' base DataSet reads this property when serializing, so the stored value decides whether the
    ''' schema travels with the data. Clone copies the value explicitly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    ''' Shadows the base Tables property only to mark it Hidden for designer serialization. It
    ''' returns the same collection as the base.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Like Tables, this hides Relations from designer serialization and returns the base
    ''' collection unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Hook the base DataSet calls when it needs the typed schema built. It repeats the public
    ''' constructor's BeginInit/InitClass/EndInit bracket but attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone copies structure only, with no rows. InitVars is then called on the copy. The
    ''' serialization mode must be copied by hand, because it lives in a private field of this
    ''' class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As docIA15A = CType(MyBase.Clone,docIA15A)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false stops designer serialization of the Tables collection, since InitClass
    ''' rebuilds the tables whenever an instance is created.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables: relations come from the class itself, so they are not
    ''' persisted separately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads XML through the XML serialization path. With the schema included, it follows the same
    ''' wrap-and-merge steps as the deserialization constructor, except that it reads data and
    ''' schema from one reader.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The reader is inspected to decide whether it carries an inline schema. Only that case
        ' rebuilds the tables from the stream.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) then
            ' Reset removes the tables and relations built by InitClass. Without it, adding a
            ' typed table with an existing name to Tables would fail with a duplicate name error.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch set reads both the inline schema and the rows, so the typed tables below
            ' are built from the stream's own definitions.
            ds.ReadXml(reader)
            ' Same per-name checks as the constructor. A table absent from the stream is skipped,
            ' and any unknown table is added as a plain table by the Merge below.
            If (Not (ds.Tables("MESSAGE")) Is Nothing) then
                MyBase.Tables.Add(New MESSAGEDataTable(ds.Tables("MESSAGE")))
            End If
            If (Not (ds.Tables("HEADER")) Is Nothing) then
                MyBase.Tables.Add(New HEADERDataTable(ds.Tables("HEADER")))
            End If
            If (Not (ds.Tables("EXPORTER")) Is Nothing) then
                MyBase.Tables.Add(New EXPORTERDataTable(ds.Tables("EXPORTER")))
            End If
            If (Not (ds.Tables("CONSIGNEE")) Is Nothing) then
                MyBase.Tables.Add(New CONSIGNEEDataTable(ds.Tables("CONSIGNEE")))
            End If
            If (Not (ds.Tables("IMPORTCUSTOMSOFFICE")) Is Nothing) then
                MyBase.Tables.Add(New IMPORTCUSTOMSOFFICEDataTable(ds.Tables("IMPORTCUSTOMSOFFICE")))
            End If
            If (Not (ds.Tables("ENTRYCUSTOMSOFFICE")) Is Nothing) then
                MyBase.Tables.Add(New ENTRYCUSTOMSOFFICEDataTable(ds.Tables("ENTRYCUSTOMSOFFICE")))
            End If
            If (Not (ds.Tables("CONTROLRESULT")) Is Nothing) then
                MyBase.Tables.Add(New CONTROLRESULTDataTable(ds.Tables("CONTROLRESULT")))
            End If
            If (Not (ds.Tables("GOODSITEM")) Is Nothing) then
                MyBase.Tables.Add(New GOODSITEMDataTable(ds.Tables("GOODSITEM")))
            End If
            If (Not (ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable(ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")))
            End If
            If (Not (ds.Tables("GOODS_COMMODITY")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_COMMODITYDataTable(ds.Tables("GOODS_COMMODITY")))
            End If
            If (Not (ds.Tables("GOODS_TAXES")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_TAXESDataTable(ds.Tables("GOODS_TAXES")))
            End If
            If (Not (ds.Tables("GOODS_PACKAGES")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_PACKAGESDataTable(ds.Tables("GOODS_PACKAGES")))
            End If
            If (Not (ds.Tables("DECLARANT")) Is Nothing) then
                MyBase.Tables.Add(New DECLARANTDataTable(ds.Tables("DECLARANT")))
            End If
            If (Not (ds.Tables("Goods_Warehouse")) Is Nothing) then
                MyBase.Tables.Add(New Goods_WarehouseDataTable(ds.Tables("Goods_Warehouse")))
            End If
            If (Not (ds.Tables("GOODS_Relief")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_ReliefDataTable(ds.Tables("GOODS_Relief")))
            End If
            If (Not (ds.Tables("REPRESENATIVE")) Is Nothing) then
                MyBase.Tables.Add(New REPRESENATIVEDataTable(ds.Tables("REPRESENATIVE")))
            End If
            If (Not (ds.Tables("GOODS_POSTPONE")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_POSTPONEDataTable(ds.Tables("GOODS_POSTPONE")))
            End If
            If (Not (ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")) Is Nothing) then
                MyBase.Tables.Add(New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable(ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")))
            End If
            If (Not (ds.Tables("Goods_SupUnits")) Is Nothing) then
                MyBase.Tables.Add(New Goods_SupUnitsDataTable(ds.Tables("Goods_SupUnits")))
            End If
            ' Set-level settings are copied before Merge, in the same order as the deserialization
            ' constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Copies the scratch set's rows into the typed tables and adds any schema items they
            ' lack.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the existing typed tables built at construction receive
            ' the data directly. InitVars still runs afterwards, as in the other branch.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the XmlSchema object for XML serialization by writing this set's schema to memory
    ''' and parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter use UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream, because writing left the position at the end. Without this,
        ' XmlSchema.Read would start at the end and find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(true), used by Clone, ReadXmlSerializable and the schema-included
    ''' deserialization path. Only the binary deserialization path passes false instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
