Partial Public Class docT1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T1_SpecialMentionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalInformation() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_SpecialMentions.AdditionalInformationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalInformation' in table 'T1_SpecialMentions' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_SpecialMentions.AdditionalInformationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExportFromEU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT1_SpecialMentions.ExportFromEUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExportFromEU' in table 'T1_SpecialMentions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_SpecialMentions.ExportFromEUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExportFromTCCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_SpecialMentions.ExportFromTCCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExportFromTCCode' in table 'T1_SpecialMentions' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_SpecialMentions.ExportFromTCCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_SpecialMentions.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_SpecialMentions.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1_CargoesRowParent() As T1_CargoesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T1_Cargoes_T1_SpecialMentions")),T1_CargoesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T1_Cargoes_T1_SpecialMentions"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpecialMentionIDNull() As Boolean
            Return Me.IsNull(Me.tableT1_SpecialMentions.SpecialMentionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpecialMentionIDNull()
            Me(Me.tableT1_SpecialMentions.SpecialMentionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpecialMentionCodeNull() As Boolean
            Return Me.IsNull(Me.tableT1_SpecialMentions.SpecialMentionCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpecialMentionCodeNull()
            Me(Me.tableT1_SpecialMentions.SpecialMentionCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdditionalInformationNull() As Boolean
            Return Me.IsNull(Me.tableT1_SpecialMentions.AdditionalInformationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdditionalInformationNull()
            Me(Me.tableT1_SpecialMentions.AdditionalInformationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExportFromEUNull() As Boolean
            Return Me.IsNull(Me.tableT1_SpecialMentions.ExportFromEUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExportFromEUNull()
            Me(Me.tableT1_SpecialMentions.ExportFromEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExportFromTCCodeNull() As Boolean
            Return Me.IsNull(Me.tableT1_SpecialMentions.ExportFromTCCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExportFromTCCodeNull()
            Me(Me.tableT1_SpecialMentions.ExportFromTCCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T1_SGICodesRow
        Inherits Global.System.Data.DataRow
        
        Private tableT1_SGICodes As T1_SGICodesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT1_SGICodes = CType(Me.Table,T1_SGICodesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_SGICodes.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_SGICodes.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SGICodeSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_SGICodes.SGICodeSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_SGICodes.SGICodeSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SGICode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_SGICodes.SGICodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGICode' in table 'T1_SGICodes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_SGICodes.SGICodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SGICodeID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableT1_SGICodes.SGICodeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGICodeID' in table 'T1_SGICodes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_SGICodes.SGICodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SGIQuantity() As Decimal
            Get
                Return CType(Me(Me.tableT1_SGICodes.SGIQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableT1_SGICodes.SGIQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_SGICodes.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_SGICodes.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1_CargoesRowParent() As T1_CargoesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T1_Cargoes_T1_SGICodes")),T1_CargoesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T1_Cargoes_T1_SGICodes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSGICodeNull() As Boolean
            Return Me.IsNull(Me.tableT1_SGICodes.SGICodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSGICodeNull()
            Me(Me.tableT1_SGICodes.SGICodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSGICodeIDNull() As Boolean
            Return Me.IsNull(Me.tableT1_SGICodes.SGICodeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSGICodeIDNull()
            Me(Me.tableT1_SGICodes.SGICodeIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T1_CargoValueRow
        Inherits Global.System.Data.DataRow
        
        Private tableT1_CargoValue As T1_CargoValueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT1_CargoValue = CType(Me.Table,T1_CargoValueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_CargoValue.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_CargoValue.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoValueID() As Integer
            Get
                Return CType(Me(Me.tableT1_CargoValue.CargoValueIDColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_CargoValue.CargoValueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_CargoValue.CurrencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyID' in table 'T1_CargoValue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_CargoValue.CurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT1_CargoValue.CurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyRate' in table 'T1_CargoValue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_CargoValue.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyNetValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT1_CargoValue.CurrencyNetValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyNetValue' in table 'T1_CargoValue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_CargoValue.CurrencyNetValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NetValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT1_CargoValue.NetValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetValue' in table 'T1_CargoValue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_CargoValue.NetValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_CargoValue.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_CargoValue.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_CargoValue.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'T1_CargoValue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_CargoValue.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1_CargoesRow() As T1_CargoesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T1_Cargoes_T1_CargoValue")),T1_CargoesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T1_Cargoes_T1_CargoValue"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurrencyIDNull() As Boolean
            Return Me.IsNull(Me.tableT1_CargoValue.CurrencyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurrencyIDNull()
            Me(Me.tableT1_CargoValue.CurrencyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurrencyRateNull() As Boolean
            Return Me.IsNull(Me.tableT1_CargoValue.CurrencyRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurrencyRateNull()
            Me(Me.tableT1_CargoValue.CurrencyRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurrencyNetValueNull() As Boolean
            Return Me.IsNull(Me.tableT1_CargoValue.CurrencyNetValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurrencyNetValueNull()
            Me(Me.tableT1_CargoValue.CurrencyNetValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNetValueNull() As Boolean
            Return Me.IsNull(Me.tableT1_CargoValue.NetValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNetValueNull()
            Me(Me.tableT1_CargoValue.NetValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableT1_CargoValue.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableT1_CargoValue.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T1_TaxChargesRow
        Inherits Global.System.Data.DataRow
        
        Private tableT1_TaxCharges As T1_TaxChargesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT1_TaxCharges = CType(Me.Table,T1_TaxChargesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_TaxCharges.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_TaxCharges.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_TaxCharges.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_TaxCharges.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxChargesID() As Integer
            Get
                Return CType(Me(Me.tableT1_TaxCharges.TaxChargesIDColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_TaxCharges.TaxChargesIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_TaxCharges.TaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxID' in table 'T1_TaxCharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_TaxCharges.TaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxFactor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT1_TaxCharges.TaxFactorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxFactor' in table 'T1_TaxCharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_TaxCharges.TaxFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxNetValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT1_TaxCharges.TaxNetValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxNetValue' in table 'T1_TaxCharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_TaxCharges.TaxNetValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxBaseValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT1_TaxCharges.TaxBaseValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxBaseValue' in table 'T1_TaxCharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_TaxCharges.TaxBaseValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChargeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_TaxCharges.ChargeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChargeType' in table 'T1_TaxCharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_TaxCharges.ChargeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_TaxCharges.PaymentTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTerm' in table 'T1_TaxCharges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_TaxCharges.PaymentTermColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
