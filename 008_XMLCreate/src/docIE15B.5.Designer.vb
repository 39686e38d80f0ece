Option Strict Off
Option Explicit On

Partial Public Class docIE15B
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docIE15B"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docIE15B.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMESSAGE = New MESSAGEDataTable()
        MyBase.Tables.Add(Me.tableMESSAGE)
        Me.tableHEADER = New HEADERDataTable()
        MyBase.Tables.Add(Me.tableHEADER)
        Me.tablePRINCIPAL = New PRINCIPALDataTable()
        MyBase.Tables.Add(Me.tablePRINCIPAL)
        Me.tableDEPCUSTOMS = New DEPCUSTOMSDataTable()
        MyBase.Tables.Add(Me.tableDEPCUSTOMS)
        Me.tableTRANSITCUSTOMS = New TRANSITCUSTOMSDataTable()
        MyBase.Tables.Add(Me.tableTRANSITCUSTOMS)
        Me.tableDESTCUSTOMS = New DESTCUSTOMSDataTable()
        MyBase.Tables.Add(Me.tableDESTCUSTOMS)
        Me.tableGUARANTEETYPES = New GUARANTEETYPESDataTable()
        MyBase.Tables.Add(Me.tableGUARANTEETYPES)
        Me.tableGUARANTEES = New GUARANTEESDataTable()
        MyBase.Tables.Add(Me.tableGUARANTEES)
        Me.tableGuaranteesNonValidCountries = New GuaranteesNonValidCountriesDataTable()
        MyBase.Tables.Add(Me.tableGuaranteesNonValidCountries)
        Me.tableSEALSID = New SEALSIDDataTable()
        MyBase.Tables.Add(Me.tableSEALSID)
        Me.tableSEALSINFO = New SEALSINFODataTable()
        MyBase.Tables.Add(Me.tableSEALSINFO)
        Me.tableCONTROLRESULT = New CONTROLRESULTDataTable()
        MyBase.Tables.Add(Me.tableCONTROLRESULT)
        Me.tableEXPORTER = New EXPORTERDataTable()
        MyBase.Tables.Add(Me.tableEXPORTER)
        Me.tableCONSIGNEE = New CONSIGNEEDataTable()
        MyBase.Tables.Add(Me.tableCONSIGNEE)
        Me.tableITINERARY = New ITINERARYDataTable()
        MyBase.Tables.Add(Me.tableITINERARY)
        Me.tableGOODSITEM = New GOODSITEMDataTable()
        MyBase.Tables.Add(Me.tableGOODSITEM)
        Me.tableGOODS_CONSIGNEE = New GOODS_CONSIGNEEDataTable()
        MyBase.Tables.Add(Me.tableGOODS_CONSIGNEE)
        Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.tableGOODS_SPECIALMENTIONS = New GOODS_SPECIALMENTIONSDataTable()
        MyBase.Tables.Add(Me.tableGOODS_SPECIALMENTIONS)
        Me.tableGOODS_EXPORTER = New GOODS_EXPORTERDataTable()
        MyBase.Tables.Add(Me.tableGOODS_EXPORTER)
        Me.tableGOODS_CONTAINERS = New GOODS_CONTAINERSDataTable()
        MyBase.Tables.Add(Me.tableGOODS_CONTAINERS)
        Me.tableGOODS_PACKAGES = New GOODS_PACKAGESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PACKAGES)
        Me.tableREPRESENATIVE = New REPRESENATIVEDataTable()
        MyBase.Tables.Add(Me.tableREPRESENATIVE)
        Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.tableSGICodes = New SGICodesDataTable()
        MyBase.Tables.Add(Me.tableSGICodes)
        Me.tableAuthConsignee = New AuthConsigneeDataTable()
        MyBase.Tables.Add(Me.tableAuthConsignee)
        Me.tableEXPORTER_SEC = New EXPORTER_SECDataTable()
        MyBase.Tables.Add(Me.tableEXPORTER_SEC)
        Me.tableCONSIGNEE_SEC = New CONSIGNEE_SECDataTable()
        MyBase.Tables.Add(Me.tableCONSIGNEE_SEC)
        Me.tableCARRIER = New CARRIERDataTable()
        MyBase.Tables.Add(Me.tableCARRIER)
        Me.tableGUARANTEENONVALIDEC = New GUARANTEENONVALIDECDataTable()
        MyBase.Tables.Add(Me.tableGUARANTEENONVALIDEC)
        Me.relationSEALSINFO_SEALSID = New Global.System.Data.DataRelation("SEALSINFO_SEALSID", New Global.System.Data.DataColumn() {Me.tableSEALSINFO.SealsNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSEALSID.SealsNumberColumn}, false)
        Me.Relations.Add(Me.relationSEALSINFO_SEALSID)
        Me.relationGUARANTEETYPES_GUARANTEES = New Global.System.Data.DataRelation("GUARANTEETYPES_GUARANTEES", New Global.System.Data.DataColumn() {Me.tableGUARANTEETYPES.T1IDColumn, Me.tableGUARANTEETYPES.GuaranteeTypeSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableGUARANTEES.T1IDColumn, Me.tableGUARANTEES.GuaranteeTypeSeqNrColumn}, false)
        Me.Relations.Add(Me.relationGUARANTEETYPES_GUARANTEES)
        Me.relationGUARANTEES_GuaranteesNonValidCountries = New Global.System.Data.DataRelation("GUARANTEES_GuaranteesNonValidCountries", New Global.System.Data.DataColumn() {Me.tableGUARANTEES.T1IDColumn, Me.tableGUARANTEES.GuaranteeTypeSeqNrColumn, Me.tableGUARANTEES.GuaranteeReferenceSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableGuaranteesNonValidCountries.T1IDColumn, Me.tableGuaranteesNonValidCountries.GuaranteeTypeSeqNrColumn, Me.tableGuaranteesNonValidCountries.GuaranteeReferenceSeqNrColumn}, false)
        Me.Relations.Add(Me.relationGUARANTEES_GuaranteesNonValidCountries)
        Me.relationGOODSITEM_GOODS_EXPORTER = New Global.System.Data.DataRelation("GOODSITEM_GOODS_EXPORTER", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_EXPORTER.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_EXPORTER)
        Me.relationGOODSITEM_GOODS_SPECIALMENTIONS = New Global.System.Data.DataRelation("GOODSITEM_GOODS_SPECIALMENTIONS", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_SPECIALMENTIONS.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_SPECIALMENTIONS)
        Me.relationGOODSITEM_GOODS_PACKAGES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PACKAGES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PACKAGES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PACKAGES)
        Me.relationGOODSITEM_GOODS_CONTAINERS = New Global.System.Data.DataRelation("GOODSITEM_GOODS_CONTAINERS", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_CONTAINERS.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_CONTAINERS)
        Me.relationGOODSITEM_GOODS_CONSIGNEE = New Global.System.Data.DataRelation("GOODSITEM_GOODS_CONSIGNEE", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_CONSIGNEE.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_CONSIGNEE)
        Me.relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.relationGOODSITEM_SGICodes = New Global.System.Data.DataRelation("GOODSITEM_SGICodes", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSGICodes.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_SGICodes)
        Me.relationGUARANTEES_GUARANTEENONVALIDEC = New Global.System.Data.DataRelation("GUARANTEES_GUARANTEENONVALIDEC", New Global.System.Data.DataColumn() {Me.tableGUARANTEES.T1IDColumn, Me.tableGUARANTEES.GuaranteeTypeSeqNrColumn, Me.tableGUARANTEES.GuaranteeReferenceSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableGUARANTEENONVALIDEC.T1IDColumn, Me.tableGUARANTEENONVALIDEC.GuaranteeTypeSeqNrColumn, Me.tableGUARANTEENONVALIDEC.GuaranteeReferenceSeqNrColumn}, false)
        Me.Relations.Add(Me.relationGUARANTEES_GUARANTEENONVALIDEC)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMESSAGE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHEADER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePRINCIPAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDEPCUSTOMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTRANSITCUSTOMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDESTCUSTOMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGUARANTEETYPES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGUARANTEES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGuaranteesNonValidCountries() As Boolean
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
    Private Function ShouldSerializeCONTROLRESULT() As Boolean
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
    Private Function ShouldSerializeITINERARY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODSITEM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_CONSIGNEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PREVIOUSADMINISTRATIVEREFERENCES() As Boolean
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
    Private Function ShouldSerializeREPRESENATIVE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PRODUCEDDOCUMENTSCERTIFICATES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSGICodes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAuthConsignee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEXPORTER_SEC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONSIGNEE_SEC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCARRIER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGUARANTEENONVALIDEC() As Boolean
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
        Dim ds As docIE15B = New docIE15B()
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
        
        Private columnSyntaxIdentifier As Global.System.Data.DataColumn
        
        Private columnSyntaxVersionNumber As Global.System.Data.DataColumn
        
        Private columnMessageSender As Global.System.Data.DataColumn
        
        Private columnMessageRecipient As Global.System.Data.DataColumn
        
        Private columnDateOfPreparation As Global.System.Data.DataColumn
        
        Private columnTimeOfPreparation As Global.System.Data.DataColumn
        
        Private columnInterchangeControlReference As Global.System.Data.DataColumn
        
        Private columnTestIndicator As Global.System.Data.DataColumn
        
        Private columnMessageIdentification As Global.System.Data.DataColumn
        
        Private columnMessageType As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property SyntaxIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyntaxIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SyntaxVersionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyntaxVersionNumber
            End Get
        End Property
        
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
        Public ReadOnly Property InterchangeControlReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterchangeControlReference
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageType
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
