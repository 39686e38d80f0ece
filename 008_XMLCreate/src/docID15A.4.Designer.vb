Option Strict Off
Option Explicit On

Partial Public Class docID15A
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docID15A"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docID15A.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMESSAGE = New MESSAGEDataTable()
        MyBase.Tables.Add(Me.tableMESSAGE)
        Me.tableEXPORTER = New EXPORTERDataTable()
        MyBase.Tables.Add(Me.tableEXPORTER)
        Me.tableCONSIGNEE = New CONSIGNEEDataTable()
        MyBase.Tables.Add(Me.tableCONSIGNEE)
        Me.tableIMPORTCUSTOMSOFFICE = New IMPORTCUSTOMSOFFICEDataTable()
        MyBase.Tables.Add(Me.tableIMPORTCUSTOMSOFFICE)
        Me.tableENTRYCUSTOMSOFFICE = New ENTRYCUSTOMSOFFICEDataTable()
        MyBase.Tables.Add(Me.tableENTRYCUSTOMSOFFICE)
        Me.tableCONTROLRESULT = New CONTROLRESULTDataTable()
        MyBase.Tables.Add(Me.tableCONTROLRESULT)
        Me.tableSEALSID = New SEALSIDDataTable()
        MyBase.Tables.Add(Me.tableSEALSID)
        Me.tableSEALSINFO = New SEALSINFODataTable()
        MyBase.Tables.Add(Me.tableSEALSINFO)
        Me.tableGOODSITEM = New GOODSITEMDataTable()
        MyBase.Tables.Add(Me.tableGOODSITEM)
        Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.tableGOODS_SPECIALMENTIONS = New GOODS_SPECIALMENTIONSDataTable()
        MyBase.Tables.Add(Me.tableGOODS_SPECIALMENTIONS)
        Me.tableGOODS_EXPORTER = New GOODS_EXPORTERDataTable()
        MyBase.Tables.Add(Me.tableGOODS_EXPORTER)
        Me.tableGOODS_CONSIGNEE = New GOODS_CONSIGNEEDataTable()
        MyBase.Tables.Add(Me.tableGOODS_CONSIGNEE)
        Me.tableGOODS_COMMODITY = New GOODS_COMMODITYDataTable()
        MyBase.Tables.Add(Me.tableGOODS_COMMODITY)
        Me.tableGOODS_TAXES = New GOODS_TAXESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_TAXES)
        Me.tableGOODS_CONTAINERS = New GOODS_CONTAINERSDataTable()
        MyBase.Tables.Add(Me.tableGOODS_CONTAINERS)
        Me.tableGOODS_PACKAGES = New GOODS_PACKAGESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PACKAGES)
        Me.tableITINERARY = New ITINERARYDataTable()
        MyBase.Tables.Add(Me.tableITINERARY)
        Me.tableDECLARANT = New DECLARANTDataTable()
        MyBase.Tables.Add(Me.tableDECLARANT)
        Me.tableTERMS = New TERMSDataTable()
        MyBase.Tables.Add(Me.tableTERMS)
        Me.tableTRANSACTION = New TRANSACTIONDataTable()
        MyBase.Tables.Add(Me.tableTRANSACTION)
        Me.tableGoods_Warehouse = New Goods_WarehouseDataTable()
        MyBase.Tables.Add(Me.tableGoods_Warehouse)
        Me.tableGoods_Vehicles = New Goods_VehiclesDataTable()
        MyBase.Tables.Add(Me.tableGoods_Vehicles)
        Me.tableGOODS_POSTPONE = New GOODS_POSTPONEDataTable()
        MyBase.Tables.Add(Me.tableGOODS_POSTPONE)
        Me.tableGOODS_Relief = New GOODS_ReliefDataTable()
        MyBase.Tables.Add(Me.tableGOODS_Relief)
        Me.tableREPRESENATIVE = New REPRESENATIVEDataTable()
        MyBase.Tables.Add(Me.tableREPRESENATIVE)
        Me.tableGoods_SupUnits = New Goods_SupUnitsDataTable()
        MyBase.Tables.Add(Me.tableGoods_SupUnits)
        Me.tableGOODS_GUARANTEES = New GOODS_GUARANTEESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_GUARANTEES)
        Me.tableHEADER = New HEADERDataTable()
        MyBase.Tables.Add(Me.tableHEADER)
        Me.relationSEALSINFO_SEALSID = New Global.System.Data.DataRelation("SEALSINFO_SEALSID", New Global.System.Data.DataColumn() {Me.tableSEALSINFO.SealsNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSEALSID.SealsNumberColumn}, false)
        Me.Relations.Add(Me.relationSEALSINFO_SEALSID)
        Me.relationGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES = New Global.System.Data.DataRelation("GOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.relationGOODSITEM_PRODUCEDDOCUMENTSCERTIFICATES = New Global.System.Data.DataRelation("GOODSITEM_PRODUCEDDOCUMENTSCERTIFICATES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.relationGOODSITEM_SPECIALMENTIONS = New Global.System.Data.DataRelation("GOODSITEM_SPECIALMENTIONS", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_SPECIALMENTIONS.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_SPECIALMENTIONS)
        Me.relationGOODSITEM_ITEMEXPORTER = New Global.System.Data.DataRelation("GOODSITEM_ITEMEXPORTER", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_EXPORTER.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_ITEMEXPORTER)
        Me.relationGOODSITEM_ITEMCONSIGNEE = New Global.System.Data.DataRelation("GOODSITEM_ITEMCONSIGNEE", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_CONSIGNEE.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_ITEMCONSIGNEE)
        Me.relationGOODSITEM_COMMODITY = New Global.System.Data.DataRelation("GOODSITEM_COMMODITY", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_COMMODITY.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_COMMODITY)
        Me.relationGOODSITEM_TAXES = New Global.System.Data.DataRelation("GOODSITEM_TAXES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_TAXES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_TAXES)
        Me.relationGOODSITEM_CONTAINERS = New Global.System.Data.DataRelation("GOODSITEM_CONTAINERS", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_CONTAINERS.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_CONTAINERS)
        Me.relationGOODSITEM_PACKAGES = New Global.System.Data.DataRelation("GOODSITEM_PACKAGES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PACKAGES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_PACKAGES)
        Me.relationGOODSITEM_VEHDET = New Global.System.Data.DataRelation("GOODSITEM_VEHDET", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGoods_Vehicles.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_VEHDET)
        Me.relationGOODSITEM_GOODS_POSTPONE = New Global.System.Data.DataRelation("GOODSITEM_GOODS_POSTPONE", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_POSTPONE.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_POSTPONE)
        Me.relationGOODSITEM_GOODS_Relief = New Global.System.Data.DataRelation("GOODSITEM_GOODS_Relief", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_Relief.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_Relief)
        Me.relationGOODSITEM_WAREHOUSE = New Global.System.Data.DataRelation("GOODSITEM_WAREHOUSE", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGoods_Warehouse.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_WAREHOUSE)
        Me.relationGOODSITEM_Goods_SupUnits = New Global.System.Data.DataRelation("GOODSITEM_Goods_SupUnits", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGoods_SupUnits.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_Goods_SupUnits)
        Me.relationGOODSITEM_GOODS_GUARANTEES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_GUARANTEES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_GUARANTEES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_GUARANTEES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMESSAGE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEXPORTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONSIGNEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIMPORTCUSTOMSOFFICE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeENTRYCUSTOMSOFFICE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONTROLRESULT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSEALSID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSEALSINFO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODSITEM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PREVIOUSADMINISTRATIVEREFERENCES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PRODUCEDDOCUMENTSCERTIFICATES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_SPECIALMENTIONS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_EXPORTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_CONSIGNEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_COMMODITY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_TAXES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_CONTAINERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PACKAGES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeITINERARY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDECLARANT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTERMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTRANSACTION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGoods_Warehouse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGoods_Vehicles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_POSTPONE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_Relief() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeREPRESENATIVE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGoods_SupUnits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_GUARANTEES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHEADER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As docID15A = New docID15A()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MESSAGEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMessageSender As Global.System.Data.DataColumn
        
        Private columnMessageRecipient As Global.System.Data.DataColumn
        
        Private columnDateOfPreparation As Global.System.Data.DataColumn
        
        Private columnTimeOfPreparation As Global.System.Data.DataColumn
        
        Private columnPriority As Global.System.Data.DataColumn
        
        Private columnTestIndicator As Global.System.Data.DataColumn
        
        Private columnMessageIdentification As Global.System.Data.DataColumn
        
        Private columnMessageType As Global.System.Data.DataColumn
        
        Private columnCorrelationIdentifier As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MESSAGE"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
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
        Public ReadOnly Property PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TestIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestIndicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageIdentificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageIdentification
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowChanging As MESSAGERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowChanged As MESSAGERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowDeleting As MESSAGERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowDeleted As MESSAGERowChangeEventHandler
        
    End Class
    
End Class
