Option Strict Off
Option Explicit On

Partial Public Class docT1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T1_CargoesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Packages() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.PackagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Packages' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.PackagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarksAndNumbers() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.MarksAndNumbersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarksAndNumbers' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.MarksAndNumbersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Containers() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ContainersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Containers' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ContainersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                    Return CType(Me(Me.tableT1_Cargoes.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableT1_Cargoes.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taric() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.TaricColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taric' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.TaricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaricB() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.TaricBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaricB' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.TaricBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaricName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.TaricNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaricName' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.TaricNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NetMass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.NetMassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetMass' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.NetMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrossMass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.GrossMassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossMass' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.GrossMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.DeclarationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationType' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.DeclarationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatisticalValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.StatisticalValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatisticalValue' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.StatisticalValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportChargesPaymentTypeID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.TransportChargesPaymentTypeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransportChargesPaymentTypeID' in table 'T1_Cargoes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.TransportChargesPaymentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportChargesPaymentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.TransportChargesPaymentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransportChargesPaymentType' in table 'T1_Cargoes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.TransportChargesPaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommercialReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.CommercialReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommercialReference' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.CommercialReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNDangerousGoodsCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.UNDangerousGoodsCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNDangerousGoodsCode' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.UNDangerousGoodsCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                    Return CType(Me(Me.tableT1_Cargoes.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_Cargoes.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorID' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorName' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorTIN' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorAddressStreet' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorPostalCode' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorCityName' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorCountryID' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsigneeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeID' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsigneeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsigneeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeName' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsigneeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsigneeTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeTIN' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsigneeTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsigneeAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeAddressStreet' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsigneeAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneePostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsigneePostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneePostalCode' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsigneePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsigneeCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeCityName' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsigneeCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsigneeCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeCountryID' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsigneeCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorSecurityIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityID' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorSecurityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorSecurityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityName' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorSecurityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorSecurityTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityTIN' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorSecurityTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorSecurityAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityAddressStreet' in table 'T1_Cargoes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorSecurityAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorSecurityPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityPostalCode' in table 'T1_Cargoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorSecurityPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorSecurityCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.ConsignorSecurityCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorSecurityCityName' in table 'T1_Cargoes' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.ConsignorSecurityCityNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
