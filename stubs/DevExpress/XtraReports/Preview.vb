' Stand-in for the reporting library's print preview: draws the built pages (text, borders, pictures,
' barcodes through ZXing.Net, watermark) and shows them in a WinForms window that can print them.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Public Module PageRenderer
        ''' <summary>Draws one built page of the report into a bitmap at the given pixels per inch.</summary>
        Public Function RenderPage(ByVal report As XtraReport, ByVal pageIndex As Integer, ByVal ppi As Single) As Bitmap
            Dim scale As Single = ppi / report.Dpi
            Dim bmp As New Bitmap(Math.Max(1, CInt(report.PageWidth * scale)), Math.Max(1, CInt(report.PageHeight * scale)))
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.ScaleTransform(scale, scale)
                DrawPage(g, report, report.PrintingSystem.Document.Pages(pageIndex), scale)
            End Using
            Return bmp
        End Function

        Private Sub DrawPage(ByVal g As Graphics, ByVal report As XtraReport, ByVal page As Page, ByVal scale As Single)
            Dim whole As New RectangleF(0, 0, report.PageWidth, report.PageHeight)
            If report.Watermark.Image IsNot Nothing Then
                Dim mode As ImageSizeMode = If(report.Watermark.ImageViewMode = Drawing.ImageViewMode.Stretch, ImageSizeMode.StretchImage,
                    If(report.Watermark.ImageViewMode = Drawing.ImageViewMode.Zoom, ImageSizeMode.ZoomImage, ImageSizeMode.Normal))
                DrawImage(g, report.Watermark.Image, whole, mode)
            End If
            For Each b As Brick In page.Bricks
                DrawBrick(g, report, b, scale)
            Next
        End Sub

        Private Sub DrawImage(ByVal g As Graphics, ByVal img As Image, ByVal r As RectangleF, ByVal mode As ImageSizeMode)
            Select Case mode
                Case ImageSizeMode.StretchImage
                    g.DrawImage(img, r)
                Case ImageSizeMode.ZoomImage
                    Dim f As Single = Math.Min(r.Width / img.Width, r.Height / img.Height)
                    Dim w As Single = img.Width * f, h As Single = img.Height * f
                    g.DrawImage(img, r.X + (r.Width - w) / 2, r.Y + (r.Height - h) / 2, w, h)
                Case Else
                    g.DrawImage(img, New RectangleF(r.X, r.Y, Math.Min(r.Width, img.Width), Math.Min(r.Height, img.Height)),
                                New RectangleF(0, 0, Math.Min(r.Width, img.Width), Math.Min(r.Height, img.Height)), GraphicsUnit.Pixel)
            End Select
        End Sub

        Private Sub DrawBrick(ByVal g As Graphics, ByVal report As XtraReport, ByVal b As Brick, ByVal scale As Single)
            Dim r As RectangleF = b.Bounds
            If b.Image IsNot Nothing Then DrawImage(g, b.Image, r, b.Sizing)
            If b.Symbology IsNot Nothing Then
                If Not String.IsNullOrEmpty(b.Text) Then
                    Try
                        Using bar As Bitmap = b.Symbology.CreateImage(b.Text, CInt(r.Width * scale), CInt(r.Height * scale), b.ShowText)
                            g.DrawImage(bar, r)
                        End Using
                    Catch ex As Exception
                        ' A value the symbology can't encode prints as red text in the barcode's place.
                        DrawText(g, report, "! " & b.Text, r, b.Font, Color.Red, XtraPrinting.TextAlignment.MiddleCenter, 0)
                    End Try
                End If
            ElseIf Not String.IsNullOrEmpty(b.Text) Then
                Dim p As PaddingInfo = b.Padding
                Dim inner As RectangleF = r
                If p IsNot Nothing AndAlso p.Dpi > 0 Then
                    Dim k As Single = report.Dpi / p.Dpi
                    inner = New RectangleF(r.X + p.Left * k, r.Y + p.Top * k, r.Width - (p.Left + p.Right) * k, r.Height - (p.Top + p.Bottom) * k)
                End If
                DrawText(g, report, b.Text, inner, b.Font, b.ForeColor, b.Alignment, b.Angle)
            End If
            If b.Borders <> BorderSide.None Then
                Using pen As New Pen(Color.Black, report.Dpi / 100)
                    If (b.Borders And BorderSide.Left) <> 0 Then g.DrawLine(pen, r.Left, r.Top, r.Left, r.Bottom)
                    If (b.Borders And BorderSide.Top) <> 0 Then g.DrawLine(pen, r.Left, r.Top, r.Right, r.Top)
                    If (b.Borders And BorderSide.Right) <> 0 Then g.DrawLine(pen, r.Right, r.Top, r.Right, r.Bottom)
                    If (b.Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom)
                End Using
            End If
        End Sub

        Private Sub DrawText(ByVal g As Graphics, ByVal report As XtraReport, ByVal text As String, ByVal r As RectangleF,
                             ByVal font As Font, ByVal color As Color, ByVal align As XtraPrinting.TextAlignment, ByVal angle As Single)
            Dim name As String = align.ToString()
            Using f As New Font(font.FontFamily, font.SizeInPoints / 72.0! * report.Dpi, font.Style, GraphicsUnit.World),
                  brush As New SolidBrush(color),
                  sf As New StringFormat(StringFormatFlags.NoClip)
                sf.Alignment = If(name.EndsWith("Center"), StringAlignment.Center, If(name.EndsWith("Right"), StringAlignment.Far, StringAlignment.Near))
                sf.LineAlignment = If(name.StartsWith("Middle"), StringAlignment.Center, If(name.StartsWith("Bottom"), StringAlignment.Far, StringAlignment.Near))
                If angle <> 0 Then
                    Dim state As GraphicsState = g.Save()
                    g.TranslateTransform(r.X + r.Width / 2, r.Y + r.Height / 2)
                    g.RotateTransform(-angle)
                    Dim swap As Boolean = CInt(angle) Mod 180 <> 0
                    Dim w As Single = If(swap, r.Height, r.Width), h As Single = If(swap, r.Width, r.Height)
                    g.DrawString(text, f, brush, New RectangleF(-w / 2, -h / 2, w, h), sf)
                    g.Restore(state)
                Else
                    g.DrawString(text, f, brush, r, sf)
                End If
            End Using
        End Sub
    End Module

    ''' <summary>Shows a report's built pages one at a time, with page buttons and Print.</summary>
    Public Class ReportPreviewControl
        Inherits UserControl

        Private ReadOnly bar As New ToolStrip
        Private ReadOnly pageLabel As New ToolStripLabel
        Private ReadOnly viewer As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray}
        Private ReadOnly picture As New PictureBox With {.SizeMode = PictureBoxSizeMode.AutoSize, .Location = New Point(10, 10)}
        Private _report As XtraReport
        Private _pageIndex As Integer

        Public Sub New()
            viewer.Controls.Add(picture)
            bar.Items.Add(New ToolStripButton("<", Nothing, Sub() ShowPage(_pageIndex - 1)))
            bar.Items.Add(pageLabel)
            bar.Items.Add(New ToolStripButton(">", Nothing, Sub() ShowPage(_pageIndex + 1)))
            bar.Items.Add(New ToolStripButton("Print...", Nothing, Sub() PrintPages()))
            Controls.Add(viewer)
            Controls.Add(bar)
        End Sub

        ''' <summary>The report whose pages are shown; setting it builds them if it has none.</summary>
        Public Property Report As XtraReport
            Get
                Return _report
            End Get
            Set(ByVal value As XtraReport)
                _report = value
                If value IsNot Nothing AndAlso value.PrintingSystem.Document.PageCount = 0 Then value.CreateDocument()
                ShowPage(0)
            End Set
        End Property

        Public Sub ShowPage(ByVal index As Integer)
            If _report Is Nothing Then Return
            Dim count As Integer = _report.PrintingSystem.Document.PageCount
            If count = 0 Then Return
            _pageIndex = Math.Max(0, Math.Min(index, count - 1))
            Dim old As Image = picture.Image
            picture.Image = RenderPage(_report, _pageIndex, 96)
            If old IsNot Nothing Then old.Dispose()
            pageLabel.Text = String.Format("Page {0} of {1}", _pageIndex + 1, count)
        End Sub

        Private Sub PrintPages()
            Using doc As New PrintDocument, dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                Dim nextPage As Integer = 0
                AddHandler doc.PrintPage, Sub(s As Object, e As PrintPageEventArgs)
                                              ' Each page goes to the printer as a bitmap drawn at
                                              ' 300 pixels an inch, scaled to the page's size in
                                              ' hundredths of an inch. The library instead prints
                                              ' its pages as vector graphics.
                                              Using bmp As Bitmap = RenderPage(_report, nextPage, 300)
                                                  e.Graphics.DrawImage(bmp, New RectangleF(0, 0, _report.PageWidth * 100.0! / _report.Dpi, _report.PageHeight * 100.0! / _report.Dpi))
                                              End Using
                                              nextPage += 1
                                              e.HasMorePages = nextPage < _report.PrintingSystem.Document.PageCount
                                          End Sub
                If dlg.ShowDialog(Me) = DialogResult.OK Then doc.Print()
            End Using
        End Sub
    End Class

    ''' <summary>The modal preview window ShowPreviewDialog opens.</summary>
    Public Class ReportPreviewForm
        Inherits Form

        Public ReadOnly Property Preview As New ReportPreviewControl With {.Dock = DockStyle.Fill}

        Public Sub New(ByVal report As XtraReport)
            Text = "Preview"
            Size = New Size(900, 1000)
            Controls.Add(Preview)
            Preview.Report = report
        End Sub

        Public ReadOnly Property Report As XtraReport
            Get
                Return Preview.Report
            End Get
        End Property
    End Class
End Namespace
