Option Strict Off
Option Explicit On

Partial Public Class docT1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T1_OperationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorID' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorName() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsignorNameColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorTIN' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorAddressStreet() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsignorAddressStreetColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorPostalCode() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsignorPostalCodeColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCityName() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsignorCityNameColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorTaxOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorTaxOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorTaxOfficeName' in table 'T1_Operation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorTaxOfficeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCountryID() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsignorCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeID' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeName() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsigneeNameColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeTIN' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeAddressStreet() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsigneeAddressStreetColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneePostalCode() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsigneePostalCodeColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCityName() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsigneeCityNameColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTaxOfficeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeTaxOfficeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeTaxOfficeName' in table 'T1_Operation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeTaxOfficeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCountryID() As String
            Get
                Return CType(Me(Me.tableT1_Operation.ConsigneeCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarrierID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.CarrierIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarrierID' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.CarrierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarrierName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.CarrierNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarrierName' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.CarrierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarrierTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.CarrierTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarrierTIN' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.CarrierTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarrierAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.CarrierAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarrierAddressStreet' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.CarrierAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarrierPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.CarrierPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarrierPostalCode' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.CarrierPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarrierCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.CarrierCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarrierCityName' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.CarrierCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarrierCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.CarrierCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarrierCountryID' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.CarrierCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorSecurityIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityID' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorSecurityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorSecurityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityName' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorSecurityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorSecurityTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityTIN' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorSecurityTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorSecurityAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityAddressStreet' in table 'T1_Operation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorSecurityAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorSecurityPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityPostalCode' in table 'T1_Operation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorSecurityPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorSecurityCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityCityName' in table 'T1_Operation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorSecurityCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsignorSecurityCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityCountryID' in table 'T1_Operation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsignorSecurityCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeSecurityID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeSecurityIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeSecurityID' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeSecurityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeSecurityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeSecurityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeSecurityName' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeSecurityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeSecurityTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeSecurityTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeSecurityTIN' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeSecurityTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeSecurityAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeSecurityAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeSecurityAddressStreet' in table 'T1_Operation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeSecurityAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeSecurityPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeSecurityPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeSecurityPostalCode' in table 'T1_Operation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeSecurityPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeSecurityCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeSecurityCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeSecurityCityName' in table 'T1_Operation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeSecurityCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeSecurityCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConsigneeSecurityCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeSecurityCountryID' in table 'T1_Operation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConsigneeSecurityCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgSender() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.MsgSenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgSender' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.MsgSenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgReceiver() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.MsgReceiverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgReceiver' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.MsgReceiverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsgDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.MsgDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgDateTime' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.MsgDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationSeqNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.DeclarationSeqNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationSeqNr' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.DeclarationSeqNrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
