Option Strict Off
Option Explicit On

Partial Public Class docEF15
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docEF15"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docEF15.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDeclarationOfExciseTaxesRegistration = New DeclarationOfExciseTaxesRegistrationDataTable()
        MyBase.Tables.Add(Me.tableDeclarationOfExciseTaxesRegistration)
        Me.tableExciseTaxesRow = New ExciseTaxesRowDataTable()
        MyBase.Tables.Add(Me.tableExciseTaxesRow)
        Me.tableSubmittingOperator = New SubmittingOperatorDataTable()
        MyBase.Tables.Add(Me.tableSubmittingOperator)
        Me.tableExciseTaxesDeclaration = New ExciseTaxesDeclarationDataTable()
        MyBase.Tables.Add(Me.tableExciseTaxesDeclaration)
        Me.tableExciseTaxesDeclarationConsignor = New ExciseTaxesDeclarationConsignorDataTable()
        MyBase.Tables.Add(Me.tableExciseTaxesDeclarationConsignor)
        Me.tableExciseTaxesObligee = New ExciseTaxesObligeeDataTable()
        MyBase.Tables.Add(Me.tableExciseTaxesObligee)
        Me.tableObligeeContactDetails = New ObligeeContactDetailsDataTable()
        MyBase.Tables.Add(Me.tableObligeeContactDetails)
        Me.tableExciseTaxesDeclarationConsignee = New ExciseTaxesDeclarationConsigneeDataTable()
        MyBase.Tables.Add(Me.tableExciseTaxesDeclarationConsignee)
        Me.tableConsigneeContactDetails = New ConsigneeContactDetailsDataTable()
        MyBase.Tables.Add(Me.tableConsigneeContactDetails)
        Me.tableSpecialConsignee = New SpecialConsigneeDataTable()
        MyBase.Tables.Add(Me.tableSpecialConsignee)
        Me.tableVesselRegistrationDetails = New VesselRegistrationDetailsDataTable()
        MyBase.Tables.Add(Me.tableVesselRegistrationDetails)
        Me.tableComplementaryConsignees = New ComplementaryConsigneesDataTable()
        MyBase.Tables.Add(Me.tableComplementaryConsignees)
        Me.tableComplementaryConsigneesContactDetails = New ComplementaryConsigneesContactDetailsDataTable()
        MyBase.Tables.Add(Me.tableComplementaryConsigneesContactDetails)
        Me.tableGeneralChemistryDetails = New GeneralChemistryDetailsDataTable()
        MyBase.Tables.Add(Me.tableGeneralChemistryDetails)
        Me.tableDeliveryDetails = New DeliveryDetailsDataTable()
        MyBase.Tables.Add(Me.tableDeliveryDetails)
        Me.tableClearingAgent = New ClearingAgentDataTable()
        MyBase.Tables.Add(Me.tableClearingAgent)
        Me.tableGuaranteeReference = New GuaranteeReferenceDataTable()
        MyBase.Tables.Add(Me.tableGuaranteeReference)
        Me.tableSupplementaryComputationInformation = New SupplementaryComputationInformationDataTable()
        MyBase.Tables.Add(Me.tableSupplementaryComputationInformation)
        Me.tablePreviousDocuments = New PreviousDocumentsDataTable()
        MyBase.Tables.Add(Me.tablePreviousDocuments)
        Me.tablePreviousAsdeDocument = New PreviousAsdeDocumentDataTable()
        MyBase.Tables.Add(Me.tablePreviousAsdeDocument)
        Me.tablePreviousEaadDocument = New PreviousEaadDocumentDataTable()
        MyBase.Tables.Add(Me.tablePreviousEaadDocument)
        Me.tablePreviousStampRequestDocument = New PreviousStampRequestDocumentDataTable()
        MyBase.Tables.Add(Me.tablePreviousStampRequestDocument)
        Me.tablePreviousVehicleArrivalDocument = New PreviousVehicleArrivalDocumentDataTable()
        MyBase.Tables.Add(Me.tablePreviousVehicleArrivalDocument)
        Me.tablePreviousVehicleMovementDocument = New PreviousVehicleMovementDocumentDataTable()
        MyBase.Tables.Add(Me.tablePreviousVehicleMovementDocument)
        Me.tablePreviousExciseTaxesDeclarationDocument = New PreviousExciseTaxesDeclarationDocumentDataTable()
        MyBase.Tables.Add(Me.tablePreviousExciseTaxesDeclarationDocument)
        Me.tableReferenceDocuments = New ReferenceDocumentsDataTable()
        MyBase.Tables.Add(Me.tableReferenceDocuments)
        Me.tableNationalProducts = New NationalProductsDataTable()
        MyBase.Tables.Add(Me.tableNationalProducts)
        Me.tableVehicleDetails = New VehicleDetailsDataTable()
        MyBase.Tables.Add(Me.tableVehicleDetails)
        Me.tableVehicleInventory = New VehicleInventoryDataTable()
        MyBase.Tables.Add(Me.tableVehicleInventory)
        Me.tableTaxComputation = New TaxComputationDataTable()
        MyBase.Tables.Add(Me.tableTaxComputation)
        Me.tableROOT = New ROOTDataTable()
        MyBase.Tables.Add(Me.tableROOT)
        Me.tableHeader = New HeaderDataTable()
        MyBase.Tables.Add(Me.tableHeader)
        Me.tableSpecialMentions = New SpecialMentionsDataTable()
        MyBase.Tables.Add(Me.tableSpecialMentions)
        Me.relationBody_ExciseTaxesRow = New Global.System.Data.DataRelation("Body_ExciseTaxesRow", New Global.System.Data.DataColumn() {Me.tableDeclarationOfExciseTaxesRegistration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableExciseTaxesRow.EFKIDColumn}, false)
        Me.relationBody_ExciseTaxesRow.Nested = true
        Me.Relations.Add(Me.relationBody_ExciseTaxesRow)
        Me.relationExciseTaxesObligee_ObligeeContactDetails = New Global.System.Data.DataRelation("ExciseTaxesObligee_ObligeeContactDetails", New Global.System.Data.DataColumn() {Me.tableExciseTaxesObligee.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tableObligeeContactDetails.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesObligee_ObligeeContactDetails)
        Me.relationExciseTaxesDeclarationConsignee_ConsigneeContactDetails = New Global.System.Data.DataRelation("ExciseTaxesDeclarationConsignee_ConsigneeContactDetails", New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclarationConsignee.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tableConsigneeContactDetails.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclarationConsignee_ConsigneeContactDetails)
        Me.relationExciseTaxesDeclarationConsignee_SpecialConsignee = New Global.System.Data.DataRelation("ExciseTaxesDeclarationConsignee_SpecialConsignee", New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclarationConsignee.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tableSpecialConsignee.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclarationConsignee_SpecialConsignee)
        Me.relationExciseTaxesDeclarationConsignee_VesselRegistrationDetails = New Global.System.Data.DataRelation("ExciseTaxesDeclarationConsignee_VesselRegistrationDetails", New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclarationConsignee.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tableVesselRegistrationDetails.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclarationConsignee_VesselRegistrationDetails)
        Me.relationExciseTaxesRow_SupplementaryComputationInformation = New Global.System.Data.DataRelation("ExciseTaxesRow_SupplementaryComputationInformation", New Global.System.Data.DataColumn() {Me.tableExciseTaxesRow.ExciseTaxesDeclarationRowNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSupplementaryComputationInformation.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesRow_SupplementaryComputationInformation)
        Me.relationExciseTaxesRow_PreviousDocuments = New Global.System.Data.DataRelation("ExciseTaxesRow_PreviousDocuments", New Global.System.Data.DataColumn() {Me.tableExciseTaxesRow.ExciseTaxesDeclarationRowNumberColumn}, New Global.System.Data.DataColumn() {Me.tablePreviousDocuments.ExciseTaxesDeclarationRowNumberColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesRow_PreviousDocuments)
        Me.relationExciseTaxesRow_ReferenceDocuments = New Global.System.Data.DataRelation("ExciseTaxesRow_ReferenceDocuments", New Global.System.Data.DataColumn() {Me.tableExciseTaxesRow.ExciseTaxesDeclarationRowNumberColumn}, New Global.System.Data.DataColumn() {Me.tableReferenceDocuments.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesRow_ReferenceDocuments)
        Me.relationExciseTaxesRow_NationalProducts = New Global.System.Data.DataRelation("ExciseTaxesRow_NationalProducts", New Global.System.Data.DataColumn() {Me.tableExciseTaxesRow.ExciseTaxesDeclarationRowNumberColumn}, New Global.System.Data.DataColumn() {Me.tableNationalProducts.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesRow_NationalProducts)
        Me.relationVehicleDetails_VehicleInventory = New Global.System.Data.DataRelation("VehicleDetails_VehicleInventory", New Global.System.Data.DataColumn() {Me.tableVehicleDetails.DetailRowIDColumn}, New Global.System.Data.DataColumn() {Me.tableVehicleInventory.RowIDColumn}, false)
        Me.Relations.Add(Me.relationVehicleDetails_VehicleInventory)
        Me.relationExciseTaxesRow_VehicleDetails = New Global.System.Data.DataRelation("ExciseTaxesRow_VehicleDetails", New Global.System.Data.DataColumn() {Me.tableExciseTaxesRow.ExciseTaxesDeclarationRowNumberColumn}, New Global.System.Data.DataColumn() {Me.tableVehicleDetails.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesRow_VehicleDetails)
        Me.relationExciseTaxesRow_TaxComputation = New Global.System.Data.DataRelation("ExciseTaxesRow_TaxComputation", New Global.System.Data.DataColumn() {Me.tableExciseTaxesRow.ExciseTaxesDeclarationRowNumberColumn}, New Global.System.Data.DataColumn() {Me.tableTaxComputation.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesRow_TaxComputation)
        Me.relationPreviousDocuments_PreviousAsdeDocument = New Global.System.Data.DataRelation("PreviousDocuments_PreviousAsdeDocument", New Global.System.Data.DataColumn() {Me.tablePreviousDocuments.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreviousAsdeDocument.RowIDColumn}, false)
        Me.Relations.Add(Me.relationPreviousDocuments_PreviousAsdeDocument)
        Me.relationPreviousDocuments_PreviousStampRequestDocument = New Global.System.Data.DataRelation("PreviousDocuments_PreviousStampRequestDocument", New Global.System.Data.DataColumn() {Me.tablePreviousDocuments.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreviousStampRequestDocument.RowIDColumn}, false)
        Me.Relations.Add(Me.relationPreviousDocuments_PreviousStampRequestDocument)
        Me.relationPreviousDocuments_PreviousVehicleArrivalDocument = New Global.System.Data.DataRelation("PreviousDocuments_PreviousVehicleArrivalDocument", New Global.System.Data.DataColumn() {Me.tablePreviousDocuments.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreviousVehicleArrivalDocument.RowIDColumn}, false)
        Me.Relations.Add(Me.relationPreviousDocuments_PreviousVehicleArrivalDocument)
        Me.relationPreviousDocuments_PreviousEaadDocument = New Global.System.Data.DataRelation("PreviousDocuments_PreviousEaadDocument", New Global.System.Data.DataColumn() {Me.tablePreviousDocuments.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreviousEaadDocument.RowIDColumn}, false)
        Me.Relations.Add(Me.relationPreviousDocuments_PreviousEaadDocument)
        Me.relationPreviousDocuments_PreviousExciseTaxesDeclarationDocument = New Global.System.Data.DataRelation("PreviousDocuments_PreviousExciseTaxesDeclarationDocument", New Global.System.Data.DataColumn() {Me.tablePreviousDocuments.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreviousExciseTaxesDeclarationDocument.RowIDColumn}, false)
        Me.Relations.Add(Me.relationPreviousDocuments_PreviousExciseTaxesDeclarationDocument)
        Me.relationPreviousDocuments_PreviousVehicleMovementDocument = New Global.System.Data.DataRelation("PreviousDocuments_PreviousVehicleMovementDocument", New Global.System.Data.DataColumn() {Me.tablePreviousDocuments.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tablePreviousVehicleMovementDocument.RowIDColumn}, false)
        Me.Relations.Add(Me.relationPreviousDocuments_PreviousVehicleMovementDocument)
        Me.relationExciseTaxesDeclaration_ClearingAgent = New Global.System.Data.DataRelation("ExciseTaxesDeclaration_ClearingAgent", New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclaration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableClearingAgent.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclaration_ClearingAgent)
        Me.relationExciseTaxesDeclaration_GeneralChemistryDetails = New Global.System.Data.DataRelation("ExciseTaxesDeclaration_GeneralChemistryDetails", New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclaration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableGeneralChemistryDetails.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclaration_GeneralChemistryDetails)
        Me.relationExciseTaxesDeclaration_DeliveryDetails = New Global.System.Data.DataRelation("ExciseTaxesDeclaration_DeliveryDetails", New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclaration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableDeliveryDetails.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclaration_DeliveryDetails)
        Me.relationBody_ExciseTaxesDeclaration = New Global.System.Data.DataRelation("Body_ExciseTaxesDeclaration", New Global.System.Data.DataColumn() {Me.tableDeclarationOfExciseTaxesRegistration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclaration.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationBody_ExciseTaxesDeclaration)
        Me.relationExciseTaxesDeclaration_GuaranteeReference = New Global.System.Data.DataRelation("ExciseTaxesDeclaration_GuaranteeReference", New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclaration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableGuaranteeReference.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclaration_GuaranteeReference)
        Me.relationExciseTaxesDeclarationConsignee_ComplementaryConsignees = New Global.System.Data.DataRelation("ExciseTaxesDeclarationConsignee_ComplementaryConsignees", New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclarationConsignee.RowIDColumn}, New Global.System.Data.DataColumn() {Me.tableComplementaryConsignees.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclarationConsignee_ComplementaryConsignees)
        Me.relationComplementaryConsignees_ComplementaryConsigneesContactDetails = New Global.System.Data.DataRelation("ComplementaryConsignees_ComplementaryConsigneesContactDetails", New Global.System.Data.DataColumn() {Me.tableComplementaryConsignees.DetailRowIDColumn}, New Global.System.Data.DataColumn() {Me.tableComplementaryConsigneesContactDetails.RowIDColumn}, false)
        Me.Relations.Add(Me.relationComplementaryConsignees_ComplementaryConsigneesContactDetails)
        Me.relationExciseTaxesDeclaration_ExciseTaxesObligee = New Global.System.Data.DataRelation("ExciseTaxesDeclaration_ExciseTaxesObligee", New Global.System.Data.DataColumn() {Me.tableDeclarationOfExciseTaxesRegistration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableExciseTaxesObligee.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclaration_ExciseTaxesObligee)
        Me.relationExciseTaxesDeclaration_ExciseTaxesDeclarationConsignor = New Global.System.Data.DataRelation("ExciseTaxesDeclaration_ExciseTaxesDeclarationConsignor", New Global.System.Data.DataColumn() {Me.tableDeclarationOfExciseTaxesRegistration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclarationConsignor.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclaration_ExciseTaxesDeclarationConsignor)
        Me.relationExciseTaxesDeclaration_ExciseTaxesDeclarationConsignee = New Global.System.Data.DataRelation("ExciseTaxesDeclaration_ExciseTaxesDeclarationConsignee", New Global.System.Data.DataColumn() {Me.tableDeclarationOfExciseTaxesRegistration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableExciseTaxesDeclarationConsignee.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclaration_ExciseTaxesDeclarationConsignee)
        Me.relationExciseTaxesDeclaration_SubmittingOperator = New Global.System.Data.DataRelation("ExciseTaxesDeclaration_SubmittingOperator", New Global.System.Data.DataColumn() {Me.tableDeclarationOfExciseTaxesRegistration.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableSubmittingOperator.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesDeclaration_SubmittingOperator)
        Me.relationExciseTaxesRow_SpecialMentions = New Global.System.Data.DataRelation("ExciseTaxesRow_SpecialMentions", New Global.System.Data.DataColumn() {Me.tableExciseTaxesRow.ExciseTaxesDeclarationRowNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSpecialMentions.RowIDColumn}, false)
        Me.Relations.Add(Me.relationExciseTaxesRow_SpecialMentions)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDeclarationOfExciseTaxesRegistration() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeExciseTaxesRow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSubmittingOperator() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeExciseTaxesDeclaration() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeExciseTaxesDeclarationConsignor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeExciseTaxesObligee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeObligeeContactDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeExciseTaxesDeclarationConsignee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConsigneeContactDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSpecialConsignee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVesselRegistrationDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeComplementaryConsignees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeComplementaryConsigneesContactDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeneralChemistryDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDeliveryDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClearingAgent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGuaranteeReference() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSupplementaryComputationInformation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePreviousDocuments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePreviousAsdeDocument() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePreviousEaadDocument() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePreviousStampRequestDocument() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePreviousVehicleArrivalDocument() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePreviousVehicleMovementDocument() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePreviousExciseTaxesDeclarationDocument() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReferenceDocuments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNationalProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehicleDetails() As Boolean
        Return false
    End Function
    
End Class
