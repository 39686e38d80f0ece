Option Strict Off
Option Explicit On

Partial Public Class docID15A
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GOODSITEMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnItemNumber = New Global.System.Data.DataColumn("ItemNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNumber)
            Me.columnGoodsDescription = New Global.System.Data.DataColumn("GoodsDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoodsDescription)
            Me.columnGoodsDescriptionLNG = New Global.System.Data.DataColumn("GoodsDescriptionLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoodsDescriptionLNG)
            Me.columnGrossMass = New Global.System.Data.DataColumn("GrossMass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossMass)
            Me.columnNetMass = New Global.System.Data.DataColumn("NetMass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetMass)
            Me.columnTransportCharges = New Global.System.Data.DataColumn("TransportCharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportCharges)
            Me.columnProcedureRequested = New Global.System.Data.DataColumn("ProcedureRequested", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedureRequested)
            Me.columnPreviousProcedure = New Global.System.Data.DataColumn("PreviousProcedure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousProcedure)
            Me.columnNationalProcedure = New Global.System.Data.DataColumn("NationalProcedure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalProcedure)
            Me.columnStatisticalValueCurrency = New Global.System.Data.DataColumn("StatisticalValueCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatisticalValueCurrency)
            Me.columnCountryOfOrigin = New Global.System.Data.DataColumn("CountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfOrigin)
            Me.columnSupplementaryUnits = New Global.System.Data.DataColumn("SupplementaryUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplementaryUnits)
            Me.columnCommercialReferenceNumber = New Global.System.Data.DataColumn("CommercialReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommercialReferenceNumber)
            Me.columnUNDangerousGoodsCode = New Global.System.Data.DataColumn("UNDangerousGoodsCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNDangerousGoodsCode)
            Me.columnPreference = New Global.System.Data.DataColumn("Preference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreference)
            Me.columnQuota = New Global.System.Data.DataColumn("Quota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuota)
            Me.columnProductPrice = New Global.System.Data.DataColumn("ProductPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductPrice)
            Me.columnProcedureRequestedEndDate = New Global.System.Data.DataColumn("ProcedureRequestedEndDate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedureRequestedEndDate)
            Me.columnEstimateValue = New Global.System.Data.DataColumn("EstimateValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateValue)
            Me.columnReconsiliation = New Global.System.Data.DataColumn("Reconsiliation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReconsiliation)
            Me.columnStatisticalValueAmount = New Global.System.Data.DataColumn("StatisticalValueAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatisticalValueAmount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("GOODSITEMKey1", New Global.System.Data.DataColumn() {Me.columnItemNumber}, false))
            Me.columnItemNumber.AllowDBNull = false
            Me.columnItemNumber.Unique = true
            Me.columnGoodsDescription.AllowDBNull = false
            Me.columnGoodsDescription.MaxLength = 280
            Me.columnGoodsDescriptionLNG.MaxLength = 2
            Me.columnNetMass.AllowDBNull = false
            Me.columnTransportCharges.MaxLength = 1
            Me.columnProcedureRequested.AllowDBNull = false
            Me.columnProcedureRequested.MaxLength = 2
            Me.columnPreviousProcedure.AllowDBNull = false
            Me.columnPreviousProcedure.MaxLength = 2
            Me.columnNationalProcedure.MaxLength = 3
            Me.columnStatisticalValueCurrency.MaxLength = 3
            Me.columnCountryOfOrigin.MaxLength = 2
            Me.columnCommercialReferenceNumber.MaxLength = 70
            Me.columnUNDangerousGoodsCode.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGOODSITEMRow() As GOODSITEMRow
            Return CType(Me.NewRow,GOODSITEMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GOODSITEMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GOODSITEMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GOODSITEMRowChanged(Me, New GOODSITEMRowChangeEvent(CType(e.Row,GOODSITEMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GOODSITEMRowChanging(Me, New GOODSITEMRowChangeEvent(CType(e.Row,GOODSITEMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GOODSITEMRowDeleted(Me, New GOODSITEMRowChangeEvent(CType(e.Row,GOODSITEMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GOODSITEMRowDeleting(Me, New GOODSITEMRowChangeEvent(CType(e.Row,GOODSITEMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGOODSITEMRow(ByVal row As GOODSITEMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As docID15A = New docID15A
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
            attribute2.FixedValue = "GOODSITEMDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnItemNumber As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentType As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentReference As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentReferenceLNG As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentCategory As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentMRN As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentItem As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentQuantity As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentSupUnits As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentSumDecPac As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentBLType As Global.System.Data.DataColumn
        
        Private columnPreviousDocumentBLNumber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GOODS_PREVIOUSADMINISTRATIVEREFERENCES"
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
        Public ReadOnly Property PreviousDocumentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentReferenceLNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentReferenceLNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentMRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentMRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentSupUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentSupUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentSumDecPacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentSumDecPac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentBLTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentBLType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreviousDocumentBLNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocumentBLNumber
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
            Get
                Return CType(Me.Rows(index),GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChanging As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChanged As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowDeleting As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowDeleted As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(ByVal row As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow( _
                    ByVal parentGOODSITEMRowByGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES As GOODSITEMRow,  _
                    ByVal PreviousDocumentType As String,  _
                    ByVal PreviousDocumentReference As String,  _
                    ByVal PreviousDocumentReferenceLNG As String,  _
                    ByVal PreviousDocumentCategory As String,  _
                    ByVal PreviousDocumentMRN As String,  _
                    ByVal PreviousDocumentItem As Integer,  _
                    ByVal PreviousDocumentQuantity As String,  _
                    ByVal PreviousDocumentSupUnits As String,  _
                    ByVal PreviousDocumentSumDecPac As String,  _
                    ByVal PreviousDocumentBLType As Integer,  _
                    ByVal PreviousDocumentBLNumber As String) As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
            Dim rowGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow = CType(Me.NewRow,GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PreviousDocumentType, PreviousDocumentReference, PreviousDocumentReferenceLNG, PreviousDocumentCategory, PreviousDocumentMRN, PreviousDocumentItem, PreviousDocumentQuantity, PreviousDocumentSupUnits, PreviousDocumentSumDecPac, PreviousDocumentBLType, PreviousDocumentBLNumber}
            If (Not (parentGOODSITEMRowByGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES) Is Nothing) Then
                columnValuesArray(0) = parentGOODSITEMRowByGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES(0)
            End If
            rowGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow)
            Return rowGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable = CType(MyBase.Clone,GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable()
        End Function
        
    End Class
    
End Class
