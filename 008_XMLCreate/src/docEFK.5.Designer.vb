Option Strict Off
Option Explicit On

Partial Public Class docEFK
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EFK_OperationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDispatchOfficeNull() As Boolean
            Return Me.IsNull(Me.tableEFK_Operation.DispatchOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDispatchOfficeNull()
            Me(Me.tableEFK_Operation.DispatchOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsManualEntryReferenceNull() As Boolean
            Return Me.IsNull(Me.tableEFK_Operation.ManualEntryReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetManualEntryReferenceNull()
            Me(Me.tableEFK_Operation.ManualEntryReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsManualEntryOfficeNull() As Boolean
            Return Me.IsNull(Me.tableEFK_Operation.ManualEntryOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetManualEntryOfficeNull()
            Me(Me.tableEFK_Operation.ManualEntryOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBrokerSpecialMentionNull() As Boolean
            Return Me.IsNull(Me.tableEFK_Operation.BrokerSpecialMentionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBrokerSpecialMentionNull()
            Me(Me.tableEFK_Operation.BrokerSpecialMentionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMessageIdentificationNull() As Boolean
            Return Me.IsNull(Me.tableEFK_Operation.MessageIdentificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMessageIdentificationNull()
            Me(Me.tableEFK_Operation.MessageIdentificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObligeeIdentificationNull() As Boolean
            Return Me.IsNull(Me.tableEFK_Operation.ObligeeIdentificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObligeeIdentificationNull()
            Me(Me.tableEFK_Operation.ObligeeIdentificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEFK_ConsigneesRows() As EFK_ConsigneesRow()
            If (Me.Table.ChildRelations("EFK_Operation_EFK_Consignees") Is Nothing) Then
                Return New EFK_ConsigneesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("EFK_Operation_EFK_Consignees")),EFK_ConsigneesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EFK_CertificatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableEFK_Certificates As EFK_CertificatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEFK_Certificates = CType(Me.Table,EFK_CertificatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableEFK_Certificates.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEFK_Certificates.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CertificateSeqNr() As Integer
            Get
                Return CType(Me(Me.tableEFK_Certificates.CertificateSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEFK_Certificates.CertificateSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentTypeID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Certificates.DocumentTypeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentTypeID' in table 'EFK_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Certificates.DocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Certificates.DocumentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentType' in table 'EFK_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Certificates.DocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Certificates.DocumentReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentReference' in table 'EFK_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Certificates.DocumentReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFKID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEFK_Certificates.EFKIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEFK_Certificates.EFKIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFK_CargoesRowParent() As EFK_CargoesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EFK_Cargoes_EFK_Certificates")),EFK_CargoesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EFK_Cargoes_EFK_Certificates"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableEFK_Certificates.DocumentTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentTypeIDNull()
            Me(Me.tableEFK_Certificates.DocumentTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentTypeNull() As Boolean
            Return Me.IsNull(Me.tableEFK_Certificates.DocumentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentTypeNull()
            Me(Me.tableEFK_Certificates.DocumentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentReferenceNull() As Boolean
            Return Me.IsNull(Me.tableEFK_Certificates.DocumentReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentReferenceNull()
            Me(Me.tableEFK_Certificates.DocumentReferenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EFK_CargoesRow
        Inherits Global.System.Data.DataRow
        
        Private tableEFK_Cargoes As EFK_CargoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEFK_Cargoes = CType(Me.Table,EFK_CargoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableEFK_Cargoes.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEFK_Cargoes.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDispatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.CountryOfDispatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDispatchCode' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.CountryOfDispatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDestinationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.CountryOfDestinationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDestinationCode' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.CountryOfDestinationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Packages() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.PackagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Packages' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.PackagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarksAndNumbers() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.MarksAndNumbersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarksAndNumbers' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.MarksAndNumbersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableEFK_Cargoes.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableEFK_Cargoes.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taric() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TaricColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taric' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TaricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaricB() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TaricBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaricB' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TaricBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaricName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TaricNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaricName' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TaricNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NetMass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.NetMassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetMass' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.NetMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrossMass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.GrossMassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossMass' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.GrossMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.DeclarationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationType' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.DeclarationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatisticalValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.StatisticalValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatisticalValue' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.StatisticalValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFKID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEFK_Cargoes.EFKIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEFK_Cargoes.EFKIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.ConsignorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorID' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.ConsignorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.ConsignorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorName' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.ConsignorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaricCommercialName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.TaricCommercialNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaricCommercialName' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.TaricCommercialNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.CargoOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoOrigin' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.CargoOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupplementaryUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.SupplementaryUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplementaryUnits' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.SupplementaryUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProductPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.ProductPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductPrice' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.ProductPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WarehouseID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.WarehouseIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WarehouseID' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.WarehouseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WarehouseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEFK_Cargoes.WarehouseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WarehouseName' in table 'EFK_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEFK_Cargoes.WarehouseNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
