Partial Public Class docEF15
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PreviousDocumentsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPreviousVehicleMovementDocumentRows() As PreviousVehicleMovementDocumentRow()
            If (Me.Table.ChildRelations("PreviousDocuments_PreviousVehicleMovementDocument") Is Nothing) Then
                Return New PreviousVehicleMovementDocumentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PreviousDocuments_PreviousVehicleMovementDocument")),PreviousVehicleMovementDocumentRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PreviousAsdeDocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tablePreviousAsdeDocument As PreviousAsdeDocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreviousAsdeDocument = CType(Me.Table,PreviousAsdeDocumentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreviousAsdeDocument.RowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowID' in table 'PreviousAsdeDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousAsdeDocument.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AsdeReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreviousAsdeDocument.AsdeReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsdeReferenceNumber' in table 'PreviousAsdeDocument' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousAsdeDocument.AsdeReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AsdeRowNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreviousAsdeDocument.AsdeRowNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsdeRowNumber' in table 'PreviousAsdeDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousAsdeDocument.AsdeRowNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentsRow() As PreviousDocumentsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PreviousDocuments_PreviousAsdeDocument")),PreviousDocumentsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PreviousDocuments_PreviousAsdeDocument"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowIDNull() As Boolean
            Return Me.IsNull(Me.tablePreviousAsdeDocument.RowIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowIDNull()
            Me(Me.tablePreviousAsdeDocument.RowIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAsdeReferenceNumberNull() As Boolean
            Return Me.IsNull(Me.tablePreviousAsdeDocument.AsdeReferenceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAsdeReferenceNumberNull()
            Me(Me.tablePreviousAsdeDocument.AsdeReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAsdeRowNumberNull() As Boolean
            Return Me.IsNull(Me.tablePreviousAsdeDocument.AsdeRowNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAsdeRowNumberNull()
            Me(Me.tablePreviousAsdeDocument.AsdeRowNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PreviousEaadDocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tablePreviousEaadDocument As PreviousEaadDocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreviousEaadDocument = CType(Me.Table,PreviousEaadDocumentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreviousEaadDocument.RowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowID' in table 'PreviousEaadDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousEaadDocument.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AadReferenceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreviousEaadDocument.AadReferenceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AadReferenceCode' in table 'PreviousEaadDocument' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousEaadDocument.AadReferenceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SequenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreviousEaadDocument.SequenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SequenceNumber' in table 'PreviousEaadDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousEaadDocument.SequenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentsRow() As PreviousDocumentsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PreviousDocuments_PreviousEaadDocument")),PreviousDocumentsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PreviousDocuments_PreviousEaadDocument"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowIDNull() As Boolean
            Return Me.IsNull(Me.tablePreviousEaadDocument.RowIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowIDNull()
            Me(Me.tablePreviousEaadDocument.RowIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAadReferenceCodeNull() As Boolean
            Return Me.IsNull(Me.tablePreviousEaadDocument.AadReferenceCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAadReferenceCodeNull()
            Me(Me.tablePreviousEaadDocument.AadReferenceCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSequenceNumberNull() As Boolean
            Return Me.IsNull(Me.tablePreviousEaadDocument.SequenceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSequenceNumberNull()
            Me(Me.tablePreviousEaadDocument.SequenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PreviousStampRequestDocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tablePreviousStampRequestDocument As PreviousStampRequestDocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreviousStampRequestDocument = CType(Me.Table,PreviousStampRequestDocumentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreviousStampRequestDocument.RowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowID' in table 'PreviousStampRequestDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousStampRequestDocument.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreviousStampRequestDocument.DeclarationReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationReferenceNumber' in table 'PreviousStampRequestD"& _ 
                            "ocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousStampRequestDocument.DeclarationReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentsRow() As PreviousDocumentsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PreviousDocuments_PreviousStampRequestDocument")),PreviousDocumentsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PreviousDocuments_PreviousStampRequestDocument"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowIDNull() As Boolean
            Return Me.IsNull(Me.tablePreviousStampRequestDocument.RowIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowIDNull()
            Me(Me.tablePreviousStampRequestDocument.RowIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationReferenceNumberNull() As Boolean
            Return Me.IsNull(Me.tablePreviousStampRequestDocument.DeclarationReferenceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeclarationReferenceNumberNull()
            Me(Me.tablePreviousStampRequestDocument.DeclarationReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PreviousVehicleArrivalDocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tablePreviousVehicleArrivalDocument As PreviousVehicleArrivalDocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreviousVehicleArrivalDocument = CType(Me.Table,PreviousVehicleArrivalDocumentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreviousVehicleArrivalDocument.RowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowID' in table 'PreviousVehicleArrivalDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousVehicleArrivalDocument.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreviousVehicleArrivalDocument.DeclarationReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationReferenceNumber' in table 'PreviousVehicleArrival"& _ 
                            "Document' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousVehicleArrivalDocument.DeclarationReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentsRow() As PreviousDocumentsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PreviousDocuments_PreviousVehicleArrivalDocument")),PreviousDocumentsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PreviousDocuments_PreviousVehicleArrivalDocument"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowIDNull() As Boolean
            Return Me.IsNull(Me.tablePreviousVehicleArrivalDocument.RowIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowIDNull()
            Me(Me.tablePreviousVehicleArrivalDocument.RowIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationReferenceNumberNull() As Boolean
            Return Me.IsNull(Me.tablePreviousVehicleArrivalDocument.DeclarationReferenceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeclarationReferenceNumberNull()
            Me(Me.tablePreviousVehicleArrivalDocument.DeclarationReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PreviousVehicleMovementDocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tablePreviousVehicleMovementDocument As PreviousVehicleMovementDocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreviousVehicleMovementDocument = CType(Me.Table,PreviousVehicleMovementDocumentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreviousVehicleMovementDocument.RowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowID' in table 'PreviousVehicleMovementDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousVehicleMovementDocument.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreviousVehicleMovementDocument.DeclarationReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationReferenceNumber' in table 'PreviousVehicleMovement"& _ 
                            "Document' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousVehicleMovementDocument.DeclarationReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentsRow() As PreviousDocumentsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PreviousDocuments_PreviousVehicleMovementDocument")),PreviousDocumentsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PreviousDocuments_PreviousVehicleMovementDocument"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowIDNull() As Boolean
            Return Me.IsNull(Me.tablePreviousVehicleMovementDocument.RowIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowIDNull()
            Me(Me.tablePreviousVehicleMovementDocument.RowIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationReferenceNumberNull() As Boolean
            Return Me.IsNull(Me.tablePreviousVehicleMovementDocument.DeclarationReferenceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeclarationReferenceNumberNull()
            Me(Me.tablePreviousVehicleMovementDocument.DeclarationReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PreviousExciseTaxesDeclarationDocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tablePreviousExciseTaxesDeclarationDocument As PreviousExciseTaxesDeclarationDocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreviousExciseTaxesDeclarationDocument = CType(Me.Table,PreviousExciseTaxesDeclarationDocumentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreviousExciseTaxesDeclarationDocument.RowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowID' in table 'PreviousExciseTaxesDeclarationDocument' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousExciseTaxesDeclarationDocument.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreviousExciseTaxesDeclarationDocument.DeclarationReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationReferenceNumber' in table 'PreviousExciseTaxesDecl"& _ 
                            "arationDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousExciseTaxesDeclarationDocument.DeclarationReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExciseTaxesDeclarationRowNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreviousExciseTaxesDeclarationDocument.ExciseTaxesDeclarationRowNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExciseTaxesDeclarationRowNumber' in table 'PreviousExciseTaxes"& _ 
                            "DeclarationDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreviousExciseTaxesDeclarationDocument.ExciseTaxesDeclarationRowNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentsRow() As PreviousDocumentsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PreviousDocuments_PreviousExciseTaxesDeclarationDocument")),PreviousDocumentsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PreviousDocuments_PreviousExciseTaxesDeclarationDocument"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowIDNull() As Boolean
            Return Me.IsNull(Me.tablePreviousExciseTaxesDeclarationDocument.RowIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowIDNull()
            Me(Me.tablePreviousExciseTaxesDeclarationDocument.RowIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeclarationReferenceNumberNull() As Boolean
            Return Me.IsNull(Me.tablePreviousExciseTaxesDeclarationDocument.DeclarationReferenceNumberColumn)
        End Function
        
    End Class
    
End Class
