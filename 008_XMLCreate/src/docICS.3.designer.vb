Option Strict Off
Option Explicit On

Partial Public Class docICS
    Inherits Global.System.Data.DataSet

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As docICS = New docICS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Private Sub docICS_Initialized(ByVal sender As Object, ByVal e As Global.System.EventArgs) Handles Me.Initialized
        Dim tagKey As String = "XMLTAG"
        Dim sequenceKey As String = "SEQUENCE"
        HEADER.ExtendedProperties.Add(tagKey, "HEAHEA")
        HEADER.ExtendedProperties.Add(sequenceKey, 0)
        Consignor.ExtendedProperties.Add(tagKey, "TRACONCO1")
        Consignor.ExtendedProperties.Add(sequenceKey, 1)
        CONSIGNEE.ExtendedProperties.Add(tagKey, "TRACONCE1")
        CONSIGNEE.ExtendedProperties.Add(sequenceKey, 2)
        NOTIFYPARTY.ExtendedProperties.Add(tagKey, "NOTPAR670")
        NOTIFYPARTY.ExtendedProperties.Add(sequenceKey, 3)
        GOODSITEM.ExtendedProperties.Add(tagKey, "GOOITEGDS")
        GOODSITEM.ExtendedProperties.Add(sequenceKey, 4)
        GOODS_CERTIFICATES.ExtendedProperties.Add(tagKey, "PRODOCDC2")
        GOODS_CERTIFICATES.ExtendedProperties.Add(sequenceKey, 0)
        GOODS_SPECIALMENTIONS.ExtendedProperties.Add(tagKey, "SPEMENMT2")
        GOODS_SPECIALMENTIONS.ExtendedProperties.Add(sequenceKey, 1)
        GOODS_CONSIGNOR.ExtendedProperties.Add(tagKey, "TRACONCO2")
        GOODS_CONSIGNOR.ExtendedProperties.Add(sequenceKey, 2)
        GOODS_COMMODITY.ExtendedProperties.Add(tagKey, "COMCODGODITM")
        GOODS_COMMODITY.ExtendedProperties.Add(sequenceKey, 3)
        GOODS_CONSIGNEE.ExtendedProperties.Add(tagKey, "TRACONCE2")
        GOODS_CONSIGNEE.ExtendedProperties.Add(sequenceKey, 4)
        GOODS_CONTAINERS.ExtendedProperties.Add(tagKey, "CONNR2")
        GOODS_CONTAINERS.ExtendedProperties.Add(sequenceKey, 5)
        GOODS_MEANSOFTRANSPORT.ExtendedProperties.Add(tagKey, "IDEMEATRAGI970")
        GOODS_MEANSOFTRANSPORT.ExtendedProperties.Add(sequenceKey, 6)
        GOODS_PACKAGES.ExtendedProperties.Add(tagKey, "PACGS2")
        GOODS_PACKAGES.ExtendedProperties.Add(sequenceKey, 7)
        GOODS_NOTIFY.ExtendedProperties.Add(tagKey, "PRTNOT640")
        GOODS_NOTIFY.ExtendedProperties.Add(sequenceKey, 8)
        ITINERARY.ExtendedProperties.Add(tagKey, "ITI")
        ITINERARY.ExtendedProperties.Add(sequenceKey, 5)
        LODGINGCUSTOMS.ExtendedProperties.Add(tagKey, "CUSOFFLON")
        LODGINGCUSTOMS.ExtendedProperties.Add(sequenceKey, 6)
        REPRESENTATIVE.ExtendedProperties.Add(tagKey, "TRAREP")
        REPRESENTATIVE.ExtendedProperties.Add(sequenceKey, 7)
        LODGINGPERSON.ExtendedProperties.Add(tagKey, "PERLODSUMDEC")
        LODGINGPERSON.ExtendedProperties.Add(sequenceKey, 8)
        SEALSID.ExtendedProperties.Add(tagKey, "SEAID529")
        SEALSID.ExtendedProperties.Add(sequenceKey, 9)
        FIRSTENTRYCUSTOMS.ExtendedProperties.Add(tagKey, "CUSOFFFENT730")
        FIRSTENTRYCUSTOMS.ExtendedProperties.Add(sequenceKey, 10)
        SUBSEQUENTCUSTOMS.ExtendedProperties.Add(tagKey, "CUSOFFSENT740")
        SUBSEQUENTCUSTOMS.ExtendedProperties.Add(sequenceKey, 11)
        ENTRYCARRIER.ExtendedProperties.Add(tagKey, "TRACARENT601")
        ENTRYCARRIER.ExtendedProperties.Add(sequenceKey, 12)
        Message.ExtendedProperties.Add(tagKey, "CC315A")
        Message.ExtendedProperties.Add("ROOT", "True")
        Message.MessageSenderColumn.ExtendedProperties.Add(tagKey, "MesSenMES3")
        Message.MessageRecipientColumn.ExtendedProperties.Add(tagKey, "MesRecMES6")
        Message.DateOfPreparationColumn.ExtendedProperties.Add(tagKey, "DatOfPreMES9")
        Message.TimeOfPreparationColumn.ExtendedProperties.Add(tagKey, "TimOfPreMES10")
        Message.PriorityColumn.ExtendedProperties.Add(tagKey, "PriMES15")
        Message.TestIndicatorColumn.ExtendedProperties.Add(tagKey, "TesIndMES18")
        Message.MessageIdentificationColumn.ExtendedProperties.Add(tagKey, "MesIdeMES19")
        Message.MessageTypeColumn.ExtendedProperties.Add(tagKey, "MesTypMES20")
        Message.CorrelationIdentifierColumn.ExtendedProperties.Add(tagKey, "CorIdeMES25")
        HEADER.ReferenceNumberColumn.ExtendedProperties.Add(tagKey, "RefNumHEA4")
        HEADER.TransportModeAtBorderColumn.ExtendedProperties.Add(tagKey, "TraModAtBorHEA76")
        HEADER.IdentityOfMeansColumn.ExtendedProperties.Add(tagKey, "IdeOfMeaOfTraCroHEA85")
        HEADER.IdentityOfMeansLNGColumn.ExtendedProperties.Add(tagKey, "IdeOfMeaOfTraCroHEA85LNG")
        HEADER.NationalityOfMeansColumn.ExtendedProperties.Add(tagKey, "NatOfMeaOfTraCroHEA87")
        HEADER.TotalItemsColumn.ExtendedProperties.Add(tagKey, "TotNumOfIteHEA305")
        HEADER.TotalPackagesColumn.ExtendedProperties.Add(tagKey, "TotNumOfPacHEA306")
        HEADER.TotalGrossMassColumn.ExtendedProperties.Add(tagKey, "TotGroMasHEA307")
        HEADER.DeclarationPlaceColumn.ExtendedProperties.Add(tagKey, "DecPlaHEA394")
        HEADER.DeclarationPlaceLNGColumn.ExtendedProperties.Add(tagKey, "DecPlaHEA394LNG")
        HEADER.SpecificCircumstanceColumn.ExtendedProperties.Add(tagKey, "SpeCirIndHEA1")
        HEADER.MethodOfPaymentColumn.ExtendedProperties.Add(tagKey, "TraChaMetOfPayHEA1")
        HEADER.CommercialReferenceColumn.ExtendedProperties.Add(tagKey, "ComRefNumHEA")
        HEADER.ConeyanceReferenceColumn.ExtendedProperties.Add(tagKey, "ConRefNumHEA")
        HEADER.PlaceOfLoadingColumn.ExtendedProperties.Add(tagKey, "PlaLoaGOOITE334")
        HEADER.PlaceOfLoadingLNGColumn.ExtendedProperties.Add(tagKey, "PlaLoaGOOITE334LNG")
        HEADER.PlaceOfUnloadingColumn.ExtendedProperties.Add(tagKey, "PlaUnlGOOITE334")
        HEADER.PlaceOfUnloadingLNGColumn.ExtendedProperties.Add(tagKey, "CodPlUnHEA357LNG")
        HEADER.DeclarationDateAndTimeColumn.ExtendedProperties.Add(tagKey, "DecDatTimHEA114")
        Consignor.NameColumn.ExtendedProperties.Add(tagKey, "NamCO17")
        Consignor.StreetAndNumberColumn.ExtendedProperties.Add(tagKey, "StrAndNumCO122")
        Consignor.PostalCodeColumn.ExtendedProperties.Add(tagKey, "PosCodCO123")
        Consignor.CityColumn.ExtendedProperties.Add(tagKey, "CitCO124")
        Consignor.CountryCodeColumn.ExtendedProperties.Add(tagKey, "CouCO125")
        Consignor.NADLNGColumn.ExtendedProperties.Add(tagKey, "NADLNGCO")
        Consignor.TINColumn.ExtendedProperties.Add(tagKey, "TINCO159")
        CONSIGNEE.NameColumn.ExtendedProperties.Add(tagKey, "NamCE17")
        CONSIGNEE.StreetAndNumberColumn.ExtendedProperties.Add(tagKey, "StrAndNumCE122")
        CONSIGNEE.PostalCodeColumn.ExtendedProperties.Add(tagKey, "PosCodCE123")
        CONSIGNEE.CityColumn.ExtendedProperties.Add(tagKey, "CitCE124")
        CONSIGNEE.CountryCodeColumn.ExtendedProperties.Add(tagKey, "CouCE125")
        CONSIGNEE.NADLNGColumn.ExtendedProperties.Add(tagKey, "NADLNGCE")
        CONSIGNEE.TINColumn.ExtendedProperties.Add(tagKey, "TINCE159")
        NOTIFYPARTY.NameColumn.ExtendedProperties.Add(tagKey, "NamNOTPAR672")
        NOTIFYPARTY.StreetAndNumberColumn.ExtendedProperties.Add(tagKey, "StrNumNOTPAR673")
        NOTIFYPARTY.PostalCodeColumn.ExtendedProperties.Add(tagKey, "PosCodNOTPAR676")
        NOTIFYPARTY.CityColumn.ExtendedProperties.Add(tagKey, "CitNOTPAR674")
        NOTIFYPARTY.CountryCodeColumn.ExtendedProperties.Add(tagKey, "CouCodNOTPAR675")
        NOTIFYPARTY.NADLNGColumn.ExtendedProperties.Add(tagKey, "NOTPAR670LNG")
        NOTIFYPARTY.TINColumn.ExtendedProperties.Add(tagKey, "TINNOTPAR671")
        GOODSITEM.ItemNumberColumn.ExtendedProperties.Add(tagKey, "IteNumGDS7")
        GOODSITEM.GoodsDescriptionColumn.ExtendedProperties.Add(tagKey, "GooDesGDS23")
        GOODSITEM.GoodsDescriptionLNGColumn.ExtendedProperties.Add(tagKey, "GooDesGDS23LNG")
        GOODSITEM.GrossMassColumn.ExtendedProperties.Add(tagKey, "GroMasGDS46")
        GOODSITEM.MethodOfPaymentColumn.ExtendedProperties.Add(tagKey, "MetOfPayGDI12")
        GOODSITEM.CommercialReferenceColumn.ExtendedProperties.Add(tagKey, "ComRefNumGIM1")
        GOODSITEM.UNCodeColumn.ExtendedProperties.Add(tagKey, "UNDanGooCodGDI1")
        GOODSITEM.PlaceOfLoadingColumn.ExtendedProperties.Add(tagKey, "PlaLoaGOOITE333")
        GOODSITEM.PlaceOfLoadingLNGColumn.ExtendedProperties.Add(tagKey, "PlaLoaGOOITE333LNG")
        GOODSITEM.PlaceOfUnloadingColumn.ExtendedProperties.Add(tagKey, "PlaUnlGOOITE333")
        GOODSITEM.PlaceOfUnloadingLNGColumn.ExtendedProperties.Add(tagKey, "PlaUnlGOOITE333LNG")
        GOODS_CERTIFICATES.DocumentTypeColumn.ExtendedProperties.Add(tagKey, "DocTypDC21")
        GOODS_CERTIFICATES.DocumentReferenceColumn.ExtendedProperties.Add(tagKey, "DocRefDC23")
        GOODS_CERTIFICATES.DocumentReferenceLNGColumn.ExtendedProperties.Add(tagKey, "DocRefDCLNG")
        GOODS_SPECIALMENTIONS.AdditionalInformationCodedColumn.ExtendedProperties.Add(tagKey, "AddInfCodMT23")
        GOODS_CONSIGNOR.NameColumn.ExtendedProperties.Add(tagKey, "NamCO27")
        GOODS_CONSIGNOR.StreetAndNumberColumn.ExtendedProperties.Add(tagKey, "StrAndNumCO222")
        GOODS_CONSIGNOR.PostalCodeColumn.ExtendedProperties.Add(tagKey, "PosCodCO223")
        GOODS_CONSIGNOR.CityColumn.ExtendedProperties.Add(tagKey, "CitCO224")
        GOODS_CONSIGNOR.CountryCodeColumn.ExtendedProperties.Add(tagKey, "CouCO225")
        GOODS_CONSIGNOR.NADLNGColumn.ExtendedProperties.Add(tagKey, "NADLNGGTCO")
        GOODS_CONSIGNOR.TINColumn.ExtendedProperties.Add(tagKey, "TINCO259")
        GOODS_COMMODITY.CombinedNomenclatureColumn.ExtendedProperties.Add(tagKey, "ComNomCMD1")
        GOODS_CONSIGNEE.NameColumn.ExtendedProperties.Add(tagKey, "NamCE27")
        GOODS_CONSIGNEE.StreetAndNumberColumn.ExtendedProperties.Add(tagKey, "StrAndNumCE222")
        GOODS_CONSIGNEE.PostalCodeColumn.ExtendedProperties.Add(tagKey, "PosCodCE223")
        GOODS_CONSIGNEE.CityColumn.ExtendedProperties.Add(tagKey, "CitCE224")
        GOODS_CONSIGNEE.CountryCodeColumn.ExtendedProperties.Add(tagKey, "CouCE225")
        GOODS_CONSIGNEE.NADLNGColumn.ExtendedProperties.Add(tagKey, "NADLNGGICE")
        GOODS_CONSIGNEE.TINColumn.ExtendedProperties.Add(tagKey, "TINCE259")
        GOODS_CONTAINERS.ContainerNumberColumn.ExtendedProperties.Add(tagKey, "ConNumNR21")
        GOODS_MEANSOFTRANSPORT.NationalityColumn.ExtendedProperties.Add(tagKey, "NatIDEMEATRAGI973")
        GOODS_MEANSOFTRANSPORT.IdentityOfMeansColumn.ExtendedProperties.Add(tagKey, "IdeMeaTraGIMEATRA971")
        GOODS_MEANSOFTRANSPORT.IdentityOfMeansLNGColumn.ExtendedProperties.Add(tagKey, "IdeMeaTraGIMEATRA972LNG")
        GOODS_PACKAGES.KindOfPackagesColumn.ExtendedProperties.Add(tagKey, "KinOfPacGS23")
        GOODS_PACKAGES.NumberOfPackagesColumn.ExtendedProperties.Add(tagKey, "NumOfPacGS24")
        GOODS_PACKAGES.NumberOfPiecesColumn.ExtendedProperties.Add(tagKey, "NumOfPieGS25")
        GOODS_PACKAGES.MarksAndNumbersColumn.ExtendedProperties.Add(tagKey, "MarNumOfPacGSL21")
        GOODS_PACKAGES.MarksAndNumbersLNGColumn.ExtendedProperties.Add(tagKey, "MarNumOfPacGSL21LNG")
        GOODS_NOTIFY.NameColumn.ExtendedProperties.Add(tagKey, "NamPRTNOT642")
        GOODS_NOTIFY.StreetAndNumberColumn.ExtendedProperties.Add(tagKey, "StrNumPRTNOT646")
        GOODS_NOTIFY.PostalCodeColumn.ExtendedProperties.Add(tagKey, "PstCodPRTNOT644")
        GOODS_NOTIFY.CityColumn.ExtendedProperties.Add(tagKey, "CtyPRTNOT643")
        GOODS_NOTIFY.CountryCodeColumn.ExtendedProperties.Add(tagKey, "CouCodGINOT647")
        GOODS_NOTIFY.NADLNGColumn.ExtendedProperties.Add(tagKey, "PRTNOT640LNG")
        GOODS_NOTIFY.TINColumn.ExtendedProperties.Add(tagKey, "TINPRTNOT641")
        ITINERARY.CountryOfRoutingCodeColumn.ExtendedProperties.Add(tagKey, "CouOfRouCodITI1")
        LODGINGCUSTOMS.ReferenceNumberColumn.ExtendedProperties.Add(tagKey, "RefNumCOL1")
        REPRESENTATIVE.NameColumn.ExtendedProperties.Add(tagKey, "NamTRE1")
        REPRESENTATIVE.StreetAndNumberColumn.ExtendedProperties.Add(tagKey, "StrAndNumTRE1")
        REPRESENTATIVE.PostalCodeColumn.ExtendedProperties.Add(tagKey, "PosCodTRE1")
        REPRESENTATIVE.CityColumn.ExtendedProperties.Add(tagKey, "CitTRE1")
        REPRESENTATIVE.CountryCodeColumn.ExtendedProperties.Add(tagKey, "CouCodTRE1")
        REPRESENTATIVE.NADLNGColumn.ExtendedProperties.Add(tagKey, "TRAREPLNG")
        REPRESENTATIVE.TINColumn.ExtendedProperties.Add(tagKey, "TINTRE1")
        LODGINGPERSON.NameColumn.ExtendedProperties.Add(tagKey, "NamPLD1")
        LODGINGPERSON.StreetAndNumberColumn.ExtendedProperties.Add(tagKey, "StrAndNumPLD1")
        LODGINGPERSON.PostalCodeColumn.ExtendedProperties.Add(tagKey, "PosCodPLD1")
        LODGINGPERSON.CityColumn.ExtendedProperties.Add(tagKey, "CitPLD1")
        LODGINGPERSON.CountryCodeColumn.ExtendedProperties.Add(tagKey, "CouCodPLD1")
        LODGINGPERSON.NADLNGColumn.ExtendedProperties.Add(tagKey, "PERLODSUMDECLNG")
        LODGINGPERSON.TINColumn.ExtendedProperties.Add(tagKey, "TINPLD1")
        SEALSID.SealsIdentityColumn.ExtendedProperties.Add(tagKey, "SeaIdSEAID530")
        SEALSID.SealsIdentityLNGColumn.ExtendedProperties.Add(tagKey, "SeaIdSEAID530LNG")
        FIRSTENTRYCUSTOMS.ReferenceNumberColumn.ExtendedProperties.Add(tagKey, "RefNumCUSOFFFENT731")
        FIRSTENTRYCUSTOMS.ExpectedDateAndTimeColumn.ExtendedProperties.Add(tagKey, "ExpDatOfArrFIRENT733")
        SUBSEQUENTCUSTOMS.ReferenceNumberColumn.ExtendedProperties.Add(tagKey, "RefNumSUBENR909")
        ENTRYCARRIER.NameColumn.ExtendedProperties.Add(tagKey, "NamTRACARENT604")
        ENTRYCARRIER.StreetAndNumberColumn.ExtendedProperties.Add(tagKey, "StrNumTRACARENT607")
        ENTRYCARRIER.PostalCodeColumn.ExtendedProperties.Add(tagKey, "PstCodTRACARENT606")
        ENTRYCARRIER.CityColumn.ExtendedProperties.Add(tagKey, "CtyTRACARENT603")
        ENTRYCARRIER.CountryCodeColumn.ExtendedProperties.Add(tagKey, "CouCodTRACARENT605")
        ENTRYCARRIER.NADLNGColumn.ExtendedProperties.Add(tagKey, "TRACARENT601LNG")
        ENTRYCARRIER.TINColumn.ExtendedProperties.Add(tagKey, "TINTRACARENT602")
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MessageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMessageSender As Global.System.Data.DataColumn
        
        Private columnMessageRecipient As Global.System.Data.DataColumn
        
        Private columnDateOfPreparation As Global.System.Data.DataColumn
        
        Private columnTimeOfPreparation As Global.System.Data.DataColumn
        
        Private columnPriority As Global.System.Data.DataColumn
        
        Private columnTestIndicator As Global.System.Data.DataColumn
        
        Private columnMessageIdentification As Global.System.Data.DataColumn
        
        Private columnMessageType As Global.System.Data.DataColumn
        
        Private columnCorrelationIdentifier As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MESSAGE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageSenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageSender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageRecipientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageRecipient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateOfPreparationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfPreparation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeOfPreparationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeOfPreparation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TestIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestIndicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageIdentificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageIdentification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CorrelationIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorrelationIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MessageRow
            Get
                Return CType(Me.Rows(index),MessageRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessageRowChanging As MessageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessageRowChanged As MessageRowChangeEventHandler
        
    End Class
    
End Class
