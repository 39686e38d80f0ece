Partial Public Class docID15A
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GOODSITEMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_SPECIALMENTIONSRows() As GOODS_SPECIALMENTIONSRow()
            If (Me.Table.ChildRelations("GOODSITEM_SPECIALMENTIONS") Is Nothing) Then
                Return New GOODS_SPECIALMENTIONSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_SPECIALMENTIONS")),GOODS_SPECIALMENTIONSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_EXPORTERRows() As GOODS_EXPORTERRow()
            If (Me.Table.ChildRelations("GOODSITEM_ITEMEXPORTER") Is Nothing) Then
                Return New GOODS_EXPORTERRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_ITEMEXPORTER")),GOODS_EXPORTERRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_CONSIGNEERows() As GOODS_CONSIGNEERow()
            If (Me.Table.ChildRelations("GOODSITEM_ITEMCONSIGNEE") Is Nothing) Then
                Return New GOODS_CONSIGNEERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_ITEMCONSIGNEE")),GOODS_CONSIGNEERow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_COMMODITYRows() As GOODS_COMMODITYRow()
            If (Me.Table.ChildRelations("GOODSITEM_COMMODITY") Is Nothing) Then
                Return New GOODS_COMMODITYRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_COMMODITY")),GOODS_COMMODITYRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_TAXESRows() As GOODS_TAXESRow()
            If (Me.Table.ChildRelations("GOODSITEM_TAXES") Is Nothing) Then
                Return New GOODS_TAXESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_TAXES")),GOODS_TAXESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_CONTAINERSRows() As GOODS_CONTAINERSRow()
            If (Me.Table.ChildRelations("GOODSITEM_CONTAINERS") Is Nothing) Then
                Return New GOODS_CONTAINERSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_CONTAINERS")),GOODS_CONTAINERSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_PACKAGESRows() As GOODS_PACKAGESRow()
            If (Me.Table.ChildRelations("GOODSITEM_PACKAGES") Is Nothing) Then
                Return New GOODS_PACKAGESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_PACKAGES")),GOODS_PACKAGESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGoods_VehiclesRows() As Goods_VehiclesRow()
            If (Me.Table.ChildRelations("GOODSITEM_VEHDET") Is Nothing) Then
                Return New Goods_VehiclesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_VEHDET")),Goods_VehiclesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_POSTPONERows() As GOODS_POSTPONERow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_POSTPONE") Is Nothing) Then
                Return New GOODS_POSTPONERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_POSTPONE")),GOODS_POSTPONERow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_ReliefRows() As GOODS_ReliefRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_Relief") Is Nothing) Then
                Return New GOODS_ReliefRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_Relief")),GOODS_ReliefRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGoods_WarehouseRows() As Goods_WarehouseRow()
            If (Me.Table.ChildRelations("GOODSITEM_WAREHOUSE") Is Nothing) Then
                Return New Goods_WarehouseRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_WAREHOUSE")),Goods_WarehouseRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGoods_SupUnitsRows() As Goods_SupUnitsRow()
            If (Me.Table.ChildRelations("GOODSITEM_Goods_SupUnits") Is Nothing) Then
                Return New Goods_SupUnitsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_Goods_SupUnits")),Goods_SupUnitsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_GUARANTEESRows() As GOODS_GUARANTEESRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_GUARANTEES") Is Nothing) Then
                Return New GOODS_GUARANTEESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_GUARANTEES")),GOODS_GUARANTEESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
        Inherits Global.System.Data.DataRow
        
        Private tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = CType(Me.Table,GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemNumber() As Integer
            Get
                Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentType() As String
            Get
                Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentTypeColumn),String)
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentReference' in table 'GOODS_PREVIOUSADMINISTRATIVEREF"& _ 
                            "ERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentReferenceLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentReferenceLNG' in table 'GOODS_PREVIOUSADMINISTRATIV"& _ 
                            "EREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentCategory() As String
            Get
                Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentCategoryColumn),String)
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentMRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentMRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentMRN' in table 'GOODS_PREVIOUSADMINISTRATIVEREFERENC"& _ 
                            "ES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentMRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentItem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentItem' in table 'GOODS_PREVIOUSADMINISTRATIVEREFERENCES"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentQuantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentQuantity' in table 'GOODS_PREVIOUSADMINISTRATIVEREF"& _ 
                            "ERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentSupUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSupUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentSupUnits' in table 'GOODS_PREVIOUSADMINISTRATIVEREF"& _ 
                            "ERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSupUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentSumDecPac() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSumDecPacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentSumDecPac' in table 'GOODS_PREVIOUSADMINISTRATIVEREF"& _ 
                            "ERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSumDecPacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentBLType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentBLType' in table 'GOODS_PREVIOUSADMINISTRATIVEREFEREN"& _ 
                            "CES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentBLNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentBLNumber' in table 'GOODS_PREVIOUSADMINISTRATIVEREFE"& _ 
                            "RENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOODSITEMRow() As GOODSITEMRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("GOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES")),GOODSITEMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("GOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreviousDocumentReferenceNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreviousDocumentReferenceNull()
            Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreviousDocumentReferenceLNGNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreviousDocumentReferenceLNGNull()
            Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreviousDocumentMRNNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentMRNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreviousDocumentMRNNull()
            Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentMRNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreviousDocumentItemNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreviousDocumentItemNull()
            Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreviousDocumentQuantityNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreviousDocumentQuantityNull()
            Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreviousDocumentSupUnitsNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSupUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreviousDocumentSupUnitsNull()
            Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSupUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreviousDocumentSumDecPacNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSumDecPacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreviousDocumentSumDecPacNull()
            Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSumDecPacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreviousDocumentBLTypeNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreviousDocumentBLTypeNull()
            Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreviousDocumentBLNumberNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreviousDocumentBLNumberNull()
            Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
        Inherits Global.System.Data.DataRow
        
        Private tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES As GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = CType(Me.Table,GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemNumber() As Integer
            Get
                Return CType(Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.ItemNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.ItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentType() As String
            Get
                Return CType(Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentTypeColumn),String)
            End Get
            Set
                Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentReference() As String
            Get
                Return CType(Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceColumn),String)
            End Get
            Set
                Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
