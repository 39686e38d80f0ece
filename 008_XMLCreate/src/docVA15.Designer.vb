<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategory("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRoot("docVA15"), _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.DataSet")> _
Partial Public Class docVA15
    Inherits Global.System.Data.DataSet
    
    Private tableVehicleArrival As VehicleArrivalDataTable
    
    Private tableVehicleArrivalConsignor As VehicleArrivalConsignorDataTable
    
    Private tableConsignorContactDetails As ConsignorContactDetailsDataTable
    
    Private tableVehicleArrivalConsignee As VehicleArrivalConsigneeDataTable
    
    Private tableContactDetails As ContactDetailsDataTable
    
    Private tableDeliveryPlace As DeliveryPlaceDataTable
    
    Private tableVehicleDetails As VehicleDetailsDataTable
    
    Private tableVehicleInventory As VehicleInventoryDataTable
    
    Private tableROOT As ROOTDataTable
    
    Private tableVehicleArrivalDeclarationRegistration As VehicleArrivalDeclarationRegistrationDataTable
    
    Private tableSubmittingOperator As SubmittingOperatorDataTable
    
    Private tableHeader As HeaderDataTable
    
    Private relationVehicleArrivalDeclarationRegistration_SubmittingOperator As Global.System.Data.DataRelation
    
    Private relationVehicleArrivalDeclarationRegistration_VehicleArrival As Global.System.Data.DataRelation
    
    Private relationVehicleArrivalDeclarationRegistration_VehicleArrivalConsignee As Global.System.Data.DataRelation
    
    Private relationVehicleArrivalDeclarationRegistration_VehicleArrivalConsignor As Global.System.Data.DataRelation
    
    Private relationVehicleArrivalConsignor_ConsignorContactDetails As Global.System.Data.DataRelation
    
    Private relationVehicleArrivalConsignee_ContactDetails As Global.System.Data.DataRelation
    
    Private relationVehicleArrivalConsignee_DeliveryPlace As Global.System.Data.DataRelation
    
    Private relationVehicleDetails_VehicleInventory As Global.System.Data.DataRelation
    
    Private relationVehicleArrivalDeclarationRegistration_VehicleDetails As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Private Sub docEF15_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        If Me.ROOT.ExtendedProperties.ContainsKey("ROOT") Then
            
            Return
        End If
        Dim stableTag As String
        stableTag = "XMLTAG"
        Dim stableLevel As String
        stableLevel = "SEQUENCE"
        Me.ROOT.ExtendedProperties.Add(stableTag, "ns2:VA15A")
        Me.ROOT.ExtendedProperties.Add("ROOT", True)
        Me.ROOT.ExtendedProperties.Add("xmlns:ns3", "http://www.icisnet.gr/emcs/phase3/v1.03/doc")
        Me.ROOT.ExtendedProperties.Add("xmlns", "http://www.icisnet.gr/emcs/v1.03/tms")
        Me.ROOT.ExtendedProperties.Add("xmlns:ns2", "http://www.icisnet.gr/emcs/v1.03/va15/ie")
        Me.Header.ExtendedProperties.Add(stableTag, "ns2:Header")
        Me.Header.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(1))
        Me.VehicleArrivalDeclarationRegistration.ExtendedProperties.Add(stableTag, "ns2:VehicleArrivalDeclarationRegistration")
        Me.VehicleArrivalDeclarationRegistration.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(2))
        Me.VehicleArrivalDeclarationRegistration.ExtendedProperties.Add("ROOTTABLE", "ns2:Body")
        
        Me.SubmittingOperator.ExtendedProperties.Add(stableTag, "ns2:SubmittingOperator")
        Me.SubmittingOperator.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(0))
        Me.VehicleArrival.ExtendedProperties.Add(stableTag, "ns2:VehicleArrival")
        Me.VehicleArrival.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(1))
        Me.VehicleArrivalConsignor.ExtendedProperties.Add(stableTag, "ns2:VehicleArrivalConsignor")
        Me.VehicleArrivalConsignor.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(2))
        Me.VehicleArrivalConsignee.ExtendedProperties.Add(stableTag, "ns2:VehicleArrivalConsignee")
        Me.VehicleArrivalConsignee.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(3))
        Me.VehicleDetails.ExtendedProperties.Add(stableTag, "ns2:VehicleDetails")
        Me.VehicleDetails.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(4))
        Me.ConsignorContactDetails.ExtendedProperties.Add(stableTag, "ns2:ConsignorContactDetails")
        Me.ConsignorContactDetails.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(0))
        Me.ContactDetails.ExtendedProperties.Add(stableTag, "ns2:ContactDetails")
        Me.ContactDetails.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(0))
        Me.DeliveryPlace.ExtendedProperties.Add(stableTag, "ns2:DeliveryPlace")
        Me.DeliveryPlace.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(1))
        Me.VehicleInventory.ExtendedProperties.Add(stableTag, "ns2:VehicleInventory")
        Me.VehicleInventory.ExtendedProperties.Add(stableLevel, Global.System.Convert.ToInt32(0))

        Dim tab As DataTable
        For Each tab In Me.Tables
            If tab.TableName = "Header" Then
                Dim col As DataColumn
                For Each col In tab.Columns
                    If col.ColumnName <> "DAOID" And col.ColumnName <> "RowID" And col.ColumnName <> "DetailRowID" Then
                        col.ExtendedProperties.Add(stableTag, col.ColumnName)
                    End If
                Next
            Else
                Dim col As DataColumn
                For Each col In tab.Columns
                    If col.ColumnName <> "DAOID" And col.ColumnName <> "RowID" And col.ColumnName <> "DetailRowID" Then
                        col.ExtendedProperties.Add(stableTag, "ns2:" & col.ColumnName)
                    End If
                Next
            End If

        Next


    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("VehicleArrival")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleArrivalDataTable(ds.Tables("VehicleArrival")))
            End If
            If (Not (ds.Tables("VehicleArrivalConsignor")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleArrivalConsignorDataTable(ds.Tables("VehicleArrivalConsignor")))
            End If
            If (Not (ds.Tables("ConsignorContactDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ConsignorContactDetailsDataTable(ds.Tables("ConsignorContactDetails")))
            End If
            If (Not (ds.Tables("VehicleArrivalConsignee")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleArrivalConsigneeDataTable(ds.Tables("VehicleArrivalConsignee")))
            End If
            If (Not (ds.Tables("ContactDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ContactDetailsDataTable(ds.Tables("ContactDetails")))
            End If
            If (Not (ds.Tables("DeliveryPlace")) Is Nothing) Then
                MyBase.Tables.Add(New DeliveryPlaceDataTable(ds.Tables("DeliveryPlace")))
            End If
            If (Not (ds.Tables("VehicleDetails")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleDetailsDataTable(ds.Tables("VehicleDetails")))
            End If
            If (Not (ds.Tables("VehicleInventory")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleInventoryDataTable(ds.Tables("VehicleInventory")))
            End If
            If (Not (ds.Tables("ROOT")) Is Nothing) Then
                MyBase.Tables.Add(New ROOTDataTable(ds.Tables("ROOT")))
            End If
            If (Not (ds.Tables("VehicleArrivalDeclarationRegistration")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleArrivalDeclarationRegistrationDataTable(ds.Tables("VehicleArrivalDeclarationRegistration")))
            End If
            If (Not (ds.Tables("SubmittingOperator")) Is Nothing) Then
                MyBase.Tables.Add(New SubmittingOperatorDataTable(ds.Tables("SubmittingOperator")))
            End If
            If (Not (ds.Tables("Header")) Is Nothing) Then
                MyBase.Tables.Add(New HeaderDataTable(ds.Tables("Header")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property VehicleArrival() As VehicleArrivalDataTable
        Get
            Return Me.tableVehicleArrival
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property VehicleArrivalConsignor() As VehicleArrivalConsignorDataTable
        Get
            Return Me.tableVehicleArrivalConsignor
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ConsignorContactDetails() As ConsignorContactDetailsDataTable
        Get
            Return Me.tableConsignorContactDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property VehicleArrivalConsignee() As VehicleArrivalConsigneeDataTable
        Get
            Return Me.tableVehicleArrivalConsignee
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ContactDetails() As ContactDetailsDataTable
        Get
            Return Me.tableContactDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DeliveryPlace() As DeliveryPlaceDataTable
        Get
            Return Me.tableDeliveryPlace
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property VehicleDetails() As VehicleDetailsDataTable
        Get
            Return Me.tableVehicleDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property VehicleInventory() As VehicleInventoryDataTable
        Get
            Return Me.tableVehicleInventory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ROOT() As ROOTDataTable
        Get
            Return Me.tableROOT
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property VehicleArrivalDeclarationRegistration() As VehicleArrivalDeclarationRegistrationDataTable
        Get
            Return Me.tableVehicleArrivalDeclarationRegistration
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SubmittingOperator() As SubmittingOperatorDataTable
        Get
            Return Me.tableSubmittingOperator
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Header() As HeaderDataTable
        Get
            Return Me.tableHeader
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As docVA15 = CType(MyBase.Clone, docVA15)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("VehicleArrival")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleArrivalDataTable(ds.Tables("VehicleArrival")))
            End If
            If (Not (ds.Tables("VehicleArrivalConsignor")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleArrivalConsignorDataTable(ds.Tables("VehicleArrivalConsignor")))
            End If
            If (Not (ds.Tables("ConsignorContactDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ConsignorContactDetailsDataTable(ds.Tables("ConsignorContactDetails")))
            End If
            If (Not (ds.Tables("VehicleArrivalConsignee")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleArrivalConsigneeDataTable(ds.Tables("VehicleArrivalConsignee")))
            End If
            If (Not (ds.Tables("ContactDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ContactDetailsDataTable(ds.Tables("ContactDetails")))
            End If
            If (Not (ds.Tables("DeliveryPlace")) Is Nothing) Then
                MyBase.Tables.Add(New DeliveryPlaceDataTable(ds.Tables("DeliveryPlace")))
            End If
            If (Not (ds.Tables("VehicleDetails")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleDetailsDataTable(ds.Tables("VehicleDetails")))
            End If
            If (Not (ds.Tables("VehicleInventory")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleInventoryDataTable(ds.Tables("VehicleInventory")))
            End If
            If (Not (ds.Tables("ROOT")) Is Nothing) Then
                MyBase.Tables.Add(New ROOTDataTable(ds.Tables("ROOT")))
            End If
            If (Not (ds.Tables("VehicleArrivalDeclarationRegistration")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleArrivalDeclarationRegistrationDataTable(ds.Tables("VehicleArrivalDeclarationRegistration")))
            End If
            If (Not (ds.Tables("SubmittingOperator")) Is Nothing) Then
                MyBase.Tables.Add(New SubmittingOperatorDataTable(ds.Tables("SubmittingOperator")))
            End If
            If (Not (ds.Tables("Header")) Is Nothing) Then
                MyBase.Tables.Add(New HeaderDataTable(ds.Tables("Header")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

End Class
