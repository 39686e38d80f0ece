Option Strict Off
Option Explicit On

Partial Public Class docEDE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDE_CertificatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableEDE_Certificates As EDE_CertificatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEDE_Certificates = CType(Me.Table,EDE_CertificatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableEDE_Certificates.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEDE_Certificates.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CertificateSeqNr() As Integer
            Get
                Return CType(Me(Me.tableEDE_Certificates.CertificateSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEDE_Certificates.CertificateSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentTypeID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Certificates.DocumentTypeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentTypeID' in table 'EDE_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Certificates.DocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Certificates.DocumentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentType' in table 'EDE_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Certificates.DocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocumentReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Certificates.DocumentReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentReference' in table 'EDE_Certificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Certificates.DocumentReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalInformation() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Certificates.AdditionalInformationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalInformation' in table 'EDE_Certificates' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Certificates.AdditionalInformationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EdeID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEDE_Certificates.EdeIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEDE_Certificates.EdeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDE_CargoesRowParent() As EDE_CargoesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EDE_Cargoes_EDE_Certificates")),EDE_CargoesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EDE_Cargoes_EDE_Certificates"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableEDE_Certificates.DocumentTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentTypeIDNull()
            Me(Me.tableEDE_Certificates.DocumentTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentTypeNull() As Boolean
            Return Me.IsNull(Me.tableEDE_Certificates.DocumentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentTypeNull()
            Me(Me.tableEDE_Certificates.DocumentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocumentReferenceNull() As Boolean
            Return Me.IsNull(Me.tableEDE_Certificates.DocumentReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocumentReferenceNull()
            Me(Me.tableEDE_Certificates.DocumentReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdditionalInformationNull() As Boolean
            Return Me.IsNull(Me.tableEDE_Certificates.AdditionalInformationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdditionalInformationNull()
            Me(Me.tableEDE_Certificates.AdditionalInformationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EDE_CargoesRow
        Inherits Global.System.Data.DataRow
        
        Private tableEDE_Cargoes As EDE_CargoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEDE_Cargoes = CType(Me.Table,EDE_CargoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoSeqNr() As Integer
            Get
                Return CType(Me(Me.tableEDE_Cargoes.CargoSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEDE_Cargoes.CargoSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDispatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.CountryOfDispatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDispatchCode' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.CountryOfDispatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryOfDestinationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.CountryOfDestinationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryOfDestinationCode' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.CountryOfDestinationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Packages() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.PackagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Packages' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.PackagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarksAndNumbers() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.MarksAndNumbersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarksAndNumbers' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.MarksAndNumbersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableEDE_Cargoes.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableEDE_Cargoes.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taric() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TaricColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taric' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TaricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaricB() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TaricBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaricB' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TaricBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaricName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TaricNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaricName' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TaricNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NetMass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.NetMassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetMass' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.NetMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrossMass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.GrossMassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossMass' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.GrossMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.DeclarationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationType' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.DeclarationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatisticalValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.StatisticalValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatisticalValue' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.StatisticalValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportChargesPaymentTypeID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TransportChargesPaymentTypeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransportChargesPaymentTypeID' in table 'EDE_Cargoes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TransportChargesPaymentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportChargesPaymentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.TransportChargesPaymentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransportChargesPaymentType' in table 'EDE_Cargoes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.TransportChargesPaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommercialReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.CommercialReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommercialReference' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.CommercialReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNDangerousGoodsCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.UNDangerousGoodsCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNDangerousGoodsCode' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.UNDangerousGoodsCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EdeID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableEDE_Cargoes.EdeIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEDE_Cargoes.EdeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsignorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorID' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsignorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsignorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorName' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsignorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsignorTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorTIN' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsignorTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorAddressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsignorAddressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorAddressStreet' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsignorAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsignorPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorPostalCode' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsignorPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsignorCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorCityName' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsignorCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsignorCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsignorCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsignorCountryID' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsignorCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsigneeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDE_Cargoes.ConsigneeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeID' in table 'EDE_Cargoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDE_Cargoes.ConsigneeIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
