' Loads an XML export into one of seven typed pivot data sets and shows the matching pivot grid,
' hiding the other six. LoadData picks the target table by the name of the first table in the file
' and records the grid it filled in ActivePivot. The export, print-preview and layout handlers
' then all act on ActivePivot, so a file must be loaded before they have a grid to work on. The
' four date-grouping toggles behave like a radio group and regroup the same seven date fields
' whichever grid is showing.
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils
Imports System.Threading

Partial Public Class CasesPivot
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads FileName with DataSet.ReadXml and copies the first table's rows into whichever typed
    ''' table shares its name. Rows that fail are skipped and counted, not fatal. When no branch
    ''' matches, ActivePivot keeps its earlier value and that grid is shown again.
    ''' </summary>
    Public Sub LoadData(ByVal FileName As String)
        ' Sets only the thread's UI culture to "EL". CurrentCulture, which governs parsing, is
        ' left unchanged.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("EL", False)

        Dim ds As New DataSet
        Dim errorcounter As Integer = 0
        ds.Clear()
        ' A missing or malformed file throws here, before any typed table is cleared. The
        ' exception reaches the caller unhandled.
        ds.ReadXml(FileName)
        ' An empty file yields no tables and skips every branch. Only Tables(0) is ever examined,
        ' so any further tables in the file are ignored.
        If ds.Tables.Count > 0 Then
            ' Each branch below has the same shape: clear the typed data set, copy rows column by
            ' column, set ActivePivot, and hide the other six grids.
            If ds.Tables(0).TableName = "LedgerTable" Then
                DsLedger1.Clear()
                ' BeginLoadData suspends notifications, index upkeep and constraints while rows
                ' are added. EndLoadData below turns them back on.
                DsLedger1.LedgerTable.BeginLoadData()
                For Each row As DataRow In ds.Tables(0).Rows
                    Try
                        Dim r As dsLedger.LedgerTableRow
                        r = DsLedger1.LedgerTable.NewLedgerTableRow()
                        ' Columns are matched by name. File columns the typed table lacks are
                        ' dropped. Typed columns the file lacks keep the new row's defaults.
                        For Each col As DataColumn In row.Table.Columns
                            If r.Table.Columns.Contains(col.ColumnName) Then
                                ' XML read without a schema usually arrives as strings, so decimal
                                ' targets get an explicit CType. For example, "12.5" becomes
                                ' 12.5D. A DBNull or non-numeric value throws here instead.
                                If r.Table.Columns(col.ColumnName).DataType Is GetType(Decimal) Then
                                    r(col.ColumnName) = CType(row(col.ColumnName), Decimal)
                                Else
                                    r(col.ColumnName) = row(col.ColumnName)
                                End If
                            End If
                        Next col
                        ' The row is added only after every column has been copied. If any column
                        ' throws, the half-filled row is discarded and never reaches the table.
                        DsLedger1.LedgerTable.AddLedgerTableRow(r)
                    Catch ex As Exception
                        ' Counts the skipped row for the summary message at the end. The exception
                        ' itself is not kept.
                        errorcounter = errorcounter + 1
                    End Try

                Next row
                ' Constraints suspended by BeginLoadData are checked again here. This call sits
                ' outside the per-row Try.
                DsLedger1.LedgerTable.EndLoadData()
                ' ActivePivot is what the export, print and layout handlers act on. Hiding the
                ' siblings leaves only this grid visible once it is docked below.
                ActivePivot = LedgerPivot
                CasePivot.Visible = False
                WhousePivot.Visible = False
                CommWHousePivot.Visible = False
                ParPivot.Visible = False
                MisaViaPivot.Visible = False
                DoctorsPivot.Visible = False


            End If

            ' Case rows go into DsTest1.CaseTable, the same way as the ledger branch.
            If ds.Tables(0).TableName = "CaseTable" Then
                DsTest1.Clear()
                DsTest1.CaseTable.BeginLoadData()
                For Each row As DataRow In ds.Tables(0).Rows
                    Try
                        Dim r As dsTest.CaseTableRow
                        r = DsTest1.CaseTable.NewCaseTableRow()
                        For Each col As DataColumn In row.Table.Columns
                            If r.Table.Columns.Contains(col.ColumnName) Then
                                If r.Table.Columns(col.ColumnName).DataType Is GetType(Decimal) Then
                                    r(col.ColumnName) = CType(row(col.ColumnName), Decimal)
                                Else
                                    r(col.ColumnName) = row(col.ColumnName)
                                End If
                            End If
                        Next col
                        DsTest1.CaseTable.AddCaseTableRow(r)
                    Catch ex As Exception
                        errorcounter = errorcounter + 1
                    End Try
                Next row
                DsTest1.CaseTable.EndLoadData()
                ActivePivot = CasePivot
                LedgerPivot.Visible = False
                WhousePivot.Visible = False
                ParPivot.Visible = False
                CommWHousePivot.Visible = False
                MisaViaPivot.Visible = False
                DoctorsPivot.Visible = False

            End If

            ' Table name "WhouseTable" fills DsWarehouse1. The similarly named "WhouseTable2"
            ' further down fills a different data set.
            If ds.Tables(0).TableName = "WhouseTable" Then
                DsWarehouse1.Clear()
                DsWarehouse1.WhouseTable.BeginLoadData()
                For Each row As DataRow In ds.Tables(0).Rows
                    Try
                        Dim r As dsWarehouse.WhouseTableRow
                        r = DsWarehouse1.WhouseTable.NewWhouseTableRow()
                        For Each col As DataColumn In row.Table.Columns
                            If r.Table.Columns.Contains(col.ColumnName) Then
                                If r.Table.Columns(col.ColumnName).DataType Is GetType(Decimal) Then
                                    r(col.ColumnName) = CType(row(col.ColumnName), Decimal)
                                Else
                                    r(col.ColumnName) = row(col.ColumnName)
                                End If
                            End If
                        Next col
                        DsWarehouse1.WhouseTable.AddWhouseTableRow(r)
                    Catch ex As Exception
                        errorcounter = errorcounter + 1
                    End Try
                Next row
                DsWarehouse1.WhouseTable.EndLoadData()
                ActivePivot = WhousePivot
                CasePivot.Visible = False
                LedgerPivot.Visible = False
                ParPivot.Visible = False
                CommWHousePivot.Visible = False
                MisaViaPivot.Visible = False
                DoctorsPivot.Visible = False

            End If
            ' "ParTable" rows are typed as dsCases.ParTableRow and go into DsParCases1.
            If ds.Tables(0).TableName = "ParTable" Then
                DsParCases1.Clear()
                DsParCases1.ParTable.BeginLoadData()
                For Each row As DataRow In ds.Tables(0).Rows
                    Try
                        Dim r As dsCases.ParTableRow
                        r = DsParCases1.ParTable.NewParTableRow()
                        For Each col As DataColumn In row.Table.Columns
                            If r.Table.Columns.Contains(col.ColumnName) Then
                                If r.Table.Columns(col.ColumnName).DataType Is GetType(Decimal) Then
                                    r(col.ColumnName) = CType(row(col.ColumnName), Decimal)
                                Else
                                    r(col.ColumnName) = row(col.ColumnName)
                                End If
                            End If
                        Next col
                        DsParCases1.ParTable.AddParTableRow(r)
                    Catch ex As Exception
                        errorcounter = errorcounter + 1
                    End Try
                Next row
                DsParCases1.ParTable.EndLoadData()
                ActivePivot = ParPivot
                LedgerPivot.Visible = False
                CasePivot.Visible = False
                WhousePivot.Visible = False
                CommWHousePivot.Visible = False
                MisaViaPivot.Visible = False
                DoctorsPivot.Visible = False
            End If

            ' The file's "WhouseTable2" maps onto DsCommercial1's table, which is itself named
            ' WhouseTable. Only the incoming name differs.
            If ds.Tables(0).TableName = "WhouseTable2" Then
                DsCommercial1.Clear()
                DsCommercial1.WhouseTable.BeginLoadData()
                For Each row As DataRow In ds.Tables(0).Rows
                    Try
                        Dim r As dsCommercial.WhouseTableRow
                        r = DsCommercial1.WhouseTable.NewWhouseTableRow()
                        For Each col As DataColumn In row.Table.Columns
                            If r.Table.Columns.Contains(col.ColumnName) Then
                                If r.Table.Columns(col.ColumnName).DataType Is GetType(Decimal) Then
                                    r(col.ColumnName) = CType(row(col.ColumnName), Decimal)
                                Else
                                    r(col.ColumnName) = row(col.ColumnName)
                                End If
                            End If
                        Next col
                        DsCommercial1.WhouseTable.AddWhouseTableRow(r)
                    Catch ex As Exception
                        errorcounter = errorcounter + 1
                    End Try
                Next row
                DsCommercial1.WhouseTable.EndLoadData()
                ActivePivot = CommWHousePivot
                CasePivot.Visible = False
                LedgerPivot.Visible = False
                WhousePivot.Visible = False
                ParPivot.Visible = False
                MisaViaPivot.Visible = False
                DoctorsPivot.Visible = False


            End If

            ' The incoming name "MisaViaTable2" maps to the MisaVia table of DsMisaVia1.
            If ds.Tables(0).TableName = "MisaViaTable2" Then
                DsMisaVia1.Clear()
                DsMisaVia1.MisaVia.BeginLoadData()
                For Each row As DataRow In ds.Tables(0).Rows
                    Try
                        Dim r As dsMisaVia.MisaViaRow
                        r = DsMisaVia1.MisaVia.NewMisaViaRow()
                        For Each col As DataColumn In row.Table.Columns
                            If r.Table.Columns.Contains(col.ColumnName) Then
                                If r.Table.Columns(col.ColumnName).DataType Is GetType(Decimal) Then
                                    r(col.ColumnName) = CType(row(col.ColumnName), Decimal)
                                Else
                                    r(col.ColumnName) = row(col.ColumnName)
                                End If
                            End If
                        Next col
                        DsMisaVia1.MisaVia.AddMisaViaRow(r)
                    Catch ex As Exception
                        errorcounter = errorcounter + 1
                    End Try
                Next row
                DsMisaVia1.MisaVia.EndLoadData()
                ActivePivot = MisaViaPivot
                CasePivot.Visible = False
                LedgerPivot.Visible = False
                WhousePivot.Visible = False
                ParPivot.Visible = False
                CommWHousePivot.Visible = False
                DoctorsPivot.Visible = False

            End If


            ' Doctor rows go into DsDoctors1.Doctors, with the same skip-and-count handling.
            If ds.Tables(0).TableName = "Doctors" Then
                DsDoctors1.Clear()
                DsDoctors1.Doctors.BeginLoadData()
                For Each row As DataRow In ds.Tables(0).Rows
                    Try
                        Dim r As dsDoctors.DoctorsRow
                        r = DsDoctors1.Doctors.NewDoctorsRow()
                        For Each col As DataColumn In row.Table.Columns
                            If r.Table.Columns.Contains(col.ColumnName) Then
                                If r.Table.Columns(col.ColumnName).DataType Is GetType(Decimal) Then
                                    r(col.ColumnName) = CType(row(col.ColumnName), Decimal)
                                Else
                                    r(col.ColumnName) = row(col.ColumnName)
                                End If
                            End If
                        Next col
                        DsDoctors1.Doctors.AddDoctorsRow(r)
                    Catch ex As Exception
                        errorcounter = errorcounter + 1
                    End Try
                Next row
                DsDoctors1.Doctors.EndLoadData()
                ActivePivot = DoctorsPivot
                CasePivot.Visible = False
                MisaViaPivot.Visible = False
                ParPivot.Visible = False
                LedgerPivot.Visible = False
                WhousePivot.Visible = False
                CommWHousePivot.Visible = False


            End If

        End If

        ' Still Nothing only if no file has matched a known table name since the form opened.
        If Not ActivePivot Is Nothing Then
            ActivePivot.Visible = True
            ' Fill docking plus BringToFront puts the chosen grid on top of the form's client
            ' area.
            ActivePivot.Dock = DockStyle.Fill
            ActivePivot.BringToFront()
        End If

        ' Shows a message with the skipped-row count only when at least one row failed. A clean
        ' load shows nothing.
        If errorcounter > 0 Then
            MsgBox("Αγνοήθηκαν " + CStr(errorcounter) + " γραμμές")
        End If


    End Sub

    ''' <summary>
    ''' Asks for an existing .xml file, starting at the C: root, and hands it to LoadData.
    ''' Cancelling does nothing.
    ''' </summary>
    Private Sub brLoadData_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles brLoad.ItemClick
        Dim ofd As New OpenFileDialog
        ' CheckFileExists makes the dialog itself refuse names that do not exist, so LoadData gets
        ' an existing path.
        ofd.CheckFileExists = True
        ofd.AddExtension = True
        ofd.DefaultExt = "xml"
        ofd.InitialDirectory = "c:\"
        ofd.Filter = "(*.xml)|*.xml"
        Dim D As DialogResult
        D = ofd.ShowDialog()
        If D = Windows.Forms.DialogResult.OK Then
            LoadData(ofd.FileName)
        End If

    End Sub

    ''' <summary>
    ''' Uses an OpenFileDialog only to pick a target path. CheckFileExists is off, so a new file
    ''' name is accepted.
    ''' </summary>
    Private Sub brExportToExcell_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles brExportToExcell.ItemClick
        Dim ofd As New OpenFileDialog
        ofd.CheckFileExists = False
        ofd.AddExtension = True
        ofd.DefaultExt = "xls"
        Dim D As DialogResult
        D = ofd.ShowDialog()
        If D = Windows.Forms.DialogResult.OK Then
            ' With no grid loaded yet, choosing a file has no effect.
            If Not ActivePivot Is Nothing Then
                ActivePivot.ExportToXls(ofd.FileName, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Groups every grid's date field by year and clears the other three toggles, so at most one
    ''' interval is checked.
    ''' </summary>
    Private Sub brYear_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles brYear.CheckedChanged
        If brYear.Checked Then
            ' All seven date fields are changed whichever grid is showing, so switching grids
            ' later keeps the same grouping.
            fieldEntryDate1.GroupInterval = PivotGroupInterval.DateYear
            fieldentrydate.GroupInterval = PivotGroupInterval.DateYear
            fieldentrydate3.GroupInterval = PivotGroupInterval.DateYear
            fieldentrydate4.GroupInterval = PivotGroupInterval.DateYear
            fieldentrydate5.GroupInterval = PivotGroupInterval.DateYear
            fieldentrydate6.GroupInterval = PivotGroupInterval.DateYear
            fieldEntryDate7.GroupInterval = PivotGroupInterval.DateYear

            ' Unchecking a sibling raises its own CheckedChanged. That handler's Checked test is
            ' false, so the calls do not recurse.
            br3Month.Checked = False
            brMonth.Checked = False
            brDay.Checked = False

        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the year toggle, grouping the seven date fields by quarter.
    ''' </summary>
    Private Sub br3Month_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles br3Month.CheckedChanged
        If br3Month.Checked Then
            fieldEntryDate1.GroupInterval = PivotGroupInterval.DateQuarter
            fieldentrydate.GroupInterval = PivotGroupInterval.DateQuarter
            fieldentrydate3.GroupInterval = PivotGroupInterval.DateQuarter
            fieldentrydate4.GroupInterval = PivotGroupInterval.DateQuarter
            fieldentrydate5.GroupInterval = PivotGroupInterval.DateQuarter
            fieldentrydate6.GroupInterval = PivotGroupInterval.DateQuarter
            fieldEntryDate7.GroupInterval = PivotGroupInterval.DateQuarter

            brYear.Checked = False
            brMonth.Checked = False
            brDay.Checked = False

        End If
    End Sub

    ''' <summary>
    ''' Same pattern, grouping by month and clearing the year, quarter and day toggles.
    ''' </summary>
    Private Sub brMonth_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles brMonth.CheckedChanged
        If brMonth.Checked Then
            fieldEntryDate1.GroupInterval = PivotGroupInterval.DateMonth
            fieldentrydate.GroupInterval = PivotGroupInterval.DateMonth
            fieldentrydate3.GroupInterval = PivotGroupInterval.DateMonth
            fieldentrydate4.GroupInterval = PivotGroupInterval.DateMonth
            fieldentrydate5.GroupInterval = PivotGroupInterval.DateMonth
            fieldentrydate6.GroupInterval = PivotGroupInterval.DateMonth
            fieldEntryDate7.GroupInterval = PivotGroupInterval.DateMonth

            brYear.Checked = False
            br3Month.Checked = False
            brDay.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' PivotGroupInterval.Date groups by whole calendar date, which drops the time of day.
    ''' </summary>
    Private Sub brDay_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles brDay.CheckedChanged
        If brDay.Checked Then
            fieldEntryDate1.GroupInterval = PivotGroupInterval.Date
            fieldentrydate.GroupInterval = PivotGroupInterval.Date
            fieldentrydate3.GroupInterval = PivotGroupInterval.Date
            fieldentrydate4.GroupInterval = PivotGroupInterval.Date
            fieldentrydate5.GroupInterval = PivotGroupInterval.Date
            fieldentrydate6.GroupInterval = PivotGroupInterval.Date
            fieldEntryDate7.GroupInterval = PivotGroupInterval.Date

            brYear.Checked = False
            br3Month.Checked = False
            brMonth.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh PrintingSystem for each click and previews the active grid on A4 paper.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim PS As New PrintingSystem()

        Dim PCL As New PrintableComponentLink
        ' The grid is the printable component. The link renders whatever rows and layout the grid
        ' currently shows.
        PCL.Component = ActivePivot
        PCL.PaperKind = PaperKind.A4
        PS.Links.Add(PCL)

        ' CreateDocument must run before ShowPreviewDialog so the preview has pages to show.
        PCL.CreateDocument()

        PCL.ShowPreviewDialog()
    End Sub

