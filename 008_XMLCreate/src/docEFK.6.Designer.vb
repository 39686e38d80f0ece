Option Strict Off
Option Explicit On

Partial Public Class docEFK
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EFK_CargoesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreferenceKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.PreferenceKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreferenceKey' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.PreferenceKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomsProcedureID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.CustomsProcedureIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomsProcedureID' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.CustomsProcedureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomsProcedureKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.CustomsProcedureKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomsProcedureKey' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.CustomsProcedureKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OldCustomsProcedureID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.OldCustomsProcedureIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OldCustomsProcedureID' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.OldCustomsProcedureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OldCustomsProcedureKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.OldCustomsProcedureKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OldCustomsProcedureKey' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.OldCustomsProcedureKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeferredPaymentID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.DeferredPaymentIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeferredPaymentID' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.DeferredPaymentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeferredPaymentKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.DeferredPaymentKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeferredPaymentKey' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.DeferredPaymentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialMentions() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.SpecialMentionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialMentions' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.SpecialMentionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code44a() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.Code44aColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code44a' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.Code44aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code44b() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.Code44bColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code44b' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.Code44bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code37b() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.Code37bColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code37b' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.Code37bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code44aKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.Code44aKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code44aKey' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.Code44aKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code44bKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.Code44bKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code44bKey' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.Code44bKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code37bKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.Code37bKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code37bKey' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.Code37bKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepositCustom() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TaxDepositCustomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepositCustom' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TaxDepositCustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepositLicense() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TaxDepositLicenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepositLicense' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TaxDepositLicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepositLicenseDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TaxDepositLicenseDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepositLicenseDate' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TaxDepositLicenseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingWarehouseCustomsRegionID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.SavingWarehouseCustomsRegionIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingWarehouseCustomsRegionID' in table 'EFK_Cargoes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.SavingWarehouseCustomsRegionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingWarehouseCustomsRegion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.SavingWarehouseCustomsRegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingWarehouseCustomsRegion' in table 'EFK_Cargoes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.SavingWarehouseCustomsRegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingWarehouseLicense() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.SavingWarehouseLicenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingWarehouseLicense' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.SavingWarehouseLicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingWarehouseType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.SavingWarehouseTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingWarehouseType' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.SavingWarehouseTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SavingWarehouseCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.SavingWarehouseCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SavingWarehouseCountry' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.SavingWarehouseCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.CustomIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomID' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.CustomIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TarrifSupplementaryUnitsID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TarrifSupplementaryUnitsIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TarrifSupplementaryUnitsID' in table 'EFK_Cargoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TarrifSupplementaryUnitsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Code43() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.Code43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code43' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.Code43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Plato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.PlatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plato' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.PlatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.CCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CC' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.CCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.PreviousDocumentTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentType' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.PreviousDocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentCustom() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.PreviousDocumentCustomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentCustom' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.PreviousDocumentCustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.PreviousDocumentYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentYear' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.PreviousDocumentYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.PreviousDocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentNumber' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.PreviousDocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentArticle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.PreviousDocumentArticleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentArticle' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.PreviousDocumentArticleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TaxValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxValue' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TaxUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxUnits' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TaxUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearingVat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.ClearingVatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClearingVat' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.ClearingVatColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
