Option Strict Off
Option Explicit On

Partial Public Class docIA15A
    Inherits Global.System.Data.DataSet
    
    Private tableMESSAGE As MESSAGEDataTable
    
    Private tableHEADER As HEADERDataTable
    
    Private tableEXPORTER As EXPORTERDataTable
    
    Private tableCONSIGNEE As CONSIGNEEDataTable
    
    Private tableIMPORTCUSTOMSOFFICE As IMPORTCUSTOMSOFFICEDataTable
    
    Private tableENTRYCUSTOMSOFFICE As ENTRYCUSTOMSOFFICEDataTable
    
    Private tableCONTROLRESULT As CONTROLRESULTDataTable
    
    Private tableGOODSITEM As GOODSITEMDataTable
    
    Private tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
    
    Private tableGOODS_COMMODITY As GOODS_COMMODITYDataTable
    
    Private tableGOODS_TAXES As GOODS_TAXESDataTable
    
    Private tableGOODS_PACKAGES As GOODS_PACKAGESDataTable
    
    Private tableDECLARANT As DECLARANTDataTable
    
    Private tableGoods_Warehouse As Goods_WarehouseDataTable
    
    Private tableGOODS_Relief As GOODS_ReliefDataTable
    
    Private tableREPRESENATIVE As REPRESENATIVEDataTable
    
    Private tableGOODS_POSTPONE As GOODS_POSTPONEDataTable
    
    Private tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES As GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable
    
    Private tableGoods_SupUnits As Goods_SupUnitsDataTable
    
    Private relationGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_COMMODITY As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_TAXES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_PACKAGES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_Relief As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_WAREHOUSE As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_POSTPONE As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_Goods_SupUnits As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMESSAGE = CType(MyBase.Tables("MESSAGE"),MESSAGEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMESSAGE) Is Nothing) Then
                Me.tableMESSAGE.InitVars
            End If
        End If
        Me.tableHEADER = CType(MyBase.Tables("HEADER"),HEADERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHEADER) Is Nothing) Then
                Me.tableHEADER.InitVars
            End If
        End If
        Me.tableEXPORTER = CType(MyBase.Tables("EXPORTER"),EXPORTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEXPORTER) Is Nothing) Then
                Me.tableEXPORTER.InitVars
            End If
        End If
        Me.tableCONSIGNEE = CType(MyBase.Tables("CONSIGNEE"),CONSIGNEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONSIGNEE) Is Nothing) Then
                Me.tableCONSIGNEE.InitVars
            End If
        End If
        Me.tableIMPORTCUSTOMSOFFICE = CType(MyBase.Tables("IMPORTCUSTOMSOFFICE"),IMPORTCUSTOMSOFFICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIMPORTCUSTOMSOFFICE) Is Nothing) Then
                Me.tableIMPORTCUSTOMSOFFICE.InitVars
            End If
        End If
        Me.tableENTRYCUSTOMSOFFICE = CType(MyBase.Tables("ENTRYCUSTOMSOFFICE"),ENTRYCUSTOMSOFFICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENTRYCUSTOMSOFFICE) Is Nothing) Then
                Me.tableENTRYCUSTOMSOFFICE.InitVars
            End If
        End If
        Me.tableCONTROLRESULT = CType(MyBase.Tables("CONTROLRESULT"),CONTROLRESULTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTROLRESULT) Is Nothing) Then
                Me.tableCONTROLRESULT.InitVars
            End If
        End If
        Me.tableGOODSITEM = CType(MyBase.Tables("GOODSITEM"),GOODSITEMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODSITEM) Is Nothing) Then
                Me.tableGOODSITEM.InitVars
            End If
        End If
        Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = CType(MyBase.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES"),GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES) Is Nothing) Then
                Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.InitVars
            End If
        End If
        Me.tableGOODS_COMMODITY = CType(MyBase.Tables("GOODS_COMMODITY"),GOODS_COMMODITYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_COMMODITY) Is Nothing) Then
                Me.tableGOODS_COMMODITY.InitVars
            End If
        End If
        Me.tableGOODS_TAXES = CType(MyBase.Tables("GOODS_TAXES"),GOODS_TAXESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_TAXES) Is Nothing) Then
                Me.tableGOODS_TAXES.InitVars
            End If
        End If
        Me.tableGOODS_PACKAGES = CType(MyBase.Tables("GOODS_PACKAGES"),GOODS_PACKAGESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PACKAGES) Is Nothing) Then
                Me.tableGOODS_PACKAGES.InitVars
            End If
        End If
        Me.tableDECLARANT = CType(MyBase.Tables("DECLARANT"),DECLARANTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDECLARANT) Is Nothing) Then
                Me.tableDECLARANT.InitVars
            End If
        End If
        Me.tableGoods_Warehouse = CType(MyBase.Tables("Goods_Warehouse"),Goods_WarehouseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGoods_Warehouse) Is Nothing) Then
                Me.tableGoods_Warehouse.InitVars
            End If
        End If
        Me.tableGOODS_Relief = CType(MyBase.Tables("GOODS_Relief"),GOODS_ReliefDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_Relief) Is Nothing) Then
                Me.tableGOODS_Relief.InitVars
            End If
        End If
        Me.tableREPRESENATIVE = CType(MyBase.Tables("REPRESENATIVE"),REPRESENATIVEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREPRESENATIVE) Is Nothing) Then
                Me.tableREPRESENATIVE.InitVars
            End If
        End If
        Me.tableGOODS_POSTPONE = CType(MyBase.Tables("GOODS_POSTPONE"),GOODS_POSTPONEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_POSTPONE) Is Nothing) Then
                Me.tableGOODS_POSTPONE.InitVars
            End If
        End If
        Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = CType(MyBase.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES"),GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES) Is Nothing) Then
                Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.InitVars
            End If
        End If
        Me.tableGoods_SupUnits = CType(MyBase.Tables("Goods_SupUnits"),Goods_SupUnitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGoods_SupUnits) Is Nothing) Then
                Me.tableGoods_SupUnits.InitVars
            End If
        End If
        Me.relationGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES = Me.Relations("GOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES")
        Me.relationGOODSITEM_COMMODITY = Me.Relations("GOODSITEM_COMMODITY")
        Me.relationGOODSITEM_TAXES = Me.Relations("GOODSITEM_TAXES")
        Me.relationGOODSITEM_PACKAGES = Me.Relations("GOODSITEM_PACKAGES")
        Me.relationGOODSITEM_GOODS_Relief = Me.Relations("GOODSITEM_GOODS_Relief")
        Me.relationGOODSITEM_WAREHOUSE = Me.Relations("GOODSITEM_WAREHOUSE")
        Me.relationGOODSITEM_GOODS_POSTPONE = Me.Relations("GOODSITEM_GOODS_POSTPONE")
        Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES = Me.Relations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES")
        Me.relationGOODSITEM_Goods_SupUnits = Me.Relations("GOODSITEM_Goods_SupUnits")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docIA15A"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docIA15A.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMESSAGE = New MESSAGEDataTable()
        MyBase.Tables.Add(Me.tableMESSAGE)
        Me.tableHEADER = New HEADERDataTable()
        MyBase.Tables.Add(Me.tableHEADER)
        Me.tableEXPORTER = New EXPORTERDataTable()
        MyBase.Tables.Add(Me.tableEXPORTER)
        Me.tableCONSIGNEE = New CONSIGNEEDataTable()
        MyBase.Tables.Add(Me.tableCONSIGNEE)
        Me.tableIMPORTCUSTOMSOFFICE = New IMPORTCUSTOMSOFFICEDataTable()
        MyBase.Tables.Add(Me.tableIMPORTCUSTOMSOFFICE)
        Me.tableENTRYCUSTOMSOFFICE = New ENTRYCUSTOMSOFFICEDataTable()
        MyBase.Tables.Add(Me.tableENTRYCUSTOMSOFFICE)
        Me.tableCONTROLRESULT = New CONTROLRESULTDataTable()
        MyBase.Tables.Add(Me.tableCONTROLRESULT)
        Me.tableGOODSITEM = New GOODSITEMDataTable()
        MyBase.Tables.Add(Me.tableGOODSITEM)
        Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.tableGOODS_COMMODITY = New GOODS_COMMODITYDataTable()
        MyBase.Tables.Add(Me.tableGOODS_COMMODITY)
        Me.tableGOODS_TAXES = New GOODS_TAXESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_TAXES)
        Me.tableGOODS_PACKAGES = New GOODS_PACKAGESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PACKAGES)
        Me.tableDECLARANT = New DECLARANTDataTable()
        MyBase.Tables.Add(Me.tableDECLARANT)
        Me.tableGoods_Warehouse = New Goods_WarehouseDataTable()
        MyBase.Tables.Add(Me.tableGoods_Warehouse)
        Me.tableGOODS_Relief = New GOODS_ReliefDataTable()
        MyBase.Tables.Add(Me.tableGOODS_Relief)
        Me.tableREPRESENATIVE = New REPRESENATIVEDataTable()
        MyBase.Tables.Add(Me.tableREPRESENATIVE)
        Me.tableGOODS_POSTPONE = New GOODS_POSTPONEDataTable()
        MyBase.Tables.Add(Me.tableGOODS_POSTPONE)
        Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.tableGoods_SupUnits = New Goods_SupUnitsDataTable()
        MyBase.Tables.Add(Me.tableGoods_SupUnits)
        Me.relationGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES = New Global.System.Data.DataRelation("GOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.relationGOODSITEM_COMMODITY = New Global.System.Data.DataRelation("GOODSITEM_COMMODITY", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_COMMODITY.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_COMMODITY)
        Me.relationGOODSITEM_TAXES = New Global.System.Data.DataRelation("GOODSITEM_TAXES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_TAXES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_TAXES)
        Me.relationGOODSITEM_PACKAGES = New Global.System.Data.DataRelation("GOODSITEM_PACKAGES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PACKAGES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_PACKAGES)
        Me.relationGOODSITEM_GOODS_Relief = New Global.System.Data.DataRelation("GOODSITEM_GOODS_Relief", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_Relief.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_Relief)
        Me.relationGOODSITEM_WAREHOUSE = New Global.System.Data.DataRelation("GOODSITEM_WAREHOUSE", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGoods_Warehouse.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_WAREHOUSE)
        Me.relationGOODSITEM_GOODS_POSTPONE = New Global.System.Data.DataRelation("GOODSITEM_GOODS_POSTPONE", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_POSTPONE.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_POSTPONE)
        Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.relationGOODSITEM_Goods_SupUnits = New Global.System.Data.DataRelation("GOODSITEM_Goods_SupUnits", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGoods_SupUnits.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_Goods_SupUnits)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMESSAGE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHEADER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEXPORTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONSIGNEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIMPORTCUSTOMSOFFICE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeENTRYCUSTOMSOFFICE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONTROLRESULT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODSITEM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PREVIOUSADMINISTRATIVEREFERENCES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_COMMODITY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_TAXES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PACKAGES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDECLARANT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGoods_Warehouse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_Relief() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeREPRESENATIVE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_POSTPONE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PRODUCEDDOCUMENTSCERTIFICATES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGoods_SupUnits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As docIA15A = New docIA15A()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
