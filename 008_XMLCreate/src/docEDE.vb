' Defines, inside the docEDE DataSet, a strongly typed table of guarantee records and a strongly
' typed row over an operation table. The guarantees table keeps its DataColumn objects in fields.
' InitClass sets these fields when it builds the columns, and InitVars re-binds them by name after
' deserialization or cloning, so the typed accessors, Find and the add helpers always act on live
' columns. Row events from the base DataTable are passed on as typed events after the base
' handling. The operation row reads and writes each field through the column properties of its
' owning table, which it casts once in its constructor. GetTypedTableSchema describes the table
' for XML schema export and adds the DataSet schema to a schema set unless a stored schema
' compares equal byte for byte.
Option Strict Off
Option Explicit On

Partial Public Class docEDE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDE_GuaranteesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references used by every typed accessor. InitClass sets them when it
        ''' creates the columns, and InitVars looks them up by name when the columns already exist,
        ''' so they must stay in step with the Columns collection.
        ''' </summary>
        Private columnEdeID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The first part of the composite key, together with columnEdeID and columnGuaranteeSeqNr,
        ''' that Constraint1 sets in InitClass. Only the three together must be unique.
        ''' </summary>
        Private columnCargoSeqNr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The last key part, which tells apart several guarantees under the same EdeID and
        ''' CargoSeqNr.
        ''' </summary>
        Private columnGuaranteeSeqNr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A nullable String column. InitClass sets AllowDBNull only on the three key columns.
        ''' </summary>
        Private columnGRN As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A nullable Decimal column. AddEDE_GuaranteesRow fills it last by position.
        ''' </summary>
        Private columnGuaranteeValue As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Copies naming and sizing settings from an existing table, which must belong to a DataSet
        ''' because its DataSet properties are read. CaseSensitive, Locale and Namespace are copied
        ''' only where they differ from the DataSet's values, so matching values keep following the
        ''' DataSet instead of being fixed on this table. No columns are copied here, and InitVars
        ''' is not called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, "en-US" on both sides
            ' leaves Locale inherited, while "fr-FR" against "en-US" pins the table to "fr-FR".
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from serialized data. InitVars then binds the
        ''' column fields to those restored columns, and without it the typed column properties
        ''' would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EdeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoSeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoSeqNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GuaranteeSeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeSeqNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GuaranteeValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeValue
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(false) hides it from property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer over Rows. An index out of range throws from the Rows collection. The
        ''' cast holds for rows this table creates, because NewRowFromBuilder builds every one of
        ''' them as EDE_GuaranteesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EDE_GuaranteesRow
            Get
                Return CType(Me.Rows(index),EDE_GuaranteesRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the OnRow* overrides below, after the base handling.
        ''' Handlers receive the row already cast to EDE_GuaranteesRow, along with the
        ''' DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EDE_GuaranteesRowChanging As EDE_GuaranteesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EDE_GuaranteesRowChanged As EDE_GuaranteesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EDE_GuaranteesRowDeleting As EDE_GuaranteesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EDE_GuaranteesRowDeleted As EDE_GuaranteesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built by this table's NewEDE_GuaranteesRow. Rows.Add enforces AllowDBNull and
        ''' any unique constraint, so a null key part or a repeated key combination throws and the
        ''' row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEDE_GuaranteesRow(ByVal row As EDE_GuaranteesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills a new row by position through ItemArray, so the argument order must match the
        ''' order in which InitClass adds the columns. Example: adding (g, 1, 1, "A", 100D) and then
        ''' (g, 1, 2, "B", 50D) keeps both rows, while a second (g, 1, 1, ...) breaks Constraint1 in
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEDE_GuaranteesRow(ByVal EdeID As System.Guid, ByVal CargoSeqNr As Integer, ByVal GuaranteeSeqNr As Integer, ByVal GRN As String, ByVal GuaranteeValue As Decimal) As EDE_GuaranteesRow
            Dim rowEDE_GuaranteesRow As EDE_GuaranteesRow = CType(Me.NewRow,EDE_GuaranteesRow)
            Dim columnValuesArray() As Object = New Object() {EdeID, CargoSeqNr, GuaranteeSeqNr, GRN, GuaranteeValue}
            rowEDE_GuaranteesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEDE_GuaranteesRow)
            Return rowEDE_GuaranteesRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key, so the values must be given in key order: EdeID,
        ''' CargoSeqNr, GuaranteeSeqNr. It returns Nothing when no row matches, and the cast passes
        ''' Nothing through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEdeIDCargoSeqNrGuaranteeSeqNr(ByVal EdeID As System.Guid, ByVal CargoSeqNr As Integer, ByVal GuaranteeSeqNr As Integer) As EDE_GuaranteesRow
            Return CType(Me.Rows.Find(New Object() {EdeID, CargoSeqNr, GuaranteeSeqNr}),EDE_GuaranteesRow)
        End Function
        
        ''' <summary>
        ''' Yields the DataRow objects of Rows as Object, so For Each callers cast each item to
        ''' EDE_GuaranteesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance. InitVars then
        ''' points the clone's column fields at the clone's own columns by name, so typed access on
        ''' the copy never reaches this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EDE_GuaranteesDataTable = CType(MyBase.Clone,EDE_GuaranteesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a blank table of the same type, as Clone
        ''' does. Returning this class keeps copies strongly typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EDE_GuaranteesDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. The DataColumnCollection indexer returns Nothing for an
        ''' unknown name instead of throwing, so renaming a column in the schema leaves its field
        ''' Nothing without any error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEdeID = MyBase.Columns("EdeID")
            Me.columnCargoSeqNr = MyBase.Columns("CargoSeqNr")
            Me.columnGuaranteeSeqNr = MyBase.Columns("GuaranteeSeqNr")
            Me.columnGRN = MyBase.Columns("GRN")
            Me.columnGuaranteeValue = MyBase.Columns("GuaranteeValue")
        End Sub
        
        ''' <summary>
        ''' Builds the table schema. The order of the Columns.Add calls sets the column positions
        ''' that AddEDE_GuaranteesRow depends on when it fills ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element of the row element when
            ' the table is serialized to XML.
            Me.columnEdeID = New Global.System.Data.DataColumn("EdeID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdeID)
            Me.columnCargoSeqNr = New Global.System.Data.DataColumn("CargoSeqNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoSeqNr)
            Me.columnGuaranteeSeqNr = New Global.System.Data.DataColumn("GuaranteeSeqNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuaranteeSeqNr)
            Me.columnGRN = New Global.System.Data.DataColumn("GRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRN)
            Me.columnGuaranteeValue = New Global.System.Data.DataColumn("GuaranteeValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuaranteeValue)
            ' The final True makes this unique constraint the primary key, and Rows.Find needs
            ' one. For example, the keys (g,1,1) and (g,1,2) can coexist, but (g,1,1) cannot
            ' appear twice.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEdeID, Me.columnCargoSeqNr, Me.columnGuaranteeSeqNr}, true))
            ' Only the key columns reject DBNull. GRN and GuaranteeValue may stay empty.
            Me.columnEdeID.AllowDBNull = false
            Me.columnCargoSeqNr.AllowDBNull = false
            Me.columnGuaranteeSeqNr.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that follows this table's schema. It joins the table only through
        ''' AddEDE_GuaranteesRow or Rows.Add, and its three key columns must be set first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEDE_GuaranteesRow() As EDE_GuaranteesRow
            Return CType(Me.NewRow,EDE_GuaranteesRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this to construct every row. Returning EDE_GuaranteesRow here is what makes
        ''' the casts in Item, Find and the event overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EDE_GuaranteesRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base DataTable. It agrees with what NewRowFromBuilder
        ''' constructs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EDE_GuaranteesRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, so the standard RowChanged event and DataSet handling come before
        ''' the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' EDE_GuaranteesRowChangedEvent is the backing delegate that Visual Basic creates for
            ' the event. Testing it skips building the event arguments when no handler is
            ' attached.
            If (Not (Me.EDE_GuaranteesRowChangedEvent) Is Nothing) Then
                RaiseEvent EDE_GuaranteesRowChanged(Me, New EDE_GuaranteesRowChangeEvent(CType(e.Row,EDE_GuaranteesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied. An exception thrown by a typed handler leaves this
        ''' method and propagates out of the operation that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EDE_GuaranteesRowChangingEvent) Is Nothing) Then
                RaiseEvent EDE_GuaranteesRowChanging(Me, New EDE_GuaranteesRowChangeEvent(CType(e.Row,EDE_GuaranteesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row is in the Deleted state, so handlers that read its current values
        ''' get DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EDE_GuaranteesRowDeletedEvent) Is Nothing) Then
                RaiseEvent EDE_GuaranteesRowDeleted(Me, New EDE_GuaranteesRowChangeEvent(CType(e.Row,EDE_GuaranteesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row still holds its values, so handlers can read them before the
        ''' deletion takes effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EDE_GuaranteesRowDeletingEvent) Is Nothing) Then
                RaiseEvent EDE_GuaranteesRowDeleting(Me, New EDE_GuaranteesRowChangeEvent(CType(e.Row,EDE_GuaranteesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted the way
        ''' DataRow.Delete does, so no pending deletion is recorded for the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEDE_GuaranteesRow(ByVal row As EDE_GuaranteesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that stands for this table. Its content is any number of
        ''' elements from the XML Schema namespace, followed by one element from the diffgram
        ''' namespace, both validated laxly. It also carries fixed attributes that name the DataSet
        ''' namespace and this table type. As a side effect, it makes sure the schema set holds the
        ''' DataSet's own schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new docEDE is created only to read its Namespace and its serializable schema. No
            ' data flows through it.
            Dim ds As docEDE = New docEDE()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so the inline schema part may
            ' repeat any number of times, or not appear at all since MinOccurs is 0.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, because MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the DataSet namespace ties this table type to the docEDE
            ' schema added below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EDE_GuaranteesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas sharing the DataSet's target namespace are candidates. When there are
            ' none, control goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate is written into
                    ' s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so one stream can be reused for every candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing the lengths first skips the byte loop for candidates that
                        ' cannot match. For example, a 480-byte candidate against a 500-byte s1 is
                        ' passed over.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams one byte at a time and stops at the first pair
                            ' that differ or when s1's position reaches its end. The loop body is
                            ' empty because the condition does all the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has reached its end, the candidate is taken as the same
                            ' schema, and type is returned without adding dsSchema to the set
                            ' again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate matched or the namespace was absent, so the DataSet schema
            ' goes into the set before type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EDE_OperationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the owning table, cast to EDE_OperationDataTable, so that every property resolves
        ''' its column through that table. The cast fails for a builder that belongs to any other
        ''' table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEDE_Operation = CType(Me.Table,EDE_OperationDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no DBNull handling. A DBNull value surfaces as the raw
        ''' InvalidCastException from the String cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationTypeA() As String
            Get
                Return CType(Me(Me.tableEDE_Operation.DeclarationTypeAColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer checks the value against the column's type
                ' and raises the table's row-change events.
                Me(Me.tableEDE_Operation.DeclarationTypeAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as DeclarationTypeA. The getter has no DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationTypeB() As String
            Get
                Return CType(Me(Me.tableEDE_Operation.DeclarationTypeBColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.DeclarationTypeBColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value makes the cast fail. That failure is rethrown as StrongTypingException,
        ''' which names the column and keeps the cast error as its inner exception. Callers test
        ''' DataRow.IsNull on the column before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationTypeC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.DeclarationTypeCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationTypeC' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.DeclarationTypeCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid is a value type, so a DBNull value cannot be represented and leads to
        ''' StrongTypingException instead of an empty Guid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentTypeID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.DocumentTypeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentTypeID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.DocumentTypeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read without any DBNull handling, like DeclarationTypeA.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentType() As String
            Get
                Return CType(Me(Me.tableEDE_Operation.DocumentTypeColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.DocumentTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Integer cast. A DBNull value throws InvalidCastException directly, with no
        ''' StrongTypingException wrapper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalItems() As Integer
            Get
                Return CType(Me(Me.tableEDE_Operation.TotalItemsColumn),Integer)
            End Get
            Set
                Me(Me.tableEDE_Operation.TotalItemsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same handling as TotalItems: an Integer cast with no DBNull wrapper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalPackages() As Integer
            Get
                Return CType(Me(Me.tableEDE_Operation.TotalPackagesColumn),Integer)
            End Get
            Set
                Me(Me.tableEDE_Operation.TotalPackagesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The string getters from here on wrap a DBNull failure in StrongTypingException, in the
        ''' same way as DeclarationTypeC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDestinationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CountryOfDestinationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDestinationCode' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CountryOfDestinationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDispatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CountryOfDispatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDispatchCode' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CountryOfDispatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDispatchName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CountryOfDispatchNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDispatchName' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CountryOfDispatchNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like DocumentTypeID, a DBNull value here raises StrongTypingException rather than
        ''' returning an empty Guid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderTransportID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.BorderTransportIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorderTransportID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.BorderTransportIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Guid handling as BorderTransportID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartureTransportID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.DepartureTransportIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartureTransportID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.DepartureTransportIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A string column that may hold DBNull. Test it with IsNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartureVesselName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.DepartureVesselNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartureVesselName' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.DepartureVesselNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nullable-string handling as DepartureVesselName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartureVesselFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.DepartureVesselFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartureVesselFlag' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.DepartureVesselFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value does not read as False. The cast fails and StrongTypingException is
        ''' thrown, so callers must tell an unset value apart from False with IsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Containerized() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ContainerizedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Containerized' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ContainerizedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
