' Strongly typed row wrappers for three tables of the docIA15A data set. Each row class keeps a
' reference to its owning typed table and reads or writes fields through that table's column
' objects, converting the stored Object to Integer or String. Getters for columns that may hold
' DBNull turn a failed conversion into a StrongTypingException, and on GOODSITEM and CONTROLRESULT
' each such column has an IsXNull test and a SetXNull writer, so callers should test before
' reading. The goods-item row also follows named data relations to return arrays of typed child
' rows, and returns an empty array when a relation is absent. With Option Strict Off, implicit
' narrowing and late binding are allowed here, so type mistakes in edits show up at run time, not
' compile time.
Option Strict Off
Option Explicit On

Partial Public Class docIA15A
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONTROLRESULTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table that owns this row. Every accessor below gets its column object from it, so
        ''' it must be assigned before any property or null helper runs; if it is Nothing, those
        ''' calls raise NullReferenceException.
        ''' </summary>
        Private tableCONTROLRESULT As CONTROLRESULTDataTable
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor, and GeneratedCode marks
        ''' it as output of the typed data set generator. The same pair of attributes appears on
        ''' every member below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateLimit() As Integer
            Get
                ' Reading a DBNull DateLimit makes the Integer conversion throw
                ' InvalidCastException. For example, after SetDateLimitNull, IsDateLimitNull
                ' returns True and reading DateLimit throws.
                Try 
                    Return CType(Me(Me.tableCONTROLRESULT.DateLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message always names DBNull as the cause. The caught
                    ' InvalidCastException is passed as the inner exception, so the original
                    ' conversion failure stays available to handlers.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateLimit' in table 'CONTROLRESULT' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the row indexer, so the column's DataType governs
                ' conversion and the table's change events and constraints apply here. A plain
                ' Integer parameter cannot carry DBNull, which is why SetDateLimitNull exists.
                Me(Me.tableCONTROLRESULT.DateLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateLimitNull() As Boolean
            ' IsNull checks the stored value for DBNull without converting it, so it never throws
            ' the StrongTypingException that the DateLimit getter can.
            Return Me.IsNull(Me.tableCONTROLRESULT.DateLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateLimitNull()
            ' Convert.DBNull is the same object as DBNull.Value. Writing it empties the column, so
            ' IsDateLimitNull returns True until a new Integer is assigned.
            Me(Me.tableCONTROLRESULT.DateLimitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GOODSITEMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning GOODSITEM table, cached once in the constructor. All column lookups and the
        ''' relation lookups in the child-row methods go through it.
        ''' </summary>
        Private tableGOODSITEM As GOODSITEMDataTable
        
        ''' <summary>
        ''' Friend access limits construction to this assembly. A DataRowBuilder is supplied by the
        ''' DataTable when it builds a row, so callers get these rows from the table rather than
        ''' with New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table. That is what makes Me.Table
            ' valid on the next line, so the two steps cannot be swapped.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder comes from a table that is not a
            ' GOODSITEMDataTable.
            Me.tableGOODSITEM = CType(Me.Table,GOODSITEMDataTable)
        End Sub
        
        ''' <summary>
        ''' ItemNumber has no Try wrapper and no IsNull helper. The code expects it to be set
        ''' whenever it is read, and a DBNull here surfaces as a bare InvalidCastException, not a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemNumber() As Integer
            Get
                Return CType(Me(Me.tableGOODSITEM.ItemNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableGOODSITEM.ItemNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GoodsDescription, NetMass, ProcedureRequested and PreviousProcedure all read without
        ''' DBNull handling. Rows must have these filled before any code reads them through the
        ''' typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GoodsDescription() As String
            Get
                Return CType(Me(Me.tableGOODSITEM.GoodsDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableGOODSITEM.GoodsDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This text column may be empty. Read it only after IsGoodsDescriptionLNGNull returns
        ''' False, or the getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GoodsDescriptionLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODSITEM.GoodsDescriptionLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoodsDescriptionLNG' in table 'GOODSITEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODSITEM.GoodsDescriptionLNGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mass is stored as a String, not a number, so arithmetic or ordering needs parsing by the
        ''' caller. For example, comparing "9" with "12.5" as text puts "9" after "12.5". Unlike
        ''' NetMass, GrossMass may be DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrossMass() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODSITEM.GrossMassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossMass' in table 'GOODSITEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODSITEM.GrossMassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike GrossMass, NetMass has no DBNull handling. A row whose net mass was never set
        ''' fails on this conversion without the column-specific StrongTypingException message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NetMass() As String
            Get
                Return CType(Me(Me.tableGOODSITEM.NetMassColumn),String)
            End Get
            Set
                Me(Me.tableGOODSITEM.NetMassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A required text column, read the same way as GoodsDescription.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcedureRequested() As String
            Get
                Return CType(Me(Me.tableGOODSITEM.ProcedureRequestedColumn),String)
            End Get
            Set
                Me(Me.tableGOODSITEM.ProcedureRequestedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousProcedure() As String
            Get
                Return CType(Me(Me.tableGOODSITEM.PreviousProcedureColumn),String)
            End Get
            Set
                Me(Me.tableGOODSITEM.PreviousProcedureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the two procedure columns above, this one may be empty. Pair reads with
        ''' IsNationalProcedureNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NationalProcedure() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODSITEM.NationalProcedureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalProcedure' in table 'GOODSITEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODSITEM.NationalProcedureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column. An unset origin makes the getter throw, so guard reads with
        ''' IsCountryOfOriginNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODSITEM.CountryOfOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfOrigin' in table 'GOODSITEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODSITEM.CountryOfOriginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as text even though it reads like a quantity. It may be DBNull, and
        ''' IsSupplementaryUnitsNull tells callers whether reading is safe from exceptions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupplementaryUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODSITEM.SupplementaryUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplementaryUnits' in table 'GOODSITEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODSITEM.SupplementaryUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Preference() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODSITEM.PreferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preference' in table 'GOODSITEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODSITEM.PreferenceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The amount is kept as a String like the masses, so callers convert it themselves. It may
        ''' be DBNull, which the getter reports as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatisticalValueAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODSITEM.StatisticalValueAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatisticalValueAmount' in table 'GOODSITEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODSITEM.StatisticalValueAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text column that may be DBNull. The getter rewraps the conversion failure with the
        ''' column and table names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NonCodedProducedDocuments() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODSITEM.NonCodedProducedDocumentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NonCodedProducedDocuments' in table 'GOODSITEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODSITEM.NonCodedProducedDocumentsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is/Set Null pairs below cover exactly the eight GOODSITEM columns whose getters
        ''' catch InvalidCastException. Columns read without a Try block have no pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGoodsDescriptionLNGNull() As Boolean
            Return Me.IsNull(Me.tableGOODSITEM.GoodsDescriptionLNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGoodsDescriptionLNGNull()
            ' The String setter stores whatever it is given. This method is the explicit way to
            ' store DBNull, after which IsGoodsDescriptionLNGNull returns True.
            Me(Me.tableGOODSITEM.GoodsDescriptionLNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGrossMassNull() As Boolean
            Return Me.IsNull(Me.tableGOODSITEM.GrossMassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGrossMassNull()
            ' After this call, IsGrossMassNull returns True and reading GrossMass throws until a
            ' new string is assigned.
            Me(Me.tableGOODSITEM.GrossMassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNationalProcedureNull() As Boolean
            Return Me.IsNull(Me.tableGOODSITEM.NationalProcedureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNationalProcedureNull()
            ' Empties NationalProcedure. Later reads must be preceded by IsNationalProcedureNull,
            ' or they raise StrongTypingException.
            Me(Me.tableGOODSITEM.NationalProcedureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountryOfOriginNull() As Boolean
            Return Me.IsNull(Me.tableGOODSITEM.CountryOfOriginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountryOfOriginNull()
            Me(Me.tableGOODSITEM.CountryOfOriginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSupplementaryUnitsNull() As Boolean
            Return Me.IsNull(Me.tableGOODSITEM.SupplementaryUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSupplementaryUnitsNull()
            Me(Me.tableGOODSITEM.SupplementaryUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreferenceNull() As Boolean
            Return Me.IsNull(Me.tableGOODSITEM.PreferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreferenceNull()
            Me(Me.tableGOODSITEM.PreferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatisticalValueAmountNull() As Boolean
            ' Like every IsNull helper here, this tests for DBNull only. A stored string of any
            ' content counts as present.
            Return Me.IsNull(Me.tableGOODSITEM.StatisticalValueAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatisticalValueAmountNull()
            Me(Me.tableGOODSITEM.StatisticalValueAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNonCodedProducedDocumentsNull() As Boolean
            Return Me.IsNull(Me.tableGOODSITEM.NonCodedProducedDocumentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNonCodedProducedDocumentsNull()
            Me(Me.tableGOODSITEM.NonCodedProducedDocumentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each child getter below looks up a relation by name in the owning table's
        ''' ChildRelations. That indexer returns Nothing for an unknown name, so a missing relation
        ''' gives a zero-length array instead of an exception, and callers can loop without a null
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_PREVIOUSADMINISTRATIVEREFERENCESRows() As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow()
            If (Me.Table.ChildRelations("GOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES") Is Nothing) Then
                ' An upper bound of -1 creates an array of length 0.
                Return New GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(-1) {}
            Else
                ' GetChildRows returns the child-table rows whose key values match this row
                ' through the relation. The CType to the typed array succeeds only when the
                ' array's runtime element type is the typed row class; otherwise it throws
                ' InvalidCastException.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES")),GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_COMMODITYRows() As GOODS_COMMODITYRow()
            ' The relation literal differs in form from the method name. GOODSITEM_COMMODITY
            ' serves GetGOODS_COMMODITYRows, and only the literal decides which relation is used.
            If (Me.Table.ChildRelations("GOODSITEM_COMMODITY") Is Nothing) Then
                Return New GOODS_COMMODITYRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_COMMODITY")),GOODS_COMMODITYRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_TAXESRows() As GOODS_TAXESRow()
            ' The same name appears twice, once in the test and once in the fetch. Renaming the
            ' relation means changing both literals, or the method silently returns an empty
            ' array.
            If (Me.Table.ChildRelations("GOODSITEM_TAXES") Is Nothing) Then
                Return New GOODS_TAXESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_TAXES")),GOODS_TAXESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_PACKAGESRows() As GOODS_PACKAGESRow()
            If (Me.Table.ChildRelations("GOODSITEM_PACKAGES") Is Nothing) Then
                Return New GOODS_PACKAGESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_PACKAGES")),GOODS_PACKAGESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_ReliefRows() As GOODS_ReliefRow()
            ' Relation names are not uniform. This one keeps a GOODS_ prefix after GOODSITEM_,
            ' while GOODSITEM_TAXES and GOODSITEM_PACKAGES do not, so copy literals exactly when
            ' adding a getter.
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_Relief") Is Nothing) Then
                Return New GOODS_ReliefRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_Relief")),GOODS_ReliefRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGoods_WarehouseRows() As Goods_WarehouseRow()
            ' The relation literal is upper case while the method and row type use
            ' Goods_Warehouse. Only the literal matters for the lookup.
            If (Me.Table.ChildRelations("GOODSITEM_WAREHOUSE") Is Nothing) Then
                Return New Goods_WarehouseRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_WAREHOUSE")),Goods_WarehouseRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_POSTPONERows() As GOODS_POSTPONERow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_POSTPONE") Is Nothing) Then
                Return New GOODS_POSTPONERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_POSTPONE")),GOODS_POSTPONERow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_PRODUCEDDOCUMENTSCERTIFICATESRows() As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow()
            ' Returns every certificate row tied to this item through the relation. If none match,
            ' GetChildRows yields an empty array, so no special case is needed.
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES") Is Nothing) Then
                Return New GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES")),GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGoods_SupUnitsRows() As Goods_SupUnitsRow()
            ' Each call returns a new array. Adding or removing entries in it does not change the
            ' relation, but edits to the rows it holds change the table's data.
            If (Me.Table.ChildRelations("GOODSITEM_Goods_SupUnits") Is Nothing) Then
                Return New Goods_SupUnitsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_Goods_SupUnits")),Goods_SupUnitsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, set in the constructor and used by every column accessor of this
        ''' class.
        ''' </summary>
        Private tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first so that Me.Table is set before it is cast on the
            ' next line.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table of another
            ' type.
            Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = CType(Me.Table,GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable)
        End Sub
        
        ''' <summary>
        ''' Required Integer with no DBNull handling. A missing value throws InvalidCastException
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemNumber() As Integer
            Get
                Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required text column. It is read without a Try block, so it must be filled before
        ''' access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentType() As String
            Get
                Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentTypeColumn),String)
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column. A DBNull value makes the getter throw StrongTypingException
        ''' instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two literals joined with an ampersand only to
                    ' keep the source line short. The text callers see names the table without a
                    ' break.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentReference' in table 'GOODS_PREVIOUSADMI"& _ 
                            "NISTRATIVEREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' May be DBNull independently of PreviousDocumentReference, so each column needs its own
        ''' null check before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentReferenceLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentReferenceLNG' in table 'GOODS_PREVIOUSADM"& _ 
                            "INISTRATIVEREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required category text, read without DBNull handling like PreviousDocumentType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentCategory() As String
            Get
                Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentCategoryColumn),String)
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentCategoryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column. Reading it while DBNull raises StrongTypingException naming
        ''' PreviousDocumentMRN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentMRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentMRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentMRN' in table 'GOODS_PREVIOUSADMINISTRATI"& _ 
                            "VEREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentMRNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column that may be DBNull. The Try turns the failed unboxing into
        ''' StrongTypingException, so a reference with no item number set throws here rather than
        ''' returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentItem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentItem' in table 'GOODS_PREVIOUSADMINISTRATI"& _ 
                            "VEREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an Integer always stores a value, so this setter cannot clear the
                ' column back to DBNull.
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItemColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The quantity is stored as text, like the masses on GOODSITEM, so numeric use needs
        ''' parsing by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentQuantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the conversion failure with the column and table names and keeps the
                    ' original as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentQuantity' in table 'GOODS_PREVIOUSADMINIST"& _ 
                            "RATIVEREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
