<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("docID15A"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class docID15A
    Inherits Global.System.Data.DataSet

    Private tableMESSAGE As MESSAGEDataTable

    Private tableEXPORTER As EXPORTERDataTable

    Private tableCONSIGNEE As CONSIGNEEDataTable

    Private tableIMPORTCUSTOMSOFFICE As IMPORTCUSTOMSOFFICEDataTable

    Private tableENTRYCUSTOMSOFFICE As ENTRYCUSTOMSOFFICEDataTable

    Private tableCONTROLRESULT As CONTROLRESULTDataTable

    Private tableSEALSID As SEALSIDDataTable

    Private tableSEALSINFO As SEALSINFODataTable

    Private tableGOODSITEM As GOODSITEMDataTable

    Private tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable

    Private tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES As GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable

    Private tableGOODS_SPECIALMENTIONS As GOODS_SPECIALMENTIONSDataTable

    Private tableGOODS_EXPORTER As GOODS_EXPORTERDataTable

    Private tableGOODS_CONSIGNEE As GOODS_CONSIGNEEDataTable

    Private tableGOODS_COMMODITY As GOODS_COMMODITYDataTable

    Private tableGOODS_TAXES As GOODS_TAXESDataTable

    Private tableGOODS_CONTAINERS As GOODS_CONTAINERSDataTable

    Private tableGOODS_PACKAGES As GOODS_PACKAGESDataTable

    Private tableITINERARY As ITINERARYDataTable

    Private tableDECLARANT As DECLARANTDataTable

    Private tableTERMS As TERMSDataTable

    Private tableTRANSACTION As TRANSACTIONDataTable

    Private tableGoods_Warehouse As Goods_WarehouseDataTable

    Private tableGoods_Vehicles As Goods_VehiclesDataTable

    Private tableGOODS_POSTPONE As GOODS_POSTPONEDataTable

    Private tableGOODS_Relief As GOODS_ReliefDataTable

    Private tableREPRESENATIVE As REPRESENATIVEDataTable

    Private tableGoods_SupUnits As Goods_SupUnitsDataTable

    Private tableGOODS_GUARANTEES As GOODS_GUARANTEESDataTable

    Private tableHEADER As HEADERDataTable

    Private relationSEALSINFO_SEALSID As Global.System.Data.DataRelation

    Private relationGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES As Global.System.Data.DataRelation

    Private relationGOODSITEM_PRODUCEDDOCUMENTSCERTIFICATES As Global.System.Data.DataRelation

    Private relationGOODSITEM_SPECIALMENTIONS As Global.System.Data.DataRelation

    Private relationGOODSITEM_ITEMEXPORTER As Global.System.Data.DataRelation

    Private relationGOODSITEM_ITEMCONSIGNEE As Global.System.Data.DataRelation

    Private relationGOODSITEM_COMMODITY As Global.System.Data.DataRelation

    Private relationGOODSITEM_TAXES As Global.System.Data.DataRelation

    Private relationGOODSITEM_CONTAINERS As Global.System.Data.DataRelation

    Private relationGOODSITEM_PACKAGES As Global.System.Data.DataRelation

    Private relationGOODSITEM_VEHDET As Global.System.Data.DataRelation

    Private relationGOODSITEM_GOODS_POSTPONE As Global.System.Data.DataRelation

    Private relationGOODSITEM_GOODS_Relief As Global.System.Data.DataRelation

    Private relationGOODSITEM_WAREHOUSE As Global.System.Data.DataRelation

    Private relationGOODSITEM_Goods_SupUnits As Global.System.Data.DataRelation

    Private relationGOODSITEM_GOODS_GUARANTEES As Global.System.Data.DataRelation

End Class
