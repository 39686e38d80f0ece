Partial Public Class docEDE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDE_CargoesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsigneeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeName' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsigneeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsigneeTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeTIN' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsigneeTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsigneeAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeAddressStreet' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsigneeAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneePostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsigneePostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneePostalCode' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsigneePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsigneeCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeCityName' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsigneeCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsigneeCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeCountryID' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsigneeCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaricCommercialName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TaricCommercialNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaricCommercialName' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TaricCommercialNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.CargoOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoOrigin' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.CargoOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupplementaryUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.SupplementaryUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplementaryUnits' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.SupplementaryUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProductPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ProductPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductPrice' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ProductPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WarehouseID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.WarehouseIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WarehouseID' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.WarehouseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WarehouseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.WarehouseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WarehouseName' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.WarehouseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreferenceKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.PreferenceKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreferenceKey' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.PreferenceKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreferenceID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.PreferenceIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreferenceID' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.PreferenceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TarrifQuota() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TarrifQuotaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TarrifQuota' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TarrifQuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomsProcedureID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.CustomsProcedureIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomsProcedureID' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.CustomsProcedureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomsProcedureKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.CustomsProcedureKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomsProcedureKey' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.CustomsProcedureKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OldCustomsProcedureID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.OldCustomsProcedureIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OldCustomsProcedureID' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.OldCustomsProcedureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OldCustomsProcedureKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.OldCustomsProcedureKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OldCustomsProcedureKey' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.OldCustomsProcedureKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeferredPaymentID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.DeferredPaymentIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeferredPaymentID' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.DeferredPaymentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeferredPaymentKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.DeferredPaymentKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeferredPaymentKey' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.DeferredPaymentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialMentions() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.SpecialMentionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialMentions' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.SpecialMentionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code44a() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.Code44aColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code44a' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.Code44aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code44b() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.Code44bColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code44b' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.Code44bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code37b() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.Code37bColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code37b' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.Code37bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code44aKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.Code44aKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code44aKey' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.Code44aKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code44bKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.Code44bKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code44bKey' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.Code44bKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code37bKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.Code37bKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code37bKey' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.Code37bKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepositCustom() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TaxDepositCustomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepositCustom' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TaxDepositCustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepositLicense() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TaxDepositLicenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepositLicense' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TaxDepositLicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepositLicenseDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TaxDepositLicenseDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepositLicenseDate' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TaxDepositLicenseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingWarehouseCustomsRegionID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.SavingWarehouseCustomsRegionIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingWarehouseCustomsRegionID' in table 'EDE_Cargoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.SavingWarehouseCustomsRegionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingWarehouseCustomsRegion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.SavingWarehouseCustomsRegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingWarehouseCustomsRegion' in table 'EDE_Cargoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.SavingWarehouseCustomsRegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingWarehouseLicense() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.SavingWarehouseLicenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingWarehouseLicense' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.SavingWarehouseLicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingWarehouseType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.SavingWarehouseTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingWarehouseType' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.SavingWarehouseTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
