Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("docEF15"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class docEF15
    Inherits Global.System.Data.DataSet
    
    Private tableDeclarationOfExciseTaxesRegistration As DeclarationOfExciseTaxesRegistrationDataTable
    
    Private tableExciseTaxesRow As ExciseTaxesRowDataTable
    
    Private tableSubmittingOperator As SubmittingOperatorDataTable
    
    Private tableExciseTaxesDeclaration As ExciseTaxesDeclarationDataTable
    
    Private tableExciseTaxesDeclarationConsignor As ExciseTaxesDeclarationConsignorDataTable
    
    Private tableExciseTaxesObligee As ExciseTaxesObligeeDataTable
    
    Private tableObligeeContactDetails As ObligeeContactDetailsDataTable
    
    Private tableExciseTaxesDeclarationConsignee As ExciseTaxesDeclarationConsigneeDataTable
    
    Private tableConsigneeContactDetails As ConsigneeContactDetailsDataTable
    
    Private tableSpecialConsignee As SpecialConsigneeDataTable
    
    Private tableVesselRegistrationDetails As VesselRegistrationDetailsDataTable
    
    Private tableComplementaryConsignees As ComplementaryConsigneesDataTable
    
    Private tableComplementaryConsigneesContactDetails As ComplementaryConsigneesContactDetailsDataTable
    
    Private tableGeneralChemistryDetails As GeneralChemistryDetailsDataTable
    
    Private tableDeliveryDetails As DeliveryDetailsDataTable
    
    Private tableClearingAgent As ClearingAgentDataTable
    
    Private tableGuaranteeReference As GuaranteeReferenceDataTable
    
    Private tableSupplementaryComputationInformation As SupplementaryComputationInformationDataTable
    
    Private tablePreviousDocuments As PreviousDocumentsDataTable
    
    Private tablePreviousAsdeDocument As PreviousAsdeDocumentDataTable
    
    Private tablePreviousEaadDocument As PreviousEaadDocumentDataTable
    
    Private tablePreviousStampRequestDocument As PreviousStampRequestDocumentDataTable
    
    Private tablePreviousVehicleArrivalDocument As PreviousVehicleArrivalDocumentDataTable
    
    Private tablePreviousVehicleMovementDocument As PreviousVehicleMovementDocumentDataTable
    
    Private tablePreviousExciseTaxesDeclarationDocument As PreviousExciseTaxesDeclarationDocumentDataTable
    
    Private tableReferenceDocuments As ReferenceDocumentsDataTable
    
    Private tableNationalProducts As NationalProductsDataTable
    
    Private tableVehicleDetails As VehicleDetailsDataTable
    
    Private tableVehicleInventory As VehicleInventoryDataTable
    
    Private tableTaxComputation As TaxComputationDataTable
    
    Private tableROOT As ROOTDataTable
    
    Private tableHeader As HeaderDataTable
    
    Private tableSpecialMentions As SpecialMentionsDataTable
    
    Private relationBody_ExciseTaxesRow As Global.System.Data.DataRelation
    
    Private relationExciseTaxesObligee_ObligeeContactDetails As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclarationConsignee_ConsigneeContactDetails As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclarationConsignee_SpecialConsignee As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclarationConsignee_VesselRegistrationDetails As Global.System.Data.DataRelation
    
    Private relationExciseTaxesRow_SupplementaryComputationInformation As Global.System.Data.DataRelation
    
    Private relationExciseTaxesRow_PreviousDocuments As Global.System.Data.DataRelation
    
    Private relationExciseTaxesRow_ReferenceDocuments As Global.System.Data.DataRelation
    
    Private relationExciseTaxesRow_NationalProducts As Global.System.Data.DataRelation
    
    Private relationVehicleDetails_VehicleInventory As Global.System.Data.DataRelation
    
    Private relationExciseTaxesRow_VehicleDetails As Global.System.Data.DataRelation
    
    Private relationExciseTaxesRow_TaxComputation As Global.System.Data.DataRelation
    
    Private relationPreviousDocuments_PreviousAsdeDocument As Global.System.Data.DataRelation
    
    Private relationPreviousDocuments_PreviousStampRequestDocument As Global.System.Data.DataRelation
    
    Private relationPreviousDocuments_PreviousVehicleArrivalDocument As Global.System.Data.DataRelation
    
    Private relationPreviousDocuments_PreviousEaadDocument As Global.System.Data.DataRelation
    
    Private relationPreviousDocuments_PreviousExciseTaxesDeclarationDocument As Global.System.Data.DataRelation
    
    Private relationPreviousDocuments_PreviousVehicleMovementDocument As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclaration_ClearingAgent As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclaration_GeneralChemistryDetails As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclaration_DeliveryDetails As Global.System.Data.DataRelation
    
    Private relationBody_ExciseTaxesDeclaration As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclaration_GuaranteeReference As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclarationConsignee_ComplementaryConsignees As Global.System.Data.DataRelation
    
    Private relationComplementaryConsignees_ComplementaryConsigneesContactDetails As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclaration_ExciseTaxesObligee As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclaration_ExciseTaxesDeclarationConsignor As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclaration_ExciseTaxesDeclarationConsignee As Global.System.Data.DataRelation
    
    Private relationExciseTaxesDeclaration_SubmittingOperator As Global.System.Data.DataRelation
    
    Private relationExciseTaxesRow_SpecialMentions As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    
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
            If (Not (ds.Tables("DeclarationOfExciseTaxesRegistration")) Is Nothing) Then
                MyBase.Tables.Add(New DeclarationOfExciseTaxesRegistrationDataTable(ds.Tables("DeclarationOfExciseTaxesRegistration")))
            End If
            If (Not (ds.Tables("ExciseTaxesRow")) Is Nothing) Then
                MyBase.Tables.Add(New ExciseTaxesRowDataTable(ds.Tables("ExciseTaxesRow")))
            End If
            If (Not (ds.Tables("SubmittingOperator")) Is Nothing) Then
                MyBase.Tables.Add(New SubmittingOperatorDataTable(ds.Tables("SubmittingOperator")))
            End If
            If (Not (ds.Tables("ExciseTaxesDeclaration")) Is Nothing) Then
                MyBase.Tables.Add(New ExciseTaxesDeclarationDataTable(ds.Tables("ExciseTaxesDeclaration")))
            End If
            If (Not (ds.Tables("ExciseTaxesDeclarationConsignor")) Is Nothing) Then
                MyBase.Tables.Add(New ExciseTaxesDeclarationConsignorDataTable(ds.Tables("ExciseTaxesDeclarationConsignor")))
            End If
            If (Not (ds.Tables("ExciseTaxesObligee")) Is Nothing) Then
                MyBase.Tables.Add(New ExciseTaxesObligeeDataTable(ds.Tables("ExciseTaxesObligee")))
            End If
            If (Not (ds.Tables("ObligeeContactDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ObligeeContactDetailsDataTable(ds.Tables("ObligeeContactDetails")))
            End If
            If (Not (ds.Tables("ExciseTaxesDeclarationConsignee")) Is Nothing) Then
                MyBase.Tables.Add(New ExciseTaxesDeclarationConsigneeDataTable(ds.Tables("ExciseTaxesDeclarationConsignee")))
            End If
            If (Not (ds.Tables("ConsigneeContactDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ConsigneeContactDetailsDataTable(ds.Tables("ConsigneeContactDetails")))
            End If
            If (Not (ds.Tables("SpecialConsignee")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialConsigneeDataTable(ds.Tables("SpecialConsignee")))
            End If
            If (Not (ds.Tables("VesselRegistrationDetails")) Is Nothing) Then
                MyBase.Tables.Add(New VesselRegistrationDetailsDataTable(ds.Tables("VesselRegistrationDetails")))
            End If
            If (Not (ds.Tables("ComplementaryConsignees")) Is Nothing) Then
                MyBase.Tables.Add(New ComplementaryConsigneesDataTable(ds.Tables("ComplementaryConsignees")))
            End If
            If (Not (ds.Tables("ComplementaryConsigneesContactDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ComplementaryConsigneesContactDetailsDataTable(ds.Tables("ComplementaryConsigneesContactDetails")))
            End If
            If (Not (ds.Tables("GeneralChemistryDetails")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralChemistryDetailsDataTable(ds.Tables("GeneralChemistryDetails")))
            End If
            If (Not (ds.Tables("DeliveryDetails")) Is Nothing) Then
                MyBase.Tables.Add(New DeliveryDetailsDataTable(ds.Tables("DeliveryDetails")))
            End If
            If (Not (ds.Tables("ClearingAgent")) Is Nothing) Then
                MyBase.Tables.Add(New ClearingAgentDataTable(ds.Tables("ClearingAgent")))
            End If
            If (Not (ds.Tables("GuaranteeReference")) Is Nothing) Then
                MyBase.Tables.Add(New GuaranteeReferenceDataTable(ds.Tables("GuaranteeReference")))
            End If
            If (Not (ds.Tables("SupplementaryComputationInformation")) Is Nothing) Then
                MyBase.Tables.Add(New SupplementaryComputationInformationDataTable(ds.Tables("SupplementaryComputationInformation")))
            End If
            If (Not (ds.Tables("PreviousDocuments")) Is Nothing) Then
                MyBase.Tables.Add(New PreviousDocumentsDataTable(ds.Tables("PreviousDocuments")))
            End If
            If (Not (ds.Tables("PreviousAsdeDocument")) Is Nothing) Then
                MyBase.Tables.Add(New PreviousAsdeDocumentDataTable(ds.Tables("PreviousAsdeDocument")))
            End If
            If (Not (ds.Tables("PreviousEaadDocument")) Is Nothing) Then
                MyBase.Tables.Add(New PreviousEaadDocumentDataTable(ds.Tables("PreviousEaadDocument")))
            End If
            If (Not (ds.Tables("PreviousStampRequestDocument")) Is Nothing) Then
                MyBase.Tables.Add(New PreviousStampRequestDocumentDataTable(ds.Tables("PreviousStampRequestDocument")))
            End If
            If (Not (ds.Tables("PreviousVehicleArrivalDocument")) Is Nothing) Then
                MyBase.Tables.Add(New PreviousVehicleArrivalDocumentDataTable(ds.Tables("PreviousVehicleArrivalDocument")))
            End If
            If (Not (ds.Tables("PreviousVehicleMovementDocument")) Is Nothing) Then
                MyBase.Tables.Add(New PreviousVehicleMovementDocumentDataTable(ds.Tables("PreviousVehicleMovementDocument")))
            End If
            If (Not (ds.Tables("PreviousExciseTaxesDeclarationDocument")) Is Nothing) Then
                MyBase.Tables.Add(New PreviousExciseTaxesDeclarationDocumentDataTable(ds.Tables("PreviousExciseTaxesDeclarationDocument")))
            End If
            If (Not (ds.Tables("ReferenceDocuments")) Is Nothing) Then
                MyBase.Tables.Add(New ReferenceDocumentsDataTable(ds.Tables("ReferenceDocuments")))
            End If
            If (Not (ds.Tables("NationalProducts")) Is Nothing) Then
                MyBase.Tables.Add(New NationalProductsDataTable(ds.Tables("NationalProducts")))
            End If
            If (Not (ds.Tables("VehicleDetails")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleDetailsDataTable(ds.Tables("VehicleDetails")))
            End If
            If (Not (ds.Tables("VehicleInventory")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleInventoryDataTable(ds.Tables("VehicleInventory")))
            End If
            If (Not (ds.Tables("TaxComputation")) Is Nothing) Then
                MyBase.Tables.Add(New TaxComputationDataTable(ds.Tables("TaxComputation")))
            End If
            If (Not (ds.Tables("ROOT")) Is Nothing) Then
                MyBase.Tables.Add(New ROOTDataTable(ds.Tables("ROOT")))
            End If
            If (Not (ds.Tables("Header")) Is Nothing) Then
                MyBase.Tables.Add(New HeaderDataTable(ds.Tables("Header")))
            End If
            If (Not (ds.Tables("SpecialMentions")) Is Nothing) Then
                MyBase.Tables.Add(New SpecialMentionsDataTable(ds.Tables("SpecialMentions")))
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
    Public ReadOnly Property DeclarationOfExciseTaxesRegistration() As DeclarationOfExciseTaxesRegistrationDataTable
        Get
            Return Me.tableDeclarationOfExciseTaxesRegistration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExciseTaxesRow() As ExciseTaxesRowDataTable
        Get
            Return Me.tableExciseTaxesRow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubmittingOperator() As SubmittingOperatorDataTable
        Get
            Return Me.tableSubmittingOperator
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExciseTaxesDeclaration() As ExciseTaxesDeclarationDataTable
        Get
            Return Me.tableExciseTaxesDeclaration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExciseTaxesDeclarationConsignor() As ExciseTaxesDeclarationConsignorDataTable
        Get
            Return Me.tableExciseTaxesDeclarationConsignor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExciseTaxesObligee() As ExciseTaxesObligeeDataTable
        Get
            Return Me.tableExciseTaxesObligee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ObligeeContactDetails() As ObligeeContactDetailsDataTable
        Get
            Return Me.tableObligeeContactDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExciseTaxesDeclarationConsignee() As ExciseTaxesDeclarationConsigneeDataTable
        Get
            Return Me.tableExciseTaxesDeclarationConsignee
        End Get
    End Property
    
    Private Sub docEF15_Initialized(ByVal sender As Object, ByVal e As Global.System.EventArgs) Handles Me.Initialized
        If (Not ROOT.ExtendedProperties.ContainsKey("ROOT")) Then
            Dim xmlTagAttributeName As String = "XMLTAG"
            
            Dim subtypeTypeSequenceTuple As String = "SEQUENCE"
            
            ROOT.ExtendedProperties.Add(xmlTagAttributeName, "EF15A")
            
            ROOT.ExtendedProperties.Add("ROOT", true)
            
            ROOT.ExtendedProperties.Add("xmlns:ns3", "http://www.icisnet.gr/emcs/v1.03/tms")
            
            ROOT.ExtendedProperties.Add("xmlns:ns2", "http://www.icisnet.gr/emcs/phase3/v2.00/doc")
            
            ROOT.ExtendedProperties.Add("xmlns", "http://www.icisnet.gr/emcs/v1.03/ef15/ie")
            
            Header.ExtendedProperties.Add(xmlTagAttributeName, "Header")
            
            Header.ExtendedProperties.Add(subtypeTypeSequenceTuple, 1)
            
            DeclarationOfExciseTaxesRegistration.ExtendedProperties.Add(xmlTagAttributeName, "DeclarationOfExciseTaxesRegistration")
            
            DeclarationOfExciseTaxesRegistration.ExtendedProperties.Add(subtypeTypeSequenceTuple, 2)
            
            DeclarationOfExciseTaxesRegistration.ExtendedProperties.Add("ROOTTABLE", "Body")
            
            SubmittingOperator.ExtendedProperties.Add(xmlTagAttributeName, "SubmittingOperator")
            
            SubmittingOperator.ExtendedProperties.Add(subtypeTypeSequenceTuple, 0)
            
            ExciseTaxesDeclaration.ExtendedProperties.Add(xmlTagAttributeName, "ExciseTaxesDeclaration")
            
            ExciseTaxesDeclaration.ExtendedProperties.Add(subtypeTypeSequenceTuple, 1)
            
            ExciseTaxesDeclarationConsignor.ExtendedProperties.Add(xmlTagAttributeName, "ExciseTaxesDeclarationConsignor")
            
            ExciseTaxesDeclarationConsignor.ExtendedProperties.Add(subtypeTypeSequenceTuple, 2)
            
            ExciseTaxesObligee.ExtendedProperties.Add(xmlTagAttributeName, "ExciseTaxesObligee")
            
            ExciseTaxesObligee.ExtendedProperties.Add(subtypeTypeSequenceTuple, 3)
            
            ExciseTaxesDeclarationConsignee.ExtendedProperties.Add(xmlTagAttributeName, "ExciseTaxesDeclarationConsignee")
            
            ExciseTaxesDeclarationConsignee.ExtendedProperties.Add(subtypeTypeSequenceTuple, 4)
            
            ExciseTaxesRow.ExtendedProperties.Add(xmlTagAttributeName, "ExciseTaxesRow")
            
            ExciseTaxesRow.ExtendedProperties.Add(subtypeTypeSequenceTuple, 5)
            
            GeneralChemistryDetails.ExtendedProperties.Add(xmlTagAttributeName, "GeneralChemistryDetails")
            
            GeneralChemistryDetails.ExtendedProperties.Add(subtypeTypeSequenceTuple, 0)
            
            DeliveryDetails.ExtendedProperties.Add(xmlTagAttributeName, "DeliveryDetails")
            
            DeliveryDetails.ExtendedProperties.Add(subtypeTypeSequenceTuple, 1)
            
            ClearingAgent.ExtendedProperties.Add(xmlTagAttributeName, "ClearingAgent")
            
            ClearingAgent.ExtendedProperties.Add(subtypeTypeSequenceTuple, 2)
            
            GuaranteeReference.ExtendedProperties.Add(xmlTagAttributeName, "GuaranteeReference")
            
            GuaranteeReference.ExtendedProperties.Add(subtypeTypeSequenceTuple, 3)
            
            ObligeeContactDetails.ExtendedProperties.Add(xmlTagAttributeName, "ObligeeContactDetails")
            
            ObligeeContactDetails.ExtendedProperties.Add(subtypeTypeSequenceTuple, 0)
            
            ConsigneeContactDetails.ExtendedProperties.Add(xmlTagAttributeName, "ConsigneeContactDetails")
            
            ConsigneeContactDetails.ExtendedProperties.Add(subtypeTypeSequenceTuple, 0)
            
            SpecialConsignee.ExtendedProperties.Add(xmlTagAttributeName, "SpecialConsignee")
            
            SpecialConsignee.ExtendedProperties.Add(subtypeTypeSequenceTuple, 1)
            
            VesselRegistrationDetails.ExtendedProperties.Add(xmlTagAttributeName, "VesselRegistrationDetails")
            
            VesselRegistrationDetails.ExtendedProperties.Add(subtypeTypeSequenceTuple, 2)
            
            ComplementaryConsignees.ExtendedProperties.Add(xmlTagAttributeName, "ComplementaryConsignees")
            
            ComplementaryConsignees.ExtendedProperties.Add(subtypeTypeSequenceTuple, 3)
            
            ComplementaryConsigneesContactDetails.ExtendedProperties.Add(xmlTagAttributeName, "ComplementaryConsigneesContactDetails")
            
            ComplementaryConsigneesContactDetails.ExtendedProperties.Add(subtypeTypeSequenceTuple, 0)
            
            SupplementaryComputationInformation.ExtendedProperties.Add(xmlTagAttributeName, "SupplementaryComputationInformation")
            
            SupplementaryComputationInformation.ExtendedProperties.Add(subtypeTypeSequenceTuple, 0)
            
            PreviousDocuments.ExtendedProperties.Add(xmlTagAttributeName, "PreviousDocuments")
            
            PreviousDocuments.ExtendedProperties.Add(subtypeTypeSequenceTuple, 1)
            
            PreviousAsdeDocument.ExtendedProperties.Add(xmlTagAttributeName, "PreviousAsdeDocument")
            
            PreviousAsdeDocument.ExtendedProperties.Add(subtypeTypeSequenceTuple, 0)
            
            PreviousEaadDocument.ExtendedProperties.Add(xmlTagAttributeName, "PreviousEaadDocument")
            
            PreviousEaadDocument.ExtendedProperties.Add(subtypeTypeSequenceTuple, 1)
            
            PreviousStampRequestDocument.ExtendedProperties.Add(xmlTagAttributeName, "PreviousStampRequestDocument")
            
            PreviousStampRequestDocument.ExtendedProperties.Add(subtypeTypeSequenceTuple, 2)
            
            PreviousVehicleArrivalDocument.ExtendedProperties.Add(xmlTagAttributeName, "PreviousVehicleArrivalDocument")
            
            PreviousVehicleArrivalDocument.ExtendedProperties.Add(subtypeTypeSequenceTuple, 3)
            
            PreviousVehicleMovementDocument.ExtendedProperties.Add(xmlTagAttributeName, "PreviousVehicleMovementDocument")
            
            PreviousVehicleMovementDocument.ExtendedProperties.Add(subtypeTypeSequenceTuple, 4)
            
            PreviousExciseTaxesDeclarationDocument.ExtendedProperties.Add(xmlTagAttributeName, "PreviousExciseTaxesDeclarationDocument")
            
            PreviousExciseTaxesDeclarationDocument.ExtendedProperties.Add(subtypeTypeSequenceTuple, 5)
            
            ReferenceDocuments.ExtendedProperties.Add(xmlTagAttributeName, "ReferenceDocuments")
            
            ReferenceDocuments.ExtendedProperties.Add(subtypeTypeSequenceTuple, 2)
            
            NationalProducts.ExtendedProperties.Add(xmlTagAttributeName, "NationalProducts")
            
            NationalProducts.ExtendedProperties.Add(subtypeTypeSequenceTuple, 3)
            
            VehicleDetails.ExtendedProperties.Add(xmlTagAttributeName, "VehicleDetails")
            
            VehicleDetails.ExtendedProperties.Add(subtypeTypeSequenceTuple, 4)
            
            VehicleInventory.ExtendedProperties.Add(xmlTagAttributeName, "VehicleInventory")
            
            VehicleInventory.ExtendedProperties.Add(subtypeTypeSequenceTuple, 0)
            
            TaxComputation.ExtendedProperties.Add(xmlTagAttributeName, "TaxComputation")
            
            TaxComputation.ExtendedProperties.Add(subtypeTypeSequenceTuple, 5)
            
            SpecialMentions.ExtendedProperties.Add(xmlTagAttributeName, "SpecialMentions")
            
            SpecialMentions.ExtendedProperties.Add(subtypeTypeSequenceTuple, 6)
            
            For Each tableEF15 As DataTable In Me.Tables
                If (tableEF15.TableName = "Header") Then
                    
                    For Each columnEF15 As DataColumn In tableEF15.Columns
                        
                        If ((Not (columnEF15.ColumnName = "EFKID")) _
                                    And (Not (columnEF15.ColumnName = "RowID")) _
                                    And (Not (columnEF15.ColumnName = "DetailRowID"))) Then
                            
                            columnEF15.ExtendedProperties.Add(xmlTagAttributeName, "ns3:" & columnEF15.ColumnName)
                            
                        End If
                        
                    Next
                    
                Else
                    
                    For Each columnEF15 As DataColumn In tableEF15.Columns
                        
                        If ((Not (columnEF15.ColumnName = "EFKID")) _
                                    And (Not (columnEF15.ColumnName = "RowID")) _
                                    And (Not (columnEF15.ColumnName = "DetailRowID"))) Then
                            
                            columnEF15.ExtendedProperties.Add(xmlTagAttributeName, columnEF15.ColumnName)
                            
                        End If
                        
                    Next
                    
                End If
                
            Next
            
        End If
        
    End Sub
    
End Class
