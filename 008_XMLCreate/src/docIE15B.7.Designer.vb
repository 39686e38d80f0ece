Option Strict Off
Option Explicit On

Partial Public Class docIE15B
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HEADERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalNumberOfPackagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalNumberOfPackages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalGrossMassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalGrossMass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeclarationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeclarationPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationPlace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeclarationPlaceLNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationPlaceLNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecificCircumstanceIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecificCircumstanceIndicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransportChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransportCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommercialReferenceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommercialReferenceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecurityIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityIndicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConveyanceReferenceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConveyanceReferenceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlaceOfUnloadingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaceOfUnloadingCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlaceOfUnloadingLNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaceOfUnloadingLNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeOfDeclarationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfDeclaration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As HEADERRow
            Get
                Return CType(Me.Rows(index),HEADERRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HEADERRowChanging As HEADERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HEADERRowChanged As HEADERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HEADERRowDeleting As HEADERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event HEADERRowDeleted As HEADERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddHEADERRow(ByVal row As HEADERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddHEADERRow( _
                    ByVal T1ID As System.Guid,  _
                    ByVal ReferenceNumber As String,  _
                    ByVal CountryOfDestinationCode As String,  _
                    ByVal AgreedLocationOfGoodsCode As String,  _
                    ByVal AgreedLocationOfGoods As String,  _
                    ByVal AgreedLocationOfGoodsLNG As String,  _
                    ByVal AuthorizedLocationOfGoodsCode As String,  _
                    ByVal PlaceOfLoading As String,  _
                    ByVal CountryOfDispatch As String,  _
                    ByVal CustomsSubPlace As String,  _
                    ByVal InlandTransportMode As String,  _
                    ByVal TransportModeAtBorder As String,  _
                    ByVal IdentityOfMeansOfTransportAtDeparture As String,  _
                    ByVal IdentityOfMeansOfTransportAtDepartureLNG As String,  _
                    ByVal NationalityOfMeansOfTransportAtDeparture As String,  _
                    ByVal IdentityOfMeansOfTransportCrossingBorder As String,  _
                    ByVal IdentityOfMeansOfTransportCrossingBorderLNG As String,  _
                    ByVal NationalityOfMeansOfTransportCrossingBorder As String,  _
                    ByVal TypeOfMeansOfTransportCrossingBorder As String,  _
                    ByVal ContainerisedIndicator As String,  _
                    ByVal DialogLanguageIndicatorAtDeparture As String,  _
                    ByVal NCTSAccompanyingDocumentLanguageCode As String,  _
                    ByVal TotalNumberOfItems As Integer,  _
                    ByVal TotalNumberOfPackages As Integer,  _
                    ByVal TotalGrossMass As String,  _
                    ByVal DeclarationDate As Integer,  _
                    ByVal DeclarationPlace As String,  _
                    ByVal DeclarationPlaceLNG As String,  _
                    ByVal SpecificCircumstanceIndicator As String,  _
                    ByVal TransportCharges As String,  _
                    ByVal CommercialReferenceNumber As String,  _
                    ByVal SecurityIndicator As String,  _
                    ByVal ConveyanceReferenceNumber As String,  _
                    ByVal PlaceOfUnloadingCode As String,  _
                    ByVal PlaceOfUnloadingLNG As String,  _
                    ByVal TypeOfDeclaration As String) As HEADERRow
            Dim rowHEADERRow As HEADERRow = CType(Me.NewRow,HEADERRow)
            Dim columnValuesArray() As Object = New Object() {T1ID, ReferenceNumber, CountryOfDestinationCode, AgreedLocationOfGoodsCode, AgreedLocationOfGoods, AgreedLocationOfGoodsLNG, AuthorizedLocationOfGoodsCode, PlaceOfLoading, CountryOfDispatch, CustomsSubPlace, InlandTransportMode, TransportModeAtBorder, IdentityOfMeansOfTransportAtDeparture, IdentityOfMeansOfTransportAtDepartureLNG, NationalityOfMeansOfTransportAtDeparture, IdentityOfMeansOfTransportCrossingBorder, IdentityOfMeansOfTransportCrossingBorderLNG, NationalityOfMeansOfTransportCrossingBorder, TypeOfMeansOfTransportCrossingBorder, ContainerisedIndicator, DialogLanguageIndicatorAtDeparture, NCTSAccompanyingDocumentLanguageCode, TotalNumberOfItems, TotalNumberOfPackages, TotalGrossMass, DeclarationDate, DeclarationPlace, DeclarationPlaceLNG, SpecificCircumstanceIndicator, TransportCharges, CommercialReferenceNumber, SecurityIndicator, ConveyanceReferenceNumber, PlaceOfUnloadingCode, PlaceOfUnloadingLNG, TypeOfDeclaration}
            rowHEADERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHEADERRow)
            Return rowHEADERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByT1ID(ByVal T1ID As System.Guid) As HEADERRow
            Return CType(Me.Rows.Find(New Object() {T1ID}),HEADERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HEADERDataTable = CType(MyBase.Clone,HEADERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HEADERDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnT1ID = MyBase.Columns("T1ID")
            Me.columnReferenceNumber = MyBase.Columns("ReferenceNumber")
            Me.columnCountryOfDestinationCode = MyBase.Columns("CountryOfDestinationCode")
            Me.columnAgreedLocationOfGoodsCode = MyBase.Columns("AgreedLocationOfGoodsCode")
            Me.columnAgreedLocationOfGoods = MyBase.Columns("AgreedLocationOfGoods")
            Me.columnAgreedLocationOfGoodsLNG = MyBase.Columns("AgreedLocationOfGoodsLNG")
            Me.columnAuthorizedLocationOfGoodsCode = MyBase.Columns("AuthorizedLocationOfGoodsCode")
            Me.columnPlaceOfLoading = MyBase.Columns("PlaceOfLoading")
            Me.columnCountryOfDispatch = MyBase.Columns("CountryOfDispatch")
            Me.columnCustomsSubPlace = MyBase.Columns("CustomsSubPlace")
            Me.columnInlandTransportMode = MyBase.Columns("InlandTransportMode")
            Me.columnTransportModeAtBorder = MyBase.Columns("TransportModeAtBorder")
            Me.columnIdentityOfMeansOfTransportAtDeparture = MyBase.Columns("IdentityOfMeansOfTransportAtDeparture")
            Me.columnIdentityOfMeansOfTransportAtDepartureLNG = MyBase.Columns("IdentityOfMeansOfTransportAtDepartureLNG")
            Me.columnNationalityOfMeansOfTransportAtDeparture = MyBase.Columns("NationalityOfMeansOfTransportAtDeparture")
            Me.columnIdentityOfMeansOfTransportCrossingBorder = MyBase.Columns("IdentityOfMeansOfTransportCrossingBorder")
            Me.columnIdentityOfMeansOfTransportCrossingBorderLNG = MyBase.Columns("IdentityOfMeansOfTransportCrossingBorderLNG")
            Me.columnNationalityOfMeansOfTransportCrossingBorder = MyBase.Columns("NationalityOfMeansOfTransportCrossingBorder")
            Me.columnTypeOfMeansOfTransportCrossingBorder = MyBase.Columns("TypeOfMeansOfTransportCrossingBorder")
            Me.columnContainerisedIndicator = MyBase.Columns("ContainerisedIndicator")
            Me.columnDialogLanguageIndicatorAtDeparture = MyBase.Columns("DialogLanguageIndicatorAtDeparture")
            Me.columnNCTSAccompanyingDocumentLanguageCode = MyBase.Columns("NCTSAccompanyingDocumentLanguageCode")
            Me.columnTotalNumberOfItems = MyBase.Columns("TotalNumberOfItems")
            Me.columnTotalNumberOfPackages = MyBase.Columns("TotalNumberOfPackages")
            Me.columnTotalGrossMass = MyBase.Columns("TotalGrossMass")
            Me.columnDeclarationDate = MyBase.Columns("DeclarationDate")
            Me.columnDeclarationPlace = MyBase.Columns("DeclarationPlace")
            Me.columnDeclarationPlaceLNG = MyBase.Columns("DeclarationPlaceLNG")
            Me.columnSpecificCircumstanceIndicator = MyBase.Columns("SpecificCircumstanceIndicator")
            Me.columnTransportCharges = MyBase.Columns("TransportCharges")
            Me.columnCommercialReferenceNumber = MyBase.Columns("CommercialReferenceNumber")
            Me.columnSecurityIndicator = MyBase.Columns("SecurityIndicator")
            Me.columnConveyanceReferenceNumber = MyBase.Columns("ConveyanceReferenceNumber")
            Me.columnPlaceOfUnloadingCode = MyBase.Columns("PlaceOfUnloadingCode")
            Me.columnPlaceOfUnloadingLNG = MyBase.Columns("PlaceOfUnloadingLNG")
            Me.columnTypeOfDeclaration = MyBase.Columns("TypeOfDeclaration")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnT1ID = New Global.System.Data.DataColumn("T1ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1ID)
            Me.columnReferenceNumber = New Global.System.Data.DataColumn("ReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNumber)
            Me.columnCountryOfDestinationCode = New Global.System.Data.DataColumn("CountryOfDestinationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDestinationCode)
            Me.columnAgreedLocationOfGoodsCode = New Global.System.Data.DataColumn("AgreedLocationOfGoodsCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreedLocationOfGoodsCode)
            Me.columnAgreedLocationOfGoods = New Global.System.Data.DataColumn("AgreedLocationOfGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreedLocationOfGoods)
            Me.columnAgreedLocationOfGoodsLNG = New Global.System.Data.DataColumn("AgreedLocationOfGoodsLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgreedLocationOfGoodsLNG)
            Me.columnAuthorizedLocationOfGoodsCode = New Global.System.Data.DataColumn("AuthorizedLocationOfGoodsCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorizedLocationOfGoodsCode)
            Me.columnPlaceOfLoading = New Global.System.Data.DataColumn("PlaceOfLoading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfLoading)
            Me.columnCountryOfDispatch = New Global.System.Data.DataColumn("CountryOfDispatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDispatch)
            Me.columnCustomsSubPlace = New Global.System.Data.DataColumn("CustomsSubPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomsSubPlace)
            Me.columnInlandTransportMode = New Global.System.Data.DataColumn("InlandTransportMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInlandTransportMode)
            Me.columnTransportModeAtBorder = New Global.System.Data.DataColumn("TransportModeAtBorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportModeAtBorder)
            Me.columnIdentityOfMeansOfTransportAtDeparture = New Global.System.Data.DataColumn("IdentityOfMeansOfTransportAtDeparture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeansOfTransportAtDeparture)
            Me.columnIdentityOfMeansOfTransportAtDepartureLNG = New Global.System.Data.DataColumn("IdentityOfMeansOfTransportAtDepartureLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeansOfTransportAtDepartureLNG)
            Me.columnNationalityOfMeansOfTransportAtDeparture = New Global.System.Data.DataColumn("NationalityOfMeansOfTransportAtDeparture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalityOfMeansOfTransportAtDeparture)
            Me.columnIdentityOfMeansOfTransportCrossingBorder = New Global.System.Data.DataColumn("IdentityOfMeansOfTransportCrossingBorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeansOfTransportCrossingBorder)
            Me.columnIdentityOfMeansOfTransportCrossingBorderLNG = New Global.System.Data.DataColumn("IdentityOfMeansOfTransportCrossingBorderLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOfMeansOfTransportCrossingBorderLNG)
            Me.columnNationalityOfMeansOfTransportCrossingBorder = New Global.System.Data.DataColumn("NationalityOfMeansOfTransportCrossingBorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalityOfMeansOfTransportCrossingBorder)
            Me.columnTypeOfMeansOfTransportCrossingBorder = New Global.System.Data.DataColumn("TypeOfMeansOfTransportCrossingBorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfMeansOfTransportCrossingBorder)
            Me.columnContainerisedIndicator = New Global.System.Data.DataColumn("ContainerisedIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerisedIndicator)
            Me.columnDialogLanguageIndicatorAtDeparture = New Global.System.Data.DataColumn("DialogLanguageIndicatorAtDeparture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDialogLanguageIndicatorAtDeparture)
            Me.columnNCTSAccompanyingDocumentLanguageCode = New Global.System.Data.DataColumn("NCTSAccompanyingDocumentLanguageCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCTSAccompanyingDocumentLanguageCode)
            Me.columnTotalNumberOfItems = New Global.System.Data.DataColumn("TotalNumberOfItems", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalNumberOfItems)
            Me.columnTotalNumberOfPackages = New Global.System.Data.DataColumn("TotalNumberOfPackages", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalNumberOfPackages)
            Me.columnTotalGrossMass = New Global.System.Data.DataColumn("TotalGrossMass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGrossMass)
            Me.columnDeclarationDate = New Global.System.Data.DataColumn("DeclarationDate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationDate)
            Me.columnDeclarationPlace = New Global.System.Data.DataColumn("DeclarationPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationPlace)
            Me.columnDeclarationPlaceLNG = New Global.System.Data.DataColumn("DeclarationPlaceLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationPlaceLNG)
            Me.columnSpecificCircumstanceIndicator = New Global.System.Data.DataColumn("SpecificCircumstanceIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecificCircumstanceIndicator)
            Me.columnTransportCharges = New Global.System.Data.DataColumn("TransportCharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportCharges)
            Me.columnCommercialReferenceNumber = New Global.System.Data.DataColumn("CommercialReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommercialReferenceNumber)
            Me.columnSecurityIndicator = New Global.System.Data.DataColumn("SecurityIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityIndicator)
            Me.columnConveyanceReferenceNumber = New Global.System.Data.DataColumn("ConveyanceReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConveyanceReferenceNumber)
            Me.columnPlaceOfUnloadingCode = New Global.System.Data.DataColumn("PlaceOfUnloadingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfUnloadingCode)
            Me.columnPlaceOfUnloadingLNG = New Global.System.Data.DataColumn("PlaceOfUnloadingLNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfUnloadingLNG)
            Me.columnTypeOfDeclaration = New Global.System.Data.DataColumn("TypeOfDeclaration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfDeclaration)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnT1ID}, true))
            Me.columnT1ID.AllowDBNull = false
            Me.columnT1ID.Unique = true
            Me.columnReferenceNumber.MaxLength = 22
            Me.columnCountryOfDestinationCode.MaxLength = 2
            Me.columnAgreedLocationOfGoodsCode.Caption = "AgreedLocationOfGoods"
            Me.columnAgreedLocationOfGoodsCode.MaxLength = 35
            Me.columnAgreedLocationOfGoods.MaxLength = 35
            Me.columnAgreedLocationOfGoodsLNG.MaxLength = 2
            Me.columnAuthorizedLocationOfGoodsCode.MaxLength = 17
            Me.columnCountryOfDispatch.MaxLength = 2
            Me.columnCustomsSubPlace.MaxLength = 17
            Me.columnInlandTransportMode.MaxLength = 2
            Me.columnTransportModeAtBorder.MaxLength = 2
            Me.columnIdentityOfMeansOfTransportAtDeparture.MaxLength = 27
            Me.columnIdentityOfMeansOfTransportAtDepartureLNG.MaxLength = 2
            Me.columnIdentityOfMeansOfTransportCrossingBorder.MaxLength = 27
            Me.columnIdentityOfMeansOfTransportCrossingBorderLNG.MaxLength = 2
            Me.columnNationalityOfMeansOfTransportCrossingBorder.MaxLength = 2
            Me.columnTypeOfMeansOfTransportCrossingBorder.Caption = "DeclarationDateAndTime"
            Me.columnTypeOfMeansOfTransportCrossingBorder.MaxLength = 2
            Me.columnContainerisedIndicator.MaxLength = 1
            Me.columnDialogLanguageIndicatorAtDeparture.MaxLength = 2
            Me.columnNCTSAccompanyingDocumentLanguageCode.Caption = "ECSAccompanyingDocumentLanguageCode"
            Me.columnNCTSAccompanyingDocumentLanguageCode.MaxLength = 2
            Me.columnDeclarationPlace.MaxLength = 35
            Me.columnDeclarationPlaceLNG.MaxLength = 2
            Me.columnSpecificCircumstanceIndicator.MaxLength = 1
            Me.columnTransportCharges.MaxLength = 1
            Me.columnCommercialReferenceNumber.MaxLength = 70
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewHEADERRow() As HEADERRow
            Return CType(Me.NewRow,HEADERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HEADERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HEADERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HEADERRowChangedEvent) Is Nothing) Then
                RaiseEvent HEADERRowChanged(Me, New HEADERRowChangeEvent(CType(e.Row,HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HEADERRowChangingEvent) Is Nothing) Then
                RaiseEvent HEADERRowChanging(Me, New HEADERRowChangeEvent(CType(e.Row,HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HEADERRowDeletedEvent) Is Nothing) Then
                RaiseEvent HEADERRowDeleted(Me, New HEADERRowChangeEvent(CType(e.Row,HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HEADERRowDeletingEvent) Is Nothing) Then
                RaiseEvent HEADERRowDeleting(Me, New HEADERRowChangeEvent(CType(e.Row,HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveHEADERRow(ByVal row As HEADERRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
