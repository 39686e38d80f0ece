'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("docTF15A"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class docTF15A
    Inherits Global.System.Data.DataSet
    
    Private tableMESSAGE As MESSAGEDataTable
    
    Private tableHEADER As HEADERDataTable
    
    Private tableEXPORTER As EXPORTERDataTable
    
    Private tableDESTCUSTOMS As DESTCUSTOMSDataTable
    
    Private tableDEPCUSTOMS As DEPCUSTOMSDataTable
    
    Private tableGOODSITEM As GOODSITEMDataTable
    
    Private tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES As GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable
    
    Private tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
    
    Private tableGOODS_SPECIALMENTIONS As GOODS_SPECIALMENTIONSDataTable
    
    Private tableDECLARANT As DECLARANTDataTable
    
    Private relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_SPECIALMENTIONS As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Private Sub docTF15A_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        If Me.MESSAGE.ExtendedProperties.ContainsKey("ROOT") Then
        Else
            Dim xmlTemp As String = "XMLTAG"
            Dim sequence As String = "SEQUENCE"
            Me.HEADER.ExtendedProperties.Add(xmlTemp, "HEAHEA")
            Me.HEADER.ExtendedProperties.Add(sequence, 0)
            Me.EXPORTER.ExtendedProperties.Add(xmlTemp, "TRACONCO1")
            Me.EXPORTER.ExtendedProperties.Add(sequence, 1)
            Me.DEPCUSTOMS.ExtendedProperties.Add(xmlTemp, "CUSOFFDEPEPT")
            Me.DEPCUSTOMS.ExtendedProperties.Add(sequence, 2)
            Me.DESTCUSTOMS.ExtendedProperties.Add(xmlTemp, "CUSOFFDESEST")
            Me.DESTCUSTOMS.ExtendedProperties.Add(sequence, 3)
            Me.GOODSITEM.ExtendedProperties.Add(xmlTemp, "GOOITEGDS")
            Me.GOODSITEM.ExtendedProperties.Add(sequence, 4)
            Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.ExtendedProperties.Add(xmlTemp, "PREADMREFAR2")
            Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.ExtendedProperties.Add(sequence, 0)
            Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.ExtendedProperties.Add(xmlTemp, "PRODOCDC2")
            Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.ExtendedProperties.Add(sequence, 1)
            Me.GOODS_SPECIALMENTIONS.ExtendedProperties.Add(xmlTemp, "SPEMENMT2")
            Me.GOODS_SPECIALMENTIONS.ExtendedProperties.Add(sequence, 2)
            Me.DECLARANT.ExtendedProperties.Add(xmlTemp, "TRADEC")
            Me.DECLARANT.ExtendedProperties.Add(sequence, 5)
            Me.MESSAGE.ExtendedProperties.Add(xmlTemp, "TF015A")
            Me.MESSAGE.ExtendedProperties.Add("ROOT", "True")
            Me.MESSAGE.MessageSenderColumn.ExtendedProperties.Add(xmlTemp, "MesSenMES3")
            Me.MESSAGE.MessageRecipientColumn.ExtendedProperties.Add(xmlTemp, "MesRecMES6")
            Me.MESSAGE.DateOfPreparationColumn.ExtendedProperties.Add(xmlTemp, "DatOfPreMES9")
            Me.MESSAGE.TimeOfPreparationColumn.ExtendedProperties.Add(xmlTemp, "TimOfPreMES10")
            Me.MESSAGE.TestIndicatorColumn.ExtendedProperties.Add(xmlTemp, "TesIndMES18")
            Me.MESSAGE.MessageIdentificationColumn.ExtendedProperties.Add(xmlTemp, "MesIdeMES19")
            Me.MESSAGE.MessageTypeColumn.ExtendedProperties.Add(xmlTemp, "MesTypMES20")
            Me.HEADER.ReferenceNumberColumn.ExtendedProperties.Add(xmlTemp, "RefNumHEA4")
            Me.HEADER.CountryOfDestinationCodeColumn.ExtendedProperties.Add(xmlTemp, "CouOfDesCodHEA30")
            Me.HEADER.CountryOfDispatchColumn.ExtendedProperties.Add(xmlTemp, "CouOfDisCodHEA55")
            Me.HEADER.TotalNumberOfItemsColumn.ExtendedProperties.Add(xmlTemp, "TotNumOfIteHEA305")
            Me.HEADER.TotalGrossMassColumn.ExtendedProperties.Add(xmlTemp, "TotGroMasHEA307")
            Me.HEADER.DeclarationDateColumn.ExtendedProperties.Add(xmlTemp, "DecDatHEA383")
            Me.HEADER.DeclarationPlaceColumn.ExtendedProperties.Add(xmlTemp, "DecPlaHEA394")
            Me.HEADER.DeclarationPlaceLNGColumn.ExtendedProperties.Add(xmlTemp, "DecPlaHEA394LNG")
            Me.HEADER.TypeOfDeclarationColumn.ExtendedProperties.Add(xmlTemp, "TypOfDecHEA24")
            Me.DECLARANT.NameColumn.ExtendedProperties.Add(xmlTemp, "NamTDE1")
            Me.DECLARANT.StreetAndNumberColumn.ExtendedProperties.Add(xmlTemp, "StrAndNumTDE1")
            Me.DECLARANT.PostalCodeColumn.ExtendedProperties.Add(xmlTemp, "PosCodTDE1")
            Me.DECLARANT.CityColumn.ExtendedProperties.Add(xmlTemp, "CitTDE1")
            Me.DECLARANT.CountryCodeColumn.ExtendedProperties.Add(xmlTemp, "CouCodTDE1")
            Me.DECLARANT.NADLNGColumn.ExtendedProperties.Add(xmlTemp, "TRADECLNG")
            Me.DECLARANT.TINColumn.ExtendedProperties.Add(xmlTemp, "TINTDE1")
            Me.DECLARANT.TINTypeColumn.ExtendedProperties.Add(xmlTemp, "TINTypDECTRA")
            Me.EXPORTER.NameColumn.ExtendedProperties.Add(xmlTemp, "NamCO17")
            Me.EXPORTER.StreetAndNumberColumn.ExtendedProperties.Add(xmlTemp, "StrAndNumCO122")
            Me.EXPORTER.PostalCodeColumn.ExtendedProperties.Add(xmlTemp, "PosCodCO123")
            Me.EXPORTER.CityColumn.ExtendedProperties.Add(xmlTemp, "CitCO124")
            Me.EXPORTER.CountryCodeColumn.ExtendedProperties.Add(xmlTemp, "CouCO125")
            Me.EXPORTER.NADLNGColumn.ExtendedProperties.Add(xmlTemp, "NADLNGCO")
            Me.EXPORTER.TINColumn.ExtendedProperties.Add(xmlTemp, "TINCO159")
            Me.EXPORTER.TINTypeColumn.ExtendedProperties.Add(xmlTemp, "TinTypCO1009")
            Me.DEPCUSTOMS.ReferenceNumberColumn.ExtendedProperties.Add(xmlTemp, "RefNumEPT1")
            Me.DESTCUSTOMS.ReferenceNumberColumn.ExtendedProperties.Add(xmlTemp, "RefNumEST1")
            Me.GOODSITEM.ItemNumberColumn.ExtendedProperties.Add(xmlTemp, "IteNumGDS7")
            Me.GOODSITEM.TypeOfDeclarationColumn.ExtendedProperties.Add(xmlTemp, "DecTypGDS15")
            Me.GOODSITEM.GoodsDescriptionColumn.ExtendedProperties.Add(xmlTemp, "GooDesGDS23")
            Me.GOODSITEM.GoodsDescriptionLNGColumn.ExtendedProperties.Add(xmlTemp, "GooDesGDS23LNG")
            Me.GOODSITEM.GrossMassColumn.ExtendedProperties.Add(xmlTemp, "GroMasGDS46")
            Me.GOODSITEM.NetMassColumn.ExtendedProperties.Add(xmlTemp, "NetMasGDS48")
            Me.GOODSITEM.CountryOfDispatchColumn.ExtendedProperties.Add(xmlTemp, "CouOfDisGDS58")
            Me.GOODSITEM.Commodity_codeColumn.ExtendedProperties.Add(xmlTemp, "ComCodTarCodGDS10")
            Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentTypeColumn.ExtendedProperties.Add(xmlTemp, "PreDocTypAR21")
            Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceColumn.ExtendedProperties.Add(xmlTemp, "PreDocRefAR26")
            Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn.ExtendedProperties.Add(xmlTemp, "PreDocRefLNG")
            Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.AdditionalInformationColumn.ExtendedProperties.Add(xmlTemp, "ComInfPREADMREFGI4")
            Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.AdditionalInformationLNGColumn.ExtendedProperties.Add(xmlTemp, "ComInfLNGPREADMREFGI5")
            Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentTypeColumn.ExtendedProperties.Add(xmlTemp, "DocTypDC21")
            Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceColumn.ExtendedProperties.Add(xmlTemp, "DocRefDC23")
            Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceLNGColumn.ExtendedProperties.Add(xmlTemp, "DocRefDCLNG")
            Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.AdditionalInfoColumn.ExtendedProperties.Add(xmlTemp, "ComInfPRODOCCERGI4")
            Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.AdditionalInfoLNGColumn.ExtendedProperties.Add(xmlTemp, "ComInfLNGPRODOCCERGI5")
            Me.GOODS_SPECIALMENTIONS.AdditionalInformationCodedColumn.ExtendedProperties.Add(xmlTemp, "AddInfCodMT23")
            Me.GOODS_SPECIALMENTIONS.TextColumn.ExtendedProperties.Add(xmlTemp, "AddInfMT21")
            Me.GOODS_SPECIALMENTIONS.TextLNGColumn.ExtendedProperties.Add(xmlTemp, "AddInfMT21LNG")
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("MESSAGE")) Is Nothing) Then
                MyBase.Tables.Add(New MESSAGEDataTable(ds.Tables("MESSAGE")))
            End If
            If (Not (ds.Tables("HEADER")) Is Nothing) Then
                MyBase.Tables.Add(New HEADERDataTable(ds.Tables("HEADER")))
            End If
            If (Not (ds.Tables("EXPORTER")) Is Nothing) Then
                MyBase.Tables.Add(New EXPORTERDataTable(ds.Tables("EXPORTER")))
            End If
            If (Not (ds.Tables("DESTCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New DESTCUSTOMSDataTable(ds.Tables("DESTCUSTOMS")))
            End If
            If (Not (ds.Tables("DEPCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New DEPCUSTOMSDataTable(ds.Tables("DEPCUSTOMS")))
            End If
            If (Not (ds.Tables("GOODSITEM")) Is Nothing) Then
                MyBase.Tables.Add(New GOODSITEMDataTable(ds.Tables("GOODSITEM")))
            End If
            If (Not (ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable(ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")))
            End If
            If (Not (ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable(ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")))
            End If
            If (Not (ds.Tables("GOODS_SPECIALMENTIONS")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_SPECIALMENTIONSDataTable(ds.Tables("GOODS_SPECIALMENTIONS")))
            End If
            If (Not (ds.Tables("DECLARANT")) Is Nothing) Then
                MyBase.Tables.Add(New DECLARANTDataTable(ds.Tables("DECLARANT")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MESSAGE() As MESSAGEDataTable
        Get
            Return Me.tableMESSAGE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HEADER() As HEADERDataTable
        Get
            Return Me.tableHEADER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EXPORTER() As EXPORTERDataTable
        Get
            Return Me.tableEXPORTER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DESTCUSTOMS() As DESTCUSTOMSDataTable
        Get
            Return Me.tableDESTCUSTOMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DEPCUSTOMS() As DEPCUSTOMSDataTable
        Get
            Return Me.tableDEPCUSTOMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODSITEM() As GOODSITEMDataTable
        Get
            Return Me.tableGOODSITEM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_PRODUCEDDOCUMENTSCERTIFICATES() As GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable
        Get
            Return Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_PREVIOUSADMINISTRATIVEREFERENCES() As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
        Get
            Return Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_SPECIALMENTIONS() As GOODS_SPECIALMENTIONSDataTable
        Get
            Return Me.tableGOODS_SPECIALMENTIONS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DECLARANT() As DECLARANTDataTable
        Get
            Return Me.tableDECLARANT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As docTF15A = CType(MyBase.Clone,docTF15A)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("MESSAGE")) Is Nothing) Then
                MyBase.Tables.Add(New MESSAGEDataTable(ds.Tables("MESSAGE")))
            End If
            If (Not (ds.Tables("HEADER")) Is Nothing) Then
                MyBase.Tables.Add(New HEADERDataTable(ds.Tables("HEADER")))
            End If
            If (Not (ds.Tables("EXPORTER")) Is Nothing) Then
                MyBase.Tables.Add(New EXPORTERDataTable(ds.Tables("EXPORTER")))
            End If
            If (Not (ds.Tables("DESTCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New DESTCUSTOMSDataTable(ds.Tables("DESTCUSTOMS")))
            End If
            If (Not (ds.Tables("DEPCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New DEPCUSTOMSDataTable(ds.Tables("DEPCUSTOMS")))
            End If
            If (Not (ds.Tables("GOODSITEM")) Is Nothing) Then
                MyBase.Tables.Add(New GOODSITEMDataTable(ds.Tables("GOODSITEM")))
            End If
            If (Not (ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable(ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")))
            End If
            If (Not (ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable(ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")))
            End If
            If (Not (ds.Tables("GOODS_SPECIALMENTIONS")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_SPECIALMENTIONSDataTable(ds.Tables("GOODS_SPECIALMENTIONS")))
            End If
            If (Not (ds.Tables("DECLARANT")) Is Nothing) Then
                MyBase.Tables.Add(New DECLARANTDataTable(ds.Tables("DECLARANT")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
End Class
