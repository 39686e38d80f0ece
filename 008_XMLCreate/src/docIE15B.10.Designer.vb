Partial Public Class docIE15B
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GOODSITEMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_EXPORTERRows() As GOODS_EXPORTERRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_EXPORTER") Is Nothing) Then
                Return New GOODS_EXPORTERRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_EXPORTER")),GOODS_EXPORTERRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_SPECIALMENTIONSRows() As GOODS_SPECIALMENTIONSRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_SPECIALMENTIONS") Is Nothing) Then
                Return New GOODS_SPECIALMENTIONSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_SPECIALMENTIONS")),GOODS_SPECIALMENTIONSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_PACKAGESRows() As GOODS_PACKAGESRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_PACKAGES") Is Nothing) Then
                Return New GOODS_PACKAGESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_PACKAGES")),GOODS_PACKAGESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_CONTAINERSRows() As GOODS_CONTAINERSRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_CONTAINERS") Is Nothing) Then
                Return New GOODS_CONTAINERSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_CONTAINERS")),GOODS_CONTAINERSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_CONSIGNEERows() As GOODS_CONSIGNEERow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_CONSIGNEE") Is Nothing) Then
                Return New GOODS_CONSIGNEERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_CONSIGNEE")),GOODS_CONSIGNEERow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_PREVIOUSADMINISTRATIVEREFERENCESRows() As GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES") Is Nothing) Then
                Return New GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES")),GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetGOODS_PRODUCEDDOCUMENTSCERTIFICATESRows() As GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow()
            If (Me.Table.ChildRelations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES") Is Nothing) Then
                Return New GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES")),GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSGICodesRows() As SGICodesRow()
            If (Me.Table.ChildRelations("GOODSITEM_SGICodes") Is Nothing) Then
                Return New SGICodesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("GOODSITEM_SGICodes")),SGICodesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GOODS_CONSIGNEERow
        Inherits Global.System.Data.DataRow
        
        Private tableGOODS_CONSIGNEE As GOODS_CONSIGNEEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGOODS_CONSIGNEE = CType(Me.Table,GOODS_CONSIGNEEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_CONSIGNEE.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'GOODS_CONSIGNEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_CONSIGNEE.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StreetAndNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_CONSIGNEE.StreetAndNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StreetAndNumber' in table 'GOODS_CONSIGNEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_CONSIGNEE.StreetAndNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_CONSIGNEE.PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'GOODS_CONSIGNEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_CONSIGNEE.PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_CONSIGNEE.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'GOODS_CONSIGNEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_CONSIGNEE.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_CONSIGNEE.CountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryCode' in table 'GOODS_CONSIGNEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_CONSIGNEE.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NADLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_CONSIGNEE.NADLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NADLNG' in table 'GOODS_CONSIGNEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_CONSIGNEE.NADLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_CONSIGNEE.TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIN' in table 'GOODS_CONSIGNEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_CONSIGNEE.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TINType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_CONSIGNEE.TINTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TINType' in table 'GOODS_CONSIGNEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_CONSIGNEE.TINTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_CONSIGNEE.ItemNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNumber' in table 'GOODS_CONSIGNEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_CONSIGNEE.ItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOODSITEMRow() As GOODSITEMRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("GOODSITEM_GOODS_CONSIGNEE")),GOODSITEMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("GOODSITEM_GOODS_CONSIGNEE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_CONSIGNEE.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tableGOODS_CONSIGNEE.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStreetAndNumberNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_CONSIGNEE.StreetAndNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStreetAndNumberNull()
            Me(Me.tableGOODS_CONSIGNEE.StreetAndNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostalCodeNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_CONSIGNEE.PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostalCodeNull()
            Me(Me.tableGOODS_CONSIGNEE.PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_CONSIGNEE.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCityNull()
            Me(Me.tableGOODS_CONSIGNEE.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountryCodeNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_CONSIGNEE.CountryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountryCodeNull()
            Me(Me.tableGOODS_CONSIGNEE.CountryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNADLNGNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_CONSIGNEE.NADLNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNADLNGNull()
            Me(Me.tableGOODS_CONSIGNEE.NADLNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTINNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_CONSIGNEE.TINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTINNull()
            Me(Me.tableGOODS_CONSIGNEE.TINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTINTypeNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_CONSIGNEE.TINTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTINTypeNull()
            Me(Me.tableGOODS_CONSIGNEE.TINTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsItemNumberNull() As Boolean
            Return Me.IsNull(Me.tableGOODS_CONSIGNEE.ItemNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetItemNumberNull()
            Me(Me.tableGOODS_CONSIGNEE.ItemNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
        Inherits Global.System.Data.DataRow
        
        Private tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = CType(Me.Table,GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNumber' in table 'GOODS_PREVIOUSADMINISTRATIVEREFERENCE"& _ 
                            "S' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentType' in table 'GOODS_PREVIOUSADMINISTRATIV"& _ 
                            "EREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreviousDocumentReferenceLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousDocumentReferenceLNG' in table 'GOODS_PREVIOUSADMINI"& _ 
                            "STRATIVEREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalInformation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.AdditionalInformationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalInformation' in table 'GOODS_PREVIOUSADMINISTRATIV"& _ 
                            "EREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.AdditionalInformationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdditionalInformationLNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.AdditionalInformationLNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalInformationLNG' in table 'GOODS_PREVIOUSADMINISTRAT"& _ 
                            "IVEREFERENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.AdditionalInformationLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.DeclarationYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationYear' in table 'GOODS_PREVIOUSADMINISTRATIVEREFERE"& _ 
                            "NCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.DeclarationYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationCustom() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.DeclarationCustomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationCustom' in table 'GOODS_PREVIOUSADMINISTRATIVEREFE"& _ 
                            "RENCES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.DeclarationCustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.DeclarationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationType' in table 'GOODS_PREVIOUSADMINISTRATIVEREFEREN"& _ 
                            "CES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.DeclarationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.DeclarationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationID' in table 'GOODS_PREVIOUSADMINISTRATIVEREFEREN"& _ 
                            "CES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.DeclarationIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
