' Stand-in for DevExpress.XtraPrinting: a PrintableComponentLink that lays the pivot grid's shown
' table out as text pages and opens them in the WinForms print preview, whose Print button prints them.
Imports System.Drawing.Printing
Imports DevExpress.XtraPivotGrid

Namespace DevExpress.XtraPrinting

    Public Class PrintingSystem
        Public ReadOnly Property Links As New LinkCollection(Me)
    End Class

    Public Class LinkCollection
        Inherits List(Of PrintableComponentLink)
        Private ReadOnly ps As PrintingSystem

        Friend Sub New(ByVal ps As PrintingSystem)
            Me.ps = ps
        End Sub

        Public Shadows Sub Add(ByVal link As PrintableComponentLink)
            link.PrintingSystem = ps
            MyBase.Add(link)
        End Sub
    End Class

    Public Class PrintableComponentLink
        Public Property Component As Object
        Public Property PaperKind As PaperKind = PaperKind.A4
        Public Property PrintingSystem As PrintingSystem
        Private lines As List(Of String())
        Private nextLine As Integer

        ''' <summary>Takes the grid's header and rows, as shown, as the lines of the document.</summary>
        Public Sub CreateDocument()
            lines = New List(Of String())
            Dim pivot = TryCast(Component, PivotGridControl)
            If pivot Is Nothing Then Return
            pivot.EnsureBuilt()
            Dim g As DataGridView = pivot.Grid
            lines.Add(g.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray())
            For Each r As DataGridViewRow In g.Rows
                lines.Add(r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.FormattedValue)).ToArray())
            Next
        End Sub

        Public Function CreatePrintDocument() As PrintDocument
            If lines Is Nothing Then CreateDocument()
            Dim doc As New PrintDocument()
            doc.DefaultPageSettings.PaperSize = If(PaperKind = PaperKind.A4, New PaperSize("A4", 827, 1169), New PaperSize("Letter", 850, 1100))
            AddHandler doc.BeginPrint, Sub() nextLine = 0
            AddHandler doc.PrintPage, AddressOf PrintPage
            Return doc
        End Function

        Public Sub ShowPreviewDialog()
            Using dlg As New PrintPreviewDialog With {.Document = CreatePrintDocument()}
                ' Mono's preview only writes "do print here" for its Print button (the toolbar's first),
                ' so that button prints the shown document to the default printer here.
                Dim bar = dlg.Controls.OfType(Of ToolBar).First()
                AddHandler bar.ButtonClick, Sub(s As Object, e As ToolBarButtonClickEventArgs)
                                                If e.Button Is bar.Buttons(0) Then Print(dlg.Document)
                                            End Sub
                dlg.ShowDialog()
            End Using
        End Sub

        Private Shared Sub Print(ByVal doc As PrintDocument)
            ' The preview leaves its own controller on the document; a standard one sends the pages to the printer.
            Dim previewController = doc.PrintController
            doc.PrintController = New StandardPrintController()
            doc.Print()
            doc.PrintController = previewController
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            ' Mono places text in the surface's own units whatever the PageUnit says: points on a printer,
            ' pixels (the margins' hundredths of an inch) in a preview.
            Dim k As Single = If(CType(sender, PrintDocument).PrintController.IsPreview, 1, 0.72F)
            If k < 1 Then e.Graphics.PageUnit = GraphicsUnit.Point
            Dim m As New RectangleF(e.MarginBounds.X * k, e.MarginBounds.Y * k, e.MarginBounds.Width * k, e.MarginBounds.Height * k)
            Using font As New Font(FontFamily.GenericSansSerif, 8)
                Dim cols As Integer = If(lines.Count > 0, lines(0).Length, 0)
                Dim width As Single = m.Width / Math.Max(cols, 1)
                Dim y As Single = m.Top
                Dim h As Single = font.GetHeight(e.Graphics) + 2
                While nextLine < lines.Count AndAlso y + h <= m.Bottom
                    For c As Integer = 0 To lines(nextLine).Length - 1
                        Dim cell As New RectangleF(m.Left + c * width, y, width, h)
                        e.Graphics.DrawString(lines(nextLine)(c), font, Brushes.Black, cell)
                    Next
                    y += h
                    nextLine += 1
                End While
            End Using
            e.HasMorePages = nextLine < lines.Count
        End Sub
    End Class

End Namespace
