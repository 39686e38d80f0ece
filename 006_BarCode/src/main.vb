' Reads label records from the XML file named on the command line and keeps rows whose BarCode is
' numeric with no comma. Each kept row is repeated Qty times into a typed label table, which a
' dialog then shows using the given barcode and label sizes. Main parses six arguments into
' instance fields, then Start runs CheckData, CreateDataset and ShowReport in order, and
' ShowReport uses the ds field that CreateDataset fills. Any exception is shown in a message box,
' and Main returns -2.
Imports System.Data
Imports System.Xml
Public Class main

    Dim BarCodes As Form1
    Dim BarCodesFile As String
    Dim BarCodeWidth As Decimal
    Dim BarCodeHeight As Decimal
    Dim LabelWidth As Decimal
    Dim LabelHeight As Decimal
    Dim BarCodeSymbology As String
    Dim ds As dsLabelTable
    Dim rpt As rptBarCodes = New rptBarCodes
    <STAThread()> _
    Public Shared Function Main(ByVal argv() As String) As Integer
        Dim br As New main
        Try

            ' Any argument count other than six prints usage and still returns 0.
            If argv.Length <> 6 Then
                br.PrintUsage()
                Return 0
            Else
                br.BarCodesFile = argv(0)
                br.BarCodeWidth = CDec(argv(1))
                br.BarCodeHeight = CDec(argv(2))
                br.LabelWidth = CDec(argv(3))
                br.LabelHeight = CDec(argv(4))
                br.BarCodeSymbology = argv(5)
                ' An empty symbology argument falls back to EAN13.
                If br.BarCodeSymbology = "" Then br.BarCodeSymbology = "EAN13"
                ' Sizes are in inches. For example, a barcode height of 1.5 on a label height of
                ' 1.0 throws, and the catch returns -2.
                If br.BarCodeHeight > br.LabelHeight Then Throw New Exception("Barcode Height exceeds Label height")
                If br.BarCodeWidth > br.LabelWidth Then Throw New Exception("Barcode Width exceeds Label width")
                br.Start()
            End If
        Catch ex As Exception
            MsgBox("An error occured while trying to generate report:" & vbCrLf & _
                   ex.Message, MsgBoxStyle.Exclamation, "Error")
            Return -2
        End Try
        Return 0
    End Function

    Private Sub PrintUsage()
        Console.Write("Usage: BarCode <XML file> <BarCode width> <BarCode height> <Label Width> <LabelHeight> <Barcode Symbology>" & vbCrLf & _
        " Units in Inches (decimal)")
    End Sub

    Sub Start()
        CheckData()
        CreateDataset()
        ShowReport()
    End Sub

    Private Sub CheckData()
        If Not System.IO.File.Exists(BarCodesFile) Then
            Throw New Exception(BarCodesFile & " XML File was not found.")
        End If
    End Sub

    Private Sub CreateDataset()
        Dim xmlData As New DataSet
        Dim settings As New XmlReaderSettings
        ' Ignoring DTDs and clearing the resolver stops the reader from loading external DTDs or
        ' entities.
        settings.DtdProcessing = DtdProcessing.Ignore
        settings.XmlResolver = Nothing
        Using reader As XmlReader = XmlReader.Create(BarCodesFile, settings)
            xmlData.ReadXml(reader)
        End Using
        ' The first table read from the XML gets an extra Boolean column that marks each row for
        ' the filter below.
        xmlData.Tables(0).Columns.Add("Valid", GetType(Boolean))
        Dim dr As DataRow
        For Each dr In xmlData.Tables(0).Rows
            ' The comma test rejects text such as "1,234", which IsNumeric can accept as a grouped
            ' number.
            If IsNumeric(Convert.ToString(dr("BarCode"))) AndAlso _
            Not Convert.ToString(dr("BarCode")).Contains(",") Then
                dr("Valid") = True
            Else
                dr("Valid") = False
            End If
        Next
        Me.ds = New dsLabelTable

        Dim rows() As DataRow = xmlData.Tables(0).Select("Valid = 1")
        Dim r As DataRow
        For Each r In rows
            Dim newr As dsLabelTable.LabelTableRow
            Dim x, qty As Integer
            ' Qty "3" adds three identical rows, while zero or a negative Qty adds none. Text that
            ' does not convert to an integer throws.
            qty = CInt(Convert.ToString(r("Qty")).Trim)
            For x = 1 To qty
                newr = Me.ds.LabelTable.NewLabelTableRow
                CopyRow(r, newr)
                Me.ds.LabelTable.AddLabelTableRow(newr)
            Next
        Next

    End Sub

    Private Sub ShowReport()
        Dim form As New Form1
        form.LoadData(Me.ds, Me.BarCodeWidth, Me.BarCodeHeight, Me.LabelWidth, Me.LabelHeight, BarCodeSymbology)
        form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only columns with the same name in both tables are copied, so Valid and any source-only
    ''' columns are dropped.
    ''' </summary>
    Private Sub CopyRow(ByVal Source As DataRow, ByVal Dest As DataRow)
        Dim col As DataColumn
        For Each col In Source.Table.Columns
            If Dest.Table.Columns.Contains(col.ColumnName) Then
                Dest(col.ColumnName) = Source(col.ColumnName)
            End If
        Next

    End Sub

End Class
