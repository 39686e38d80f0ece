' Stand-in for DevExpress.XtraReports.UI.XtraReport (the reporting library's report engine): builds the
' document page by page from the report's bands and its DataMember's rows, and previews it.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Public Class BandCollection
        Inherits Collection(Of Band)
        Private ReadOnly owner As XtraReport
        Friend Sub New(ByVal owner As XtraReport)
            Me.owner = owner
        End Sub
        Public Sub AddRange(ByVal bands() As Band)
            For Each b As Band In bands
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Band)
            item.Parent = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class XtraReport
        Inherits XRControl
        Implements ISupportInitialize

        Private _reportUnit As ReportUnit
        Private rows As List(Of DataRowView)
        Private currentRow As DataRowView

        Public Sub New()
            Bands = New BandCollection(Me)
        End Sub

        Public ReadOnly Property Bands As BandCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As PaperKind
        Public Property Version As String
        Public Property SnapGridSize As Single
        Public ReadOnly Property Watermark As New XRWatermark
        Public ReadOnly Property PrintingSystem As New PrintingSystem

        Public Property ReportUnit As ReportUnit
            Get
                Return _reportUnit
            End Get
            Set(ByVal value As ReportUnit)
                _reportUnit = value
                Dpi = If(value = ReportUnit.TenthsOfAMillimeter, 254, 100)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The DataRowView of the row being printed (Nothing outside the data).</summary>
        Public Function GetCurrentRow() As Object
            Return currentRow
        End Function

        Private Function FindBand(Of T As Band)() As T
            For Each b As Band In Bands
                If TypeOf b Is T Then Return CType(b, T)
            Next
            Return Nothing
        End Function

        Private Function DataTableOf(ByVal name As String) As DataTable
            Dim ds As DataSet = TryCast(DataSource, DataSet)
            If ds Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(name) Then Return If(ds.Tables.Count > 0, ds.Tables(0), Nothing)
            Return If(ds.Tables.Contains(name), ds.Tables(name), Nothing)
        End Function

        ''' <summary>Builds the pages: per page the top margin and page header, as many detail bands
        ''' (one per row) as fit, the page footer and the bottom margin; then PrintOnPage per page.</summary>
        Public Sub CreateDocument()
            Dim doc As Document = PrintingSystem.Document
            doc.Pages.Clear()
            rows = New List(Of DataRowView)
            Dim table As DataTable = DataTableOf(DataMember)
            If table IsNot Nothing Then
                For Each r As DataRowView In table.DefaultView
                    rows.Add(r)
                Next
            ElseIf DataSource Is Nothing Then
                rows.Add(Nothing)
            End If

            Dim header As PageHeaderBand = FindBand(Of PageHeaderBand)()
            Dim footer As PageFooterBand = FindBand(Of PageFooterBand)()
            Dim detail As DetailBand = FindBand(Of DetailBand)()
            Dim footerHeight As Single = If(footer IsNot Nothing AndAlso footer.Visible, footer.HeightF, 0)
            Dim bodyBottom As Single = PageHeight - Margins.Bottom - footerHeight
            Dim detailUsed As Single = UsedHeight(detail)

            Dim idx As Integer = 0
            Do
                Dim page As New Page(doc.Pages.Count)
                currentRow = If(idx < rows.Count, rows(idx), Nothing)
                PrintBand(FindBand(Of TopMarginBand)(), 0, page)
                Dim y As Single = Margins.Top
                y += PrintBand(header, y, page)
                Dim onPage As Integer = 0
                While detail IsNot Nothing AndAlso idx < rows.Count
                    ' A band that places nothing fits anywhere; another goes to the next page when it
                    ' doesn't fit below what the page holds already.
                    If onPage > 0 AndAlso detailUsed > 0 AndAlso y + detailUsed > bodyBottom Then Exit While
                    currentRow = rows(idx)
                    y += PrintBand(detail, y, page)
                    idx += 1
                    onPage += 1
                End While
                PrintBand(footer, bodyBottom, page)
                PrintBand(FindBand(Of BottomMarginBand)(), PageHeight - Margins.Bottom, page)
                doc.Pages.Add(page)
            Loop While detail IsNot Nothing AndAlso idx < rows.Count
            currentRow = Nothing

            For Each page As Page In doc.Pages
                Dim owners As New List(Of XRControl)
                For Each b As Brick In page.Bricks
                    If Not owners.Contains(CType(b.Owner, XRControl)) Then owners.Add(CType(b.Owner, XRControl))
                Next
                For Each owner As XRControl In owners
                    Dim e As New PrintOnPageEventArgs(page.Index)
                    owner.OnPrintOnPage(e)
                    If e.Cancel Then page.Bricks.RemoveAll(Function(b) b.Owner Is owner)
                Next
            Next
        End Sub

        ''' <summary>The height a band's controls take: blank space below them may fall off the page.</summary>
        Private Shared Function UsedHeight(ByVal band As Band) As Single
            If band Is Nothing Then Return 0
            If band.Controls.Count = 0 Then Return band.HeightF
            Dim used As Single = 0
            For Each c As XRControl In band.Controls
                used = Math.Max(used, c.LocationFloat.Y + c.HeightF)
            Next
            Return Math.Min(used, band.HeightF)
        End Function

        Private Function PrintBand(ByVal band As Band, ByVal y As Single, ByVal page As Page) As Single
            If band Is Nothing Then Return 0
            Dim e As New PrintEventArgs()
            band.OnBeforePrint(e)
            If e.Cancel OrElse Not band.Visible Then Return 0
            For Each c As XRControl In band.Controls.ToArray()
                PrintControl(c, New RectangleF(Margins.Left + c.LocationFloat.X, y + c.LocationFloat.Y, c.WidthF, c.HeightF), c, page)
            Next
            band.OnAfterPrint(EventArgs.Empty)
            Return band.HeightF
        End Function

        Private Sub PrintControl(ByVal c As XRControl, ByVal rect As RectangleF, ByVal owner As XRControl, ByVal page As Page)
            For Each b As XRBinding In c.DataBindings
                If b.PropertyName = "Text" Then c.Text = b.Format(BoundValue(b))
            Next
            Dim e As New PrintEventArgs()
            c.OnBeforePrint(e)
            If e.Cancel OrElse Not c.Visible Then Return
            If TypeOf c Is XRTable OrElse TypeOf c Is XRTableRow Then
                ' Rows share the table's height and cells the row's width, by their weights.
                Dim parts As XRControl() = c.Controls.ToArray()
                Dim total As Double = 0
                For Each p As XRControl In parts
                    total += p.Weight
                Next
                Dim pos As Single = 0
                For Each p As XRControl In parts
                    Dim share As Single = CSng(If(total > 0, p.Weight / total, 0))
                    If TypeOf c Is XRTable Then
                        PrintControl(p, New RectangleF(rect.X, rect.Y + pos * rect.Height, rect.Width, share * rect.Height), owner, page)
                    Else
                        PrintControl(p, New RectangleF(rect.X + pos * rect.Width, rect.Y, share * rect.Width, rect.Height), owner, page)
                    End If
                    pos += share
                Next
            Else
                Dim brick As New Brick With {.Owner = owner, .Name = c.Name, .Text = c.Text, .Bounds = rect,
                    .Font = c.Font, .ForeColor = c.ForeColor, .Borders = c.Borders, .Alignment = c.TextAlignment, .Padding = c.Padding}
                c.FillBrick(brick, page.Index)
                page.Bricks.Add(brick)
            End If
            c.OnAfterPrint(EventArgs.Empty)
        End Sub

        ''' <summary>The value of "Table.Column": the current row when it is of that table, else its
        ''' parent (or first child) row in that table, else that table's first row.</summary>
        Private Function BoundValue(ByVal b As XRBinding) As Object
            Dim parts() As String = b.DataMember.Split("."c)
            Dim column As String = parts(parts.Length - 1)
            Dim tableName As String = If(parts.Length > 1, parts(0), DataMember)
            Dim row As DataRow = Nothing
            If currentRow IsNot Nothing Then
                Dim cur As DataRow = currentRow.Row
                If cur.Table.TableName = tableName Then
                    row = cur
                Else
                    For Each rel As DataRelation In cur.Table.ParentRelations
                        If rel.ParentTable.TableName = tableName Then row = cur.GetParentRow(rel)
                        If row IsNot Nothing Then Exit For
                    Next
                    If row Is Nothing Then
                        For Each rel As DataRelation In cur.Table.ChildRelations
                            If rel.ChildTable.TableName = tableName AndAlso cur.GetChildRows(rel).Length > 0 Then
                                row = cur.GetChildRows(rel)(0)
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If
            If row Is Nothing Then
                Dim t As DataTable = DataTableOf(tableName)
                If t Is Nothing Then Return Nothing
                If t.DefaultView.Count = 0 Then Return Nothing
                row = t.DefaultView(0).Row
            End If
            If Not row.Table.Columns.Contains(column) Then Return Nothing
            Return row(column)
        End Function

        ''' <summary>Shows the built pages (building them first if needed) in a modal preview window.</summary>
        Public Sub ShowPreviewDialog()
            If PrintingSystem.Document.PageCount = 0 Then CreateDocument()
            Using f As New ReportPreviewForm(Me)
                f.ShowDialog()
            End Using
        End Sub
    End Class
End Namespace
