Option Strict Off
Option Explicit On

Partial Public Class docEF15
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDeclarationOfExciseTaxesRegistration = CType(MyBase.Tables("DeclarationOfExciseTaxesRegistration"),DeclarationOfExciseTaxesRegistrationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeclarationOfExciseTaxesRegistration) Is Nothing) Then
                Me.tableDeclarationOfExciseTaxesRegistration.InitVars
            End If
        End If
        Me.tableExciseTaxesRow = CType(MyBase.Tables("ExciseTaxesRow"),ExciseTaxesRowDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExciseTaxesRow) Is Nothing) Then
                Me.tableExciseTaxesRow.InitVars
            End If
        End If
        Me.tableSubmittingOperator = CType(MyBase.Tables("SubmittingOperator"),SubmittingOperatorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubmittingOperator) Is Nothing) Then
                Me.tableSubmittingOperator.InitVars
            End If
        End If
        Me.tableExciseTaxesDeclaration = CType(MyBase.Tables("ExciseTaxesDeclaration"),ExciseTaxesDeclarationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExciseTaxesDeclaration) Is Nothing) Then
                Me.tableExciseTaxesDeclaration.InitVars
            End If
        End If
        Me.tableExciseTaxesDeclarationConsignor = CType(MyBase.Tables("ExciseTaxesDeclarationConsignor"),ExciseTaxesDeclarationConsignorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExciseTaxesDeclarationConsignor) Is Nothing) Then
                Me.tableExciseTaxesDeclarationConsignor.InitVars
            End If
        End If
        Me.tableExciseTaxesObligee = CType(MyBase.Tables("ExciseTaxesObligee"),ExciseTaxesObligeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExciseTaxesObligee) Is Nothing) Then
                Me.tableExciseTaxesObligee.InitVars
            End If
        End If
        Me.tableObligeeContactDetails = CType(MyBase.Tables("ObligeeContactDetails"),ObligeeContactDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableObligeeContactDetails) Is Nothing) Then
                Me.tableObligeeContactDetails.InitVars
            End If
        End If
        Me.tableExciseTaxesDeclarationConsignee = CType(MyBase.Tables("ExciseTaxesDeclarationConsignee"),ExciseTaxesDeclarationConsigneeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExciseTaxesDeclarationConsignee) Is Nothing) Then
                Me.tableExciseTaxesDeclarationConsignee.InitVars
            End If
        End If
        Me.tableConsigneeContactDetails = CType(MyBase.Tables("ConsigneeContactDetails"),ConsigneeContactDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsigneeContactDetails) Is Nothing) Then
                Me.tableConsigneeContactDetails.InitVars
            End If
        End If
        Me.tableSpecialConsignee = CType(MyBase.Tables("SpecialConsignee"),SpecialConsigneeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpecialConsignee) Is Nothing) Then
                Me.tableSpecialConsignee.InitVars
            End If
        End If
        Me.tableVesselRegistrationDetails = CType(MyBase.Tables("VesselRegistrationDetails"),VesselRegistrationDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVesselRegistrationDetails) Is Nothing) Then
                Me.tableVesselRegistrationDetails.InitVars
            End If
        End If
        Me.tableComplementaryConsignees = CType(MyBase.Tables("ComplementaryConsignees"),ComplementaryConsigneesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComplementaryConsignees) Is Nothing) Then
                Me.tableComplementaryConsignees.InitVars
            End If
        End If
        Me.tableComplementaryConsigneesContactDetails = CType(MyBase.Tables("ComplementaryConsigneesContactDetails"),ComplementaryConsigneesContactDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComplementaryConsigneesContactDetails) Is Nothing) Then
                Me.tableComplementaryConsigneesContactDetails.InitVars
            End If
        End If
        Me.tableGeneralChemistryDetails = CType(MyBase.Tables("GeneralChemistryDetails"),GeneralChemistryDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneralChemistryDetails) Is Nothing) Then
                Me.tableGeneralChemistryDetails.InitVars
            End If
        End If
        Me.tableDeliveryDetails = CType(MyBase.Tables("DeliveryDetails"),DeliveryDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeliveryDetails) Is Nothing) Then
                Me.tableDeliveryDetails.InitVars
            End If
        End If
        Me.tableClearingAgent = CType(MyBase.Tables("ClearingAgent"),ClearingAgentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClearingAgent) Is Nothing) Then
                Me.tableClearingAgent.InitVars
            End If
        End If
        Me.tableGuaranteeReference = CType(MyBase.Tables("GuaranteeReference"),GuaranteeReferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGuaranteeReference) Is Nothing) Then
                Me.tableGuaranteeReference.InitVars
            End If
        End If
        Me.tableSupplementaryComputationInformation = CType(MyBase.Tables("SupplementaryComputationInformation"),SupplementaryComputationInformationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupplementaryComputationInformation) Is Nothing) Then
                Me.tableSupplementaryComputationInformation.InitVars
            End If
        End If
        Me.tablePreviousDocuments = CType(MyBase.Tables("PreviousDocuments"),PreviousDocumentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreviousDocuments) Is Nothing) Then
                Me.tablePreviousDocuments.InitVars
            End If
        End If
        Me.tablePreviousAsdeDocument = CType(MyBase.Tables("PreviousAsdeDocument"),PreviousAsdeDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreviousAsdeDocument) Is Nothing) Then
                Me.tablePreviousAsdeDocument.InitVars
            End If
        End If
        Me.tablePreviousEaadDocument = CType(MyBase.Tables("PreviousEaadDocument"),PreviousEaadDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreviousEaadDocument) Is Nothing) Then
                Me.tablePreviousEaadDocument.InitVars
            End If
        End If
        Me.tablePreviousStampRequestDocument = CType(MyBase.Tables("PreviousStampRequestDocument"),PreviousStampRequestDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreviousStampRequestDocument) Is Nothing) Then
                Me.tablePreviousStampRequestDocument.InitVars
            End If
        End If
        Me.tablePreviousVehicleArrivalDocument = CType(MyBase.Tables("PreviousVehicleArrivalDocument"),PreviousVehicleArrivalDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreviousVehicleArrivalDocument) Is Nothing) Then
                Me.tablePreviousVehicleArrivalDocument.InitVars
            End If
        End If
        Me.tablePreviousVehicleMovementDocument = CType(MyBase.Tables("PreviousVehicleMovementDocument"),PreviousVehicleMovementDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreviousVehicleMovementDocument) Is Nothing) Then
                Me.tablePreviousVehicleMovementDocument.InitVars
            End If
        End If
        Me.tablePreviousExciseTaxesDeclarationDocument = CType(MyBase.Tables("PreviousExciseTaxesDeclarationDocument"),PreviousExciseTaxesDeclarationDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreviousExciseTaxesDeclarationDocument) Is Nothing) Then
                Me.tablePreviousExciseTaxesDeclarationDocument.InitVars
            End If
        End If
        Me.tableReferenceDocuments = CType(MyBase.Tables("ReferenceDocuments"),ReferenceDocumentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReferenceDocuments) Is Nothing) Then
                Me.tableReferenceDocuments.InitVars
            End If
        End If
        Me.tableNationalProducts = CType(MyBase.Tables("NationalProducts"),NationalProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNationalProducts) Is Nothing) Then
                Me.tableNationalProducts.InitVars
            End If
        End If
        Me.tableVehicleDetails = CType(MyBase.Tables("VehicleDetails"),VehicleDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleDetails) Is Nothing) Then
                Me.tableVehicleDetails.InitVars
            End If
        End If
        Me.tableVehicleInventory = CType(MyBase.Tables("VehicleInventory"),VehicleInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleInventory) Is Nothing) Then
                Me.tableVehicleInventory.InitVars
            End If
        End If
        Me.tableTaxComputation = CType(MyBase.Tables("TaxComputation"),TaxComputationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxComputation) Is Nothing) Then
                Me.tableTaxComputation.InitVars
            End If
        End If
        Me.tableROOT = CType(MyBase.Tables("ROOT"),ROOTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableROOT) Is Nothing) Then
                Me.tableROOT.InitVars
            End If
        End If
        Me.tableHeader = CType(MyBase.Tables("Header"),HeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHeader) Is Nothing) Then
                Me.tableHeader.InitVars
            End If
        End If
        Me.tableSpecialMentions = CType(MyBase.Tables("SpecialMentions"),SpecialMentionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpecialMentions) Is Nothing) Then
                Me.tableSpecialMentions.InitVars
            End If
        End If
        Me.relationBody_ExciseTaxesRow = Me.Relations("Body_ExciseTaxesRow")
        Me.relationExciseTaxesObligee_ObligeeContactDetails = Me.Relations("ExciseTaxesObligee_ObligeeContactDetails")
        Me.relationExciseTaxesDeclarationConsignee_ConsigneeContactDetails = Me.Relations("ExciseTaxesDeclarationConsignee_ConsigneeContactDetails")
        Me.relationExciseTaxesDeclarationConsignee_SpecialConsignee = Me.Relations("ExciseTaxesDeclarationConsignee_SpecialConsignee")
        Me.relationExciseTaxesDeclarationConsignee_VesselRegistrationDetails = Me.Relations("ExciseTaxesDeclarationConsignee_VesselRegistrationDetails")
        Me.relationExciseTaxesRow_SupplementaryComputationInformation = Me.Relations("ExciseTaxesRow_SupplementaryComputationInformation")
        Me.relationExciseTaxesRow_PreviousDocuments = Me.Relations("ExciseTaxesRow_PreviousDocuments")
        Me.relationExciseTaxesRow_ReferenceDocuments = Me.Relations("ExciseTaxesRow_ReferenceDocuments")
        Me.relationExciseTaxesRow_NationalProducts = Me.Relations("ExciseTaxesRow_NationalProducts")
        Me.relationVehicleDetails_VehicleInventory = Me.Relations("VehicleDetails_VehicleInventory")
        Me.relationExciseTaxesRow_VehicleDetails = Me.Relations("ExciseTaxesRow_VehicleDetails")
        Me.relationExciseTaxesRow_TaxComputation = Me.Relations("ExciseTaxesRow_TaxComputation")
        Me.relationPreviousDocuments_PreviousAsdeDocument = Me.Relations("PreviousDocuments_PreviousAsdeDocument")
        Me.relationPreviousDocuments_PreviousStampRequestDocument = Me.Relations("PreviousDocuments_PreviousStampRequestDocument")
        Me.relationPreviousDocuments_PreviousVehicleArrivalDocument = Me.Relations("PreviousDocuments_PreviousVehicleArrivalDocument")
        Me.relationPreviousDocuments_PreviousEaadDocument = Me.Relations("PreviousDocuments_PreviousEaadDocument")
        Me.relationPreviousDocuments_PreviousExciseTaxesDeclarationDocument = Me.Relations("PreviousDocuments_PreviousExciseTaxesDeclarationDocument")
        Me.relationPreviousDocuments_PreviousVehicleMovementDocument = Me.Relations("PreviousDocuments_PreviousVehicleMovementDocument")
        Me.relationExciseTaxesDeclaration_ClearingAgent = Me.Relations("ExciseTaxesDeclaration_ClearingAgent")
        Me.relationExciseTaxesDeclaration_GeneralChemistryDetails = Me.Relations("ExciseTaxesDeclaration_GeneralChemistryDetails")
        Me.relationExciseTaxesDeclaration_DeliveryDetails = Me.Relations("ExciseTaxesDeclaration_DeliveryDetails")
        Me.relationBody_ExciseTaxesDeclaration = Me.Relations("Body_ExciseTaxesDeclaration")
        Me.relationExciseTaxesDeclaration_GuaranteeReference = Me.Relations("ExciseTaxesDeclaration_GuaranteeReference")
        Me.relationExciseTaxesDeclarationConsignee_ComplementaryConsignees = Me.Relations("ExciseTaxesDeclarationConsignee_ComplementaryConsignees")
        Me.relationComplementaryConsignees_ComplementaryConsigneesContactDetails = Me.Relations("ComplementaryConsignees_ComplementaryConsigneesContactDetails")
        Me.relationExciseTaxesDeclaration_ExciseTaxesObligee = Me.Relations("ExciseTaxesDeclaration_ExciseTaxesObligee")
        Me.relationExciseTaxesDeclaration_ExciseTaxesDeclarationConsignor = Me.Relations("ExciseTaxesDeclaration_ExciseTaxesDeclarationConsignor")
        Me.relationExciseTaxesDeclaration_ExciseTaxesDeclarationConsignee = Me.Relations("ExciseTaxesDeclaration_ExciseTaxesDeclarationConsignee")
        Me.relationExciseTaxesDeclaration_SubmittingOperator = Me.Relations("ExciseTaxesDeclaration_SubmittingOperator")
        Me.relationExciseTaxesRow_SpecialMentions = Me.Relations("ExciseTaxesRow_SpecialMentions")
    End Sub
    
End Class
