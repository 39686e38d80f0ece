' Stand-in for DevExpress.XtraPivotGrid: a pivot control that groups the rows of its DataSource by
' the fields in RowArea and ColumnArea (dates by their GroupInterval), sums the DataArea fields, and
' shows the result in a plain DataGridView; it saves / restores the fields' layout as XML and
' exports the shown table to an .xls file through NPOI.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.IO
Imports System.Xml
Imports DevExpress.Utils
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum

    Public Enum PivotGroupInterval
        [Default]
        [Date]
        DateMonth
        DateQuarter
        DateYear
    End Enum

    Public Class PivotGridField
        Private mArea As PivotArea = PivotArea.FilterArea
        Private mAreaIndex As Integer
        Private mVisible As Boolean = True
        Private mGroupInterval As PivotGroupInterval
        Friend Owner As PivotGridControl

        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property UnboundFieldName As String = ""
        Public ReadOnly Property CellFormat As New FormatInfo
        Public ReadOnly Property TotalCellFormat As New FormatInfo
        ''' <summary>
        ''' Build uses CellFormat for data cells, TotalCellFormat for totals and ValueFormat for row
        ''' and column values, but never reads TotalValueFormat, which DevExpress applies to the
        ''' text of total headers.
        ''' </summary>
        Public ReadOnly Property TotalValueFormat As New FormatInfo
        Public ReadOnly Property ValueFormat As New FormatInfo

        Public Property Area As PivotArea
            Get
                Return mArea
            End Get
            Set(ByVal value As PivotArea)
                mArea = value : Changed()
            End Set
        End Property

        Public Property AreaIndex As Integer
            Get
                Return mAreaIndex
            End Get
            Set(ByVal value As Integer)
                mAreaIndex = value : Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value : Changed()
            End Set
        End Property

        Public Property GroupInterval As PivotGroupInterval
            Get
                Return mGroupInterval
            End Get
            Set(ByVal value As PivotGroupInterval)
                mGroupInterval = value : Changed()
            End Set
        End Property

        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.RequestRefresh()
        End Sub

        ''' <summary>The value a row is grouped under: a date cut to its day, month, quarter or year.</summary>
        Friend Function GroupValue(ByVal value As Object) As Object
            If Not TypeOf value Is DateTime Then Return value
            Dim d As DateTime = CDate(value)
            Select Case mGroupInterval
                Case PivotGroupInterval.Date : Return d.Date
                Case PivotGroupInterval.DateMonth : Return d.Month
                Case PivotGroupInterval.DateQuarter : Return (d.Month + 2) \ 3
                Case PivotGroupInterval.DateYear : Return d.Year
            End Select
            Return value
        End Function

        Friend Function ShowValue(ByVal value As Object) As String
            ' After DateMonth grouping the value is a plain month number, so March shows as "3" in
            ' this stub, where DevExpress shows the month's name.
            If TypeOf value Is DateTime AndAlso ValueFormat.FormatString = "" Then Return CDate(value).ToString("d")
            Return ValueFormat.Format(value)
        End Function
    End Class

    Public Class PivotGridFieldCollection
        Inherits Collection(Of PivotGridField)
        Private ReadOnly owner As PivotGridControl

        Friend Sub New(ByVal owner As PivotGridControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal fields As PivotGridField())
            For Each f As PivotGridField In fields
                Add(f)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As PivotGridField)
            item.Owner = owner
            MyBase.InsertItem(index, item)
            owner.RequestRefresh()
        End Sub
    End Class

    Public Class PivotGridGroup
        Public Property Caption As String = ""
        Public Property Hierarchy As Object
        Public ReadOnly Property Fields As New List(Of PivotGridField)
    End Class

    Public Class PivotGridGroupCollection
        Inherits List(Of PivotGridGroup)
    End Class

    ''' <summary>The values of the grouping fields of one pivot row or column, compared in order.</summary>
    Friend Class PivotKey
        Implements IComparable(Of PivotKey)
        Public ReadOnly Values As Object()

        Public Sub New(ByVal values As Object())
            Me.Values = values
        End Sub

        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            Dim k As PivotKey = TryCast(obj, PivotKey)
            Return k IsNot Nothing AndAlso CompareTo(k) = 0
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return String.Join(ChrW(1), Values).GetHashCode()
        End Function

        Public Function CompareTo(ByVal other As PivotKey) As Integer Implements IComparable(Of PivotKey).CompareTo
            For i As Integer = 0 To Values.Length - 1
                Dim a As Object = Values(i), b As Object = other.Values(i)
                Dim c As Integer
                If IsDBNull(a) OrElse IsDBNull(b) OrElse a.GetType() IsNot b.GetType() Then
                    c = If(IsDBNull(a), 0, 1) - If(IsDBNull(b), 0, 1)
                    If c = 0 Then c = String.CompareOrdinal(a.ToString(), b.ToString())
                Else
                    c = Comparer.Default.Compare(a, b)
                End If
                If c <> 0 Then Return c
            Next
            Return 0
        End Function
    End Class

    Public Class PivotGridControl
        Inherits UserControl
        Implements ISupportInitialize

        ''' <summary>
        ''' The result is shown as a plain read-only table: unlike DevExpress there are no field
        ''' headers to drag between areas, nothing to expand or collapse, and fields in the filter
        ''' area never filter rows.
        ''' </summary>
        Friend ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
        Private mDataSource As Object
        Private boundList As IBindingList
        Private dirty As Boolean = True
        Private queued As Boolean

        Public ReadOnly Property Fields As PivotGridFieldCollection
        ''' <summary>
        ''' Build never reads Groups in this stub, whereas in DevExpress the fields of a group move
        ''' and expand together.
        ''' </summary>
        Public ReadOnly Property Groups As New PivotGridGroupCollection

        Public Sub New()
            Fields = New PivotGridFieldCollection(Me)
            Controls.Add(Grid)
        End Sub

        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                If boundList IsNot Nothing Then RemoveHandler boundList.ListChanged, AddressOf OnListChanged
                mDataSource = value
                boundList = TryCast(ListBindingHelper.GetList(value), IBindingList)
                If boundList IsNot Nothing Then AddHandler boundList.ListChanged, AddressOf OnListChanged
                RequestRefresh()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            RequestRefresh()
        End Sub

        ''' <summary>Marks the shown table stale; it is rebuilt once, after the current burst of changes.</summary>
        Friend Sub RequestRefresh()
            dirty = True
            If IsHandleCreated AndAlso Not queued Then
                queued = True
                BeginInvoke(New MethodInvoker(AddressOf EnsureBuilt))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            EnsureBuilt()
        End Sub

        Friend Sub EnsureBuilt()
            queued = False
            If dirty Then Build()
        End Sub

        Private Function AreaFields(ByVal area As PivotArea) As List(Of PivotGridField)
            Dim list As New List(Of PivotGridField)
            For Each f As PivotGridField In Fields
                If f.Visible AndAlso f.Area = area Then list.Add(f)
            Next
            ' A stable sort by AreaIndex: equal indexes keep the order of the Fields collection.
            Return list.Select(Function(f, i) New With {f, i}).OrderBy(Function(x) x.f.AreaIndex).ThenBy(Function(x) x.i).Select(Function(x) x.f).ToList()
        End Function

        Private Sub Build()
            dirty = False
            Dim rowF = AreaFields(PivotArea.RowArea), colF = AreaFields(PivotArea.ColumnArea), dataF = AreaFields(PivotArea.DataArea)
            Dim sums As New Dictionary(Of PivotKey, Dictionary(Of PivotKey, Decimal()))
            Dim rowTotals As New Dictionary(Of PivotKey, Decimal())
            Dim colTotals As New Dictionary(Of PivotKey, Decimal())
            Dim grand(dataF.Count - 1) As Decimal

            Dim list As IList = ListBindingHelper.GetList(mDataSource)
            If list IsNot Nothing Then
                Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(mDataSource)
                For Each item As Object In list
                    Dim rk = MakeKey(rowF, props, item), ck = MakeKey(colF, props, item)
                    If Not sums.ContainsKey(rk) Then sums(rk) = New Dictionary(Of PivotKey, Decimal()) : rowTotals(rk) = New Decimal(dataF.Count - 1) {}
                    If Not sums(rk).ContainsKey(ck) Then sums(rk)(ck) = New Decimal(dataF.Count - 1) {}
                    If Not colTotals.ContainsKey(ck) Then colTotals(ck) = New Decimal(dataF.Count - 1) {}
                    For d As Integer = 0 To dataF.Count - 1
                        Dim v As Object = ValueOf(props, dataF(d).FieldName, item)
                        If v Is Nothing OrElse IsDBNull(v) Then Continue For
                        ' Every data field is summed as a Decimal here, and a value that cannot be
                        ' converted throws; DevExpress applies each field's SummaryType, of which
                        ' Sum is only the default.
                        Dim n As Decimal = Convert.ToDecimal(v)
                        sums(rk)(ck)(d) += n : rowTotals(rk)(d) += n : colTotals(ck)(d) += n : grand(d) += n
                    Next
                Next
            End If

            Grid.Rows.Clear()
            Grid.Columns.Clear()
            For Each f In rowF
                AddColumn(f.Caption, Nothing)
            Next
            Dim colKeys = colTotals.Keys.OrderBy(Function(k) k).ToList()
            If colF.Count > 0 Then
                For Each ck In colKeys
                    ' Each column header joins the shown values of all column fields with " | ",
                    ' so two column fields give one header such as "2023 | 4"; DevExpress shows
                    ' one nested header row per column field.
                    Dim head As String = String.Join(" | ", ck.Values.Select(Function(v, i) colF(i).ShowValue(v)))
                    For Each f In dataF
                        AddColumn(head & If(dataF.Count > 1, " - " & f.Caption, ""), f.CellFormat.FormatString)
                    Next
                Next
                For Each f In dataF
                    AddColumn("Grand Total" & If(dataF.Count > 1, " - " & f.Caption, ""), f.TotalCellFormat.FormatString)
                Next
            Else
                For Each f In dataF
                    AddColumn(f.Caption, f.CellFormat.FormatString)
                Next
            End If
            If Grid.Columns.Count = 0 Then Return

            For Each rk In sums.Keys.OrderBy(Function(k) k)
                If rowF.Count = 0 Then Exit For
                Dim cells As New List(Of Object)(rk.Values.Select(Function(v, i) CObj(rowF(i).ShowValue(v))))
                For Each ck In If(colF.Count > 0, colKeys, New List(Of PivotKey) From {colKeys(0)})
                    Dim s As Decimal() = Nothing
                    For d As Integer = 0 To dataF.Count - 1
                        cells.Add(If(sums(rk).TryGetValue(ck, s), CObj(s(d)), Nothing))
                    Next
                Next
                If colF.Count > 0 Then cells.AddRange(rowTotals(rk).Cast(Of Object))
                Grid.Rows.Add(cells.ToArray())
            Next

            ' The grand-total row: per column key, then the overall totals, in the fields' total format.
            Dim totals As New List(Of Object)
            For i As Integer = 0 To rowF.Count - 1
                totals.Add(If(i = 0, "Grand Total", ""))
            Next
            For Each ck In If(colF.Count > 0, colKeys, New List(Of PivotKey))
                totals.AddRange(colTotals(ck).Cast(Of Object))
            Next
            totals.AddRange(grand.Cast(Of Object))
            Dim r As DataGridViewRow = Grid.Rows(Grid.Rows.Add(totals.ToArray()))
            For c As Integer = rowF.Count To Grid.Columns.Count - 1
                r.Cells(c).Style.Format = dataF((c - rowF.Count) Mod dataF.Count).TotalCellFormat.FormatString
            Next
        End Sub

        Private Sub AddColumn(ByVal header As String, ByVal format As String)
            Dim c As New DataGridViewTextBoxColumn With {.HeaderText = header, .SortMode = DataGridViewColumnSortMode.NotSortable}
            c.DefaultCellStyle.Format = format
            If format IsNot Nothing Then c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Grid.Columns.Add(c)
        End Sub

        Private Function MakeKey(ByVal fields As List(Of PivotGridField), ByVal props As PropertyDescriptorCollection, ByVal item As Object) As PivotKey
            Dim values(fields.Count - 1) As Object
            For i As Integer = 0 To fields.Count - 1
                Dim v As Object = ValueOf(props, fields(i).FieldName, item)
                values(i) = If(v Is Nothing, DBNull.Value, fields(i).GroupValue(v))
            Next
            Return New PivotKey(values)
        End Function

        ''' <summary>A field's value in one data item; names match without regard to case, as DataTable columns do.</summary>
        Private Shared Function ValueOf(ByVal props As PropertyDescriptorCollection, ByVal name As String, ByVal item As Object) As Object
            Dim p As PropertyDescriptor = props.Find(name, True)
            Return If(p Is Nothing, Nothing, p.GetValue(item))
        End Function

        ''' <summary>Writes the shown table to an .xls workbook; numbers stay numbers, with the shown format when formatted is True.</summary>
        Public Sub ExportToXls(ByVal filePath As String, ByVal formatted As Boolean)
            EnsureBuilt()
            Dim wb As New HSSFWorkbook()
            Dim sheet As ISheet = wb.CreateSheet(If(Name = "", "Sheet1", Name))
            Dim styles As New Dictionary(Of String, ICellStyle)
            Dim head As IRow = sheet.CreateRow(0)
            For c As Integer = 0 To Grid.Columns.Count - 1
                head.CreateCell(c).SetCellValue(Grid.Columns(c).HeaderText)
            Next
            For r As Integer = 0 To Grid.Rows.Count - 1
                Dim row As IRow = sheet.CreateRow(r + 1)
                For c As Integer = 0 To Grid.Columns.Count - 1
                    Dim cell As DataGridViewCell = Grid.Rows(r).Cells(c)
                    If TypeOf cell.Value Is Decimal Then
                        Dim x As ICell = row.CreateCell(c)
                        x.SetCellValue(CDbl(cell.Value))
                        Dim fmt As String = cell.InheritedStyle.Format
                        If formatted AndAlso fmt <> "" Then
                            If Not styles.ContainsKey(fmt) Then
                                styles(fmt) = wb.CreateCellStyle()
                                styles(fmt).DataFormat = wb.CreateDataFormat().GetFormat(ExcelFormat(fmt))
                            End If
                            x.CellStyle = styles(fmt)
                        End If
                    ElseIf cell.Value IsNot Nothing Then
                        row.CreateCell(c).SetCellValue(cell.Value.ToString())
                    End If
                Next
            Next
            Using fs As New FileStream(filePath, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
        End Sub

        ''' <summary>A .NET number format ("n2") as a spreadsheet number format ("#,##0.00").</summary>
        Private Shared Function ExcelFormat(ByVal fmt As String) As String
            Dim digits As Integer
            If fmt.Length >= 1 AndAlso "nNfF".Contains(fmt(0)) AndAlso (fmt.Length = 1 OrElse Integer.TryParse(fmt.Substring(1), digits)) Then
                If fmt.Length = 1 Then digits = 2
                Return If("nN".Contains(fmt(0)), "#,##0", "0") & If(digits > 0, "." & New String("0"c, digits), "")
            End If
            Return fmt
        End Function

        ''' <summary>Writes each field's area, place in the area and visibility.</summary>
        Public Sub SaveLayoutToXml(ByVal xmlFile As String, ByVal options As OptionsLayoutBase)
            ' The options argument is ignored, and only each field's area, area index and
            ' visibility are written, keyed by Name; DevExpress stores much more of the layout in
            ' its own XML format, so nothing in such a file matches the elements
            ' RestoreLayoutFromXml looks for.
            Using w As XmlWriter = XmlWriter.Create(xmlFile, New XmlWriterSettings With {.Indent = True})
                w.WriteStartElement("PivotGridLayout")
                For Each f As PivotGridField In Fields
                    w.WriteStartElement("Field")
                    w.WriteAttributeString("Name", f.Name)
                    w.WriteAttributeString("Area", f.Area.ToString())
                    w.WriteAttributeString("AreaIndex", f.AreaIndex.ToString())
                    w.WriteAttributeString("Visible", XmlConvert.ToString(f.Visible))
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
            End Using
        End Sub

        Public Sub RestoreLayoutFromXml(ByVal xmlFile As String, ByVal options As OptionsLayoutBase)
            Dim doc As New XmlDocument()
            doc.Load(xmlFile)
            For Each el As XmlElement In doc.SelectNodes("/PivotGridLayout/Field")
                For Each f As PivotGridField In Fields
                    If f.Name = el.GetAttribute("Name") Then
                        f.Area = CType([Enum].Parse(GetType(PivotArea), el.GetAttribute("Area")), PivotArea)
                        f.AreaIndex = XmlConvert.ToInt32(el.GetAttribute("AreaIndex"))
                        f.Visible = XmlConvert.ToBoolean(el.GetAttribute("Visible"))
                    End If
                Next
            Next
        End Sub
    End Class

End Namespace
