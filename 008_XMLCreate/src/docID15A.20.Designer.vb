Partial Public Class docID15A
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HEADERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnReferenceNumber = New Global.System.Data.DataColumn("ReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNumber)
            Me.columnTypeOfDeclaration = New Global.System.Data.DataColumn("TypeOfDeclaration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfDeclaration)
            Me.columnCountryOfDestinationCode = New Global.System.Data.DataColumn("CountryOfDestinationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDestinationCode)
            Me.columnAgreedLocationOfGoodsCode = New Global.System.Data.DataColumn("AgreedLocationOfGoodsCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreedLocationOfGoodsCode)
            Me.columnAgreedLocationOfGoods = New Global.System.Data.DataColumn("AgreedLocationOfGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreedLocationOfGoods)
            Me.columnAgreedLocationOfGoodsLNG = New Global.System.Data.DataColumn("AgreedLocationOfGoodsLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreedLocationOfGoodsLNG)
            Me.columnAuthorizedLocationOfGoodsCode = New Global.System.Data.DataColumn("AuthorizedLocationOfGoodsCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorizedLocationOfGoodsCode)
            Me.columnCountryOfDispatch = New Global.System.Data.DataColumn("CountryOfDispatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDispatch)
            Me.columnInlandTransportMode = New Global.System.Data.DataColumn("InlandTransportMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInlandTransportMode)
            Me.columnTransportModeAtBorder = New Global.System.Data.DataColumn("TransportModeAtBorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportModeAtBorder)
            Me.columnIdentityOfMeansOfTransportCrossingBorder = New Global.System.Data.DataColumn("IdentityOfMeansOfTransportCrossingBorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeansOfTransportCrossingBorder)
            Me.columnIdentityOfMeansOfTransportCrossingBorderLNG = New Global.System.Data.DataColumn("IdentityOfMeansOfTransportCrossingBorderLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeansOfTransportCrossingBorderLNG)
            Me.columnNationalityOfMeansOfTransportCrossingBorder = New Global.System.Data.DataColumn("NationalityOfMeansOfTransportCrossingBorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalityOfMeansOfTransportCrossingBorder)
            Me.columnContainerisedIndicator = New Global.System.Data.DataColumn("ContainerisedIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerisedIndicator)
            Me.columnAcceptanceDate = New Global.System.Data.DataColumn("AcceptanceDate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptanceDate)
            Me.columnTotalNumberOfItems = New Global.System.Data.DataColumn("TotalNumberOfItems", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalNumberOfItems)
            Me.columnTotalNumberOfPackages = New Global.System.Data.DataColumn("TotalNumberOfPackages", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalNumberOfPackages)
            Me.columnTotalGrossMass = New Global.System.Data.DataColumn("TotalGrossMass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGrossMass)
            Me.columnDeclarationDate = New Global.System.Data.DataColumn("DeclarationDate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationDate)
            Me.columnDeclarationPlace = New Global.System.Data.DataColumn("DeclarationPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationPlace)
            Me.columnDeclarationPlaceLNG = New Global.System.Data.DataColumn("DeclarationPlaceLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationPlaceLNG)
            Me.columnSpecificCircumstanceIndicator = New Global.System.Data.DataColumn("SpecificCircumstanceIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecificCircumstanceIndicator)
            Me.columnTransportCharges = New Global.System.Data.DataColumn("TransportCharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportCharges)
            Me.columnCommercialReferenceNumber = New Global.System.Data.DataColumn("CommercialReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommercialReferenceNumber)
            Me.columnTypeOfDeclarationBox12 = New Global.System.Data.DataColumn("TypeOfDeclarationBox12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfDeclarationBox12)
            Me.columnPlaceOfLoading = New Global.System.Data.DataColumn("PlaceOfLoading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfLoading)
            Me.columnPlaceOfUnloading = New Global.System.Data.DataColumn("PlaceOfUnloading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfUnloading)
            Me.columnAdditionalDeclarationDate = New Global.System.Data.DataColumn("AdditionalDeclarationDate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalDeclarationDate)
            Me.columnFinancialDetails = New Global.System.Data.DataColumn("FinancialDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinancialDetails)
            Me.columnManualEntryNumber = New Global.System.Data.DataColumn("ManualEntryNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualEntryNumber)
            Me.columnManualEntryYear = New Global.System.Data.DataColumn("ManualEntryYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualEntryYear)
            Me.columnIdentityOfMeansOfTransportAtArrival = New Global.System.Data.DataColumn("IdentityOfMeansOfTransportAtArrival", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeansOfTransportAtArrival)
            Me.columnIdentityOfMeansOfTransportAtArrivalLNG = New Global.System.Data.DataColumn("IdentityOfMeansOfTransportAtArrivalLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeansOfTransportAtArrivalLNG)
            Me.columnLoadingPlace = New Global.System.Data.DataColumn("LoadingPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadingPlace)
            Me.columnNationalityOfMeansOfTransportAtArrival = New Global.System.Data.DataColumn("NationalityOfMeansOfTransportAtArrival", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalityOfMeansOfTransportAtArrival)
            Me.columnReferenceNumberAttendance = New Global.System.Data.DataColumn("ReferenceNumberAttendance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNumberAttendance)
            Me.columnDocumentReferenceNumberAttendance = New Global.System.Data.DataColumn("DocumentReferenceNumberAttendance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentReferenceNumberAttendance)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnTransportReference = New Global.System.Data.DataColumn("TransportReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportReference)
            Me.columnArrivalLocationOfGoods = New Global.System.Data.DataColumn("ArrivalLocationOfGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalLocationOfGoods)
            Me.columnArrivalDate = New Global.System.Data.DataColumn("ArrivalDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalDate)
            Me.columnICSLicenseDocumentDate = New Global.System.Data.DataColumn("ICSLicenseDocumentDate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICSLicenseDocumentDate)
            Me.columnMethodOfPayment = New Global.System.Data.DataColumn("MethodOfPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodOfPayment)
            Me.columnNextCustomsReferenceNumber = New Global.System.Data.DataColumn("NextCustomsReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextCustomsReferenceNumber)
            Me.columnReferenceNumber.AllowDBNull = false
            Me.columnReferenceNumber.MaxLength = 22
            Me.columnTypeOfDeclaration.AllowDBNull = false
            Me.columnTypeOfDeclaration.MaxLength = 9
            Me.columnCountryOfDestinationCode.MaxLength = 2
            Me.columnAgreedLocationOfGoodsCode.Caption = "AgreedLocationOfGoods"
            Me.columnAgreedLocationOfGoodsCode.MaxLength = 35
            Me.columnAgreedLocationOfGoods.MaxLength = 35
            Me.columnAgreedLocationOfGoodsLNG.MaxLength = 2
            Me.columnAuthorizedLocationOfGoodsCode.MaxLength = 17
            Me.columnCountryOfDispatch.MaxLength = 2
            Me.columnInlandTransportMode.MaxLength = 2
            Me.columnTransportModeAtBorder.MaxLength = 2
            Me.columnIdentityOfMeansOfTransportCrossingBorder.MaxLength = 27
            Me.columnIdentityOfMeansOfTransportCrossingBorderLNG.MaxLength = 2
            Me.columnNationalityOfMeansOfTransportCrossingBorder.MaxLength = 2
            Me.columnContainerisedIndicator.AllowDBNull = false
            Me.columnContainerisedIndicator.MaxLength = 1
            Me.columnTotalNumberOfItems.AllowDBNull = false
            Me.columnDeclarationDate.AllowDBNull = false
            Me.columnDeclarationPlace.AllowDBNull = false
            Me.columnDeclarationPlace.MaxLength = 35
            Me.columnDeclarationPlaceLNG.MaxLength = 2
            Me.columnSpecificCircumstanceIndicator.MaxLength = 1
            Me.columnTransportCharges.MaxLength = 1
            Me.columnCommercialReferenceNumber.MaxLength = 70
            Me.columnTypeOfDeclarationBox12.AllowDBNull = false
            Me.columnTypeOfDeclarationBox12.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewHEADERRow() As HEADERRow
            Return CType(Me.NewRow,HEADERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HEADERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HEADERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HEADERRowChangedEvent) Is Nothing) Then
                RaiseEvent HEADERRowChanged(Me, New HEADERRowChangeEvent(CType(e.Row,HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HEADERRowChangingEvent) Is Nothing) Then
                RaiseEvent HEADERRowChanging(Me, New HEADERRowChangeEvent(CType(e.Row,HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HEADERRowDeletedEvent) Is Nothing) Then
                RaiseEvent HEADERRowDeleted(Me, New HEADERRowChangeEvent(CType(e.Row,HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HEADERRowDeletingEvent) Is Nothing) Then
                RaiseEvent HEADERRowDeleting(Me, New HEADERRowChangeEvent(CType(e.Row,HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveHEADERRow(ByVal row As HEADERRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As docID15A = New docID15A()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "HEADERDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MESSAGERow
        Inherits Global.System.Data.DataRow
        
        Private tableMESSAGE As MESSAGEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMESSAGE = CType(Me.Table,MESSAGEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageSender() As String
            Get
                Return CType(Me(Me.tableMESSAGE.MessageSenderColumn),String)
            End Get
            Set
                Me(Me.tableMESSAGE.MessageSenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageRecipient() As String
            Get
                Return CType(Me(Me.tableMESSAGE.MessageRecipientColumn),String)
            End Get
            Set
                Me(Me.tableMESSAGE.MessageRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateOfPreparation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMESSAGE.DateOfPreparationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfPreparation' in table 'MESSAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMESSAGE.DateOfPreparationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeOfPreparation() As String
            Get
                Return CType(Me(Me.tableMESSAGE.TimeOfPreparationColumn),String)
            End Get
            Set
                Me(Me.tableMESSAGE.TimeOfPreparationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Priority() As String
            Get
                Try 
                    Return CType(Me(Me.tableMESSAGE.PriorityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priority' in table 'MESSAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMESSAGE.PriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestIndicator() As String
            Get
                Try 
                    Return CType(Me(Me.tableMESSAGE.TestIndicatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestIndicator' in table 'MESSAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMESSAGE.TestIndicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageIdentification() As String
            Get
                Try 
                    Return CType(Me(Me.tableMESSAGE.MessageIdentificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageIdentification' in table 'MESSAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMESSAGE.MessageIdentificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageType() As String
            Get
                Return CType(Me(Me.tableMESSAGE.MessageTypeColumn),String)
            End Get
            Set
                Me(Me.tableMESSAGE.MessageTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CorrelationIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableMESSAGE.CorrelationIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CorrelationIdentifier' in table 'MESSAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMESSAGE.CorrelationIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateOfPreparationNull() As Boolean
            Return Me.IsNull(Me.tableMESSAGE.DateOfPreparationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateOfPreparationNull()
            Me(Me.tableMESSAGE.DateOfPreparationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPriorityNull() As Boolean
            Return Me.IsNull(Me.tableMESSAGE.PriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPriorityNull()
            Me(Me.tableMESSAGE.PriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTestIndicatorNull() As Boolean
            Return Me.IsNull(Me.tableMESSAGE.TestIndicatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTestIndicatorNull()
            Me(Me.tableMESSAGE.TestIndicatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMessageIdentificationNull() As Boolean
            Return Me.IsNull(Me.tableMESSAGE.MessageIdentificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMessageIdentificationNull()
            Me(Me.tableMESSAGE.MessageIdentificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCorrelationIdentifierNull() As Boolean
            Return Me.IsNull(Me.tableMESSAGE.CorrelationIdentifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCorrelationIdentifierNull()
            Me(Me.tableMESSAGE.CorrelationIdentifierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EXPORTERRow
        Inherits Global.System.Data.DataRow
        
        Private tableEXPORTER As EXPORTERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEXPORTER = CType(Me.Table,EXPORTERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXPORTER.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'EXPORTER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXPORTER.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StreetAndNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXPORTER.StreetAndNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StreetAndNumber' in table 'EXPORTER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXPORTER.StreetAndNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
