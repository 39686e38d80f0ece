' Defines two strongly typed tables inside the docICS DataSet: one for means of transport and one
' for goods packages. Each table builds its columns in InitClass and keeps a reference to each
' column in a private field. InitVars re-binds those fields by column name when the columns came
' from somewhere else, such as cloning or deserialization. Rows made through NewRow come back as
' typed rows because of the NewRowFromBuilder override. The base row change and delete
' notifications are passed on as typed events. GetTypedTableSchema gives XML serialization a
' schema type for the table and adds the DataSet schema to the caller's schema set only if an
' identical copy is not already there.
Option Strict Off
Option Explicit On

Partial Public Class docICS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GOODS_MEANSOFTRANSPORTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These column fields stay Nothing until InitClass or InitVars runs, and every typed
        ''' accessor reads them instead of looking columns up by name.
        ''' </summary>
        Private columnItemNumber As Global.System.Data.DataColumn
        
        Private columnNationality As Global.System.Data.DataColumn
        
        Private columnIdentityOfMeans As Global.System.Data.DataColumn
        
        Private columnIdentityOfMeansLNG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by name in the existing collection; if a column of that name is
            ' absent, the DataColumnCollection indexer yields Nothing and the field is left
            ' Nothing.
            Me.columnItemNumber = MyBase.Columns("ItemNumber")
            Me.columnNationality = MyBase.Columns("Nationality")
            Me.columnIdentityOfMeans = MyBase.Columns("IdentityOfMeans")
            Me.columnIdentityOfMeansLNG = MyBase.Columns("IdentityOfMeansLNG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order, and that order sets each column's position in
            ' ItemArray; MappingType.Element makes each value serialize as a child element rather
            ' than an attribute.
            Me.columnItemNumber = New Global.System.Data.DataColumn("ItemNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNumber)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnIdentityOfMeans = New Global.System.Data.DataColumn("IdentityOfMeans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeans)
            Me.columnIdentityOfMeansLNG = New Global.System.Data.DataColumn("IdentityOfMeansLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeansLNG)
            ' MaxLength applies only to the string columns, and assigning a longer string throws,
            ' so a three-character Nationality such as "ABC" is rejected while ItemNumber, an
            ' Integer, has no length rule.
            Me.columnNationality.MaxLength = 2
            Me.columnIdentityOfMeans.MaxLength = 27
            Me.columnIdentityOfMeansLNG.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGOODS_MEANSOFTRANSPORTRow() As XMLCreate.docICS.GOODS_MEANSOFTRANSPORTRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast succeeds; the row
            ' stays detached until it is added to Rows.
            Return CType(Me.NewRow,XMLCreate.docICS.GOODS_MEANSOFTRANSPORTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base class whenever it needs a new row, so every row this table
            ' creates is of the typed row class.
            Return New GOODS_MEANSOFTRANSPORTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class to use when it builds arrays of rows for
            ' this table.
            Return GetType(XMLCreate.docICS.GOODS_MEANSOFTRANSPORTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so ordinary RowChanged subscribers see the change before
            ' the typed event is raised with the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent GOODS_MEANSOFTRANSPORTRowChanged(Me, New GOODS_MEANSOFTRANSPORTRowChangeEvent(CType(e.Row,XMLCreate.docICS.GOODS_MEANSOFTRANSPORTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception thrown from a typed handler
            ' stops the change just as it would from a base handler.
            MyBase.OnRowChanging(e)
            RaiseEvent GOODS_MEANSOFTRANSPORTRowChanging(Me, New GOODS_MEANSOFTRANSPORTRowChangeEvent(CType(e.Row,XMLCreate.docICS.GOODS_MEANSOFTRANSPORTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so handlers reading its
            ' current values will get an exception.
            MyBase.OnRowDeleted(e)
            RaiseEvent GOODS_MEANSOFTRANSPORTRowDeleted(Me, New GOODS_MEANSOFTRANSPORTRowChangeEvent(CType(e.Row,XMLCreate.docICS.GOODS_MEANSOFTRANSPORTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete takes effect, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent GOODS_MEANSOFTRANSPORTRowDeleting(Me, New GOODS_MEANSOFTRANSPORTRowChangeEvent(CType(e.Row,XMLCreate.docICS.GOODS_MEANSOFTRANSPORTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGOODS_MEANSOFTRANSPORTRow(ByVal row As GOODS_MEANSOFTRANSPORTRow)
            ' Rows.Remove deletes the row and accepts that change at once, so no pending delete
            ' remains for a later AcceptChanges or update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type's content is a sequence: any number of XML Schema elements
            ' followed by one diffgram element, plus two attributes with fixed values that
            ' identify the DataSet namespace and the table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway docICS instance is made only to read its Namespace and its serializable
            ' schema.
            Dim ds As docICS = New docICS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Lax processing means a validator checks these elements only when it can find
            ' declarations for them, and otherwise accepts them as they are.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum occurrence count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' With MinOccurs 1 and the default MaxOccurs of 1, exactly one diffgram element is
            ' expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GOODS_MEANSOFTRANSPORTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already has schemas for this target namespace, each one is compared
            ' byte for byte with this DataSet's schema, so an identical schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds this DataSet's schema and is written once; s2 is cleared with
                    ' SetLength(0) and refilled for each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte comparison is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together until s1 ends or a byte differs, and
                            ' AndAlso keeps ReadByte from running once s1 is at its end. For
                            ' example, bytes 1,2,3 against 1,2,3 end with Position 3 equal to
                            ' Length 3 and the type is returned, while 1,2,3 against 1,9,3 stop at
                            ' Position 2 and the search goes on.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early Return as well as on an
                    ' exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or none matched byte for byte; the
            ' same type is returned on both paths.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GOODS_PACKAGESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each field caches one column of this table, set by InitClass on construction or by
        ''' InitVars after clone or deserialization.
        ''' </summary>
        Private columnItemNumber As Global.System.Data.DataColumn
        
        Private columnKindOfPackages As Global.System.Data.DataColumn
        
        Private columnNumberOfPackages As Global.System.Data.DataColumn
        
        Private columnNumberOfPieces As Global.System.Data.DataColumn
        
        Private columnMarksAndNumbers As Global.System.Data.DataColumn
        
        Private columnMarksAndNumbersLNG As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before the columns are built, and BeginInit and EndInit bracket
        ''' InitClass so initialization-time checks run once the whole column set exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GOODS_PACKAGES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only where the source table differs from its
        ''' DataSet, so values it shares with the DataSet are left inherited here. table.DataSet
        ''' must not be Nothing, or these comparisons throw. No columns are copied and the column
        ''' fields are not set here.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, which is Nothing if neither InitClass nor InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KindOfPackagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKindOfPackages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberOfPackagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfPackages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberOfPiecesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfPieces
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarksAndNumbersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarksAndNumbers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarksAndNumbersLNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarksAndNumbersLNG
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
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
        ''' Position-based access; an index outside 0 to Count-1 throws, and the cast relies on rows
        ''' coming from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As XMLCreate.docICS.GOODS_PACKAGESRow
            Get
                Return CType(Me.Rows(index),XMLCreate.docICS.GOODS_PACKAGESRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised from the OnRow overrides below, each after the matching
        ''' base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PACKAGESRowChanging As GOODS_PACKAGESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PACKAGESRowChanged As GOODS_PACKAGESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PACKAGESRowDeleting As GOODS_PACKAGESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GOODS_PACKAGESRowDeleted As GOODS_PACKAGESRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewGOODS_PACKAGESRow on this table; Rows.Add throws if the row
        ''' already belongs to this table or to another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGOODS_PACKAGESRow(ByVal row As GOODS_PACKAGESRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds the row positionally from the InitClass column order: 0 ItemNumber, 1
        ''' KindOfPackages, 2 NumberOfPackages, 3 NumberOfPieces, 4 MarksAndNumbers, 5
        ''' MarksAndNumbersLNG.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGOODS_PACKAGESRow(ByVal parentGOODSITEMRowByGOODSITEM_GOODS_PACKAGES As GOODSITEMRow, ByVal KindOfPackages As String, ByVal NumberOfPackages As Integer, ByVal NumberOfPieces As Integer, ByVal MarksAndNumbers As String, ByVal MarksAndNumbersLNG As String) As GOODS_PACKAGESRow
            Dim rowGOODS_PACKAGESRow As GOODS_PACKAGESRow = CType(Me.NewRow,GOODS_PACKAGESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KindOfPackages, NumberOfPackages, NumberOfPieces, MarksAndNumbers, MarksAndNumbersLNG}
            ' ItemNumber is taken from the first column of the parent goods item row; a parent
            ' whose first value is 7 gives ItemNumber 7, and a Nothing parent leaves ItemNumber
            ' unset.
            If (Not (parentGOODSITEMRowByGOODSITEM_GOODS_PACKAGES) Is Nothing) Then
                columnValuesArray(0) = parentGOODSITEMRowByGOODSITEM_GOODS_PACKAGES(0)
            End If
            ' Setting ItemArray checks types and MaxLength for all six values, so a KindOfPackages
            ' longer than 3 characters throws here, before the row is added.
            rowGOODS_PACKAGESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGOODS_PACKAGESRow)
            Return rowGOODS_PACKAGESRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so items come out as untyped objects and include rows marked
        ''' Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance from CreateInstance; InitVars then
            ' points the clone's fields at its own columns instead of the source table's.
            Dim cln As GOODS_PACKAGESDataTable = CType(MyBase.Clone,GOODS_PACKAGESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class when it copies or clones, so the copy is of this typed class.
            Return New GOODS_PACKAGESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Rebinding by name means renaming a column in InitClass without changing these
            ' lookups leaves the field Nothing.
            Me.columnItemNumber = MyBase.Columns("ItemNumber")
            Me.columnKindOfPackages = MyBase.Columns("KindOfPackages")
            Me.columnNumberOfPackages = MyBase.Columns("NumberOfPackages")
            Me.columnNumberOfPieces = MyBase.Columns("NumberOfPieces")
            Me.columnMarksAndNumbers = MyBase.Columns("MarksAndNumbers")
            Me.columnMarksAndNumbersLNG = MyBase.Columns("MarksAndNumbersLNG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here fixes the ItemArray positions relied on by AddGOODS_PACKAGESRow,
            ' so reordering these additions would shift values into the wrong columns.
            Me.columnItemNumber = New Global.System.Data.DataColumn("ItemNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNumber)
            Me.columnKindOfPackages = New Global.System.Data.DataColumn("KindOfPackages", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKindOfPackages)
            Me.columnNumberOfPackages = New Global.System.Data.DataColumn("NumberOfPackages", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfPackages)
            Me.columnNumberOfPieces = New Global.System.Data.DataColumn("NumberOfPieces", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfPieces)
            Me.columnMarksAndNumbers = New Global.System.Data.DataColumn("MarksAndNumbers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarksAndNumbers)
            Me.columnMarksAndNumbersLNG = New Global.System.Data.DataColumn("MarksAndNumbersLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarksAndNumbersLNG)
            ' The limits are 3 for KindOfPackages, 140 for MarksAndNumbers and 2 for
            ' MarksAndNumbersLNG; the three Integer columns have no length limit.
            Me.columnKindOfPackages.MaxLength = 3
            Me.columnMarksAndNumbers.MaxLength = 140
            Me.columnMarksAndNumbersLNG.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGOODS_PACKAGESRow() As GOODS_PACKAGESRow
            ' Returns a detached typed row with default values; it is not part of the table until
            ' AddGOODS_PACKAGESRow is called with it.
            Return CType(Me.NewRow,GOODS_PACKAGESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what lets NewRow and the base class produce GOODS_PACKAGESRow
            ' instances.
            Return New GOODS_PACKAGESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class to use when it builds arrays of rows for
            ' this table.
            Return GetType(GOODS_PACKAGESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base subscribers are notified first, then the typed event with the row cast to
            ' GOODS_PACKAGESRow.
            MyBase.OnRowChanged(e)
            RaiseEvent GOODS_PACKAGESRowChanged(Me, New GOODS_PACKAGESRowChangeEvent(CType(e.Row,GOODS_PACKAGESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' A typed handler that throws here stops the pending change.
            RaiseEvent GOODS_PACKAGESRowChanging(Me, New GOODS_PACKAGESRowChangeEvent(CType(e.Row,GOODS_PACKAGESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The row is already Deleted here, so reading its current values throws.
            RaiseEvent GOODS_PACKAGESRowDeleted(Me, New GOODS_PACKAGESRowChangeEvent(CType(e.Row,GOODS_PACKAGESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised while the row's values can still be read, before the delete applies.
            RaiseEvent GOODS_PACKAGESRowDeleting(Me, New GOODS_PACKAGESRowChangeEvent(CType(e.Row,GOODS_PACKAGESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGOODS_PACKAGESRow(ByVal row As GOODS_PACKAGESRow)
            ' Removes the row and accepts the removal at once, so no pending delete is kept.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
