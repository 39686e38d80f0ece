Option Strict Off
Option Explicit On

Partial Public Class docDX315A
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VESSEL_HEADERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdeOfMeaOfTra2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVESSEL_HEADER.IdeOfMeaOfTra2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdeOfMeaOfTra2' in table 'VESSEL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVESSEL_HEADER.IdeOfMeaOfTra2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdeOfMeaOfTra2LNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableVESSEL_HEADER.IdeOfMeaOfTra2LNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdeOfMeaOfTra2LNG' in table 'VESSEL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVESSEL_HEADER.IdeOfMeaOfTra2LNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NatOfMeaOfTra3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVESSEL_HEADER.NatOfMeaOfTra3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NatOfMeaOfTra3' in table 'VESSEL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVESSEL_HEADER.NatOfMeaOfTra3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdeOfMeaOfTra2Null() As Boolean
            Return Me.IsNull(Me.tableVESSEL_HEADER.IdeOfMeaOfTra2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdeOfMeaOfTra2Null()
            Me(Me.tableVESSEL_HEADER.IdeOfMeaOfTra2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdeOfMeaOfTra2LNGNull() As Boolean
            Return Me.IsNull(Me.tableVESSEL_HEADER.IdeOfMeaOfTra2LNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdeOfMeaOfTra2LNGNull()
            Me(Me.tableVESSEL_HEADER.IdeOfMeaOfTra2LNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNatOfMeaOfTra3Null() As Boolean
            Return Me.IsNull(Me.tableVESSEL_HEADER.NatOfMeaOfTra3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNatOfMeaOfTra3Null()
            Me(Me.tableVESSEL_HEADER.NatOfMeaOfTra3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CUSTOMSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCUSTOMS As CUSTOMSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCUSTOMS = CType(Me.Table,CUSTOMSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefNumCUSOFF2077() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMS.RefNumCUSOFF2077Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefNumCUSOFF2077' in table 'CUSTOMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMS.RefNumCUSOFF2077Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRefNumCUSOFF2077Null() As Boolean
            Return Me.IsNull(Me.tableCUSTOMS.RefNumCUSOFF2077Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRefNumCUSOFF2077Null()
            Me(Me.tableCUSTOMS.RefNumCUSOFF2077Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WAREHOUSERow
        Inherits Global.System.Data.DataRow
        
        Private tableWAREHOUSE As WAREHOUSEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWAREHOUSE = CType(Me.Table,WAREHOUSEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WarTypTEMSTOR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableWAREHOUSE.WarTypTEMSTOR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WarTypTEMSTOR1' in table 'WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWAREHOUSE.WarTypTEMSTOR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WarIdeNEWTEMSTO7() As String
            Get
                Try 
                    Return CType(Me(Me.tableWAREHOUSE.WarIdeNEWTEMSTO7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WarIdeNEWTEMSTO7' in table 'WAREHOUSE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWAREHOUSE.WarIdeNEWTEMSTO7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWarTypTEMSTOR1Null() As Boolean
            Return Me.IsNull(Me.tableWAREHOUSE.WarTypTEMSTOR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWarTypTEMSTOR1Null()
            Me(Me.tableWAREHOUSE.WarTypTEMSTOR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWarIdeNEWTEMSTO7Null() As Boolean
            Return Me.IsNull(Me.tableWAREHOUSE.WarIdeNEWTEMSTO7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWarIdeNEWTEMSTO7Null()
            Me(Me.tableWAREHOUSE.WarIdeNEWTEMSTO7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CONTACTRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTACT As CONTACTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTACT = CType(Me.Table,CONTACTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConPer111() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTACT.ConPer111Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConPer111' in table 'CONTACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTACT.ConPer111Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConPerTel333() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTACT.ConPerTel333Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConPerTel333' in table 'CONTACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTACT.ConPerTel333Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConPer111Null() As Boolean
            Return Me.IsNull(Me.tableCONTACT.ConPer111Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConPer111Null()
            Me(Me.tableCONTACT.ConPer111Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConPerTel333Null() As Boolean
            Return Me.IsNull(Me.tableCONTACT.ConPerTel333Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConPerTel333Null()
            Me(Me.tableCONTACT.ConPerTel333Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class COMMODITYRow
        Inherits Global.System.Data.DataRow
        
        Private tableCOMMODITY As COMMODITYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCOMMODITY = CType(Me.Table,COMMODITYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GID() As Integer
            Get
                Return CType(Me(Me.tableCOMMODITY.GIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCOMMODITY.GIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DID() As Integer
            Get
                Return CType(Me(Me.tableCOMMODITY.DIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCOMMODITY.DIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ComNomCMD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOMMODITY.ComNomCMD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComNomCMD1' in table 'COMMODITY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMMODITY.ComNomCMD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOODSITEMRow() As GOODSITEMRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("GOODSITEM_COMMODITY")),GOODSITEMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("GOODSITEM_COMMODITY"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComNomCMD1Null() As Boolean
            Return Me.IsNull(Me.tableCOMMODITY.ComNomCMD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComNomCMD1Null()
            Me(Me.tableCOMMODITY.ComNomCMD1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ContainerRow
        Inherits Global.System.Data.DataRow
        
        Private tableContainer As ContainerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContainer = CType(Me.Table,ContainerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GID() As Integer
            Get
                Return CType(Me(Me.tableContainer.GIDColumn),Integer)
            End Get
            Set
                Me(Me.tableContainer.GIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DID() As Integer
            Get
                Return CType(Me(Me.tableContainer.DIDColumn),Integer)
            End Get
            Set
                Me(Me.tableContainer.DIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConNumNR21() As String
            Get
                Try 
                    Return CType(Me(Me.tableContainer.ConNumNR21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConNumNR21' in table 'Container' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContainer.ConNumNR21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOODSITEMRow() As GOODSITEMRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("GOODSITEM_Container")),GOODSITEMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("GOODSITEM_Container"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConNumNR21Null() As Boolean
            Return Me.IsNull(Me.tableContainer.ConNumNR21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConNumNR21Null()
            Me(Me.tableContainer.ConNumNR21Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SPEMENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPEMENT As SPEMENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPEMENT = CType(Me.Table,SPEMENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GID() As Integer
            Get
                Return CType(Me(Me.tableSPEMENT.GIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSPEMENT.GIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DID() As Integer
            Get
                Return CType(Me(Me.tableSPEMENT.DIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSPEMENT.DIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddInfCodMT23() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPEMENT.AddInfCodMT23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddInfCodMT23' in table 'SPEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPEMENT.AddInfCodMT23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOODSITEMRow() As GOODSITEMRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("GOODSITEM_SPEMENT")),GOODSITEMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("GOODSITEM_SPEMENT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAddInfCodMT23Null() As Boolean
            Return Me.IsNull(Me.tableSPEMENT.AddInfCodMT23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAddInfCodMT23Null()
            Me(Me.tableSPEMENT.AddInfCodMT23Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ConsignorRow
        Inherits Global.System.Data.DataRow
        
        Private tableConsignor As ConsignorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConsignor = CType(Me.Table,ConsignorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GID() As Integer
            Get
                Return CType(Me(Me.tableConsignor.GIDColumn),Integer)
            End Get
            Set
                Me(Me.tableConsignor.GIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DID() As Integer
            Get
                Return CType(Me(Me.tableConsignor.DIDColumn),Integer)
            End Get
            Set
                Me(Me.tableConsignor.DIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NamCO27() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignor.NamCO27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NamCO27' in table 'Consignor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignor.NamCO27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StrAndNumCO222() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignor.StrAndNumCO222Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StrAndNumCO222' in table 'Consignor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignor.StrAndNumCO222Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PosCodCO223() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignor.PosCodCO223Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosCodCO223' in table 'Consignor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignor.PosCodCO223Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CitCO224() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignor.CitCO224Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CitCO224' in table 'Consignor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignor.CitCO224Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CouCO225() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignor.CouCO225Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CouCO225' in table 'Consignor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignor.CouCO225Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NADLNGGTCO() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsignor.NADLNGGTCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NADLNGGTCO' in table 'Consignor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsignor.NADLNGGTCOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
