Partial Public Class docTF15A
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMESSAGE = CType(MyBase.Tables("MESSAGE"),MESSAGEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMESSAGE) Is Nothing) Then
                Me.tableMESSAGE.InitVars
            End If
        End If
        Me.tableHEADER = CType(MyBase.Tables("HEADER"),HEADERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHEADER) Is Nothing) Then
                Me.tableHEADER.InitVars
            End If
        End If
        Me.tableEXPORTER = CType(MyBase.Tables("EXPORTER"),EXPORTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEXPORTER) Is Nothing) Then
                Me.tableEXPORTER.InitVars
            End If
        End If
        Me.tableDESTCUSTOMS = CType(MyBase.Tables("DESTCUSTOMS"),DESTCUSTOMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDESTCUSTOMS) Is Nothing) Then
                Me.tableDESTCUSTOMS.InitVars
            End If
        End If
        Me.tableDEPCUSTOMS = CType(MyBase.Tables("DEPCUSTOMS"),DEPCUSTOMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEPCUSTOMS) Is Nothing) Then
                Me.tableDEPCUSTOMS.InitVars
            End If
        End If
        Me.tableGOODSITEM = CType(MyBase.Tables("GOODSITEM"),GOODSITEMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODSITEM) Is Nothing) Then
                Me.tableGOODSITEM.InitVars
            End If
        End If
        Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = CType(MyBase.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES"),GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES) Is Nothing) Then
                Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.InitVars
            End If
        End If
        Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = CType(MyBase.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES"),GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES) Is Nothing) Then
                Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.InitVars
            End If
        End If
        Me.tableGOODS_SPECIALMENTIONS = CType(MyBase.Tables("GOODS_SPECIALMENTIONS"),GOODS_SPECIALMENTIONSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_SPECIALMENTIONS) Is Nothing) Then
                Me.tableGOODS_SPECIALMENTIONS.InitVars
            End If
        End If
        Me.tableDECLARANT = CType(MyBase.Tables("DECLARANT"),DECLARANTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDECLARANT) Is Nothing) Then
                Me.tableDECLARANT.InitVars
            End If
        End If
        Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES = Me.Relations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES")
        Me.relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES = Me.Relations("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES")
        Me.relationGOODSITEM_GOODS_SPECIALMENTIONS = Me.Relations("GOODSITEM_GOODS_SPECIALMENTIONS")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docTF15A"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docTF15A.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMESSAGE = New MESSAGEDataTable()
        MyBase.Tables.Add(Me.tableMESSAGE)
        Me.tableHEADER = New HEADERDataTable()
        MyBase.Tables.Add(Me.tableHEADER)
        Me.tableEXPORTER = New EXPORTERDataTable()
        MyBase.Tables.Add(Me.tableEXPORTER)
        Me.tableDESTCUSTOMS = New DESTCUSTOMSDataTable()
        MyBase.Tables.Add(Me.tableDESTCUSTOMS)
        Me.tableDEPCUSTOMS = New DEPCUSTOMSDataTable()
        MyBase.Tables.Add(Me.tableDEPCUSTOMS)
        Me.tableGOODSITEM = New GOODSITEMDataTable()
        MyBase.Tables.Add(Me.tableGOODSITEM)
        Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.tableGOODS_SPECIALMENTIONS = New GOODS_SPECIALMENTIONSDataTable()
        MyBase.Tables.Add(Me.tableGOODS_SPECIALMENTIONS)
        Me.tableDECLARANT = New DECLARANTDataTable()
        MyBase.Tables.Add(Me.tableDECLARANT)
        Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.relationGOODSITEM_GOODS_SPECIALMENTIONS = New Global.System.Data.DataRelation("GOODSITEM_GOODS_SPECIALMENTIONS", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_SPECIALMENTIONS.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_SPECIALMENTIONS)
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
    Private Function ShouldSerializeEXPORTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDESTCUSTOMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDEPCUSTOMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODSITEM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PRODUCEDDOCUMENTSCERTIFICATES() As Boolean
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
    Private Function ShouldSerializeDECLARANT() As Boolean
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
        Dim ds As docTF15A = New docTF15A()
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MESSAGEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMessageSender As Global.System.Data.DataColumn
        
        Private columnMessageRecipient As Global.System.Data.DataColumn
        
        Private columnDateOfPreparation As Global.System.Data.DataColumn
        
        Private columnTimeOfPreparation As Global.System.Data.DataColumn
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MESSAGERow
            Get
                Return CType(Me.Rows(index),MESSAGERow)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMESSAGERow(ByVal row As MESSAGERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMESSAGERow(ByVal MessageSender As String, ByVal MessageRecipient As String, ByVal DateOfPreparation As Integer, ByVal TimeOfPreparation As String, ByVal TestIndicator As String, ByVal MessageIdentification As String, ByVal MessageType As String) As MESSAGERow
            Dim rowMESSAGERow As MESSAGERow = CType(Me.NewRow,MESSAGERow)
            Dim columnValuesArray() As Object = New Object() {MessageSender, MessageRecipient, DateOfPreparation, TimeOfPreparation, TestIndicator, MessageIdentification, MessageType}
            rowMESSAGERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMESSAGERow)
            Return rowMESSAGERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MESSAGEDataTable = CType(MyBase.Clone,MESSAGEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MESSAGEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMessageSender = MyBase.Columns("MessageSender")
            Me.columnMessageRecipient = MyBase.Columns("MessageRecipient")
            Me.columnDateOfPreparation = MyBase.Columns("DateOfPreparation")
            Me.columnTimeOfPreparation = MyBase.Columns("TimeOfPreparation")
            Me.columnTestIndicator = MyBase.Columns("TestIndicator")
            Me.columnMessageIdentification = MyBase.Columns("MessageIdentification")
            Me.columnMessageType = MyBase.Columns("MessageType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMessageSender = New Global.System.Data.DataColumn("MessageSender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageSender)
            Me.columnMessageRecipient = New Global.System.Data.DataColumn("MessageRecipient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageRecipient)
            Me.columnDateOfPreparation = New Global.System.Data.DataColumn("DateOfPreparation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfPreparation)
            Me.columnTimeOfPreparation = New Global.System.Data.DataColumn("TimeOfPreparation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeOfPreparation)
            Me.columnTestIndicator = New Global.System.Data.DataColumn("TestIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestIndicator)
            Me.columnMessageIdentification = New Global.System.Data.DataColumn("MessageIdentification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageIdentification)
            Me.columnMessageType = New Global.System.Data.DataColumn("MessageType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageType)
            Me.columnMessageSender.AllowDBNull = false
            Me.columnMessageSender.MaxLength = 35
            Me.columnMessageRecipient.AllowDBNull = false
            Me.columnMessageRecipient.MaxLength = 35
            Me.columnTimeOfPreparation.AllowDBNull = false
            Me.columnTestIndicator.MaxLength = 1
            Me.columnMessageIdentification.MaxLength = 14
            Me.columnMessageType.AllowDBNull = false
            Me.columnMessageType.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMESSAGERow() As MESSAGERow
            Return CType(Me.NewRow,MESSAGERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MESSAGERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MESSAGERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MESSAGERowChanged(Me, New MESSAGERowChangeEvent(CType(e.Row,MESSAGERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MESSAGERowChanging(Me, New MESSAGERowChangeEvent(CType(e.Row,MESSAGERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MESSAGERowDeleted(Me, New MESSAGERowChangeEvent(CType(e.Row,MESSAGERow), e.Action))
        End Sub
        
    End Class
    
End Class
