Partial Public Class docEF15
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConsigneeContactDetails() As ConsigneeContactDetailsDataTable
        Get
            Return Me.tableConsigneeContactDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SpecialConsignee() As SpecialConsigneeDataTable
        Get
            Return Me.tableSpecialConsignee
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VesselRegistrationDetails() As VesselRegistrationDetailsDataTable
        Get
            Return Me.tableVesselRegistrationDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComplementaryConsignees() As ComplementaryConsigneesDataTable
        Get
            Return Me.tableComplementaryConsignees
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComplementaryConsigneesContactDetails() As ComplementaryConsigneesContactDetailsDataTable
        Get
            Return Me.tableComplementaryConsigneesContactDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GeneralChemistryDetails() As GeneralChemistryDetailsDataTable
        Get
            Return Me.tableGeneralChemistryDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeliveryDetails() As DeliveryDetailsDataTable
        Get
            Return Me.tableDeliveryDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClearingAgent() As ClearingAgentDataTable
        Get
            Return Me.tableClearingAgent
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GuaranteeReference() As GuaranteeReferenceDataTable
        Get
            Return Me.tableGuaranteeReference
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SupplementaryComputationInformation() As SupplementaryComputationInformationDataTable
        Get
            Return Me.tableSupplementaryComputationInformation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreviousDocuments() As PreviousDocumentsDataTable
        Get
            Return Me.tablePreviousDocuments
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreviousAsdeDocument() As PreviousAsdeDocumentDataTable
        Get
            Return Me.tablePreviousAsdeDocument
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreviousEaadDocument() As PreviousEaadDocumentDataTable
        Get
            Return Me.tablePreviousEaadDocument
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreviousStampRequestDocument() As PreviousStampRequestDocumentDataTable
        Get
            Return Me.tablePreviousStampRequestDocument
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreviousVehicleArrivalDocument() As PreviousVehicleArrivalDocumentDataTable
        Get
            Return Me.tablePreviousVehicleArrivalDocument
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreviousVehicleMovementDocument() As PreviousVehicleMovementDocumentDataTable
        Get
            Return Me.tablePreviousVehicleMovementDocument
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreviousExciseTaxesDeclarationDocument() As PreviousExciseTaxesDeclarationDocumentDataTable
        Get
            Return Me.tablePreviousExciseTaxesDeclarationDocument
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReferenceDocuments() As ReferenceDocumentsDataTable
        Get
            Return Me.tableReferenceDocuments
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NationalProducts() As NationalProductsDataTable
        Get
            Return Me.tableNationalProducts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleDetails() As VehicleDetailsDataTable
        Get
            Return Me.tableVehicleDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleInventory() As VehicleInventoryDataTable
        Get
            Return Me.tableVehicleInventory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TaxComputation() As TaxComputationDataTable
        Get
            Return Me.tableTaxComputation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ROOT() As ROOTDataTable
        Get
            Return Me.tableROOT
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Header() As HeaderDataTable
        Get
            Return Me.tableHeader
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SpecialMentions() As SpecialMentionsDataTable
        Get
            Return Me.tableSpecialMentions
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
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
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
        Dim cln As docEF15 = CType(MyBase.Clone,docEF15)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
