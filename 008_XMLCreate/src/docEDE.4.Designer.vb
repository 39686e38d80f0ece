Option Strict Off
Option Explicit On

Partial Public Class docEDE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDE_OperationRow
        Inherits Global.System.Data.DataRow
        
        Private tableEDE_Operation As EDE_OperationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.BrokerTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerTIN' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.BrokerTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.BrokerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerAddress' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.BrokerAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.BrokerCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerCountryID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.BrokerCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.BrokerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerType' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.BrokerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CurrencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CurrencyAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyAmount' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CurrencyAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyRate' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeliveryTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.DeliveryTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliveryTerms' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.DeliveryTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeliveryTermsDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.DeliveryTermsDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliveryTermsDescription' in table 'EDE_Operation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.DeliveryTermsDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.KAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KAP' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.KAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.InvoiceDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceDetails' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.InvoiceDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.BankDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankDetails' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.BankDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonInCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.PersonInChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonInCharge' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.PersonInChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommercialTypeID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CommercialTypeIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommercialTypeID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CommercialTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommercialType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CommercialTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommercialType' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CommercialTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDEType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.EDETypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDEType' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.EDETypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerPtyxio() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.BrokerPtyxioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerPtyxio' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.BrokerPtyxioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CountryOfOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfOrigin' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CountryOfOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfOriginName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CountryOfOriginNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfOriginName' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CountryOfOriginNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommercialReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CommercialReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommercialReference' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CommercialReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CaseID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CaseIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaseID' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CaseRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.CaseRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaseRef' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.CaseRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDERef() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.EDERefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDERef' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.EDERefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.MRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRN' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.MRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.SavingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingNumber' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.SavingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArrivalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ArrivalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArrivalDate' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ArrivalDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EUConsignorTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.EUConsignorTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EUConsignorTIN' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.EUConsignorTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageIdentification() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.MessageIdentificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageIdentification' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.MessageIdentificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerSpecialMention() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.BrokerSpecialMentionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerSpecialMention' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.BrokerSpecialMentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManualEntryNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ManualEntryNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManualEntryNumber' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ManualEntryNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManualEntryYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ManualEntryYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManualEntryYear' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ManualEntryYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodOfPaymentKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.MethodOfPaymentKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodOfPaymentKey' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.MethodOfPaymentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ComplementaryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ComplementaryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComplementaryCode' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ComplementaryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodOfPayment() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.MethodOfPaymentColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodOfPayment' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.MethodOfPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorTINType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ConsignorTINTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorTINType' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsignorTINTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTINType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.ConsigneeTINTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeTINType' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.ConsigneeTINTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationOfGoodsKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Operation.LocationOfGoodsKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationOfGoodsKey' in table 'EDE_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Operation.LocationOfGoodsKeyColumn) = value
            End Set
        End Property
            
    End Class
    
End Class
