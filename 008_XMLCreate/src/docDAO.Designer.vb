Option Strict Off
Option Explicit On

Partial Public Class docDAO
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DAO_OperationRow
        Inherits Global.System.Data.DataRow
        
        Private tableDAO_Operation As DAO_OperationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsignorAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorAddressStreet' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsignorAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsignorPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorPostalCode' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsignorPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsignorCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorCityName' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsignorCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsignorCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorCountryID' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsignorCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsignorPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorPhone' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsignorPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsigneeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeID' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsigneeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsigneeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeName' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsigneeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTINFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsigneeTINFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeTINFlag' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsigneeTINFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsigneeTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeTIN' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsigneeTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsigneeAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeAddressStreet' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsigneeAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneePostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsigneePostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneePostalCode' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsigneePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsigneeCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeCityName' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsigneeCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ConsigneeCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeCountryID' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ConsigneeCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgSender() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.MsgSenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgSender' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.MsgSenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgReceiver() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.MsgReceiverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgReceiver' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.MsgReceiverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationSeqNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.DeclarationSeqNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationSeqNr' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.DeclarationSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.CountryOfOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfOrigin' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.CountryOfOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfOriginName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.CountryOfOriginNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfOriginName' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.CountryOfOriginNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CaseID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.CaseIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaseID' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.CaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CaseRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.CaseRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaseRef' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.CaseRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.MRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRN' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.MRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.SavingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingNumber' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.SavingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManualEntryReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ManualEntryReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManualEntryReference' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ManualEntryReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManualEntryOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ManualEntryOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManualEntryOffice' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ManualEntryOfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManualEntryYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.ManualEntryYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManualEntryYear' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.ManualEntryYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispatchOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.DispatchOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispatchOffice' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.DispatchOfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Days() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.DaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.TransportTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransportType' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.TransportTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WarehouseLicense() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAO_Operation.WarehouseLicenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WarehouseLicense' in table 'DAO_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAO_Operation.WarehouseLicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepartureVesselNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.DepartureVesselColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepartureVesselNull()
            Me(Me.tableDAO_Operation.DepartureVesselColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepartureVesselNameNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.DepartureVesselNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepartureVesselNameNull()
            Me(Me.tableDAO_Operation.DepartureVesselNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepartureVesselFlagNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.DepartureVesselFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepartureVesselFlagNull()
            Me(Me.tableDAO_Operation.DepartureVesselFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcceptDateNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.AcceptDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcceptDateNull()
            Me(Me.tableDAO_Operation.AcceptDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConsignorIDNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.ConsignorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConsignorIDNull()
            Me(Me.tableDAO_Operation.ConsignorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConsignorNameNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.ConsignorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConsignorNameNull()
            Me(Me.tableDAO_Operation.ConsignorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConsignorTINFlagNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.ConsignorTINFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConsignorTINFlagNull()
            Me(Me.tableDAO_Operation.ConsignorTINFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConsignorTINNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.ConsignorTINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConsignorTINNull()
            Me(Me.tableDAO_Operation.ConsignorTINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConsignorAddressStreetNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.ConsignorAddressStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConsignorAddressStreetNull()
            Me(Me.tableDAO_Operation.ConsignorAddressStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConsignorPostalCodeNull() As Boolean
            Return Me.IsNull(Me.tableDAO_Operation.ConsignorPostalCodeColumn)
        End Function
        
    End Class
    
End Class
