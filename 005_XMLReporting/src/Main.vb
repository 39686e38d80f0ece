' Renders a Crystal Reports report from an XML data file, either in a preview dialog or sent
' straight to a printer. Main parses the arguments into fields, then looks up the report file for
' the given dataset name in a config file. Start then runs Instanciate, GetXML and ShowReport in
' that order: the schema and report are loaded, the data is read, and finally it is bound and
' output.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

Public Class Main
    Dim xmlFile As String = ""
    Dim rptClass As String = ""
    Dim dsClass = ""
    Dim ds As DataSet
    Dim rpt As ReportDocument
    Dim directPrint As Boolean = True
    Dim PrinterName As String = ""
    Dim NoOfCopies As Integer = 1
    Const ParamsTable As String = "rptParameters"

	<STAThread()> _
	Shared Function Main(ByVal argv() As String) As Integer
		Dim argc As Integer = argv.Length

		Dim m As New Main

		Try
			' "-c" is checked first, so it works alone, ignoring any other arguments.
			If argc > 0 AndAlso argv(0).ToUpper = "-C" Then
				m.Config()
				Return 0
			End If


			If argc <> 3 And argc <> 5 Then
				m.PrintUsage()
				Return 0
			End If

			m.xmlFile = argv(0)
			m.dsClass = argv(1)
			' The lookup runs before the options are checked, so a config failure gives -2 even
			' when the options are invalid.
			m.rptClass = m.GetClassByDataset(m.dsClass)

			Select Case argv(2).ToUpper
				Case "-P"
					If argc <> 3 Then
						m.PrintUsage()
						Return -1
					End If
					m.directPrint = False
				Case "-D"
					If argc <> 5 Then
						m.PrintUsage()
						Return -1
					End If
					m.PrinterName = argv(3)
					' "Default" in any case becomes an empty printer name, which the usage text
					' describes as the system default printer.
					If argv(3).ToUpper = "DEFAULT" Then m.PrinterName = ""
					m.NoOfCopies = Convert.ToInt32(argv(4))
				Case Else
					m.PrintUsage()
					Return -1
			End Select
			m.Start()

		Catch ex As Exception
			' Every failure, including a non-numeric copy count, ends up here and returns -2.
			MsgBox("An error occured while trying to generate report:" + Chr(13) + Chr(10) + ex.Message, vbExclamation + vbOKOnly, "Error")
			Return -2
		End Try

		Return 0
	End Function

	Private Sub Config()
		Dim cfg As New frmConfigure
		cfg.ShowDialog()
	End Sub

	Private Function GetClassByDataset(ByVal ds As String) As String
		Dim cfg As New dsConfiguration
		Try
			cfg.ReadXml(".\xmlReporting.cfg")

			' If no row matches, reading Report fails, and the catch gives both cases one message.
			Return cfg.Config.FindByDataset(ds).Report
		Catch ex As Exception

			Throw New Exception("Could not read config file or dataset not matched.")
		End Try
	End Function

	Private Sub PrintUsage()
		Console.Write("Usage: xmlreporting <xmlfile> <class> -options")
		Console.Write(ChrW(13) + ChrW(10) + ChrW(13) + ChrW(10) + "Options:" + ChrW(13) + ChrW(10))
		Console.Write("-d <printername> <noofcopies>     print directly to printer" + ChrW(13) + ChrW(10))
		Console.Write("   use Default as printername to use system's default printer" + ChrW(13) + ChrW(10))
		Console.Write("-p                                preview report" + ChrW(13) + ChrW(10))
		Console.Write("-c                                configure report classes")
	End Sub

    Public Sub Start()
        Instanciate()
        GetXML()
        ShowReport()
    End Sub


    Private Sub Instanciate()
        ds = New DataSet

        ' Only the schema is read here, so GetXML later fills tables whose structure is already
        ' defined.
        ds.ReadXmlSchema(xmlFile)

        rpt = New ReportDocument
        rpt.Load(rptClass)

        If rpt Is Nothing Then
            Throw New Exception(rptClass + " report class was not found.")
        End If
    End Sub

    Private Sub GetXML()
        Using xmlF As New StreamReader(xmlFile, System.Text.Encoding.Default)
            ds.ReadXml(xmlF)
        End Using
    End Sub

    Private Sub ShowReport()
        rpt.SetDataSource(ds)

        ' An optional rptParameters table supplies report parameters as Name/Value rows.
        If ds.Tables.IndexOf(ParamsTable) >= 0 AndAlso ds.Tables.Item(ParamsTable).Rows.Count > 0 Then
            Dim r As DataRow
            For Each r In ds.Tables.Item(ParamsTable).Rows
                rpt.SetParameterValue(r("Name"), r("Value"))
            Next
        End If

        If directPrint Then
            rpt.PrintOptions.PrinterName = PrinterName
            ' Copies are not collated, and a page range of 0 to 0 prints all pages.
            rpt.PrintToPrinter(NoOfCopies, False, 0, 0)
        Else
            Dim preview As New frmPreview
            preview.SetReport(rpt)
            preview.ShowDialog()
        End If

    End Sub
End Class
