Option Strict Off
Option Explicit On

Partial Public Class docID15A
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnItemNumber = MyBase.Columns("ItemNumber")
            Me.columnPreviousDocumentType = MyBase.Columns("PreviousDocumentType")
            Me.columnPreviousDocumentReference = MyBase.Columns("PreviousDocumentReference")
            Me.columnPreviousDocumentReferenceLNG = MyBase.Columns("PreviousDocumentReferenceLNG")
            Me.columnPreviousDocumentCategory = MyBase.Columns("PreviousDocumentCategory")
            Me.columnPreviousDocumentMRN = MyBase.Columns("PreviousDocumentMRN")
            Me.columnPreviousDocumentItem = MyBase.Columns("PreviousDocumentItem")
            Me.columnPreviousDocumentQuantity = MyBase.Columns("PreviousDocumentQuantity")
            Me.columnPreviousDocumentSupUnits = MyBase.Columns("PreviousDocumentSupUnits")
            Me.columnPreviousDocumentSumDecPac = MyBase.Columns("PreviousDocumentSumDecPac")
            Me.columnPreviousDocumentBLType = MyBase.Columns("PreviousDocumentBLType")
            Me.columnPreviousDocumentBLNumber = MyBase.Columns("PreviousDocumentBLNumber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnItemNumber = New Global.System.Data.DataColumn("ItemNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNumber)
            Me.columnPreviousDocumentType = New Global.System.Data.DataColumn("PreviousDocumentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentType)
            Me.columnPreviousDocumentReference = New Global.System.Data.DataColumn("PreviousDocumentReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentReference)
            Me.columnPreviousDocumentReferenceLNG = New Global.System.Data.DataColumn("PreviousDocumentReferenceLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentReferenceLNG)
            Me.columnPreviousDocumentCategory = New Global.System.Data.DataColumn("PreviousDocumentCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentCategory)
            Me.columnPreviousDocumentMRN = New Global.System.Data.DataColumn("PreviousDocumentMRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentMRN)
            Me.columnPreviousDocumentItem = New Global.System.Data.DataColumn("PreviousDocumentItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentItem)
            Me.columnPreviousDocumentQuantity = New Global.System.Data.DataColumn("PreviousDocumentQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentQuantity)
            Me.columnPreviousDocumentSupUnits = New Global.System.Data.DataColumn("PreviousDocumentSupUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentSupUnits)
            Me.columnPreviousDocumentSumDecPac = New Global.System.Data.DataColumn("PreviousDocumentSumDecPac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentSumDecPac)
            Me.columnPreviousDocumentBLType = New Global.System.Data.DataColumn("PreviousDocumentBLType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentBLType)
            Me.columnPreviousDocumentBLNumber = New Global.System.Data.DataColumn("PreviousDocumentBLNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocumentBLNumber)
            Me.columnItemNumber.AllowDBNull = false
            Me.columnPreviousDocumentType.AllowDBNull = false
            Me.columnPreviousDocumentType.MaxLength = 6
            Me.columnPreviousDocumentReference.MaxLength = 35
            Me.columnPreviousDocumentReferenceLNG.MaxLength = 2
            Me.columnPreviousDocumentCategory.AllowDBNull = false
            Me.columnPreviousDocumentCategory.MaxLength = 1
            Me.columnPreviousDocumentMRN.MaxLength = 21
            Me.columnPreviousDocumentSupUnits.MaxLength = 11
            Me.columnPreviousDocumentSumDecPac.MaxLength = 10
            Me.columnPreviousDocumentBLNumber.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow() As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
            Return CType(Me.NewRow,GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangedEvent) Is Nothing) Then
                RaiseEvent GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChanged(Me, New GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangeEvent(CType(e.Row,GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangingEvent) Is Nothing) Then
                RaiseEvent GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChanging(Me, New GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangeEvent(CType(e.Row,GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowDeletedEvent) Is Nothing) Then
                RaiseEvent GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowDeleted(Me, New GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangeEvent(CType(e.Row,GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowDeletingEvent) Is Nothing) Then
                RaiseEvent GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowDeleting(Me, New GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangeEvent(CType(e.Row,GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(ByVal row As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As docID15A = New docID15A()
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
            attribute2.FixedValue = "GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnItemNumber As Global.System.Data.DataColumn
        
        Private columnDocumentType As Global.System.Data.DataColumn
        
        Private columnDocumentReference As Global.System.Data.DataColumn
        
        Private columnDocumentReferenceLNG As Global.System.Data.DataColumn
        
        Private columnDocumentInformation As Global.System.Data.DataColumn
        
        Private columnDocumentInformationLNG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GOODS_PRODUCEDDOCUMENTSCERTIFICATES"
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
        Public ReadOnly Property ItemNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocumentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocumentReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocumentReferenceLNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentReferenceLNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocumentInformationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentInformation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocumentInformationLNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentInformationLNG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
            Get
                Return CType(Me.Rows(index),GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PRODUCEDDOCUMENTSCERTIFICATESRowChanging As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PRODUCEDDOCUMENTSCERTIFICATESRowChanged As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PRODUCEDDOCUMENTSCERTIFICATESRowDeleting As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PRODUCEDDOCUMENTSCERTIFICATESRowDeleted As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(ByVal row As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(ByVal parentGOODSITEMRowByGOODSITEM_PRODUCEDDOCUMENTSCERTIFICATES As GOODSITEMRow, ByVal DocumentType As String, ByVal DocumentReference As String, ByVal DocumentReferenceLNG As String, ByVal DocumentInformation As String, ByVal DocumentInformationLNG As String) As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
            Dim rowGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow = CType(Me.NewRow,GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DocumentType, DocumentReference, DocumentReferenceLNG, DocumentInformation, DocumentInformationLNG}
            If (Not (parentGOODSITEMRowByGOODSITEM_PRODUCEDDOCUMENTSCERTIFICATES) Is Nothing) Then
                columnValuesArray(0) = parentGOODSITEMRowByGOODSITEM_PRODUCEDDOCUMENTSCERTIFICATES(0)
            End If
            rowGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow)
            Return rowGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable = CType(MyBase.Clone,GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnItemNumber = MyBase.Columns("ItemNumber")
            Me.columnDocumentType = MyBase.Columns("DocumentType")
            Me.columnDocumentReference = MyBase.Columns("DocumentReference")
            Me.columnDocumentReferenceLNG = MyBase.Columns("DocumentReferenceLNG")
            Me.columnDocumentInformation = MyBase.Columns("DocumentInformation")
            Me.columnDocumentInformationLNG = MyBase.Columns("DocumentInformationLNG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnItemNumber = New Global.System.Data.DataColumn("ItemNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNumber)
            Me.columnDocumentType = New Global.System.Data.DataColumn("DocumentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentType)
            Me.columnDocumentReference = New Global.System.Data.DataColumn("DocumentReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentReference)
            Me.columnDocumentReferenceLNG = New Global.System.Data.DataColumn("DocumentReferenceLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentReferenceLNG)
            Me.columnDocumentInformation = New Global.System.Data.DataColumn("DocumentInformation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentInformation)
            Me.columnDocumentInformationLNG = New Global.System.Data.DataColumn("DocumentInformationLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentInformationLNG)
            Me.columnItemNumber.AllowDBNull = false
            Me.columnDocumentType.AllowDBNull = false
            Me.columnDocumentType.Caption = "PreviousDocumentType"
            Me.columnDocumentReference.AllowDBNull = false
            Me.columnDocumentReference.Caption = "PreviousDocumentReference"
            Me.columnDocumentReference.MaxLength = 35
            Me.columnDocumentReferenceLNG.Caption = "PreviousDocumentReferenceLNG"
            Me.columnDocumentReferenceLNG.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow() As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
            Return CType(Me.NewRow,GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(builder)
        End Function
        
    End Class
    
End Class
