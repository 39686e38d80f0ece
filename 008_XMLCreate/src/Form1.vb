' A settings and action window: its buttons hand upload, disk load, retrieval, settings and
' printing to one shared MainCode instance. On load it fills the fields from My.Settings, copies
' warehouse rows from the configuration file into an unbound grid, and lists message types built
' from the MessageType enum names. Saving writes the fields back to My.Settings, rewrites the
' configuration file from the grid, and closes the form. Retrieval takes its message code from the
' bracketed prefix of the chosen combo entry.
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' The path is relative, so it resolves against the current working directory, which need not
    ''' be the program's folder.
    ''' </summary>
    Public Const xmlConfigFile As String = ".\xmlCreate_warehouses.cfg"

    Private MainCode As New MainCode()


    Private Sub bntSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntSubmit.Click
        MainCode.UploadXML515()

    End Sub

    Private Sub btnLoadEDEDisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadEDEDisk.Click
        MainCode.LoadDisk()

    End Sub

	Private Sub btnRetriveXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetriveXML.Click
		' InputBox returns an empty string on Cancel, so cancelling also exits at the next check.
		Dim input As String = InputBox("δωστε LRN", "lrn")
		If input.Trim().Length <= 0 Then
			Return
		End If
		Dim MessageType As String
		' Takes the text before the first "]" and drops "[", e.g. "[IE515] ΕΔΕ Εξαγωγής" gives
		' "IE515"; text without brackets is passed through whole.
		MessageType = edtMessageType.Text.Split("]")(0).Replace("[", "")
		If MessageType.Trim().Length > 0 Then
			MainCode.RetrieveXML(input, MessageType)
		End If
	End Sub

    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettings.Click
        MainCode.LoadSettings()

    End Sub

    Private Sub btnSaveWHSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveWHSettings.Click
        'Save Warehouse codes to the configuration file
        My.Settings.Item("DeclarationPlace") = edtDeclarationPlace.Text
        My.Settings.Item("InPath") = edtInFolderPath.Text
        My.Settings.Item("OutPath") = edtOutFolderPath.Text
        My.Settings.Item("PrintOnSave") = chkPrintOnSave.Checked
        My.Settings.Item("T2LSignature") = edtT2LSignature.Text
        My.Settings.Item("T2LDocument") = edtT2LDocument.Text


        ' The warehouse grid rows are written to their own file, apart from My.Settings. A row
        ' with no warehouse code is left out; a code typed twice keeps its last row.
        DsConfiguration1.XMLConfiguration.Clear()
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Convert.ToString turns Nothing into "", so the grid's empty new row is skipped too.
            If Convert.ToString(row.Cells(0).Value) <> "" Then
                ' Cells are taken by position, so the grid's first four columns must follow the
                ' table's column order.
                DsConfiguration1.XMLConfiguration.LoadDataRow({row.Cells(0).Value, row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value}, True)
            End If
        Next
        ' The file is written before the settings are saved; if writing throws, the settings are
        ' not saved and the form stays open.
        DsConfiguration1.WriteXml(xmlConfigFile)
        My.Settings.Save()

        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        edtDeclarationPlace.Text = My.Settings.DeclarationPlace
        edtInFolderPath.Text = My.Settings.InPath
        edtOutFolderPath.Text = My.Settings.OutPath
        chkPrintOnSave.Checked = My.Settings.PrintOnSave

        edtT2LDocument.Text = My.Settings.T2LDocument
        edtT2LSignature.Text = My.Settings.T2LSignature

        ' Any read failure, such as a missing file on first run, is swallowed and the grid is
        ' filled from whatever rows were read.
        Try
            'load grid with warehouses configuration from xml file
            Using LReader As New StreamReader(xmlConfigFile)
                DsConfiguration1.ReadXml(LReader)
            End Using
        Catch ex As Exception

        End Try
            ' The grid is not bound to DsConfiguration1: under Mono a bound grid commits blank
            ' rows and mixes up the rows typed into its new row.
            For Each row As DataRow In DsConfiguration1.XMLConfiguration.Rows
                ' ItemArray is added by position, so the grid columns must match the table's
                ' column order.
                DataGridView1.Rows.Add(row.ItemArray)
            Next

            edtMessageType.Items.Clear()
            edtMessageType.BeginUpdate()

            ' Only the nine names below get an entry; any other enum name is skipped. The code in
            ' brackets is the part after the first underscore, e.g. "NCTS_IE015" gives "[IE015]".
            For Each MessageTypeName As String In System.Enum.GetNames(GetType(gr.gsis.www2.MessageType))
                Select Case MessageTypeName
                    Case "ECS_IE515"
                        edtMessageType.Items.Add("[" + MessageTypeName.Split("_")(1) + "] ΕΔΕ Εξαγωγής")
                    Case "ECS_EA15"
                        edtMessageType.Items.Add("[" + MessageTypeName.Split("_")(1) + "] ΕΔΕ Εξαγωγής (ΑΝΕΥ ΣΤΑΤΙΣΤΙΚΉΣ)")
                    Case "IMP_ID15"
                        edtMessageType.Items.Add("[" + MessageTypeName.Split("_")(1) + "] ΕΔΕ Εισαγωγής")
                    Case "IMP_IA15"
                        edtMessageType.Items.Add("[" + MessageTypeName.Split("_")(1) + "] ΕΔΕ Εισαγωγής (ΑΝΕΥ ΣΤΑΤΙΣΤΙΚΉΣ)")
                    Case "EMCS_EF15"
                        edtMessageType.Items.Add("[" + MessageTypeName.Split("_")(1) + "] Δ.Ε.Φ.Κ.")
                    Case "EMCS_VA15"
                        edtMessageType.Items.Add("[" + MessageTypeName.Split("_")(1) + "] ΔΑΟ")
                    Case "NCTS_IE015"
                        edtMessageType.Items.Add("[" + MessageTypeName.Split("_")(1) + "] ΤX-TIR")
                    Case "NCTS_TF015"
                        edtMessageType.Items.Add("[" + MessageTypeName.Split("_")(1) + "] T2/Τ2L")
                    Case "DCL_DX315"
                        edtMessageType.Items.Add("[" + MessageTypeName.Split("_")(1) + "] Δηλωτικό")
                End Select

            Next

            edtMessageType.EndUpdate()
            ' Sets the default choice by text, matching the label built for ECS_IE515.
            edtMessageType.Text = "[IE515] ΕΔΕ Εξαγωγής"

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        MainCode.PrintEDE()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim openDlg As New OpenFileDialog
        If openDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ds As New DataSet()
            ' InferTypedSchema guesses column types from the data; the resulting schema overwrites
            ' any existing 315.XML on the desktop.
            ds.ReadXml(openDlg.FileName, XmlReadMode.InferTypedSchema)
            ds.WriteXmlSchema(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "315.XML"))
        End If

    End Sub
End Class