#Region "Layouts"



    ''' <summary>
    ''' Maps the active grid to the ID that frmLayouts receives. If no grid is active, ID stays 0
    ''' and no dialog opens.
    ''' </summary>
    Private Sub brLayout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles brLayout.ItemClick
        Dim ID As Integer
        If ActivePivot Is LedgerPivot Then ID = 2
        If ActivePivot Is CasePivot Then ID = 1
        If ActivePivot Is WhousePivot Then ID = 3
        If ActivePivot Is ParPivot Then ID = 4
        ' Par, commercial warehouse and MisaVia grids all pass the value 4 to frmLayouts.
        If ActivePivot Is CommWHousePivot Then ID = 4
        If ActivePivot Is MisaViaPivot Then ID = 4

        If ActivePivot Is DoctorsPivot Then ID = 5


        ' For example, with DoctorsPivot active, ID is 5 and frmLayouts(5) opens modally.
        If ID <> 0 Then
            Dim frmLay As New frmLayouts(ID)
            frmLay.ShowDialog()
            ' "Apply" loads the chosen XML into the grid and "Save" writes the grid's full layout
            ' to it. Any other action, such as closing the dialog, changes nothing.
            If frmLay.SelectedAction = "Apply" Then ActivePivot.RestoreLayoutFromXml(frmLay.SelectedLayoutFile, DevExpress.Utils.OptionsLayoutBase.FullLayout)
            If frmLay.SelectedAction = "Save" Then ActivePivot.SaveLayoutToXml(frmLay.SelectedLayoutFile, DevExpress.Utils.OptionsLayoutBase.FullLayout)
            ' Disposed here because a form shown with ShowDialog is not disposed automatically
            ' when it closes.
            frmLay.Dispose()

        End If
    End Sub

#End Region


End Class
