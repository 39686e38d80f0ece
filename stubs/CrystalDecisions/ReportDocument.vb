' Stands in for Crystal Reports' ReportDocument and PrintOptions (CrystalDecisions.CrystalReports.Engine).
' No report engine: Load only takes the report file's path (its name becomes the title), and the
' data source's tables and rows and the parameter values are laid out plainly as text pages, shown by
' CrystalReportViewer and printed through System.Drawing.Printing to the named printer.
Imports System.Drawing.Printing
Imports System.IO

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class PrintOptions
        ' An empty name sends the report to the system's default printer.
        Public Property PrinterName As String = ""
    End Class

    Public Class ReportDocument
        Friend Const LinesPerPage As Integer = 60
        Private Const MaxColumnWidth As Integer = 40

        Private reportFile As String
        Private data As DataSet
        Private ReadOnly parameters As New List(Of KeyValuePair(Of String, String))

        Public ReadOnly Property PrintOptions As New PrintOptions

        Public Sub Load(ByVal filename As String)
            If Not File.Exists(filename) Then
                Throw New IOException("Load report failed: " & filename & " was not found.")
            End If
            reportFile = filename
        End Sub

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            data = dataSet
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            parameters.RemoveAll(Function(p) p.Key = name)
            parameters.Add(New KeyValuePair(Of String, String)(name, Convert.ToString(val)))
        End Sub

        Friend ReadOnly Property Title As String
            Get
                Return Path.GetFileNameWithoutExtension(reportFile)
            End Get
        End Property

        ' Title, parameters, then each table as a header line and one line a row; cut into pages
        ' whose last line is the page number.
        Friend Function RenderPages() As List(Of List(Of String))
            Dim lines As New List(Of String) From {Title, ""}
            For Each p In parameters
                lines.Add(p.Key & ": " & p.Value)
            Next
            If data IsNot Nothing Then
                For Each table As DataTable In data.Tables
                    lines.Add("")
                    lines.Add(table.TableName)
                    lines.AddRange(RenderTable(table))
                Next
            End If

            Dim pages As New List(Of List(Of String))
            For start As Integer = 0 To lines.Count - 1 Step LinesPerPage - 2
                pages.Add(lines.GetRange(start, Math.Min(LinesPerPage - 2, lines.Count - start)))
            Next
            For i As Integer = 0 To pages.Count - 1
                pages(i).Add("")
                pages(i).Add("Page " & (i + 1) & " of " & pages.Count)
            Next
            Return pages
        End Function

        Private Shared Function RenderTable(ByVal table As DataTable) As List(Of String)
            Dim cells As New List(Of String())
            cells.Add(table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
            For Each row As DataRow In table.Rows
                If row.RowState <> DataRowState.Deleted Then
                    cells.Add(row.ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())
                End If
            Next
            Dim widths(table.Columns.Count - 1) As Integer
            For Each line In cells
                For c As Integer = 0 To line.Length - 1
                    widths(c) = Math.Min(MaxColumnWidth, Math.Max(widths(c), line(c).Length))
                Next
            Next
            Dim result As New List(Of String)
            For Each line In cells
                result.Add(String.Join("  ", line.Select(Function(v, c) Clip(v, widths(c)).PadRight(widths(c)))).TrimEnd())
                If result.Count = 1 Then result.Add(New String("-"c, result(0).Length))
            Next
            Return result
        End Function

        Private Shared Function Clip(ByVal s As String, ByVal n As Integer) As String
            Return If(s.Length > n, s.Substring(0, n), s)
        End Function

        ' Prints pages startPageN..endPageN (0 and 0: all) nCopies times in one job, copy after copy
        ' when collated, else each page nCopies times before the next.
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim pages = RenderPages()
            Dim first As Integer = If(startPageN > 0, startPageN, 1)
            Dim last As Integer = If(endPageN > 0, Math.Min(endPageN, pages.Count), pages.Count)
            Dim order As New List(Of List(Of String))
            If collated Then
                For c As Integer = 1 To nCopies
                    For p As Integer = first To last : order.Add(pages(p - 1)) : Next
                Next
            Else
                For p As Integer = first To last
                    For c As Integer = 1 To nCopies : order.Add(pages(p - 1)) : Next
                Next
            End If

            Using doc As New PrintDocument, font As New Font(FontFamily.GenericMonospace, 9)
                If PrintOptions.PrinterName <> "" Then doc.PrinterSettings.PrinterName = PrintOptions.PrinterName
                If Not doc.PrinterSettings.IsValid Then Throw New InvalidPrinterException(doc.PrinterSettings)
                doc.DocumentName = Title
                doc.PrintController = New StandardPrintController
                Dim index As Integer = 0
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' Drawn in points, which Mono's printer surface uses whatever the PageUnit says;
                        ' the margins are in hundredths of an inch.
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        Dim area = e.MarginBounds
                        Dim lineHeight As Single = CSng(area.Height / LinesPerPage)
                        Dim lines = order(index)
                        For i As Integer = 0 To lines.Count - 1
                            e.Graphics.DrawString(lines(i), font, Brushes.Black, area.Left * 0.72F, (area.Top + i * lineHeight) * 0.72F)
                        Next
                        index += 1
                        e.HasMorePages = index < order.Count
                    End Sub
                If order.Count > 0 Then doc.Print()
            End Using
        End Sub
    End Class

End Namespace
