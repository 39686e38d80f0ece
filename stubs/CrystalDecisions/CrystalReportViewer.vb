' Stands in for Crystal Reports' Windows Forms viewer (CrystalDecisions.Windows.Forms.CrystalReportViewer):
' shows the pages that the stand-in ReportDocument lays out, one at a time, as plain text.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly pageArea As New Panel
        Private ReadOnly pageText As New Label
        Private ReadOnly bar As New FlowLayoutPanel
        Private ReadOnly btnPrevious As New Button
        Private ReadOnly btnNext As New Button
        Private ReadOnly lblPage As New Label
        Private source As Object
        Private pages As New List(Of List(Of String))
        Private current As Integer

        Public Sub New()
            pageText.AutoSize = True
            pageText.Font = New Font(FontFamily.GenericMonospace, 9)
            pageText.Location = New Point(8, 8)
            pageArea.AutoScroll = True
            pageArea.BackColor = Color.White
            pageArea.Dock = DockStyle.Fill
            pageArea.Controls.Add(pageText)
            btnPrevious.Text = "<"
            btnNext.Text = ">"
            btnPrevious.Width = 30
            btnNext.Width = 30
            lblPage.AutoSize = True
            lblPage.Anchor = AnchorStyles.Left
            bar.Height = 32
            bar.Dock = DockStyle.Top
            bar.Controls.AddRange(New Control() {btnPrevious, btnNext, lblPage})
            Controls.Add(pageArea)
            Controls.Add(bar)
            AddHandler btnPrevious.Click, Sub() ShowPage(current - 1)
            AddHandler btnNext.Click, Sub() ShowPage(current + 1)
        End Sub

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Dim report = TryCast(value, ReportDocument)
                ' This stub shows no pages for any source other than a ReportDocument. The real
                ' viewer also accepts a report file path and loads that report.
                pages = If(report Is Nothing, New List(Of List(Of String)), report.RenderPages())
                ShowPage(0)
            End Set
        End Property

        Private Sub ShowPage(ByVal index As Integer)
            If pages.Count = 0 Then
                pageText.Text = ""
                lblPage.Text = ""
                Return
            End If
            current = Math.Max(0, Math.Min(index, pages.Count - 1))
            pageText.Text = String.Join(Environment.NewLine, pages(current))
            lblPage.Text = "Page " & (current + 1) & " of " & pages.Count
            btnPrevious.Enabled = current > 0
            btnNext.Enabled = current < pages.Count - 1
        End Sub
    End Class

End Namespace
