Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlRootAttribute("docIE15B")> _
Partial Public Class docIE15B
    Inherits Global.System.Data.DataSet
    
    Private tableMESSAGE As MESSAGEDataTable
    
    Private tableHEADER As HEADERDataTable
    
    Private tablePRINCIPAL As PRINCIPALDataTable
    
    Private tableDEPCUSTOMS As DEPCUSTOMSDataTable
    
    Private tableTRANSITCUSTOMS As TRANSITCUSTOMSDataTable
    
    Private tableDESTCUSTOMS As DESTCUSTOMSDataTable
    
    Private tableGUARANTEETYPES As GUARANTEETYPESDataTable
    
    Private tableGUARANTEES As GUARANTEESDataTable
    
    Private tableGuaranteesNonValidCountries As GuaranteesNonValidCountriesDataTable
    
    Private tableSEALSID As SEALSIDDataTable
    
    Private tableSEALSINFO As SEALSINFODataTable
    
    Private tableCONTROLRESULT As CONTROLRESULTDataTable
    
    Private tableEXPORTER As EXPORTERDataTable
    
    Private tableCONSIGNEE As CONSIGNEEDataTable
    
    Private tableITINERARY As ITINERARYDataTable
    
    Private tableGOODSITEM As GOODSITEMDataTable
    
    Private tableGOODS_CONSIGNEE As GOODS_CONSIGNEEDataTable
    
    Private tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
    
    Private tableGOODS_SPECIALMENTIONS As GOODS_SPECIALMENTIONSDataTable
    
    Private tableGOODS_EXPORTER As GOODS_EXPORTERDataTable
    
    Private tableGOODS_CONTAINERS As GOODS_CONTAINERSDataTable
    
    Private tableGOODS_PACKAGES As GOODS_PACKAGESDataTable
    
    Private tableREPRESENATIVE As REPRESENATIVEDataTable
    
    Private tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES As GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable
    
    Private tableSGICodes As SGICodesDataTable
    
    Private tableAuthConsignee As AuthConsigneeDataTable
    
    Private tableEXPORTER_SEC As EXPORTER_SECDataTable
    
    Private tableCONSIGNEE_SEC As CONSIGNEE_SECDataTable
    
    Private tableCARRIER As CARRIERDataTable
    
    Private tableGUARANTEENONVALIDEC As GUARANTEENONVALIDECDataTable
    
    Private relationSEALSINFO_SEALSID As Global.System.Data.DataRelation
    
    Private relationGUARANTEETYPES_GUARANTEES As Global.System.Data.DataRelation
    
    Private relationGUARANTEES_GuaranteesNonValidCountries As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_EXPORTER As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_SPECIALMENTIONS As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_PACKAGES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_CONTAINERS As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_CONSIGNEE As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_SGICodes As Global.System.Data.DataRelation
    
    Private relationGUARANTEES_GUARANTEENONVALIDEC As Global.System.Data.DataRelation
    
End Class
