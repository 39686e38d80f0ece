Option Strict Off
Option Explicit On

Partial Public Class docT1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T1_GuaranteesRow
        Inherits Global.System.Data.DataRow
        
        Private tableT1_Guarantees As T1_GuaranteesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_Guarantees.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_Guarantees.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GuaranteeTypeSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_Guarantees.GuaranteeTypeSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_Guarantees.GuaranteeTypeSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GuaranteeReferenceSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_Guarantees.GuaranteeReferenceSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_Guarantees.GuaranteeReferenceSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GuaranteeReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Guarantees.GuaranteeReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GuaranteeReference' in table 'T1_Guarantees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Guarantees.GuaranteeReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferenceDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Guarantees.ReferenceDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceDetails' in table 'T1_Guarantees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Guarantees.ReferenceDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccessCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Guarantees.AccessCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessCode' in table 'T1_Guarantees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Guarantees.AccessCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NotValidForEC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT1_Guarantees.NotValidForECColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotValidForEC' in table 'T1_Guarantees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Guarantees.NotValidForECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1_GuaranteeTypesRowParent() As T1_GuaranteeTypesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T1_GuaranteeTypes_T1_Guarantees")),T1_GuaranteeTypesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T1_GuaranteeTypes_T1_Guarantees"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGuaranteeReferenceNull() As Boolean
            Return Me.IsNull(Me.tableT1_Guarantees.GuaranteeReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGuaranteeReferenceNull()
            Me(Me.tableT1_Guarantees.GuaranteeReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReferenceDetailsNull() As Boolean
            Return Me.IsNull(Me.tableT1_Guarantees.ReferenceDetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReferenceDetailsNull()
            Me(Me.tableT1_Guarantees.ReferenceDetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccessCodeNull() As Boolean
            Return Me.IsNull(Me.tableT1_Guarantees.AccessCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccessCodeNull()
            Me(Me.tableT1_Guarantees.AccessCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotValidForECNull() As Boolean
            Return Me.IsNull(Me.tableT1_Guarantees.NotValidForECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotValidForECNull()
            Me(Me.tableT1_Guarantees.NotValidForECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetT1_GuaranteesNonValidCountriesRows() As T1_GuaranteesNonValidCountriesRow()
            If (Me.Table.ChildRelations("T1_Guarantees_T1_GuaranteesNonValidCountries") Is Nothing) Then
                Return New T1_GuaranteesNonValidCountriesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("T1_Guarantees_T1_GuaranteesNonValidCountries")),T1_GuaranteesNonValidCountriesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T1_GuaranteesNonValidCountriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableT1_GuaranteesNonValidCountries As T1_GuaranteesNonValidCountriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT1_GuaranteesNonValidCountries = CType(Me.Table,T1_GuaranteesNonValidCountriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_GuaranteesNonValidCountries.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_GuaranteesNonValidCountries.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GuaranteeTypeSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_GuaranteesNonValidCountries.GuaranteeTypeSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_GuaranteesNonValidCountries.GuaranteeTypeSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GuaranteeReferenceSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_GuaranteesNonValidCountries.GuaranteeReferenceSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_GuaranteesNonValidCountries.GuaranteeReferenceSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NonValidCountryID() As String
            Get
                Return CType(Me(Me.tableT1_GuaranteesNonValidCountries.NonValidCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableT1_GuaranteesNonValidCountries.NonValidCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1_GuaranteesRowParent() As T1_GuaranteesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T1_Guarantees_T1_GuaranteesNonValidCountries")),T1_GuaranteesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T1_Guarantees_T1_GuaranteesNonValidCountries"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T1_CustomsRow
        Inherits Global.System.Data.DataRow
        
        Private tableT1_Customs As T1_CustomsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT1_Customs = CType(Me.Table,T1_CustomsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomSeqNr() As String
            Get
                Return CType(Me(Me.tableT1_Customs.CustomSeqNrColumn),String)
            End Get
            Set
                Me(Me.tableT1_Customs.CustomSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomCode() As String
            Get
                Return CType(Me(Me.tableT1_Customs.CustomCodeColumn),String)
            End Get
            Set
                Me(Me.tableT1_Customs.CustomCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArrivalTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT1_Customs.ArrivalTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArrivalTime' in table 'T1_Customs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Customs.ArrivalTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_Customs.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_Customs.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsArrivalTimeNull() As Boolean
            Return Me.IsNull(Me.tableT1_Customs.ArrivalTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetArrivalTimeNull()
            Me(Me.tableT1_Customs.ArrivalTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T1_ContainersRow
        Inherits Global.System.Data.DataRow
        
        Private tableT1_Containers As T1_ContainersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT1_Containers = CType(Me.Table,T1_ContainersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_Containers.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_Containers.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainerSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_Containers.ContainerSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_Containers.ContainerSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainerNo() As String
            Get
                Return CType(Me(Me.tableT1_Containers.ContainerNoColumn),String)
            End Get
            Set
                Me(Me.tableT1_Containers.ContainerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_Containers.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_Containers.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1_CargoesRowParent() As T1_CargoesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T1_Cargoes_T1_Containers")),T1_CargoesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T1_Cargoes_T1_Containers"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T1_CertificatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableT1_Certificates As T1_CertificatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT1_Certificates = CType(Me.Table,T1_CertificatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_Certificates.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_Certificates.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CertificateSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_Certificates.CertificateSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_Certificates.CertificateSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentTypeID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableT1_Certificates.DocumentTypeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentTypeID' in table 'T1_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Certificates.DocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Certificates.DocumentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentType' in table 'T1_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Certificates.DocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Certificates.DocumentReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentReference' in table 'T1_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Certificates.DocumentReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalInformation() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Certificates.AdditionalInformationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalInformation' in table 'T1_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Certificates.AdditionalInformationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_Certificates.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_Certificates.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1_CargoesRowParent() As T1_CargoesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T1_Cargoes_T1_Certificates")),T1_CargoesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T1_Cargoes_T1_Certificates"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableT1_Certificates.DocumentTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentTypeIDNull()
            Me(Me.tableT1_Certificates.DocumentTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentTypeNull() As Boolean
            Return Me.IsNull(Me.tableT1_Certificates.DocumentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentTypeNull()
            Me(Me.tableT1_Certificates.DocumentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentReferenceNull() As Boolean
            Return Me.IsNull(Me.tableT1_Certificates.DocumentReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentReferenceNull()
            Me(Me.tableT1_Certificates.DocumentReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdditionalInformationNull() As Boolean
            Return Me.IsNull(Me.tableT1_Certificates.AdditionalInformationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdditionalInformationNull()
            Me(Me.tableT1_Certificates.AdditionalInformationColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T1_CargoesRow
        Inherits Global.System.Data.DataRow
        
        Private tableT1_Cargoes As T1_CargoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT1_Cargoes = CType(Me.Table,T1_CargoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableT1_Cargoes.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableT1_Cargoes.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDispatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.CountryOfDispatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDispatchCode' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.CountryOfDispatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDestinationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Cargoes.CountryOfDestinationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDestinationCode' in table 'T1_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Cargoes.CountryOfDestinationCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
