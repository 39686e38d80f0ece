' Gives named, typed access to the fields of two kinds of row in a DataSet subclass: a HEADER row,
' whose columns hold declaration data such as locations, transport, totals, dates and manual entry
' values, and an EXPORTER row, which holds a name and an address. Each property reads or writes
' one column through the DataRow indexer, keyed by a column object taken from the row's typed
' owning table, and casts the Object result to String or Integer. When a read hits DBNull the cast
' fails, and most getters turn that InvalidCastException into a StrongTypingException that names
' the column and table and keeps the original as its inner exception. Paired IsXNull and SetXNull
' methods let callers test for DBNull and store it. When a column may be empty, call IsXNull
' before reading its property.
Option Strict Off
Option Explicit On

Partial Public Class docEA15A
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HEADERRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning HEADER table. Every accessor in this class dereferences it
        ''' to fetch its column object, so it must point at that table before any property or null
        ''' helper is used; otherwise the call throws NullReferenceException.
        ''' </summary>
        Private tableHEADER As HEADERDataTable
        
        ''' <summary>
        ''' Reads and writes the AgreedLocationOfGoodsCode column as a String. The indexer is keyed
        ''' by the DataColumn object rather than by a name string. Pair this property with
        ''' IsAgreedLocationOfGoodsCodeNull, because reading it while the cell holds DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgreedLocationOfGoodsCode() As String
            Get
                ' The Try is only there to translate the conversion failure. Converting
                ' DBNull.Value to String with CType raises InvalidCastException, and here that
                ' exception means the cell is null rather than holding text.
                Try 
                    Return CType(Me(Me.tableHEADER.AgreedLocationOfGoodsCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure in StrongTypingException and keeps the original as
                    ' InnerException. Code that catches this exception can inspect InnerException
                    ' to see the underlying conversion error.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgreedLocationOfGoodsCode' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the value through the DataRow indexer. That indexer raises the table's
                ' ColumnChanging and ColumnChanged events for this column around the change, so
                ' handlers attached to the table run on every assignment made here.
                Me(Me.tableHEADER.AgreedLocationOfGoodsCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text counterpart of the code column above, held in its own column. The two setters each
        ''' touch only their own cell, so setting one neither fills nor clears the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgreedLocationOfGoods() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.AgreedLocationOfGoodsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgreedLocationOfGoods' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.AgreedLocationOfGoodsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Companion column to AgreedLocationOfGoods, read and nulled on its own. A row can hold
        ''' location text while this cell is DBNull, so check IsAgreedLocationOfGoodsLNGNull
        ''' separately before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgreedLocationOfGoodsLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.AgreedLocationOfGoodsLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgreedLocationOfGoodsLNG' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.AgreedLocationOfGoodsLNGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String column. This accessor does no format or length check, so whatever text is
        ''' assigned is stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDispatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.CountryOfDispatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDispatch' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.CountryOfDispatchColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as String, not as a number. A value such as "3" round-trips as text, so compare it
        ''' as a string and not numerically.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportModeAtBorder() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.TransportModeAtBorderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransportModeAtBorder' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.TransportModeAtBorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdentityOfMeansOfTransportCrossingBorder() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.IdentityOfMeansOfTransportCrossingBorderColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across two lines with & only for length. The
                    ' result is one sentence naming the column and table, like the other messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentityOfMeansOfTransportCrossingBorder' in table 'HEADER' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.IdentityOfMeansOfTransportCrossingBorderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String column. After SetNationalityOfMeansOfTransportCrossingBorderNull writes
        ''' DBNull, this getter throws StrongTypingException until a new string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NationalityOfMeansOfTransportCrossingBorder() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.NationalityOfMeansOfTransportCrossingBorderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalityOfMeansOfTransportCrossingBorder' in table 'HEADER' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.NationalityOfMeansOfTransportCrossingBorderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date kept as String, so nothing is parsed or checked on read or write; callers format
        ''' and parse it themselves. Unlike DeclarationDate, which is an Integer and has no guard,
        ''' this column can be DBNull and has a Try around its cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acceptancedate() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.AcceptancedateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acceptancedate' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.AcceptancedateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column read without a Try, and this class offers no IsNull or SetNull pair for
        ''' it, so the code treats it as always present. If the cell does hold DBNull, CType to
        ''' Integer throws a plain InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalNumberOfItems() As Integer
            Get
                Return CType(Me(Me.tableHEADER.TotalNumberOfItemsColumn),Integer)
            End Get
            Set
                ' The Integer is boxed into the Object indexer. A caller-side count such as 12 is
                ' stored as given, with no check against the number of item rows anywhere else in
                ' the DataSet.
                Me(Me.tableHEADER.TotalNumberOfItemsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column that, unlike TotalNumberOfItems, may be DBNull. A DBNull cell does not
        ''' read as 0: the Integer conversion fails and the getter reports StrongTypingException.
        ''' When a package count may be absent, call IsTotalNumberOfPackagesNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalNumberOfPackages() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.TotalNumberOfPackagesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNumberOfPackages' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.TotalNumberOfPackagesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mass kept as String, so this accessor does no numeric rounding or culture conversion. A
        ''' value written as "12.50" is stored and returned as exactly those characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalGrossMass() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.TotalGrossMassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalGrossMass' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.TotalGrossMassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date stored as an Integer, not as a String like Acceptancedate, and read without a Try.
        ''' The accessor does not interpret the number, and a DBNull cell surfaces as a raw
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationDate() As Integer
            Get
                ' If the boxed value is not an Integer but can be converted, CType converts it.
                ' For DBNull it throws instead of yielding 0.
                Return CType(Me(Me.tableHEADER.DeclarationDateColumn),Integer)
            End Get
            Set
                Me(Me.tableHEADER.DeclarationDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read with no Try and with no null helpers, so the code expects it always
        ''' to be filled. A DBNull cell raises InvalidCastException directly. Its companion
        ''' DeclarationPlaceLNG, by contrast, has a guarded getter and its own IsNull and SetNull
        ''' methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationPlace() As String
            Get
                Return CType(Me(Me.tableHEADER.DeclarationPlaceColumn),String)
            End Get
            Set
                Me(Me.tableHEADER.DeclarationPlaceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable companion of DeclarationPlace. Clearing it with SetDeclarationPlaceLNGNull
        ''' leaves DeclarationPlace untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationPlaceLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.DeclarationPlaceLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationPlaceLNG' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.DeclarationPlaceLNGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount kept as String, so any arithmetic needs an explicit parse by the caller. The
        ''' getter throws StrongTypingException when the cell is DBNull, and it does not return
        ''' zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrandTotalTaxesAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.GrandTotalTaxesAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrandTotalTaxesAmount' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.GrandTotalTaxesAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column with its own null pair. The getter returns the stored text unchanged, with
        ''' no mapping to any fixed set of values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfDeclarationBox12() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.TypeOfDeclarationBox12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfDeclarationBox12' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.TypeOfDeclarationBox12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as String, so leading zeros in a value such as "07" are preserved, where an Integer
        ''' column would drop them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManualEntryNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.ManualEntryNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManualEntryNumber' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.ManualEntryNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also a String, read and nulled independently of ManualEntryNumber. Code that needs both
        ''' values filled must check IsManualEntryNumberNull and IsManualEntryYearNull separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManualEntryYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.ManualEntryYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManualEntryYear' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.ManualEntryYearColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the CountryOfDestinationCode column with DataRow.IsNull, which involves no cast.
        ''' It returns True for DBNull and is the check to make before any typed read of that
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountryOfDestinationCodeNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.CountryOfDestinationCodeColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, which is the same object as DBNull.Value, so a following
        ''' IsCountryOfDestinationCodeNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountryOfDestinationCodeNull()
            Me(Me.tableHEADER.CountryOfDestinationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, after SetAgreedLocationOfGoodsCodeNull this returns True and the
        ''' AgreedLocationOfGoodsCode getter throws. After a string is assigned through the
        ''' property, it returns False and the getter returns that string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAgreedLocationOfGoodsCodeNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.AgreedLocationOfGoodsCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clearing goes through the same indexer as the setter, so the table's column change
        ''' events fire for a null write just as they do for a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAgreedLocationOfGoodsCodeNull()
            Me(Me.tableHEADER.AgreedLocationOfGoodsCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAgreedLocationOfGoodsNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.AgreedLocationOfGoodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAgreedLocationOfGoodsNull()
            Me(Me.tableHEADER.AgreedLocationOfGoodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAgreedLocationOfGoodsLNGNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.AgreedLocationOfGoodsLNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAgreedLocationOfGoodsLNGNull()
            Me(Me.tableHEADER.AgreedLocationOfGoodsLNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for CountryOfDispatch. Because that getter wraps its cast, calling this first
        ''' is how a caller avoids catching StrongTypingException for a missing country.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountryOfDispatchNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.CountryOfDispatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountryOfDispatchNull()
            Me(Me.tableHEADER.CountryOfDispatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransportModeAtBorderNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.TransportModeAtBorderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransportModeAtBorderNull()
            Me(Me.tableHEADER.TransportModeAtBorderColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for the transport identity column. Its getter and setter do not consult it,
        ''' so the caller decides the order of check and read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdentityOfMeansOfTransportCrossingBorderNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.IdentityOfMeansOfTransportCrossingBorderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdentityOfMeansOfTransportCrossingBorderNull()
            Me(Me.tableHEADER.IdentityOfMeansOfTransportCrossingBorderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNationalityOfMeansOfTransportCrossingBorderNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.NationalityOfMeansOfTransportCrossingBorderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNationalityOfMeansOfTransportCrossingBorderNull()
            Me(Me.tableHEADER.NationalityOfMeansOfTransportCrossingBorderColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers branch on a missing acceptance date without converting anything. The
        ''' getter, by contrast, throws when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcceptancedateNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.AcceptancedateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcceptancedateNull()
            Me(Me.tableHEADER.AcceptancedateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the package count. The Integer getter can never return a value that stands
        ''' for absence, so this is the only way here to tell a missing count from a real one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalNumberOfPackagesNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.TotalNumberOfPackagesColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in an Integer column. After this call, reading TotalNumberOfPackages
        ''' throws StrongTypingException until a number is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalNumberOfPackagesNull()
            Me(Me.tableHEADER.TotalNumberOfPackagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before reading TotalGrossMass, since that getter throws StrongTypingException
        ''' on DBNull instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalGrossMassNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.TotalGrossMassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalGrossMassNull()
            Me(Me.tableHEADER.TotalGrossMassColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DeclarationPlaceLNG only. The required DeclarationPlace column has no
        ''' counterpart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationPlaceLNGNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.DeclarationPlaceLNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeclarationPlaceLNGNull()
            Me(Me.tableHEADER.DeclarationPlaceLNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the taxes total. The text stored there is never parsed, so this check says
        ''' only whether the cell is DBNull, not whether it holds a valid number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGrandTotalTaxesAmountNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.GrandTotalTaxesAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGrandTotalTaxesAmountNull()
            Me(Me.tableHEADER.GrandTotalTaxesAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the box 12 type column. It reads the cell as stored and does no cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypeOfDeclarationBox12Null() As Boolean
            Return Me.IsNull(Me.tableHEADER.TypeOfDeclarationBox12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypeOfDeclarationBox12Null()
            Me(Me.tableHEADER.TypeOfDeclarationBox12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the manual entry number. It is independent of the year column's test
        ''' below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsManualEntryNumberNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.ManualEntryNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetManualEntryNumberNull()
            Me(Me.tableHEADER.ManualEntryNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the manual entry year, used the same way as the other IsXNull methods
        ''' before reading the String property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsManualEntryYearNull() As Boolean
            Return Me.IsNull(Me.tableHEADER.ManualEntryYearColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the year cell. Clearing both manual entry values takes a call to
        ''' SetManualEntryNumberNull as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetManualEntryYearNull()
            Me(Me.tableHEADER.ManualEntryYearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EXPORTERRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the EXPORTER table. It is assigned once in the constructor, and each
        ''' property uses it to reach its column object.
        ''' </summary>
        Private tableEXPORTER As EXPORTERDataTable
        
        ''' <summary>
        ''' Only code in the same assembly can call this constructor, and it builds the row from a
        ''' DataRowBuilder, as a DataTable does when it creates rows. MyBase.New must run first
        ''' because it attaches the row to its table, and the next line reads that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts Me.Table to the typed EXPORTER table once, so the accessors do not repeat the
            ' cast. If the builder belongs to a table of another type, this CType throws
            ' InvalidCastException and the constructor fails.
            Me.tableEXPORTER = CType(Me.Table,EXPORTERDataTable)
        End Sub
        
        ''' <summary>
        ''' Exporter name as a String. A DBNull cell gives StrongTypingException on read; to test
        ''' for null without the exception, call the base IsNull with the table's Name column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXPORTER.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'EXPORTER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXPORTER.NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Street and number share one String column. This accessor neither splits nor joins them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StreetAndNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXPORTER.StreetAndNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StreetAndNumber' in table 'EXPORTER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXPORTER.StreetAndNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Postal code kept as String, so leading zeros survive a round trip and no numeric check
        ''' is made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXPORTER.PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'EXPORTER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXPORTER.PostalCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' City text read with the same DBNull translation as the other EXPORTER getters. The
        ''' exception message names the EXPORTER table, not HEADER.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXPORTER.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'EXPORTER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXPORTER.CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Country code as a String. This accessor does not validate the code's length or content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXPORTER.CountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryCode' in table 'EXPORTER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Like the other EXPORTER setters, this raises the table's column change events
                ' around the write, so handlers on the table see the new code.
                Me(Me.tableEXPORTER.CountryCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
