' Tags the tables and columns of a typed DataSet with metadata once it finishes initializing. Each
' table handled here gets an XMLTAG string and a SEQUENCE integer in its ExtendedProperties.
' MESSAGE gets a ROOT marker instead of a SEQUENCE, and the listed columns get an XMLTAG only. All
' of it happens in one handler for the DataSet's Initialized event, which DataSet raises from
' EndInit, so other code can look the values up on this instance with the same key strings. The
' ROOT marker also acts as a guard, so a later Initialized on the same instance adds nothing.
Option Strict Off
Option Explicit On

Partial Public Class docID15A
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Runs on the DataSet's own Initialized event, so the typed table properties such as MESSAGE,
    ''' HEADER and GOODSITEM must already refer to their tables. The handler reaches every table and
    ''' column through those properties.
    ''' </summary>
    Private Sub docID15A_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        ' ExtendedProperties is a PropertyCollection, a Hashtable whose Add throws
        ' ArgumentException when the key already exists. This handler itself adds the ROOT key to
        ' MESSAGE, so a repeated Initialized on the same instance returns here before the first
        ' duplicate Add. Only the key's presence is tested; the stored value is never read.
        If MESSAGE.ExtendedProperties.ContainsKey("ROOT") Then Return
        ' Both keys are constants so every Add below spells them identically, and a reader must
        ' look them up with exactly these strings. ROOT is written as a literal instead, both in
        ' the guard and where it is set.
        Const XMLTAG As String = "XMLTAG", SEQUENCE As String = "SEQUENCE"
        ' Each line stores two properties on one table, joined by the colon statement separator.
        ' SEQUENCE values are Integer literals boxed into the Object-typed collection, so a reader
        ' gets Object back and has to convert it. The tables without a GOODS_ or Goods_ prefix,
        ' apart from SEALSID, run from HEADER 0 to IMPORTCUSTOMSOFFICE 12 with no gaps.
        HEADER.ExtendedProperties.Add(XMLTAG, "HEAHEA") : HEADER.ExtendedProperties.Add(SEQUENCE, 0)
        EXPORTER.ExtendedProperties.Add(XMLTAG, "TRACONCO1") : EXPORTER.ExtendedProperties.Add(SEQUENCE, 1)
        CONSIGNEE.ExtendedProperties.Add(XMLTAG, "TRACONCE1") : CONSIGNEE.ExtendedProperties.Add(SEQUENCE, 2)
        CONTROLRESULT.ExtendedProperties.Add(XMLTAG, "CONRESERS") : CONTROLRESULT.ExtendedProperties.Add(SEQUENCE, 3)
        SEALSINFO.ExtendedProperties.Add(XMLTAG, "SEAINFSLI") : SEALSINFO.ExtendedProperties.Add(SEQUENCE, 4)
        ' SEALSID restarts at 0 although SEALSINFO just above has 4. SEQUENCE is therefore not
        ' unique across the DataSet: SEALSID and HEADER both hold 0, so an ordering built on it
        ' only makes sense among tables of one group.
        SEALSID.ExtendedProperties.Add(XMLTAG, "SEAIDSID") : SEALSID.ExtendedProperties.Add(SEQUENCE, 0)
        ' GOODSITEM takes 5 in the main numbering. The GOODS_ and Goods_ lines that follow form a
        ' separate numbering, and ITINERARY further down resumes the main one.
        GOODSITEM.ExtendedProperties.Add(XMLTAG, "GOOITEGDS") : GOODSITEM.ExtendedProperties.Add(SEQUENCE, 5)
        ' The goods-level group runs from 0 here to Goods_Warehouse at 14 without gaps, following
        ' the order of these lines. For example, Goods_Vehicles is 10 and GOODS_Relief is 13,
        ' regardless of how the table names are cased.
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.ExtendedProperties.Add(XMLTAG, "PREADMREFAR2") : GOODS_PREVIOUSADMINISTRATIVEREFERENCES.ExtendedProperties.Add(SEQUENCE, 0)
        GOODS_PRODUCEDDOCUMENTSCERTIFICATES.ExtendedProperties.Add(XMLTAG, "PRODOCDC2") : GOODS_PRODUCEDDOCUMENTSCERTIFICATES.ExtendedProperties.Add(SEQUENCE, 1)
        GOODS_SPECIALMENTIONS.ExtendedProperties.Add(XMLTAG, "SPEMENMT2") : GOODS_SPECIALMENTIONS.ExtendedProperties.Add(SEQUENCE, 2)
        ' GOODS_EXPORTER is tagged TRACONCO2 while EXPORTER is TRACONCO1, and GOODS_CONSIGNEE
        ' takes TRACONCE2 against CONSIGNEE's TRACONCE1. Tables with the same kind of columns
        ' therefore stay distinguishable by their tag.
        GOODS_EXPORTER.ExtendedProperties.Add(XMLTAG, "TRACONCO2") : GOODS_EXPORTER.ExtendedProperties.Add(SEQUENCE, 3)
        GOODS_COMMODITY.ExtendedProperties.Add(XMLTAG, "COMCODGODITM") : GOODS_COMMODITY.ExtendedProperties.Add(SEQUENCE, 4)
        GOODS_TAXES.ExtendedProperties.Add(XMLTAG, "CALTAXGOD") : GOODS_TAXES.ExtendedProperties.Add(SEQUENCE, 5)
        GOODS_CONSIGNEE.ExtendedProperties.Add(XMLTAG, "TRACONCE2") : GOODS_CONSIGNEE.ExtendedProperties.Add(SEQUENCE, 6)
        GOODS_CONTAINERS.ExtendedProperties.Add(XMLTAG, "CONNR2") : GOODS_CONTAINERS.ExtendedProperties.Add(SEQUENCE, 7)
        GOODS_PACKAGES.ExtendedProperties.Add(XMLTAG, "PACGS2") : GOODS_PACKAGES.ExtendedProperties.Add(SEQUENCE, 8)
        GOODS_GUARANTEES.ExtendedProperties.Add(XMLTAG, "GRN") : GOODS_GUARANTEES.ExtendedProperties.Add(SEQUENCE, 9)
        Goods_Vehicles.ExtendedProperties.Add(XMLTAG, "VEHDET") : Goods_Vehicles.ExtendedProperties.Add(SEQUENCE, 10)
        Goods_SupUnits.ExtendedProperties.Add(XMLTAG, "TAXADDELE100") : Goods_SupUnits.ExtendedProperties.Add(SEQUENCE, 11)
        GOODS_POSTPONE.ExtendedProperties.Add(XMLTAG, "POSPAYGI400") : GOODS_POSTPONE.ExtendedProperties.Add(SEQUENCE, 12)
        GOODS_Relief.ExtendedProperties.Add(XMLTAG, "REL800") : GOODS_Relief.ExtendedProperties.Add(SEQUENCE, 13)
        Goods_Warehouse.ExtendedProperties.Add(XMLTAG, "WARIDGI700") : Goods_Warehouse.ExtendedProperties.Add(SEQUENCE, 14)
        ' ITINERARY continues the main numbering at 6, right after GOODSITEM's 5. The goods group
        ' written in between does not shift it.
        ITINERARY.ExtendedProperties.Add(XMLTAG, "ITI") : ITINERARY.ExtendedProperties.Add(SEQUENCE, 6)
        TERMS.ExtendedProperties.Add(XMLTAG, "DELTER") : TERMS.ExtendedProperties.Add(SEQUENCE, 7)
        TRANSACTION.ExtendedProperties.Add(XMLTAG, "TRADAT") : TRANSACTION.ExtendedProperties.Add(SEQUENCE, 8)
        DECLARANT.ExtendedProperties.Add(XMLTAG, "TRAREP") : DECLARANT.ExtendedProperties.Add(SEQUENCE, 9)
        REPRESENATIVE.ExtendedProperties.Add(XMLTAG, "STATREP385") : REPRESENATIVE.ExtendedProperties.Add(SEQUENCE, 10)
        ENTRYCUSTOMSOFFICE.ExtendedProperties.Add(XMLTAG, "ENTCUSOFF") : ENTRYCUSTOMSOFFICE.ExtendedProperties.Add(SEQUENCE, 11)
        IMPORTCUSTOMSOFFICE.ExtendedProperties.Add(XMLTAG, "IMPCUSOFF") : IMPORTCUSTOMSOFFICE.ExtendedProperties.Add(SEQUENCE, 12)

        ' MESSAGE gets a tag but no SEQUENCE, unlike every other table in this handler. The ROOT
        ' value is the string "True", not a Boolean. It is added only after all table-level tags,
        ' and it is the key the guard tests on entry.
        MESSAGE.ExtendedProperties.Add(XMLTAG, "ID15A") : MESSAGE.ExtendedProperties.Add("ROOT", "True")
        ' From here on only columns are tagged, each with an XMLTAG and no SEQUENCE, through each
        ' table's typed column properties. Every column has its own ExtendedProperties collection,
        ' so these Adds cannot clash with the table-level keys set above.
        MESSAGE.MessageSenderColumn.ExtendedProperties.Add(XMLTAG, "MesSenMES3")
        MESSAGE.MessageRecipientColumn.ExtendedProperties.Add(XMLTAG, "MesRecMES6")
        MESSAGE.DateOfPreparationColumn.ExtendedProperties.Add(XMLTAG, "DatOfPreMES9")
        MESSAGE.TimeOfPreparationColumn.ExtendedProperties.Add(XMLTAG, "TimOfPreMES10")
        MESSAGE.PriorityColumn.ExtendedProperties.Add(XMLTAG, "PriMES15")
        MESSAGE.TestIndicatorColumn.ExtendedProperties.Add(XMLTAG, "TesIndMES18")
        MESSAGE.MessageIdentificationColumn.ExtendedProperties.Add(XMLTAG, "MesIdeMES19")
        MESSAGE.MessageTypeColumn.ExtendedProperties.Add(XMLTAG, "MesTypMES20")
        MESSAGE.CorrelationIdentifierColumn.ExtendedProperties.Add(XMLTAG, "CorIdeMES25")
        ' Because each Add targets a different column's collection, nothing here checks that tag
        ' strings are distinct between columns. Keeping them distinct depends entirely on the
        ' literals written in this block.
        HEADER.ReferenceNumberColumn.ExtendedProperties.Add(XMLTAG, "RefNumHEA4")
        HEADER.TypeOfDeclarationColumn.ExtendedProperties.Add(XMLTAG, "TypOfDecHEA24")
        HEADER.CountryOfDestinationCodeColumn.ExtendedProperties.Add(XMLTAG, "CouOfDesCodHEA30")
        HEADER.AgreedLocationOfGoodsCodeColumn.ExtendedProperties.Add(XMLTAG, "AgrLocOfGooCodHEA38")
        HEADER.AgreedLocationOfGoodsColumn.ExtendedProperties.Add(XMLTAG, "AgrLocOfGooHEA39")
        ' An LNG column is tagged with its base column's tag plus the suffix LNG. For example,
        ' AgreedLocationOfGoods gets AgrLocOfGooHEA39 and AgreedLocationOfGoodsLNG gets
        ' AgrLocOfGooHEA39LNG.
        HEADER.AgreedLocationOfGoodsLNGColumn.ExtendedProperties.Add(XMLTAG, "AgrLocOfGooHEA39LNG")
        HEADER.AuthorizedLocationOfGoodsCodeColumn.ExtendedProperties.Add(XMLTAG, "AutLocOfGooCodHEA41")
        HEADER.CountryOfDispatchColumn.ExtendedProperties.Add(XMLTAG, "CouOfDisCodHEA55")
        HEADER.InlandTransportModeColumn.ExtendedProperties.Add(XMLTAG, "InlTraModHEA75")
        HEADER.TransportModeAtBorderColumn.ExtendedProperties.Add(XMLTAG, "TraModAtBorHEA76")
        HEADER.IdentityOfMeansOfTransportCrossingBorderColumn.ExtendedProperties.Add(XMLTAG, "IdeOfMeaOfTraCroHEA85")
        HEADER.IdentityOfMeansOfTransportCrossingBorderLNGColumn.ExtendedProperties.Add(XMLTAG, "IdeOfMeaOfTraCroHEA85LNG")
        HEADER.NationalityOfMeansOfTransportCrossingBorderColumn.ExtendedProperties.Add(XMLTAG, "NatOfMeaOfTraCroHEA87")
        HEADER.ContainerisedIndicatorColumn.ExtendedProperties.Add(XMLTAG, "ConIndHEA96")
        HEADER.AcceptanceDateColumn.ExtendedProperties.Add(XMLTAG, "AccDatHEA158")
        HEADER.TotalNumberOfItemsColumn.ExtendedProperties.Add(XMLTAG, "TotNumOfIteHEA305")
        HEADER.TotalNumberOfPackagesColumn.ExtendedProperties.Add(XMLTAG, "TotNumOfPacHEA306")
        HEADER.TotalGrossMassColumn.ExtendedProperties.Add(XMLTAG, "TotGroMasHEA307")
        HEADER.DeclarationDateColumn.ExtendedProperties.Add(XMLTAG, "DecDatHEA383")
        HEADER.DeclarationPlaceColumn.ExtendedProperties.Add(XMLTAG, "DecPlaHEA394")
        HEADER.DeclarationPlaceLNGColumn.ExtendedProperties.Add(XMLTAG, "DecPlaHEA394LNG")
        HEADER.SpecificCircumstanceIndicatorColumn.ExtendedProperties.Add(XMLTAG, "SpeCirIndHEA1")
        HEADER.TransportChargesColumn.ExtendedProperties.Add(XMLTAG, "TraChaMetOfPayHEA1")
        HEADER.CommercialReferenceNumberColumn.ExtendedProperties.Add(XMLTAG, "ComRefNumHEA")
        HEADER.TypeOfDeclarationBox12Column.ExtendedProperties.Add(XMLTAG, "TypOfDecBx12HEA651")
        HEADER.PlaceOfLoadingColumn.ExtendedProperties.Add(XMLTAG, "PlaLoaGOOITE334")
        HEADER.PlaceOfUnloadingColumn.ExtendedProperties.Add(XMLTAG, "PlaUnlGOOITE334")
        HEADER.AdditionalDeclarationDateColumn.ExtendedProperties.Add(XMLTAG, "AddDecDatHEA1024")
        HEADER.FinancialDetailsColumn.ExtendedProperties.Add(XMLTAG, "FinBanInfHEA1027")
        HEADER.ManualEntryNumberColumn.ExtendedProperties.Add(XMLTAG, "ManEntNumHEA1028")
        HEADER.ManualEntryYearColumn.ExtendedProperties.Add(XMLTAG, "ManEntYeaHEA1029")
        HEADER.IdentityOfMeansOfTransportAtArrivalColumn.ExtendedProperties.Add(XMLTAG, "IdeMeaTraArr4004")
        HEADER.IdentityOfMeansOfTransportAtArrivalLNGColumn.ExtendedProperties.Add(XMLTAG, "IdeMeaTraArr4005LNG")
        HEADER.LoadingPlaceColumn.ExtendedProperties.Add(XMLTAG, "PlaLoaHEA126")
        HEADER.NationalityOfMeansOfTransportAtArrivalColumn.ExtendedProperties.Add(XMLTAG, "NatOfMeaOfTraAtArrHEA54")
        HEADER.ReferenceNumberAttendanceColumn.ExtendedProperties.Add(XMLTAG, "RefNumAttHEA55")
        HEADER.DocumentReferenceNumberAttendanceColumn.ExtendedProperties.Add(XMLTAG, "DocRefNumAttHEA56")
        HEADER.ContactPersonColumn.ExtendedProperties.Add(XMLTAG, "ConcPersHEA45")
        HEADER.TransportReferenceColumn.ExtendedProperties.Add(XMLTAG, "TranRefNumbHEA46")
        HEADER.ArrivalLocationOfGoodsColumn.ExtendedProperties.Add(XMLTAG, "ArrLocatGoodHEA47")
        HEADER.ArrivalDateColumn.ExtendedProperties.Add(XMLTAG, "ArrDatTimeHEA48")
        HEADER.ICSLicenseDocumentDateColumn.ExtendedProperties.Add(XMLTAG, "ICSLicDocDatHEA65")
        HEADER.MethodOfPaymentColumn.ExtendedProperties.Add(XMLTAG, "MetOfPayHEA590")
        HEADER.NextCustomsReferenceNumberColumn.ExtendedProperties.Add(XMLTAG, "NexCusRefNumHEA450")
        ' EXPORTER, CONSIGNEE and DECLARANT each tag the same eight party columns: name, street,
        ' postal code, city, country, NADLNG, TIN and special mention. Each party uses its own
        ' strings, for example NamCO17 for EXPORTER against NamCE17 for CONSIGNEE, so the parties'
        ' columns never share a tag.
        EXPORTER.NameColumn.ExtendedProperties.Add(XMLTAG, "NamCO17")
        EXPORTER.StreetAndNumberColumn.ExtendedProperties.Add(XMLTAG, "StrAndNumCO122")
        EXPORTER.PostalCodeColumn.ExtendedProperties.Add(XMLTAG, "PosCodCO123")
        EXPORTER.CityColumn.ExtendedProperties.Add(XMLTAG, "CitCO124")
        EXPORTER.CountryCodeColumn.ExtendedProperties.Add(XMLTAG, "CouCO125")
        EXPORTER.NADLNGColumn.ExtendedProperties.Add(XMLTAG, "NADLNGCO")
        EXPORTER.TINColumn.ExtendedProperties.Add(XMLTAG, "TINCO159")
        EXPORTER.SpecialMentionColumn.ExtendedProperties.Add(XMLTAG, "SpeMenCO408")
        CONSIGNEE.NameColumn.ExtendedProperties.Add(XMLTAG, "NamCE17")
        CONSIGNEE.StreetAndNumberColumn.ExtendedProperties.Add(XMLTAG, "StrAndNumCE122")
        CONSIGNEE.PostalCodeColumn.ExtendedProperties.Add(XMLTAG, "PosCodCE123")
        CONSIGNEE.CityColumn.ExtendedProperties.Add(XMLTAG, "CitCE124")
        CONSIGNEE.CountryCodeColumn.ExtendedProperties.Add(XMLTAG, "CouCE125")
        CONSIGNEE.NADLNGColumn.ExtendedProperties.Add(XMLTAG, "NADLNGCE")
        CONSIGNEE.TINColumn.ExtendedProperties.Add(XMLTAG, "TINCE159")
        CONSIGNEE.SpecialMentionColumn.ExtendedProperties.Add(XMLTAG, "SpeMenCE1003")
        CONTROLRESULT.ControlResultCodeColumn.ExtendedProperties.Add(XMLTAG, "ConResCodERS16")
        CONTROLRESULT.DateLimitColumn.ExtendedProperties.Add(XMLTAG, "DatLimERS69")
        ' SEALSINFO gets one tagged column and SEALSID two, the second being the LNG twin
        ' SeaIdeSID1LNG of SeaIdeSID1.
        SEALSINFO.SealsNumberColumn.ExtendedProperties.Add(XMLTAG, "SeaNumSLI2")
        SEALSID.SealsIdentityColumn.ExtendedProperties.Add(XMLTAG, "SeaIdeSID1")
        SEALSID.SealsIdentityLNGColumn.ExtendedProperties.Add(XMLTAG, "SeaIdeSID1LNG")
        ' GOODSITEM's columns are tagged in this block even though its table-level tag was set
        ' earlier among the main-numbered tables. Table and column tags are independent, so the
        ' order of these blocks does not affect any stored value.
        GOODSITEM.ItemNumberColumn.ExtendedProperties.Add(XMLTAG, "IteNumGDS7")
        GOODSITEM.GoodsDescriptionColumn.ExtendedProperties.Add(XMLTAG, "GooDesGDS23")
        GOODSITEM.GoodsDescriptionLNGColumn.ExtendedProperties.Add(XMLTAG, "GooDesGDS23LNG")
        GOODSITEM.GrossMassColumn.ExtendedProperties.Add(XMLTAG, "GroMasGDS46")
        GOODSITEM.NetMassColumn.ExtendedProperties.Add(XMLTAG, "NetMasGDS48")
        GOODSITEM.TransportChargesColumn.ExtendedProperties.Add(XMLTAG, "MetOfPayGDI12")
        GOODSITEM.ProcedureRequestedColumn.ExtendedProperties.Add(XMLTAG, "ProReqGDI1")
        GOODSITEM.PreviousProcedureColumn.ExtendedProperties.Add(XMLTAG, "PreProGDI1")
        GOODSITEM.NationalProcedureColumn.ExtendedProperties.Add(XMLTAG, "ComNatProGIM1")
        GOODSITEM.StatisticalValueCurrencyColumn.ExtendedProperties.Add(XMLTAG, "StaValCurGDI1")
        GOODSITEM.CountryOfOriginColumn.ExtendedProperties.Add(XMLTAG, "CouOfOriGDI1")
        GOODSITEM.SupplementaryUnitsColumn.ExtendedProperties.Add(XMLTAG, "SupUniGDI1")
        GOODSITEM.UNDangerousGoodsCodeColumn.ExtendedProperties.Add(XMLTAG, "UNDanGooCodGDI1")
        GOODSITEM.PreferenceColumn.ExtendedProperties.Add(XMLTAG, "Pre4046")
        GOODSITEM.QuotaColumn.ExtendedProperties.Add(XMLTAG, "Quo4013")
        GOODSITEM.ProductPriceColumn.ExtendedProperties.Add(XMLTAG, "ProPri4002")
        GOODSITEM.ProcedureRequestedEndDateColumn.ExtendedProperties.Add(XMLTAG, "ProReqEndDat4003")
        GOODSITEM.EstimateValueColumn.ExtendedProperties.Add(XMLTAG, "EstOfValGDS14")
        GOODSITEM.ReconsiliationColumn.ExtendedProperties.Add(XMLTAG, "ReconcilGDS15")
        GOODSITEM.CommercialReferenceNumberColumn.ExtendedProperties.Add(XMLTAG, "UcrGI56")
        GOODSITEM.StatisticalValueAmountColumn.ExtendedProperties.Add(XMLTAG, "StaValAmoGDI1")
        ' This table has eleven tagged columns. Its LNG twin for the document reference is tagged
        ' PreDocRefLNG rather than its base tag plus LNG.
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentTypeColumn.ExtendedProperties.Add(XMLTAG, "PreDocTypAR21")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceColumn.ExtendedProperties.Add(XMLTAG, "PreDocRefAR26")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn.ExtendedProperties.Add(XMLTAG, "PreDocRefLNG")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentCategoryColumn.ExtendedProperties.Add(XMLTAG, "PreDocCatPREADMREF21")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentMRNColumn.ExtendedProperties.Add(XMLTAG, "PreDocMrnAR1004")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItemColumn.ExtendedProperties.Add(XMLTAG, "PreDocIteAR1005")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantityColumn.ExtendedProperties.Add(XMLTAG, "PreDocQuaAR1006")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSupUnitsColumn.ExtendedProperties.Add(XMLTAG, "PreDocSupAR1007")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSumDecPacColumn.ExtendedProperties.Add(XMLTAG, "PreDocSumDecPacAR1035")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLTypeColumn.ExtendedProperties.Add(XMLTAG, "PreDocBilOfLadTyp10")
        GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLNumberColumn.ExtendedProperties.Add(XMLTAG, "PreDocBilOfLadNum11")
        ' Here the document reference's LNG twin is tagged DocRefDCLNG, not DocRefDC23 plus LNG,
        ' while the information column follows the suffix pattern (DocInfDC1008LNG). A reader
        ' therefore cannot derive an LNG tag from its base tag and has to read each column's own
        ' XMLTAG.
        GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentTypeColumn.ExtendedProperties.Add(XMLTAG, "DocTypDC21")
        GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceColumn.ExtendedProperties.Add(XMLTAG, "DocRefDC23")
        GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceLNGColumn.ExtendedProperties.Add(XMLTAG, "DocRefDCLNG")
        GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInformationColumn.ExtendedProperties.Add(XMLTAG, "DocInfDC1008")
        GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInformationLNGColumn.ExtendedProperties.Add(XMLTAG, "DocInfDC1008LNG")
        GOODS_SPECIALMENTIONS.AdditionalInformationCodedColumn.ExtendedProperties.Add(XMLTAG, "AddInfCodMT23")
        GOODS_SPECIALMENTIONS.TextColumn.ExtendedProperties.Add(XMLTAG, "TexSPM1")
        GOODS_SPECIALMENTIONS.TextLNGColumn.ExtendedProperties.Add(XMLTAG, "TexSPM1LNG")
        ' GOODS_EXPORTER gets seven tagged columns, the EXPORTER set minus SpecialMention, which
        ' this handler does not tag on this table. Its strings differ from EXPORTER's, for example
        ' NamCO27 against NamCO17.
        GOODS_EXPORTER.NameColumn.ExtendedProperties.Add(XMLTAG, "NamCO27")
        GOODS_EXPORTER.StreetAndNumberColumn.ExtendedProperties.Add(XMLTAG, "StrAndNumCO222")
        GOODS_EXPORTER.PostalCodeColumn.ExtendedProperties.Add(XMLTAG, "PosCodCO223")
        GOODS_EXPORTER.CityColumn.ExtendedProperties.Add(XMLTAG, "CitCO224")
        GOODS_EXPORTER.CountryCodeColumn.ExtendedProperties.Add(XMLTAG, "CouCO225")
        GOODS_EXPORTER.NADLNGColumn.ExtendedProperties.Add(XMLTAG, "NADLNGGTCO")
        GOODS_EXPORTER.TINColumn.ExtendedProperties.Add(XMLTAG, "TINCO259")
        GOODS_COMMODITY.CombinedNomenclatureColumn.ExtendedProperties.Add(XMLTAG, "ComNomCMD1")
        GOODS_COMMODITY.TARICCodeColumn.ExtendedProperties.Add(XMLTAG, "TARCodCMD1")
        GOODS_COMMODITY.TARICFirstAdditionalCodeColumn.ExtendedProperties.Add(XMLTAG, "TARFirAddCodCMD1")
        GOODS_COMMODITY.TARICSecondAdditionalCodeColumn.ExtendedProperties.Add(XMLTAG, "TARSecAddCodCMD1")
        GOODS_COMMODITY.NationalAdditionalCodeColumn.ExtendedProperties.Add(XMLTAG, "NAtAddCodCMD1")
        GOODS_TAXES.TypeOfTaxColumn.ExtendedProperties.Add(XMLTAG, "TypOfTaxCTX1")
        GOODS_TAXES.TaxBaseColumn.ExtendedProperties.Add(XMLTAG, "TaxBasCTX1")
        GOODS_TAXES.RateOfTaxColumn.ExtendedProperties.Add(XMLTAG, "RatOfTaxCTX1")
        GOODS_TAXES.AmountOfTaxColumn.ExtendedProperties.Add(XMLTAG, "AmoOfTaxTCL1")
        GOODS_TAXES.MethodOfPaymentColumn.ExtendedProperties.Add(XMLTAG, "MetOfPayCTX1")
        GOODS_TAXES.CalculationTypeColumn.ExtendedProperties.Add(XMLTAG, "CalTypTAXCALGI")
        GOODS_TAXES.InReliefColumn.ExtendedProperties.Add(XMLTAG, "InRelTAXCALGI")
        GOODS_TAXES.SuspensionDueDateColumn.ExtendedProperties.Add(XMLTAG, "SusDueDatTAXCALGI")
        ' GOODS_CONSIGNEE gets the same seven columns as GOODS_EXPORTER, with its own strings such
        ' as NamCE27 and TINCE259.
        GOODS_CONSIGNEE.NameColumn.ExtendedProperties.Add(XMLTAG, "NamCE27")
        GOODS_CONSIGNEE.StreetAndNumberColumn.ExtendedProperties.Add(XMLTAG, "StrAndNumCE222")
        GOODS_CONSIGNEE.PostalCodeColumn.ExtendedProperties.Add(XMLTAG, "PosCodCE223")
        GOODS_CONSIGNEE.CityColumn.ExtendedProperties.Add(XMLTAG, "CitCE224")
        GOODS_CONSIGNEE.CountryCodeColumn.ExtendedProperties.Add(XMLTAG, "CouCE225")
        GOODS_CONSIGNEE.NADLNGColumn.ExtendedProperties.Add(XMLTAG, "NADLNGGICE")
        GOODS_CONSIGNEE.TINColumn.ExtendedProperties.Add(XMLTAG, "TINCE259")
        GOODS_CONTAINERS.ContainerNumberColumn.ExtendedProperties.Add(XMLTAG, "ConNumNR21")
        ' GOODS_PACKAGES pairs MarksAndNumberOfPackages with an LNG twin in the same way:
        ' MarNumOfPacGS21, and the same tag plus LNG.
        GOODS_PACKAGES.MarksAndNumberOfPackagesColumn.ExtendedProperties.Add(XMLTAG, "MarNumOfPacGS21")
        GOODS_PACKAGES.MarksAndNumberOfPackagesLNGColumn.ExtendedProperties.Add(XMLTAG, "MarNumOfPacGS21LNG")
        GOODS_PACKAGES.KindOfPackagesColumn.ExtendedProperties.Add(XMLTAG, "KinOfPacGS23")
        GOODS_PACKAGES.NumberOfPackagesColumn.ExtendedProperties.Add(XMLTAG, "NumOfPacGS24")
        GOODS_PACKAGES.NumberOfPiecesColumn.ExtendedProperties.Add(XMLTAG, "NumOfPieGS25")
        GOODS_GUARANTEES.GRNColumn.ExtendedProperties.Add(XMLTAG, "GrnNum1010")
        GOODS_GUARANTEES.GuaranteeValueColumn.ExtendedProperties.Add(XMLTAG, "GRNAmouGRN2")
        Goods_SupUnits.SupUnitKeyColumn.ExtendedProperties.Add(XMLTAG, "SupUniCodTAXADDELE101")
        Goods_SupUnits.SupUnitValueColumn.ExtendedProperties.Add(XMLTAG, "AmoOfSupUniTAXADDELE100")
        ' Goods_Vehicles has seventeen tagged columns, more than any other GOODS_ or Goods_ table
        ' in this handler.
        Goods_Vehicles.EngineIDColumn.ExtendedProperties.Add(XMLTAG, "FraNumVD1014")
        Goods_Vehicles.CCColumn.ExtendedProperties.Add(XMLTAG, "VehCC4006")
        Goods_Vehicles.FuelTypeColumn.ExtendedProperties.Add(XMLTAG, "VehFue4007")
        Goods_Vehicles.VehicleTypeColumn.ExtendedProperties.Add(XMLTAG, "VehTyp4008")
        Goods_Vehicles.EngineTypeColumn.ExtendedProperties.Add(XMLTAG, "VehEngTyp4009")
        Goods_Vehicles.ModelYearColumn.ExtendedProperties.Add(XMLTAG, "ProdYea4010")
        Goods_Vehicles.VehicleFactoryTypeColumn.ExtendedProperties.Add(XMLTAG, "VehFacTyp4001")
        Goods_Vehicles.ModelColumn.ExtendedProperties.Add(XMLTAG, "VecTra4023")
        Goods_Vehicles.IsNewColumn.ExtendedProperties.Add(XMLTAG, "VehNew4014")
        Goods_Vehicles.WarehouseLicenseColumn.ExtendedProperties.Add(XMLTAG, "WarNumVEHDET40")
        Goods_Vehicles.ModelDateColumn.ExtendedProperties.Add(XMLTAG, "VecModDatVECDET02")
        Goods_Vehicles.ImportedDateColumn.ExtendedProperties.Add(XMLTAG, "ArImpDatVECDET01")
        Goods_Vehicles.ImporterCodeColumn.ExtendedProperties.Add(XMLTAG, "ImpCodVECDETGI")
        Goods_Vehicles.CountryLastColumn.ExtendedProperties.Add(XMLTAG, "CouLasVECDETGI")
        Goods_Vehicles.ApprovalCodeVehicleColumn.ExtendedProperties.Add(XMLTAG, "AppCodVehVECDETGI")
        Goods_Vehicles.ApprovalCodeFactoryColumn.ExtendedProperties.Add(XMLTAG, "AppCodFacVECDETGI")
        Goods_Vehicles.ApprovalCodeTypeColumn.ExtendedProperties.Add(XMLTAG, "AppCodTypVECDETGI")
        GOODS_POSTPONE.PostponeCodeColumn.ExtendedProperties.Add(XMLTAG, "PosPayCodPOSPAYGI404")
        GOODS_Relief.ReliefCodeColumn.ExtendedProperties.Add(XMLTAG, "RelRelCod02")
        Goods_Warehouse.WarehouseTypeColumn.ExtendedProperties.Add(XMLTAG, "WartypWARIDGI10")
        Goods_Warehouse.AuthorizationCountryColumn.ExtendedProperties.Add(XMLTAG, "AutCouWARIDGI20")
        Goods_Warehouse.WarehouseIdentificationColumn.ExtendedProperties.Add(XMLTAG, "WarIdeWARIDEGI19")
        ITINERARY.CountryOfRoutingCodeColumn.ExtendedProperties.Add(XMLTAG, "CouOfRouCodITI1")
        ' DECLARANT's table tag is TRAREP, while its columns use strings such as NamTRE1. Its
        ' NADLNG column is tagged TRAREPLNG, which is also not a base tag plus LNG.
        DECLARANT.NameColumn.ExtendedProperties.Add(XMLTAG, "NamTRE1")
        DECLARANT.StreetAndNumberColumn.ExtendedProperties.Add(XMLTAG, "StrAndNumTRE1")
        DECLARANT.PostalCodeColumn.ExtendedProperties.Add(XMLTAG, "PosCodTRE1")
        DECLARANT.CityColumn.ExtendedProperties.Add(XMLTAG, "CitTRE1")
        DECLARANT.CountryCodeColumn.ExtendedProperties.Add(XMLTAG, "CouCodTRE1")
        DECLARANT.NADLNGColumn.ExtendedProperties.Add(XMLTAG, "TRAREPLNG")
        DECLARANT.TINColumn.ExtendedProperties.Add(XMLTAG, "TINTRE1")
        DECLARANT.SpecialMentionColumn.ExtendedProperties.Add(XMLTAG, "SpeMenTRE410")
        ' TERMS and TRANSACTION columns are tagged after DECLARANT's, although their tables come
        ' before DECLARANT in SEQUENCE (7 and 8 against 9). The position of these lines has no
        ' effect on the stored SEQUENCE values.
        TERMS.IncotermCodeColumn.ExtendedProperties.Add(XMLTAG, "IncCodTDL1")
        TERMS.ComplementaryCodeColumn.ExtendedProperties.Add(XMLTAG, "ComCodTDL1")
        TERMS.ComplementOfInfoColumn.ExtendedProperties.Add(XMLTAG, "ComInfDELTER387")
        TERMS.ComplementOfInfoLNGColumn.ExtendedProperties.Add(XMLTAG, "ComInfDELTER387LNG")
        TRANSACTION.CurrencyColumn.ExtendedProperties.Add(XMLTAG, "CurTRD1")
        TRANSACTION.TotalAmountInvoicedColumn.ExtendedProperties.Add(XMLTAG, "TotAmoInvTRD1")
        TRANSACTION.ExchangeRateColumn.ExtendedProperties.Add(XMLTAG, "ExcRatTRD1")
        TRANSACTION.NatureOfTransactionCodeColumn.ExtendedProperties.Add(XMLTAG, "NatOfTraFirCodTRD1")
        ' REPRESENATIVE, IMPORTCUSTOMSOFFICE and ENTRYCUSTOMSOFFICE each get a single tagged
        ' column.
        REPRESENATIVE.RepresentativeStatusCodeColumn.ExtendedProperties.Add(XMLTAG, "RepStatCodSTATREP386")
        IMPORTCUSTOMSOFFICE.ReferenceNumberColumn.ExtendedProperties.Add(XMLTAG, "RefNumIMPCUSOFF")
        ' This is the last Add. If any Add above throws, for example on a key that is already
        ' present, the exception leaves the handler and the tags after that point are not set.
        ENTRYCUSTOMSOFFICE.ReferenceNumberColumn.ExtendedProperties.Add(XMLTAG, "EnCusOffRefNum01")
    End Sub
End Class
