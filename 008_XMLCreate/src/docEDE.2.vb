Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class docEDE
    Inherits DataSet
    
    Partial Public Class EDE_OperationRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors, so a cast or
        ''' constraint failure shows up at the caller's line rather than inside the property. This
        ''' attribute is on every property of the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderVesselName() As String
            Get
                ' The Try wraps only the read and the cast, and the Catch takes
                ' InvalidCastException alone, so other failures from the row indexer pass out
                ' unchanged. For example, reading a row whose state is Deleted throws
                ' DeletedRowInaccessibleException straight to the caller from every getter here,
                ' wrapped or not.
                Try 
                    ' The indexer with a DataColumn argument returns the row's Default version of
                    ' the cell. That is the Proposed value while the row is between BeginEdit and
                    ' EndEdit, and the Current value otherwise. CType then turns that Object into
                    ' a String, and a DBNull cell cannot convert, which raises the
                    ' InvalidCastException caught below.
                    Return CType(Me(Me.tableEDE_Operation.BorderVesselNameColumn),String)
                Catch e As InvalidCastException
                    ' Any InvalidCastException is rethrown with this DBNull message, whatever
                    ' caused it, and the original error is kept as the inner exception. To tell an
                    ' empty cell from a stored value without catching, check
                    ' IsNull(tableEDE_Operation.BorderVesselNameColumn) before reading. The same
                    ' pattern is used in every getter that has a Try.
                    Throw New StrongTypingException("The value for column 'BorderVesselName' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter goes through the DataRow indexer, so the column's AllowDBNull,
                ' MaxLength and ReadOnly checks run here and can throw. Any ColumnChanging and
                ' ColumnChanged handlers on the table run here too. This property only takes a
                ' String, so to empty the cell, write DBNull.Value through the row indexer
                ' instead.
                Me(Me.tableEDE_Operation.BorderVesselNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each property reaches its cell through a column object taken from the row's
        ''' tableEDE_Operation field rather than by a column name string, so every accessor reads
        ''' and writes the table held in that field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderVesselFlag() As String
            Get
                Try 
                    ' A stored String is returned as it is, with no trimming. Only a DBNull cell
                    ' takes the Catch path, and a cell holding text of any length, even none,
                    ' reads back without an exception.
                    Return CType(Me(Me.tableEDE_Operation.BorderVesselFlagColumn),String)
                Catch e As InvalidCastException
                    ' StrongTypingException derives from DataException, so a handler that catches
                    ' DataException sees this wrapped error. It does not see the bare
                    ' InvalidCastException that the getters without a Try throw.
                    Throw New StrongTypingException("The value for column 'BorderVesselFlag' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a cell of an Unchanged row marks the row Modified, so the new value
                ' shows up in HasChanges and GetChanges until AcceptChanges or RejectChanges runs.
                ' RejectChanges brings back the Original value, which may be DBNull, and after
                ' that the getter throws again.
                Me(Me.tableEDE_Operation.BorderVesselFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid is a value type, so this getter has no sentinel to return for a missing ID. The
        ''' only outcomes are a stored Guid or a thrown exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InlandTransportModeID() As System.Guid
            Get
                Try 
                    ' With a Guid target, CType unboxes the stored Object, which works only when
                    ' the cell holds a boxed Guid. A DBNull cell fails the unbox and lands in the
                    ' Catch.
                    Return CType(Me(Me.tableEDE_Operation.InlandTransportModeIDColumn),System.Guid)
                Catch e As InvalidCastException
                    ' The message always says DBNull, even when the cast failed for another
                    ' reason, so look at the inner exception e for the real cause.
                    Throw New StrongTypingException("The value for column 'InlandTransportModeID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each ID column and its text column are independent, and setting
                ' InlandTransportModeID leaves InlandTransportMode as it was. Set both together to
                ' keep them matched. The same holds for the BorderTransportMode,
                ' SpecificCircumstanceIndicator and TransportChargesPaymentType pairs.
                Me(Me.tableEDE_Operation.InlandTransportModeIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderTransportModeID() As System.Guid
            Get
                Try 
                    ' BorderTransportModeID and InlandTransportModeID are separate cells read the
                    ' same way, and reading or writing one never touches the other.
                    Return CType(Me(Me.tableEDE_Operation.BorderTransportModeIDColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BorderTransportModeID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Guid is boxed on its way into the row. If the column's DataType cannot hold
                ' it, the indexer throws ArgumentException and the cell keeps its previous value.
                Me(Me.tableEDE_Operation.BorderTransportModeIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderTransportMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.BorderTransportModeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BorderTransportMode' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' Between BeginEdit and EndEdit this write lands in the Proposed version, and the
                ' RowChanging and RowChanged events and the table's unique-key checks wait until
                ' EndEdit. That lets BorderTransportModeID and BorderTransportMode be changed as a
                ' pair before the row is checked.
                Me(Me.tableEDE_Operation.BorderTransportModeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InlandTransportMode() As String
            Get
                Try 
                    ' InlandTransportMode is read from its own column and is not derived from
                    ' InlandTransportModeID. A row can hold a Guid with no text, or text with no
                    ' Guid, and each getter reports only its own cell.
                    Return CType(Me(Me.tableEDE_Operation.InlandTransportModeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'InlandTransportMode' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.InlandTransportModeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlaceOfLoading() As String
            Get
                Try 
                    ' Instead of catching, a caller can read the raw Object through the row's
                    ' indexer with PlaceOfLoadingColumn and test whether it Is DBNull, which never
                    ' throws for an empty cell.
                    Return CType(Me(Me.tableEDE_Operation.PlaceOfLoadingColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PlaceOfLoading' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.PlaceOfLoadingColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartureCustom() As String
            Get
                ' This getter has no Try, unlike most in this row, so a DBNull DepartureCustom
                ' throws a bare InvalidCastException rather than StrongTypingException. A caller
                ' that catches only StrongTypingException will miss it. TotalGrossMass, LRN,
                ' DeclarationDate, DeclarationPlace and EdeID read the same way, as do the
                ' consignor street, postal code and city, and the consignee name, street, postal
                ' code, city and country.
                Return CType(Me(Me.tableEDE_Operation.DepartureCustomColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.DepartureCustomColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DestinationCustom() As String
            Get
                Try 
                    ' DestinationCustom is wrapped while DepartureCustom above is not, so code
                    ' reading both offices needs a handler for each exception type or an IsNull
                    ' test on each column.
                    Return CType(Me(Me.tableEDE_Operation.DestinationCustomColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DestinationCustom' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' A column MaxLength of -1 means no limit. With a positive limit such as 8, a
                ' ten-character string makes the indexer throw ArgumentException and nothing is
                ' stored.
                Me(Me.tableEDE_Operation.DestinationCustomColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalGrossMass() As Decimal
            Get
                ' No default is substituted for an empty cell, so DBNull cannot become a Decimal
                ' and the read throws InvalidCastException unwrapped. A stored 0 reads back as 0,
                ' so a zero mass and a missing mass are told apart only by IsNull.
                Return CType(Me(Me.tableEDE_Operation.TotalGrossMassColumn),Decimal)
            End Get
            Set
                ' A Decimal is stored exactly as given, so 1234.567 written here reads back as
                ' 1234.567. This property does no rounding or unit conversion.
                Me(Me.tableEDE_Operation.TotalGrossMassColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LRN() As String
            Get
                ' LRN is passed through as stored, with no trimming or case change. Two LRNs that
                ' differ only in letter case or trailing spaces are different strings to this row.
                Return CType(Me(Me.tableEDE_Operation.LRNColumn),String)
            End Get
            Set
                ' If LRN is covered by a unique constraint on the table, writing a value another
                ' row already holds throws ConstraintException here, or at EndEdit while the row
                ' is being edited.
                Me(Me.tableEDE_Operation.LRNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationofGoods() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.LocationofGoodsColumn),String)
                Catch e As InvalidCastException
                    ' The column name inside this message is a literal string, so it does not
                    ' follow the column if the column is renamed.
                    Throw New StrongTypingException("The value for column 'LocationofGoods' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.LocationofGoodsColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationDate() As Date
            Get
                ' DeclarationDate has no Try, so a DBNull throws InvalidCastException, while the
                ' MsgDateTime getter below wraps the same failure in StrongTypingException.
                ' Callers handling both dates need to catch both exception types.
                Return CType(Me(Me.tableEDE_Operation.DeclarationDateColumn),Date)
            End Get
            Set
                ' This property does no time-zone conversion. The Date keeps whatever Kind the
                ' caller gave it, and any adjustment is left to the column's DateTimeMode.
                Me(Me.tableEDE_Operation.DeclarationDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationPlace() As String
            Get
                Return CType(Me(Me.tableEDE_Operation.DeclarationPlaceColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.DeclarationPlaceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecificCircumstanceIndicatorID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.SpecificCircumstanceIndicatorIDColumn),System.Guid)
                Catch e As InvalidCastException
                    ' Breaking the literal with & across lines only wraps the source, and the
                    ' message text reads like the others.
                    Throw New StrongTypingException("The value for column 'SpecificCircumstanceIndicatorID' in table 'EDE_Operation' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.SpecificCircumstanceIndicatorIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecificCircumstanceIndicator() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.SpecificCircumstanceIndicatorColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SpecificCircumstanceIndicator' in table 'EDE_Operation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.SpecificCircumstanceIndicatorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportChargesPaymentTypeID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.TransportChargesPaymentTypeIDColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TransportChargesPaymentTypeID' in table 'EDE_Operation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.TransportChargesPaymentTypeIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportChargesPaymentType() As String
            Get
                Try 
                    ' This getter reads only the text cell. A filled TransportChargesPaymentTypeID
                    ' does not make it succeed when the TransportChargesPaymentType cell is
                    ' DBNull.
                    Return CType(Me(Me.tableEDE_Operation.TransportChargesPaymentTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TransportChargesPaymentType' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.TransportChargesPaymentTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EdeID() As System.Guid
            Get
                ' EdeID has no Try, so an empty cell throws InvalidCastException directly. This
                ' getter never returns a made-up Guid for a missing value.
                Return CType(Me(Me.tableEDE_Operation.EdeIDColumn),System.Guid)
            End Get
            Set
                ' The setter does not create an ID. The caller supplies the Guid, for example from
                ' Guid.NewGuid, and the row stores it unchanged.
                Me(Me.tableEDE_Operation.EdeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ConsignorID is a String column, unlike the Guid-typed mode and indicator IDs, so compare
        ''' it as text. The same goes for ConsigneeID and BrokerID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ConsignorIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsignorID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because ConsignorID is text, "42" and "042" are different values to this row. No
                ' numeric normalisation happens on write or read.
                Me(Me.tableEDE_Operation.ConsignorIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ConsignorNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsignorName' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsignorNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorTIN() As String
            Get
                Try 
                    ' The TIN stays a String, so a value such as 0012345 keeps its leading zeros
                    ' and comes back exactly as stored, with no format check.
                    Return CType(Me(Me.tableEDE_Operation.ConsignorTINColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsignorTIN' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsignorTINColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorAddressStreet() As String
            Get
                ' Of the consignor's fields, the street, postal code and city are read without a
                ' Try. The ID, name, TIN, country, tax office and special mention are wrapped, so
                ' one consignor block can raise either exception type.
                Return CType(Me(Me.tableEDE_Operation.ConsignorAddressStreetColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsignorAddressStreetColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorPostalCode() As String
            Get
                Return CType(Me(Me.tableEDE_Operation.ConsignorPostalCodeColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsignorPostalCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCityName() As String
            Get
                Return CType(Me(Me.tableEDE_Operation.ConsignorCityNameColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsignorCityNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCountryID() As String
            Get
                Try 
                    ' ConsignorCountryID is a String, not a Guid like the mode IDs. Whatever code
                    ' the caller writes is returned unchanged and is not checked against any list
                    ' here.
                    Return CType(Me(Me.tableEDE_Operation.ConsignorCountryIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsignorCountryID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsignorCountryIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorTaxOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ConsignorTaxOfficeNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsignorTaxOfficeName' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsignorTaxOfficeNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSpecialMention() As String
            Get
                Try 
                    ' A cell that was never written holds DBNull unless the column has a
                    ' DefaultValue, so reading it throws StrongTypingException rather than
                    ' returning an empty string.
                    Return CType(Me(Me.tableEDE_Operation.ConsignorSpecialMentionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsignorSpecialMention' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsignorSpecialMentionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ConsigneeIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsigneeID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneeIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeName() As String
            Get
                ' ConsigneeName is read without a Try, while ConsignorName is wrapped. Handlers
                ' written for one party's name will not see the same exception for the other.
                Return CType(Me(Me.tableEDE_Operation.ConsigneeNameColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneeNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ConsigneeTINColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsigneeTIN' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneeTINColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeAddressStreet() As String
            Get
                ' For the consignee, only the ID, TIN, tax office and special mention getters are
                ' wrapped. The name, street, postal code, city and country throw
                ' InvalidCastException directly, which is a different split from the consignor's.
                Return CType(Me(Me.tableEDE_Operation.ConsigneeAddressStreetColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneeAddressStreetColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneePostalCode() As String
            Get
                Return CType(Me(Me.tableEDE_Operation.ConsigneePostalCodeColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneePostalCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCityName() As String
            Get
                Return CType(Me(Me.tableEDE_Operation.ConsigneeCityNameColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneeCityNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCountryID() As String
            Get
                ' ConsigneeCountryID is read without a Try, while ConsignorCountryID is wrapped.
                ' Code that handles one party's country needs to catch differently for the other.
                Return CType(Me(Me.tableEDE_Operation.ConsigneeCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneeCountryIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTaxOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ConsigneeTaxOfficeNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsigneeTaxOfficeName' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneeTaxOfficeNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeSpecialMention() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ConsigneeSpecialMentionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ConsigneeSpecialMention' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneeSpecialMentionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgSender() As String
            Get
                Try 
                    ' MsgSender and MsgReceiver are independent cells. Nothing here ties either
                    ' one to ConsignorID, ConsigneeID or BrokerID, and setting one leaves the
                    ' others as they were.
                    Return CType(Me(Me.tableEDE_Operation.MsgSenderColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MsgSender' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.MsgSenderColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgReceiver() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.MsgReceiverColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MsgReceiver' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.MsgReceiverColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.MsgDateTimeColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MsgDateTime' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' MsgDateTime and DeclarationDate are separate cells, and writing one never
                ' updates the other.
                Me(Me.tableEDE_Operation.MsgDateTimeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationSeqNr() As Integer
            Get
                Try 
                    ' This is an Integer read, so an empty cell is wrapped in
                    ' StrongTypingException like the other nullable getters. Zero is a valid
                    ' stored value here and does not mean empty.
                    Return CType(Me(Me.tableEDE_Operation.DeclarationSeqNrColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DeclarationSeqNr' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' Nothing in this row advances the number. For a sequence 1, 2, 3 the caller
                ' writes each value itself, and the row stores exactly what it is given.
                Me(Me.tableEDE_Operation.DeclarationSeqNrColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerID() As String
            Get
                Try 
                    ' BrokerID is read as text and wrapped, the same as ConsignorID and
                    ' ConsigneeID, so handlers written for those two party IDs fit here as well.
                    Return CType(Me(Me.tableEDE_Operation.BrokerIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BrokerID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing BrokerID changes only its own cell. No other broker details are looked
                ' up or filled in by this row.
                Me(Me.tableEDE_Operation.BrokerIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
