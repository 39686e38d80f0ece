Option Strict Off
Option Explicit On

Partial Public Class docEFK
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EFK_OperationRow
        Inherits Global.System.Data.DataRow
        
        Private tableEFK_Operation As EFK_OperationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.ConsigneeFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeFlag' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeVatFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.ConsigneeVatFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeVatFlag' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneeVatFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.ConsigneeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeID' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeName() As String
            Get
                Return CType(Me(Me.tableEFK_Operation.ConsigneeNameColumn),String)
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.ConsigneeTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeTIN' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneeTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeAddressStreet() As String
            Get
                Return CType(Me(Me.tableEFK_Operation.ConsigneeAddressStreetColumn),String)
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneeAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneePostalCode() As String
            Get
                Return CType(Me(Me.tableEFK_Operation.ConsigneePostalCodeColumn),String)
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCityName() As String
            Get
                Return CType(Me(Me.tableEFK_Operation.ConsigneeCityNameColumn),String)
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneeCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.ConsigneeCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeCountryID' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneeCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTaxOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.ConsigneeTaxOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeTaxOfficeName' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.ConsigneeTaxOfficeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgSender() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.MsgSenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgSender' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.MsgSenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgReceiver() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.MsgReceiverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgReceiver' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.MsgReceiverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.MsgDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgDateTime' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.MsgDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationSeqNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.DeclarationSeqNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationSeqNr' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.DeclarationSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.BrokerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerID' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.BrokerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.BrokerTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerTIN' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.BrokerTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.BrokerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerAddress' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.BrokerAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.BrokerCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerCountryID' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.BrokerCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.BrokerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerType' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.BrokerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.CurrencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyID' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.CurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.CurrencyAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyAmount' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.CurrencyAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.CurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyRate' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeliveryTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.DeliveryTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliveryTerms' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.DeliveryTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeliveryTermsDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.DeliveryTermsDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliveryTermsDescription' in table 'EFK_Operation' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.DeliveryTermsDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonInCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.PersonInChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonInCharge' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.PersonInChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFKType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.EFKTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFKType' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.EFKTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrokerPtyxio() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.BrokerPtyxioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerPtyxio' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.BrokerPtyxioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.CountryOfOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfOrigin' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.CountryOfOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfOriginName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.CountryOfOriginNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfOriginName' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.CountryOfOriginNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommercialReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.CommercialReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommercialReference' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.CommercialReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CaseID() As Global.System.Guid
            Get
                Try 
                    Dim ___value As Object = Me(Me.tableEFK_Operation.CaseIDColumn)
                    If (___value Is Nothing) Then
                        Return CType(Nothing,Global.System.Guid)
                    Else
                        Return CType(___value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaseID' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.CaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CaseRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.CaseRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaseRef' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.CaseRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFKRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.EFKRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFKRef' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.EFKRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.MRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRN' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.MRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.SavingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingNumber' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.SavingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.ApprovalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalNumber' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.ApprovalNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VesselRegNoFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.VesselRegNoFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VesselRegNoFlag' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.VesselRegNoFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VesselRegNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Operation.VesselRegNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VesselRegNo' in table 'EFK_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Operation.VesselRegNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
