' Members of the typed DataSet dsDeclaration that its slices (dsDeclaration.Designer.vb, .2) lack:
' the DataSet level, the FrhtDeclarationDetails table and both row classes, in the generated pattern.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDeclaration"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsDeclaration
    Inherits Global.System.Data.DataSet
    
    Private tableFrhtDeclaration As FrhtDeclarationDataTable
    
    Private tableFrhtDeclarationDetails As FrhtDeclarationDetailsDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FrhtDeclaration() As FrhtDeclarationDataTable
        Get
            Return Me.tableFrhtDeclaration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FrhtDeclarationDetails() As FrhtDeclarationDetailsDataTable
        Get
            Return Me.tableFrhtDeclarationDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDeclaration"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDeclaration.xsd"
        Me.EnforceConstraints = true
        Me.tableFrhtDeclaration = New FrhtDeclarationDataTable()
        MyBase.Tables.Add(Me.tableFrhtDeclaration)
        Me.tableFrhtDeclarationDetails = New FrhtDeclarationDetailsDataTable()
        MyBase.Tables.Add(Me.tableFrhtDeclarationDetails)
    End Sub
    
    Public Delegate Sub FrhtDeclarationRowChangeEventHandler(ByVal sender As Object, ByVal e As FrhtDeclarationRowChangeEvent)
    
    Partial Public Class FrhtDeclarationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FrhtDeclaration"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HHmeromhniaMhnumatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHHmeromhniaMhnumatos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HWraMhnumatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHWraMhnumatos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HApostoleasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHApostoleas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HParalhpthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHParalhpths
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BHmeromhniaYpovolhsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBHmeromhniaYpovolhs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BMetaforeasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBMetaforeas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEthnikothtaMetaforikouMesouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEthnikothtaMetaforikouMesou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BXwraProeleushsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBXwraProeleushs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BToposFortwshsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBToposFortwshs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BToposEkfortwshsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBToposEkfortwshs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BHmeromhniaAfixhsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBHmeromhniaAfixhs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BDhlwthentesStixoiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDhlwthentesStixoi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSunolikhPosothtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSunolikhPosothta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSunolikhMikthMazaSeKilaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSunolikhMikthMazaSeKila
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BIdiothtaYpoxreouKtatheshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIdiothtaYpoxreouKtathesh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BAFMYpoxreouKtatheshsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAFMYpoxreouKtatheshs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BKwdikosTelwniouApostolhsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKwdikosTelwniouApostolhs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSunolikoiStixoiApospasmatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSunolikoiStixoiApospasmatos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BIdiothtaAntiproswpouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIdiothtaAntiproswpou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BAFMAntiproswpouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAFMAntiproswpou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEidosTautothtasAntiproswpouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEidosTautothtasAntiproswpou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BStoixeiaTautothtasAntiproswpouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBStoixeiaTautothtasAntiproswpou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEpwnumoAntiproswpouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEpwnumoAntiproswpou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BOnomaAntiproswpouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOnomaAntiproswpou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BDieuthinshAntiproswpouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDieuthinshAntiproswpou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BArithmosYpovolhsDhlwtikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBArithmosYpovolhsDhlwtikou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BTelwneioKatatheshsDhlwtikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBTelwneioKatatheshsDhlwtikou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BKwdikosTouSunodeutikouParastatikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKwdikosTouSunodeutikouParastatikou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BStoixeiaSunodeutikouParastatikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBStoixeiaSunodeutikouParastatikou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BTelwnweioEkdoshsApospasmatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBTelwnweioEkdoshsApospasmatos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEtosEkdoshsApospasmatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEtosEkdoshsApospasmatos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSunoloStoixwnCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSunoloStoixwnC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSunoloPosothtasCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSunoloPosothtasC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BAFMAdeiasEktelwnisthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAFMAdeiasEktelwnisth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BKwdikosXwrasAdeiasEktelwnisthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBKwdikosXwrasAdeiasEktelwnisth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeclarationIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BTroposMetaforasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBTroposMetaforas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSunolikhPosothtaApospasmatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSunolikhPosothtaApospasmatos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PTautothtaMetaforikouMesouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTautothtaMetaforikouMesou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WarehouseIdentificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarehouseIdentification
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class FrhtDeclarationDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLineId As Global.System.Data.DataColumn
        
        Private columnDeclarationId As Global.System.Data.DataColumn
        
        Private columnLineType As Global.System.Data.DataColumn
        
        Private columnDAuxwnArithmosStixou As Global.System.Data.DataColumn
        
        Private columnDEidosFortwtikhs As Global.System.Data.DataColumn
        
        Private columnDArithmosGenikhsFortwtikhs As Global.System.Data.DataColumn
        
        Private columnDKwdikosSunodeutikouParastatikou As Global.System.Data.DataColumn
        
        Private columnDStoixeiaSunodeutikouParastatikou As Global.System.Data.DataColumn
        
        Private columnDArithmoiKaiShmeia As Global.System.Data.DataColumn
        
        Private columnDKwdikosSuskeuasias As Global.System.Data.DataColumn
        
        Private columnDDhlwtheisaPosothta As Global.System.Data.DataColumn
        
        Private columnDPerigrafhEmporeumatos As Global.System.Data.DataColumn
        
        Private columnDSunolikhMikthMazaEmporeumatosStixou As Global.System.Data.DataColumn
        
        Private columnDKwdikosTupouKatastashs As Global.System.Data.DataColumn
        
        Private columnDToposAnaxwrhshs As Global.System.Data.DataColumn
        
        Private columnDToposProorismou As Global.System.Data.DataColumn
        
        Private columnENSReferenceNumber As Global.System.Data.DataColumn
        
        Private columnENSItemNumber As Global.System.Data.DataColumn
        
        Private columnHSCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FrhtDeclarationDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LineIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeclarationIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LineTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAuxwnArithmosStixouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAuxwnArithmosStixou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEidosFortwtikhsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEidosFortwtikhs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DArithmosGenikhsFortwtikhsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDArithmosGenikhsFortwtikhs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DKwdikosSunodeutikouParastatikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDKwdikosSunodeutikouParastatikou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DStoixeiaSunodeutikouParastatikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDStoixeiaSunodeutikouParastatikou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DArithmoiKaiShmeiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDArithmoiKaiShmeia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DKwdikosSuskeuasiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDKwdikosSuskeuasias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DDhlwtheisaPosothtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDDhlwtheisaPosothta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DPerigrafhEmporeumatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPerigrafhEmporeumatos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DSunolikhMikthMazaEmporeumatosStixouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSunolikhMikthMazaEmporeumatosStixou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DKwdikosTupouKatastashsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDKwdikosTupouKatastashs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DToposAnaxwrhshsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDToposAnaxwrhshs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DToposProorismouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDToposProorismou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ENSReferenceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENSReferenceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ENSItemNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENSItemNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HSCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FrhtDeclarationDetailsRow
            Get
                Return CType(Me.Rows(index),FrhtDeclarationDetailsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFrhtDeclarationDetailsRow(ByVal row As FrhtDeclarationDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLineId = MyBase.Columns("LineId")
            Me.columnDeclarationId = MyBase.Columns("DeclarationId")
            Me.columnLineType = MyBase.Columns("LineType")
            Me.columnDAuxwnArithmosStixou = MyBase.Columns("DAuxwnArithmosStixou")
            Me.columnDEidosFortwtikhs = MyBase.Columns("DEidosFortwtikhs")
            Me.columnDArithmosGenikhsFortwtikhs = MyBase.Columns("DArithmosGenikhsFortwtikhs")
            Me.columnDKwdikosSunodeutikouParastatikou = MyBase.Columns("DKwdikosSunodeutikouParastatikou")
            Me.columnDStoixeiaSunodeutikouParastatikou = MyBase.Columns("DStoixeiaSunodeutikouParastatikou")
            Me.columnDArithmoiKaiShmeia = MyBase.Columns("DArithmoiKaiShmeia")
            Me.columnDKwdikosSuskeuasias = MyBase.Columns("DKwdikosSuskeuasias")
            Me.columnDDhlwtheisaPosothta = MyBase.Columns("DDhlwtheisaPosothta")
            Me.columnDPerigrafhEmporeumatos = MyBase.Columns("DPerigrafhEmporeumatos")
            Me.columnDSunolikhMikthMazaEmporeumatosStixou = MyBase.Columns("DSunolikhMikthMazaEmporeumatosStixou")
            Me.columnDKwdikosTupouKatastashs = MyBase.Columns("DKwdikosTupouKatastashs")
            Me.columnDToposAnaxwrhshs = MyBase.Columns("DToposAnaxwrhshs")
            Me.columnDToposProorismou = MyBase.Columns("DToposProorismou")
            Me.columnENSReferenceNumber = MyBase.Columns("ENSReferenceNumber")
            Me.columnENSItemNumber = MyBase.Columns("ENSItemNumber")
            Me.columnHSCode = MyBase.Columns("HSCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLineId = New Global.System.Data.DataColumn("LineId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineId)
            Me.columnDeclarationId = New Global.System.Data.DataColumn("DeclarationId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationId)
            Me.columnLineType = New Global.System.Data.DataColumn("LineType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineType)
            Me.columnDAuxwnArithmosStixou = New Global.System.Data.DataColumn("DAuxwnArithmosStixou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAuxwnArithmosStixou)
            Me.columnDEidosFortwtikhs = New Global.System.Data.DataColumn("DEidosFortwtikhs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEidosFortwtikhs)
            Me.columnDArithmosGenikhsFortwtikhs = New Global.System.Data.DataColumn("DArithmosGenikhsFortwtikhs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDArithmosGenikhsFortwtikhs)
            Me.columnDKwdikosSunodeutikouParastatikou = New Global.System.Data.DataColumn("DKwdikosSunodeutikouParastatikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDKwdikosSunodeutikouParastatikou)
            Me.columnDStoixeiaSunodeutikouParastatikou = New Global.System.Data.DataColumn("DStoixeiaSunodeutikouParastatikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDStoixeiaSunodeutikouParastatikou)
            Me.columnDArithmoiKaiShmeia = New Global.System.Data.DataColumn("DArithmoiKaiShmeia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDArithmoiKaiShmeia)
            Me.columnDKwdikosSuskeuasias = New Global.System.Data.DataColumn("DKwdikosSuskeuasias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDKwdikosSuskeuasias)
            Me.columnDDhlwtheisaPosothta = New Global.System.Data.DataColumn("DDhlwtheisaPosothta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDDhlwtheisaPosothta)
            Me.columnDPerigrafhEmporeumatos = New Global.System.Data.DataColumn("DPerigrafhEmporeumatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPerigrafhEmporeumatos)
            Me.columnDSunolikhMikthMazaEmporeumatosStixou = New Global.System.Data.DataColumn("DSunolikhMikthMazaEmporeumatosStixou", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSunolikhMikthMazaEmporeumatosStixou)
            Me.columnDKwdikosTupouKatastashs = New Global.System.Data.DataColumn("DKwdikosTupouKatastashs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDKwdikosTupouKatastashs)
            Me.columnDToposAnaxwrhshs = New Global.System.Data.DataColumn("DToposAnaxwrhshs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDToposAnaxwrhshs)
            Me.columnDToposProorismou = New Global.System.Data.DataColumn("DToposProorismou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDToposProorismou)
            Me.columnENSReferenceNumber = New Global.System.Data.DataColumn("ENSReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENSReferenceNumber)
            Me.columnENSItemNumber = New Global.System.Data.DataColumn("ENSItemNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENSItemNumber)
            Me.columnHSCode = New Global.System.Data.DataColumn("HSCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSCode)
            Me.columnLineId.AllowDBNull = false
            Me.columnDeclarationId.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFrhtDeclarationDetailsRow() As FrhtDeclarationDetailsRow
            Return CType(Me.NewRow,FrhtDeclarationDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FrhtDeclarationDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FrhtDeclarationDetailsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FrhtDeclarationRow
        Inherits Global.System.Data.DataRow
        
        Private tableFrhtDeclaration As FrhtDeclarationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFrhtDeclaration = CType(Me.Table,FrhtDeclarationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HHmeromhniaMhnumatos() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.HHmeromhniaMhnumatosColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HHmeromhniaMhnumatos' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.HHmeromhniaMhnumatosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HWraMhnumatos() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.HWraMhnumatosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HWraMhnumatos' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.HWraMhnumatosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HApostoleas() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.HApostoleasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HApostoleas' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.HApostoleasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HParalhpths() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.HParalhpthsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HParalhpths' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.HParalhpthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BHmeromhniaYpovolhs() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BHmeromhniaYpovolhsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BHmeromhniaYpovolhs' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BHmeromhniaYpovolhsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BMetaforeas() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BMetaforeasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BMetaforeas' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BMetaforeasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEthnikothtaMetaforikouMesou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BEthnikothtaMetaforikouMesouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEthnikothtaMetaforikouMesou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BEthnikothtaMetaforikouMesouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BXwraProeleushs() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BXwraProeleushsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BXwraProeleushs' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BXwraProeleushsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BToposFortwshs() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BToposFortwshsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BToposFortwshs' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BToposFortwshsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BToposEkfortwshs() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BToposEkfortwshsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BToposEkfortwshs' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BToposEkfortwshsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BHmeromhniaAfixhs() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BHmeromhniaAfixhsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BHmeromhniaAfixhs' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BHmeromhniaAfixhsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BDhlwthentesStixoi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BDhlwthentesStixoiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDhlwthentesStixoi' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BDhlwthentesStixoiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSunolikhPosothta() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BSunolikhPosothtaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSunolikhPosothta' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BSunolikhPosothtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSunolikhMikthMazaSeKila() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BSunolikhMikthMazaSeKilaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSunolikhMikthMazaSeKila' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BSunolikhMikthMazaSeKilaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIdiothtaYpoxreouKtathesh() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BIdiothtaYpoxreouKtatheshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIdiothtaYpoxreouKtathesh' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BIdiothtaYpoxreouKtatheshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BAFMYpoxreouKtatheshs() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BAFMYpoxreouKtatheshsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAFMYpoxreouKtatheshs' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BAFMYpoxreouKtatheshsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BKwdikosTelwniouApostolhs() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BKwdikosTelwniouApostolhsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BKwdikosTelwniouApostolhs' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BKwdikosTelwniouApostolhsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSunolikoiStixoiApospasmatos() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BSunolikoiStixoiApospasmatosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSunolikoiStixoiApospasmatos' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BSunolikoiStixoiApospasmatosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIdiothtaAntiproswpou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BIdiothtaAntiproswpouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIdiothtaAntiproswpou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BIdiothtaAntiproswpouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BAFMAntiproswpou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BAFMAntiproswpouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAFMAntiproswpou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BAFMAntiproswpouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEidosTautothtasAntiproswpou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BEidosTautothtasAntiproswpouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEidosTautothtasAntiproswpou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BEidosTautothtasAntiproswpouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BStoixeiaTautothtasAntiproswpou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BStoixeiaTautothtasAntiproswpouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BStoixeiaTautothtasAntiproswpou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BStoixeiaTautothtasAntiproswpouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEpwnumoAntiproswpou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BEpwnumoAntiproswpouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEpwnumoAntiproswpou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BEpwnumoAntiproswpouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOnomaAntiproswpou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BOnomaAntiproswpouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOnomaAntiproswpou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BOnomaAntiproswpouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BDieuthinshAntiproswpou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BDieuthinshAntiproswpouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDieuthinshAntiproswpou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BDieuthinshAntiproswpouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BArithmosYpovolhsDhlwtikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BArithmosYpovolhsDhlwtikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BArithmosYpovolhsDhlwtikou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BArithmosYpovolhsDhlwtikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTelwneioKatatheshsDhlwtikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BTelwneioKatatheshsDhlwtikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTelwneioKatatheshsDhlwtikou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BTelwneioKatatheshsDhlwtikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BKwdikosTouSunodeutikouParastatikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BKwdikosTouSunodeutikouParastatikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BKwdikosTouSunodeutikouParastatikou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BKwdikosTouSunodeutikouParastatikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BStoixeiaSunodeutikouParastatikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BStoixeiaSunodeutikouParastatikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BStoixeiaSunodeutikouParastatikou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BStoixeiaSunodeutikouParastatikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTelwnweioEkdoshsApospasmatos() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BTelwnweioEkdoshsApospasmatosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTelwnweioEkdoshsApospasmatos' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BTelwnweioEkdoshsApospasmatosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEtosEkdoshsApospasmatos() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BEtosEkdoshsApospasmatosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEtosEkdoshsApospasmatos' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BEtosEkdoshsApospasmatosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSunoloStoixwnC() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BSunoloStoixwnCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSunoloStoixwnC' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BSunoloStoixwnCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSunoloPosothtasC() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BSunoloPosothtasCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSunoloPosothtasC' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BSunoloPosothtasCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BAFMAdeiasEktelwnisth() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BAFMAdeiasEktelwnisthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAFMAdeiasEktelwnisth' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BAFMAdeiasEktelwnisthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BKwdikosXwrasAdeiasEktelwnisth() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BKwdikosXwrasAdeiasEktelwnisthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BKwdikosXwrasAdeiasEktelwnisth' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BKwdikosXwrasAdeiasEktelwnisthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationId() As String
            Get
                Return CType(Me(Me.tableFrhtDeclaration.DeclarationIdColumn),String)
            End Get
            Set
                Me(Me.tableFrhtDeclaration.DeclarationIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTroposMetaforas() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BTroposMetaforasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTroposMetaforas' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BTroposMetaforasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSunolikhPosothtaApospasmatos() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.BSunolikhPosothtaApospasmatosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSunolikhPosothtaApospasmatos' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.BSunolikhPosothtaApospasmatosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTautothtaMetaforikouMesou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.PTautothtaMetaforikouMesouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTautothtaMetaforikouMesou' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.PTautothtaMetaforikouMesouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WarehouseIdentification() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclaration.WarehouseIdentificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WarehouseIdentification' in table 'FrhtDeclaration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclaration.WarehouseIdentificationColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FrhtDeclarationDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableFrhtDeclarationDetails As FrhtDeclarationDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFrhtDeclarationDetails = CType(Me.Table,FrhtDeclarationDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineId() As Integer
            Get
                Return CType(Me(Me.tableFrhtDeclarationDetails.LineIdColumn),Integer)
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.LineIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationId() As String
            Get
                Return CType(Me(Me.tableFrhtDeclarationDetails.DeclarationIdColumn),String)
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DeclarationIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.LineTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineType' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.LineTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAuxwnArithmosStixou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DAuxwnArithmosStixouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAuxwnArithmosStixou' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DAuxwnArithmosStixouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEidosFortwtikhs() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DEidosFortwtikhsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEidosFortwtikhs' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DEidosFortwtikhsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DArithmosGenikhsFortwtikhs() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DArithmosGenikhsFortwtikhsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DArithmosGenikhsFortwtikhs' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DArithmosGenikhsFortwtikhsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DKwdikosSunodeutikouParastatikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DKwdikosSunodeutikouParastatikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DKwdikosSunodeutikouParastatikou' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DKwdikosSunodeutikouParastatikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DStoixeiaSunodeutikouParastatikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DStoixeiaSunodeutikouParastatikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DStoixeiaSunodeutikouParastatikou' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DStoixeiaSunodeutikouParastatikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DArithmoiKaiShmeia() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DArithmoiKaiShmeiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DArithmoiKaiShmeia' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DArithmoiKaiShmeiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DKwdikosSuskeuasias() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DKwdikosSuskeuasiasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DKwdikosSuskeuasias' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DKwdikosSuskeuasiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DDhlwtheisaPosothta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DDhlwtheisaPosothtaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DDhlwtheisaPosothta' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DDhlwtheisaPosothtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPerigrafhEmporeumatos() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DPerigrafhEmporeumatosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPerigrafhEmporeumatos' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DPerigrafhEmporeumatosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DSunolikhMikthMazaEmporeumatosStixou() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DSunolikhMikthMazaEmporeumatosStixouColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSunolikhMikthMazaEmporeumatosStixou' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DSunolikhMikthMazaEmporeumatosStixouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DKwdikosTupouKatastashs() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DKwdikosTupouKatastashsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DKwdikosTupouKatastashs' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DKwdikosTupouKatastashsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DToposAnaxwrhshs() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DToposAnaxwrhshsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DToposAnaxwrhshs' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DToposAnaxwrhshsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DToposProorismou() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.DToposProorismouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DToposProorismou' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.DToposProorismouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ENSReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.ENSReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENSReferenceNumber' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.ENSReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ENSItemNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.ENSItemNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENSItemNumber' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.ENSItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HSCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFrhtDeclarationDetails.HSCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HSCode' in table 'FrhtDeclarationDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFrhtDeclarationDetails.HSCodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class FrhtDeclarationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FrhtDeclarationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FrhtDeclarationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FrhtDeclarationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
