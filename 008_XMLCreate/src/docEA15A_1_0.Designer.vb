Option Strict Off
Option Explicit On

Partial Public Class docEA15A
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GOODSITEMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_PREVIOUSADMINISTRATIVEREFERENCESRows() As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES") Is Nothing) Then
                Return New GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES")),GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_TAXESRows() As GOODS_TAXESRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_TAXES") Is Nothing) Then
                Return New GOODS_TAXESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_TAXES")),GOODS_TAXESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_COMMODITYRows() As GOODS_COMMODITYRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_COMMODITY") Is Nothing) Then
                Return New GOODS_COMMODITYRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_COMMODITY")),GOODS_COMMODITYRow())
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentReference' in table 'GOODS_PREVIOUSADMINISTRAT"& _ 
                            "IVEREFERENCES' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentReferenceLNG' in table 'GOODS_PREVIOUSADMINIST"& _ 
                            "RATIVEREFERENCES' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentMRN' in table 'GOODS_PREVIOUSADMINISTRATIVEREF"& _ 
                            "ERENCES' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentItem' in table 'GOODS_PREVIOUSADMINISTRATIVER"& _ 
                            "EFERENCES' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentQuantity' in table 'GOODS_PREVIOUSADMINISTRATIV"& _ 
                            "EREFERENCES' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentSupUnits' in table 'GOODS_PREVIOUSADMINISTRATIVE"& _ 
                            "REFERENCES' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentSumDecPac' in table 'GOODS_PREVIOUSADMINISTRATIV"& _ 
                            "EREFERENCES' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentBLType' in table 'GOODS_PREVIOUSADMINISTRATIVER"& _ 
                            "EFERENCES' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentBLNumber' in table 'GOODS_PREVIOUSADMINISTRATI"& _ 
                            "VEREFERENCES' is DBNull.", e)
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
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES")),GOODSITEMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES"))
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
    Public Class GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentReferenceLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentReferenceLNG' in table 'GOODS_PRODUCEDDOCUMENTSCERTIFICA"& _ 
                            "TES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentInfo' in table 'GOODS_PRODUCEDDOCUMENTSCERTIFICATES' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentInfoLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInfoLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentInfoLNG' in table 'GOODS_PRODUCEDDOCUMENTSCERTIFICATES'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInfoLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOODSITEMRow() As GOODSITEMRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES")),GOODSITEMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentReferenceLNGNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceLNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentReferenceLNGNull()
            Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceLNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentInfoNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentInfoNull()
            Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentInfoLNGNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInfoLNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentInfoLNGNull()
            Me(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInfoLNGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GOODS_PACKAGESRow
        Inherits Global.System.Data.DataRow
        
        Private tableGOODS_PACKAGES As GOODS_PACKAGESDataTable
        
    End Class
    
End Class
