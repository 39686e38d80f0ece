Partial Public Class docEDE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDE_PackagesRow
        Inherits Global.System.Data.DataRow
        
        Private tableEDE_Packages As EDE_PackagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPackingIDNull()
            Me(Me.tableEDE_Packages.PackingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPackingDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableEDE_Packages.PackingDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPackingDescriptionNull()
            Me(Me.tableEDE_Packages.PackingDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableEDE_Packages.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantityNull()
            Me(Me.tableEDE_Packages.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EDE_PreviousDocumentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableEDE_PreviousDocuments As EDE_PreviousDocumentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEDE_PreviousDocuments = CType(Me.Table,EDE_PreviousDocumentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableEDE_PreviousDocuments.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentSeqNr() As Integer
            Get
                Return CType(Me(Me.tableEDE_PreviousDocuments.DocumentSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DocumentSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentType() As String
            Get
                Return CType(Me(Me.tableEDE_PreviousDocuments.DocumentTypeColumn),String)
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentTypeKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DocumentTypeKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentTypeKey' in table 'EDE_PreviousDocuments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DocumentTypeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentTypeID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DocumentTypeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentTypeID' in table 'EDE_PreviousDocuments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentReference() As String
            Get
                Return CType(Me(Me.tableEDE_PreviousDocuments.DocumentReferenceColumn),String)
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DocumentReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalInformation() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.AdditionalInformationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalInformation' in table 'EDE_PreviousDocuments' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.AdditionalInformationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EdeID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEDE_PreviousDocuments.EdeIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.EdeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DeclarationYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationYear' in table 'EDE_PreviousDocuments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DeclarationYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationCustom() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DeclarationCustomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationCustom' in table 'EDE_PreviousDocuments' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DeclarationCustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DeclarationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationType' in table 'EDE_PreviousDocuments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DeclarationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DeclarationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationID' in table 'EDE_PreviousDocuments' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DeclarationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationBLType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DeclarationBLTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationBLType' in table 'EDE_PreviousDocuments' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DeclarationBLTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationAWB() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DeclarationAWBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationAWB' in table 'EDE_PreviousDocuments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DeclarationAWBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationQuantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DeclarationQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationQuantity' in table 'EDE_PreviousDocuments' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DeclarationQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationArticle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.DeclarationArticleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationArticle' in table 'EDE_PreviousDocuments' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.DeclarationArticleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditEDEYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.CreditEDEYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditEDEYear' in table 'EDE_PreviousDocuments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.CreditEDEYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditEDECustom() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.CreditEDECustomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditEDECustom' in table 'EDE_PreviousDocuments' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.CreditEDECustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditEDEID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.CreditEDEIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditEDEID' in table 'EDE_PreviousDocuments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.CreditEDEIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditEDEArticle() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.CreditEDEArticleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditEDEArticle' in table 'EDE_PreviousDocuments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.CreditEDEArticleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditEDEMRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.CreditEDEMRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditEDEMRN' in table 'EDE_PreviousDocuments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.CreditEDEMRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditEDEQuantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.CreditEDEQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditEDEQuantity' in table 'EDE_PreviousDocuments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.CreditEDEQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditEDESuppUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.CreditEDESuppUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditEDESuppUnits' in table 'EDE_PreviousDocuments' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.CreditEDESuppUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.T1YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T1Year' in table 'EDE_PreviousDocuments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.T1YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1Custom() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.T1CustomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T1Custom' in table 'EDE_PreviousDocuments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.T1CustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1Nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.T1NrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T1Nr' in table 'EDE_PreviousDocuments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.T1NrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1Article() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.T1ArticleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T1Article' in table 'EDE_PreviousDocuments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.T1ArticleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1MRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_PreviousDocuments.T1MRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T1MRN' in table 'EDE_PreviousDocuments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_PreviousDocuments.T1MRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDE_CargoesRowParent() As EDE_CargoesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EDE_Cargoes_EDE_PreviousDocuments")),EDE_CargoesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EDE_Cargoes_EDE_PreviousDocuments"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentTypeKeyNull() As Boolean
            Return Me.IsNull(Me.tableEDE_PreviousDocuments.DocumentTypeKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentTypeKeyNull()
            Me(Me.tableEDE_PreviousDocuments.DocumentTypeKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableEDE_PreviousDocuments.DocumentTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentTypeIDNull()
            Me(Me.tableEDE_PreviousDocuments.DocumentTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdditionalInformationNull() As Boolean
            Return Me.IsNull(Me.tableEDE_PreviousDocuments.AdditionalInformationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdditionalInformationNull()
            Me(Me.tableEDE_PreviousDocuments.AdditionalInformationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationYearNull() As Boolean
            Return Me.IsNull(Me.tableEDE_PreviousDocuments.DeclarationYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeclarationYearNull()
            Me(Me.tableEDE_PreviousDocuments.DeclarationYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationCustomNull() As Boolean
            Return Me.IsNull(Me.tableEDE_PreviousDocuments.DeclarationCustomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeclarationCustomNull()
            Me(Me.tableEDE_PreviousDocuments.DeclarationCustomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationTypeNull() As Boolean
            Return Me.IsNull(Me.tableEDE_PreviousDocuments.DeclarationTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeclarationTypeNull()
            Me(Me.tableEDE_PreviousDocuments.DeclarationTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationIDNull() As Boolean
            Return Me.IsNull(Me.tableEDE_PreviousDocuments.DeclarationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeclarationIDNull()
            Me(Me.tableEDE_PreviousDocuments.DeclarationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationBLTypeNull() As Boolean
            Return Me.IsNull(Me.tableEDE_PreviousDocuments.DeclarationBLTypeColumn)
        End Function
        
    End Class
    
End Class
