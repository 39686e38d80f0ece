Option Strict Off
Option Explicit On

Partial Public Class docIE15B
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MESSAGERow
        Inherits Global.System.Data.DataRow
        
        Private tableMESSAGE As MESSAGEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyntaxIdentifier() As String
            Get
                Return CType(Me(Me.tableMESSAGE.SyntaxIdentifierColumn),String)
            End Get
            Set
                Me(Me.tableMESSAGE.SyntaxIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyntaxVersionNumber() As Integer
            Get
                Return CType(Me(Me.tableMESSAGE.SyntaxVersionNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableMESSAGE.SyntaxVersionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageSender() As String
            Get
                Return CType(Me(Me.tableMESSAGE.MessageSenderColumn),String)
            End Get
            Set
                Me(Me.tableMESSAGE.MessageSenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageRecipient() As String
            Get
                Return CType(Me(Me.tableMESSAGE.MessageRecipientColumn),String)
            End Get
            Set
                Me(Me.tableMESSAGE.MessageRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateOfPreparation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMESSAGE.DateOfPreparationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfPreparation' in table 'MESSAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMESSAGE.DateOfPreparationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeOfPreparation() As String
            Get
                Return CType(Me(Me.tableMESSAGE.TimeOfPreparationColumn),String)
            End Get
            Set
                Me(Me.tableMESSAGE.TimeOfPreparationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InterchangeControlReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableMESSAGE.InterchangeControlReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterchangeControlReference' in table 'MESSAGE' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMESSAGE.InterchangeControlReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestIndicator() As String
            Get
                Try 
                    Return CType(Me(Me.tableMESSAGE.TestIndicatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestIndicator' in table 'MESSAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMESSAGE.TestIndicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageIdentification() As String
            Get
                Try 
                    Return CType(Me(Me.tableMESSAGE.MessageIdentificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageIdentification' in table 'MESSAGE' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMESSAGE.MessageIdentificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageType() As String
            Get
                Return CType(Me(Me.tableMESSAGE.MessageTypeColumn),String)
            End Get
            Set
                Me(Me.tableMESSAGE.MessageTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateOfPreparationNull() As Boolean
            Return Me.IsNull(Me.tableMESSAGE.DateOfPreparationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateOfPreparationNull()
            Me(Me.tableMESSAGE.DateOfPreparationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInterchangeControlReferenceNull() As Boolean
            Return Me.IsNull(Me.tableMESSAGE.InterchangeControlReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInterchangeControlReferenceNull()
            Me(Me.tableMESSAGE.InterchangeControlReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTestIndicatorNull() As Boolean
            Return Me.IsNull(Me.tableMESSAGE.TestIndicatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTestIndicatorNull()
            Me(Me.tableMESSAGE.TestIndicatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMessageIdentificationNull() As Boolean
            Return Me.IsNull(Me.tableMESSAGE.MessageIdentificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMessageIdentificationNull()
            Me(Me.tableMESSAGE.MessageIdentificationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class HEADERRow
        Inherits Global.System.Data.DataRow
        
        Private tableHEADER As HEADERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHEADER = CType(Me.Table,HEADERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableHEADER.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableHEADER.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.ReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceNumber' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.ReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDestinationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.CountryOfDestinationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDestinationCode' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.CountryOfDestinationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgreedLocationOfGoodsCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.AgreedLocationOfGoodsCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgreedLocationOfGoodsCode' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.AgreedLocationOfGoodsCodeColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AuthorizedLocationOfGoodsCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.AuthorizedLocationOfGoodsCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuthorizedLocationOfGoodsCode' in table 'HEADER' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.AuthorizedLocationOfGoodsCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlaceOfLoading() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.PlaceOfLoadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceOfLoading' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.PlaceOfLoadingColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomsSubPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.CustomsSubPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomsSubPlace' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.CustomsSubPlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InlandTransportMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.InlandTransportModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InlandTransportMode' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.InlandTransportModeColumn) = value
            End Set
        End Property
        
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
        Public Property IdentityOfMeansOfTransportAtDeparture() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.IdentityOfMeansOfTransportAtDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentityOfMeansOfTransportAtDeparture' in table 'HEADER"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.IdentityOfMeansOfTransportAtDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdentityOfMeansOfTransportAtDepartureLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.IdentityOfMeansOfTransportAtDepartureLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentityOfMeansOfTransportAtDepartureLNG' in table 'HEAD"& _ 
                            "ER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.IdentityOfMeansOfTransportAtDepartureLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NationalityOfMeansOfTransportAtDeparture() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.NationalityOfMeansOfTransportAtDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalityOfMeansOfTransportAtDeparture' in table 'HEADE"& _ 
                            "R' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.NationalityOfMeansOfTransportAtDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdentityOfMeansOfTransportCrossingBorder() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.IdentityOfMeansOfTransportCrossingBorderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentityOfMeansOfTransportCrossingBorder' in table 'HEADE"& _ 
                            "R' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.IdentityOfMeansOfTransportCrossingBorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdentityOfMeansOfTransportCrossingBorderLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.IdentityOfMeansOfTransportCrossingBorderLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentityOfMeansOfTransportCrossingBorderLNG' in table 'HE"& _ 
                            "ADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.IdentityOfMeansOfTransportCrossingBorderLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NationalityOfMeansOfTransportCrossingBorder() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.NationalityOfMeansOfTransportCrossingBorderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalityOfMeansOfTransportCrossingBorder' in table 'HEA"& _ 
                            "DER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.NationalityOfMeansOfTransportCrossingBorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfMeansOfTransportCrossingBorder() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.TypeOfMeansOfTransportCrossingBorderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfMeansOfTransportCrossingBorder' in table 'HEADER' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.TypeOfMeansOfTransportCrossingBorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainerisedIndicator() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.ContainerisedIndicatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerisedIndicator' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.ContainerisedIndicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DialogLanguageIndicatorAtDeparture() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.DialogLanguageIndicatorAtDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DialogLanguageIndicatorAtDeparture' in table 'HEADER' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.DialogLanguageIndicatorAtDepartureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCTSAccompanyingDocumentLanguageCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.NCTSAccompanyingDocumentLanguageCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCTSAccompanyingDocumentLanguageCode' in table 'HEADER' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.NCTSAccompanyingDocumentLanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalNumberOfItems() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHEADER.TotalNumberOfItemsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNumberOfItems' in table 'HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHEADER.TotalNumberOfItemsColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
