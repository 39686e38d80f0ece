Partial Public Class docDX315A
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ENSDETRow
        Inherits Global.System.Data.DataRow
        
        Private tableENSDET As ENSDETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GID() As Integer
            Get
                Return CType(Me(Me.tableENSDET.GIDColumn),Integer)
            End Get
            Set
                Me(Me.tableENSDET.GIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DID() As Integer
            Get
                Return CType(Me(Me.tableENSDET.DIDColumn),Integer)
            End Get
            Set
                Me(Me.tableENSDET.DIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiCusDatRefDetMRN7() As String
            Get
                Try 
                    Return CType(Me(Me.tableENSDET.GiCusDatRefDetMRN7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GiCusDatRefDetMRN7' in table 'ENSDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENSDET.GiCusDatRefDetMRN7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ENSRowParent() As ENSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ENS_ENSDET")),ENSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ENS_ENSDET"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiCusDatRefDetMRN7Null() As Boolean
            Return Me.IsNull(Me.tableENSDET.GiCusDatRefDetMRN7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiCusDatRefDetMRN7Null()
            Me(Me.tableENSDET.GiCusDatRefDetMRN7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PREVDOCSRow
        Inherits Global.System.Data.DataRow
        
        Private tablePREVDOCS As PREVDOCSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePREVDOCS = CType(Me.Table,PREVDOCSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GID() As Integer
            Get
                Return CType(Me(Me.tablePREVDOCS.GIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePREVDOCS.GIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DID() As Integer
            Get
                Return CType(Me(Me.tablePREVDOCS.DIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePREVDOCS.DIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreDocTypGIP1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePREVDOCS.PreDocTypGIP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreDocTypGIP1' in table 'PREVDOCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePREVDOCS.PreDocTypGIP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreDocRefGIP1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePREVDOCS.PreDocRefGIP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreDocRefGIP1' in table 'PREVDOCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePREVDOCS.PreDocRefGIP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOODSITEMRow() As GOODSITEMRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("GOODSITEM_PREVDOCS1")),GOODSITEMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("GOODSITEM_PREVDOCS1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreDocTypGIP1Null() As Boolean
            Return Me.IsNull(Me.tablePREVDOCS.PreDocTypGIP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreDocTypGIP1Null()
            Me(Me.tablePREVDOCS.PreDocTypGIP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreDocRefGIP1Null() As Boolean
            Return Me.IsNull(Me.tablePREVDOCS.PreDocRefGIP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreDocRefGIP1Null()
            Me(Me.tablePREVDOCS.PreDocRefGIP1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DECLARANTRow
        Inherits Global.System.Data.DataRow
        
        Private tableDECLARANT As DECLARANTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDECLARANT = CType(Me.Table,DECLARANTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NamPLD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDECLARANT.NamPLD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NamPLD1' in table 'DECLARANT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDECLARANT.NamPLD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StrAndNumPLD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDECLARANT.StrAndNumPLD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StrAndNumPLD1' in table 'DECLARANT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDECLARANT.StrAndNumPLD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PosCodPLD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDECLARANT.PosCodPLD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosCodPLD1' in table 'DECLARANT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDECLARANT.PosCodPLD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CitPLD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDECLARANT.CitPLD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CitPLD1' in table 'DECLARANT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDECLARANT.CitPLD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CouCodPLD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDECLARANT.CouCodPLD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CouCodPLD1' in table 'DECLARANT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDECLARANT.CouCodPLD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERLODSUMDECLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDECLARANT.PERLODSUMDECLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERLODSUMDECLNG' in table 'DECLARANT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDECLARANT.PERLODSUMDECLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TINPLD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDECLARANT.TINPLD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TINPLD1' in table 'DECLARANT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDECLARANT.TINPLD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNamPLD1Null() As Boolean
            Return Me.IsNull(Me.tableDECLARANT.NamPLD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNamPLD1Null()
            Me(Me.tableDECLARANT.NamPLD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStrAndNumPLD1Null() As Boolean
            Return Me.IsNull(Me.tableDECLARANT.StrAndNumPLD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStrAndNumPLD1Null()
            Me(Me.tableDECLARANT.StrAndNumPLD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPosCodPLD1Null() As Boolean
            Return Me.IsNull(Me.tableDECLARANT.PosCodPLD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPosCodPLD1Null()
            Me(Me.tableDECLARANT.PosCodPLD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCitPLD1Null() As Boolean
            Return Me.IsNull(Me.tableDECLARANT.CitPLD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCitPLD1Null()
            Me(Me.tableDECLARANT.CitPLD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCouCodPLD1Null() As Boolean
            Return Me.IsNull(Me.tableDECLARANT.CouCodPLD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCouCodPLD1Null()
            Me(Me.tableDECLARANT.CouCodPLD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPERLODSUMDECLNGNull() As Boolean
            Return Me.IsNull(Me.tableDECLARANT.PERLODSUMDECLNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPERLODSUMDECLNGNull()
            Me(Me.tableDECLARANT.PERLODSUMDECLNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTINPLD1Null() As Boolean
            Return Me.IsNull(Me.tableDECLARANT.TINPLD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTINPLD1Null()
            Me(Me.tableDECLARANT.TINPLD1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CARRIERRow
        Inherits Global.System.Data.DataRow
        
        Private tableCARRIER As CARRIERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARRIER = CType(Me.Table,CARRIERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NamTRACARENT604() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARRIER.NamTRACARENT604Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NamTRACARENT604' in table 'CARRIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARRIER.NamTRACARENT604Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StrNumTRACARENT607() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARRIER.StrNumTRACARENT607Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StrNumTRACARENT607' in table 'CARRIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARRIER.StrNumTRACARENT607Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PstCodTRACARENT606() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARRIER.PstCodTRACARENT606Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PstCodTRACARENT606' in table 'CARRIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARRIER.PstCodTRACARENT606Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CtyTRACARENT603() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARRIER.CtyTRACARENT603Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtyTRACARENT603' in table 'CARRIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARRIER.CtyTRACARENT603Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CouCodTRACARENT605() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARRIER.CouCodTRACARENT605Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CouCodTRACARENT605' in table 'CARRIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARRIER.CouCodTRACARENT605Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRACARENT601LNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARRIER.TRACARENT601LNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRACARENT601LNG' in table 'CARRIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARRIER.TRACARENT601LNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TINTRACARENT602() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARRIER.TINTRACARENT602Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TINTRACARENT602' in table 'CARRIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARRIER.TINTRACARENT602Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNamTRACARENT604Null() As Boolean
            Return Me.IsNull(Me.tableCARRIER.NamTRACARENT604Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNamTRACARENT604Null()
            Me(Me.tableCARRIER.NamTRACARENT604Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStrNumTRACARENT607Null() As Boolean
            Return Me.IsNull(Me.tableCARRIER.StrNumTRACARENT607Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStrNumTRACARENT607Null()
            Me(Me.tableCARRIER.StrNumTRACARENT607Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPstCodTRACARENT606Null() As Boolean
            Return Me.IsNull(Me.tableCARRIER.PstCodTRACARENT606Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPstCodTRACARENT606Null()
            Me(Me.tableCARRIER.PstCodTRACARENT606Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCtyTRACARENT603Null() As Boolean
            Return Me.IsNull(Me.tableCARRIER.CtyTRACARENT603Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCtyTRACARENT603Null()
            Me(Me.tableCARRIER.CtyTRACARENT603Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCouCodTRACARENT605Null() As Boolean
            Return Me.IsNull(Me.tableCARRIER.CouCodTRACARENT605Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCouCodTRACARENT605Null()
            Me(Me.tableCARRIER.CouCodTRACARENT605Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTRACARENT601LNGNull() As Boolean
            Return Me.IsNull(Me.tableCARRIER.TRACARENT601LNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTRACARENT601LNGNull()
            Me(Me.tableCARRIER.TRACARENT601LNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTINTRACARENT602Null() As Boolean
            Return Me.IsNull(Me.tableCARRIER.TINTRACARENT602Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTINTRACARENT602Null()
            Me(Me.tableCARRIER.TINTRACARENT602Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VESSEL_HEADERRow
        Inherits Global.System.Data.DataRow
        
        Private tableVESSEL_HEADER As VESSEL_HEADERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVESSEL_HEADER = CType(Me.Table,VESSEL_HEADERDataTable)
        End Sub
        
    End Class
    
End Class
