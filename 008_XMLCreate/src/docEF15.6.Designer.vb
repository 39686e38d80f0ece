Option Strict Off
Option Explicit On

Partial Public Class docEF15
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PreviousExciseTaxesDeclarationDocumentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeclarationReferenceNumberNull()
            Me(Me.tablePreviousExciseTaxesDeclarationDocument.DeclarationReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExciseTaxesDeclarationRowNumberNull() As Boolean
            Return Me.IsNull(Me.tablePreviousExciseTaxesDeclarationDocument.ExciseTaxesDeclarationRowNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExciseTaxesDeclarationRowNumberNull()
            Me(Me.tablePreviousExciseTaxesDeclarationDocument.ExciseTaxesDeclarationRowNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ReferenceDocumentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableReferenceDocuments As ReferenceDocumentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReferenceDocuments = CType(Me.Table,ReferenceDocumentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Return CType(Me(Me.tableReferenceDocuments.RowIDColumn),Integer)
            End Get
            Set
                Me(Me.tableReferenceDocuments.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailRowID() As Integer
            Get
                Return CType(Me(Me.tableReferenceDocuments.DetailRowIDColumn),Integer)
            End Get
            Set
                Me(Me.tableReferenceDocuments.DetailRowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferenceDocumentId() As String
            Get
                Try 
                    Return CType(Me(Me.tableReferenceDocuments.ReferenceDocumentIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceDocumentId' in table 'ReferenceDocuments' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferenceDocuments.ReferenceDocumentIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferenceDocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableReferenceDocuments.ReferenceDocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceDocumentNumber' in table 'ReferenceDocuments' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableReferenceDocuments.ReferenceDocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExciseTaxesRowRow() As ExciseTaxesRowRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ExciseTaxesRow_ReferenceDocuments")),ExciseTaxesRowRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ExciseTaxesRow_ReferenceDocuments"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReferenceDocumentIdNull() As Boolean
            Return Me.IsNull(Me.tableReferenceDocuments.ReferenceDocumentIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReferenceDocumentIdNull()
            Me(Me.tableReferenceDocuments.ReferenceDocumentIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReferenceDocumentNumberNull() As Boolean
            Return Me.IsNull(Me.tableReferenceDocuments.ReferenceDocumentNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReferenceDocumentNumberNull()
            Me(Me.tableReferenceDocuments.ReferenceDocumentNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NationalProductsRow
        Inherits Global.System.Data.DataRow
        
        Private tableNationalProducts As NationalProductsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNationalProducts = CType(Me.Table,NationalProductsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNationalProducts.RowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowID' in table 'NationalProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNationalProducts.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NationalProductId() As String
            Get
                Try 
                    Return CType(Me(Me.tableNationalProducts.NationalProductIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalProductId' in table 'NationalProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNationalProducts.NationalProductIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailRowID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNationalProducts.DetailRowIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailRowID' in table 'NationalProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNationalProducts.DetailRowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableNationalProducts.QuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'NationalProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNationalProducts.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExciseTaxesRowRow() As ExciseTaxesRowRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ExciseTaxesRow_NationalProducts")),ExciseTaxesRowRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ExciseTaxesRow_NationalProducts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowIDNull() As Boolean
            Return Me.IsNull(Me.tableNationalProducts.RowIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowIDNull()
            Me(Me.tableNationalProducts.RowIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNationalProductIdNull() As Boolean
            Return Me.IsNull(Me.tableNationalProducts.NationalProductIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNationalProductIdNull()
            Me(Me.tableNationalProducts.NationalProductIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDetailRowIDNull() As Boolean
            Return Me.IsNull(Me.tableNationalProducts.DetailRowIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDetailRowIDNull()
            Me(Me.tableNationalProducts.DetailRowIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableNationalProducts.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantityNull()
            Me(Me.tableNationalProducts.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VehicleDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableVehicleDetails As VehicleDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVehicleDetails = CType(Me.Table,VehicleDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowID() As Integer
            Get
                Return CType(Me(Me.tableVehicleDetails.RowIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVehicleDetails.RowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailRowID() As Integer
            Get
                Return CType(Me(Me.tableVehicleDetails.DetailRowIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVehicleDetails.DetailRowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FrameNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.FrameNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrameNumber' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.FrameNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarKind() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.CarKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarKind' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.CarKindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImporterCodeOrBrandName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.ImporterCodeOrBrandNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporterCodeOrBrandName' in table 'VehicleDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.ImporterCodeOrBrandNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstAllowanceDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.FirstAllowanceDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstAllowanceDate' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.FirstAllowanceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleFactoryType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.VehicleFactoryTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleFactoryType' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.VehicleFactoryTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleUsedFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.VehicleUsedFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleUsedFlag' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.VehicleUsedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EngineCapacity() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.EngineCapacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngineCapacity' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.EngineCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EngineType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.EngineTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngineType' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.EngineTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FuelType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.FuelTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FuelType' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.FuelTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MakeYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.MakeYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MakeYear' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.MakeYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleModelName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.VehicleModelNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleModelName' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.VehicleModelNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportedDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.ImportedDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportedDate' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.ImportedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryLast() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.CountryLastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryLast' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.CountryLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovalCodeVehicle() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.ApprovalCodeVehicleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalCodeVehicle' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.ApprovalCodeVehicleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovalCodeFactory() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.ApprovalCodeFactoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalCodeFactory' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.ApprovalCodeFactoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovalCodeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.ApprovalCodeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalCodeType' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.ApprovalCodeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VehicleRebateFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.VehicleRebateFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleRebateFlag' in table 'VehicleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.VehicleRebateFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RebatedVehicleRegistrationPlate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleDetails.RebatedVehicleRegistrationPlateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebatedVehicleRegistrationPlate' in table 'VehicleDetails' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleDetails.RebatedVehicleRegistrationPlateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExciseTaxesRowRow() As ExciseTaxesRowRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ExciseTaxesRow_VehicleDetails")),ExciseTaxesRowRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ExciseTaxesRow_VehicleDetails"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFrameNumberNull() As Boolean
            Return Me.IsNull(Me.tableVehicleDetails.FrameNumberColumn)
        End Function
        
    End Class
    
End Class
