Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports DevExpress.XtraPivotGrid
Imports NPOI.HSSF.UserModel
Imports WindowsApplication1

''' <summary>
''' Each test gets a new instance, so the constructor and Dispose run around every test. Every form
''' a test opens goes through Open, which records it so that Dispose can dispose it.
''' </summary>
Public Class CasesPivotTests
    Implements IDisposable

    ''' <summary>
    ''' The "Data" folder beside the test assembly. Every file name passed to Open or LoadData is
    ''' resolved against it.
    ''' </summary>
    Private Shared ReadOnly DataDir As String = Path.Combine(Path.GetDirectoryName(GetType(CasesPivotTests).Assembly.Location), "Data")
    ''' <summary>
    ''' Field initializers run before the constructor body. This captures the culture before it is
    ''' replaced, so Dispose can put it back.
    ''' </summary>
    Private ReadOnly culture As CultureInfo = Thread.CurrentThread.CurrentCulture
    ''' <summary>
    ''' Every form created by Open is kept here, so Dispose can close the forms even when a test
    ''' fails partway.
    ''' </summary>
    Private ReadOnly forms As New List(Of Form)

    Public Sub New()
        ' The data files are written with '.' decimals, as the program reads them in the machine's culture.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
    End Sub

    ''' <summary>
    ''' The forms are disposed before the culture is restored, so any work done while they close
    ''' still sees en-US.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        forms.ForEach(Sub(f) f.Dispose())
        Thread.CurrentThread.CurrentCulture = culture
    End Sub

    ''' <summary>
    ''' The form is shown before LoadData. DoEvents then runs the pending messages, so the grid is
    ''' laid out before a test reads it. With no file the form stays empty, for tests that load
    ''' through the menu or call LoadData themselves.
    ''' </summary>
    Private Function Open(Optional ByVal file As String = Nothing) As CasesPivot
        Dim frm As New CasesPivot
        forms.Add(frm)
        frm.Show()
        If file IsNot Nothing Then frm.LoadData(Path.Combine(DataDir, file))
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' This looks only at the form's direct children and takes the first visible pivot. First
    ''' throws if none is visible, which fails the test.
    ''' </summary>
    Private Shared Function ShownPivot(ByVal frm As CasesPivot) As PivotGridControl
        Application.DoEvents()
        Return frm.Controls.OfType(Of PivotGridControl).First(Function(p) p.Visible)
    End Function

    ''' <summary>The shown pivot's header and rows, each as its cells' shown text joined by '|'.</summary>
    Private Shared Function Shown(ByVal frm As CasesPivot) As String()
        ' The pivot must host exactly one DataGridView; Single fails the test otherwise.
        Dim g = ShownPivot(frm).Controls.OfType(Of DataGridView).Single()
        ' The header goes in first, so index 0 is always the header and tests use Skip(1) to get
        ' the data rows.
        Dim lines As New List(Of String) From {String.Join("|", g.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))}
        For Each r As DataGridViewRow In g.Rows
            ' FormattedValue is the text as displayed. Number formatting is therefore part of what
            ' is compared: a cell shows "150.50" or "10", and the Grand Total row keeps its two
            ' decimals.
            lines.Add(String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue)))
        Next
        Return lines.ToArray()
    End Function

    ''' <summary>
    ''' This walks the main menu one caption at a time. At each level exactly one item must have
    ''' that text, and the walk then descends into its drop-down. Only the last item is clicked. The
    ''' path needs at least one caption, or item stays Nothing.
    ''' </summary>
    Private Shared Sub ClickMenu(ByVal frm As Form, ByVal ParamArray path As String())
        Dim items As ToolStripItemCollection = frm.MainMenuStrip.Items
        Dim item As ToolStripMenuItem = Nothing
        For Each caption In path
            item = items.OfType(Of ToolStripMenuItem).Single(Function(i) i.Text = caption)
            items = item.DropDownItems
        Next
        item.PerformClick()
    End Sub

    ''' <summary>Runs handle on the next window that opens (a modal dialog), from inside its message loop.</summary>
    Private Shared Sub OnDialog(ByVal handle As Action(Of Form))
        ' The snapshot is taken when OnDialog is called, so it must be called before the action
        ' that opens the dialog. That action blocks in ShowDialog, so the timer's ticks then run
        ' inside the dialog's own modal loop.
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dlg = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not before.Contains(f))
                If dlg Is Nothing Then Return
                ' The timer is disposed before handle runs. If handle itself opens a nested modal
                ' loop, this tick cannot fire again and act on a second window.
                timer.Dispose()
                handle(dlg)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Types a path into the file dialog's name box and confirms it.</summary>
    Private Shared Sub ChooseFile(ByVal dlg As Form, ByVal file As String)
        ' The name box is the first plain, editable ComboBox in depth-first order. The exact type
        ' check skips ComboBox subclasses in the dialog.
        Dim box = Descendants(dlg).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox))
        box.Text = file
        ' Confirming relies on the dialog having an AcceptButton.
        dlg.AcceptButton.PerformClick()
    End Sub

    Private Shared Function Descendants(ByVal c As Control) As IEnumerable(Of Control)
        ' This is a pre-order walk: each child, then all of its descendants, before the next
        ' child.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    ''' <summary>
    ''' Each entry holds a file name, the pivot expected to be visible, and the shown lines: header
    ''' first, Grand Total last. For the ledger, debits 150.50+10+0 give 160.50 and credits
    ''' 20+5.25+300 give 325.25. The balance is 160.50−325.25=−164.75.
    ''' </summary>
    Public Shared ReadOnly Files As New TheoryData(Of String, String, String()) From {
        {"ledger.xml", "LedgerPivot", {"Κωδ.1βαθμιου|Ονομ.1βαθμιου|Ημερομηνία|Χρέωση|Πίστωση|Υπόλοιπο",
            "30|Customers|1|150.50|20|130.50", "30|Customers|5|10|5.25|4.75", "50|Suppliers|2|0|300|-300", "Grand Total|||160.50|325.25|-164.75"}},
        {"cases.xml", "CasePivot", {"Έτος|Ημερομηνία|TEU|Βάρος|Όγκος|Έσοδα|Έξοδα|Αποτέλεσμα",
            "2023|1|1|1000|10|500|300|200", "2023|5|2|2500|30|900|400|500", "2024|5|1|800|8|100|150|-50", "Grand Total||4|4300|48|1500|850|650"}},
        {"whouse.xml", "WhousePivot", {"Αποθήκη|Κωδ.Πελάτη|Επωνυμία|Κωδ.Είδους|Περιγραφή|Ποσότητα(Εισαγ)|Ποσότητα(Εξαγ)|Υπολ.Ποσ.|Βάρος(Εισαγ)|Βάρος(Εξαγ)|Υπολ.Βαρος|Όγκος(Εισαγ)|Όγκος(Εξαγ)|Υπόλ.Όγκου",
            "W1|C01|Alpha|I1|Flour|15|4|11|150|40|110|1.5|0.4|1.1", "W2|C02|Beta|I2|Sugar|3|1|2|30|10|20|0.3|0.1|0.2", "Grand Total|||||18|5|13|180|50|130|1.8|0.5|1.3"}},
        {"par.xml", "ParPivot", {"Customer|Case No|Revenues|Expences|Result", "Delta|P2|50|80|-30", "Gamma|P1|1200|700|500", "Grand Total||1250|780|470"}},
        {"commercial.xml", "CommWHousePivot", {"Υποκ/μα|Αποθήκη|Αξία Εισαγωγής|Ποσότητα Εξαγωγής|Αξία Εξαγωγής|Ποσότητα Εισαγωγής|Κόστος|Profit",
            "Athens|A1|150|3|45|15|30|15", "Patras|P1|9|0|0|1|0|0", "Grand Total||159|3|45|16|30|15"}},
        {"misavia.xml", "MisaViaPivot", {"Ονομασία|Ημερομηνία|Παραστατικό|Αριθμός Δ.Α.|Καθαρή αξία|Ποσό ΦΠΑ|Σύνολο",
            "Power|8|B-7|D2|10.5|2.52|13.02", "Rent|7|A-1|D1|150|36|186", "Grand Total||||160.50|38.52|199.02"}},
        {"doctors.xml", "DoctorsPivot", {"Γιατρός|Ημερομηνία|Ποσό σύστασης|Φόρος σύστασης|Αποτέλεσμα σύστασης",
            "Dr. A|9|150|30|120", "Dr. B|10|30|6|24", "Grand Total||180|36|144"}}}

    <Theory>
    <MemberData(NameOf(Files))>
    Public Sub LoadDataShowsTheTablesPivotWithItsSums(ByVal file As String, ByVal pivot As String, ByVal expected As String())
        ' Each file is loaded into a new form. The test checks both which pivot is in front and
        ' every shown line of it.
        Dim frm = Open(file)
        Assert.Equal(pivot, ShownPivot(frm).Name)
        Assert.Equal(expected, Shown(frm))
    End Sub

    <Fact>
    Public Sub LoadDataMenuOpensTheChosenFile()
        Dim frm = Open()
        ' The handler is registered before the click because the file dialog is modal, so
        ' ClickMenu does not return until it has been answered.
        OnDialog(Sub(dlg) ChooseFile(dlg, Path.Combine(DataDir, "par.xml")))
        ClickMenu(frm, "Αρχείο", "Load Data")
        Assert.Equal("ParPivot", ShownPivot(frm).Name)
        Assert.Equal("Grand Total||1250|780|470", Shown(frm).Last())
    End Sub

    <Fact>
    Public Sub ALaterFileShowsItsOwnGridInFrontOfTheEarlierOne()
        Dim frm = Open("par.xml")
        ' The second load goes into the same form. The first visible pivot must then be the one
        ' for cases.xml, not the one still holding par.xml.
        frm.LoadData(Path.Combine(DataDir, "cases.xml"))
        Dim front = frm.Controls.OfType(Of PivotGridControl).First(Function(p) p.Visible)
        Assert.Equal("CasePivot", front.Name)
    End Sub

    <Fact>
    Public Sub EachLoadLeavesOnlyItsOwnGridShown()
        Dim frm = Open()
        ' Every file is loaded in turn into one form, so each switch from the previous pivot type
        ' is exercised. f(0) is the file and f(1) is the pivot name. After each load exactly one
        ' pivot may be visible.
        For Each f In Files
            frm.LoadData(Path.Combine(DataDir, CStr(f(0))))
            Dim shownNames = frm.Controls.OfType(Of PivotGridControl).Where(Function(p) p.Visible).Select(Function(p) p.Name)
            Assert.Equal({CStr(f(1))}, shownNames)
        Next
    End Sub

    <Fact>
    Public Sub RowsThatDoNotConvertAreSkippedAndCounted()
        Dim message As String = Nothing
        ' The handler is registered before Open because LoadData shows the message box while Open
        ' is running. The message text is read from the message box form's non-public msgbox_text
        ' field.
        OnDialog(Sub(dlg)
                     message = CStr(dlg.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dlg))
                     dlg.Close()
                 End Sub)
        Dim frm = Open("ledger_bad.xml")
        Assert.Equal("Αγνοήθηκαν 2 γραμμές", message)
        ' Only one row converted, so the Grand Total equals that row: 100.00 debit, 0.00 credit,
        ' 100.00 balance.
        Assert.Equal({"30|Customers|1|100|0|100", "Grand Total|||100.00|0.00|100.00"}, Shown(frm).Skip(1))
    End Sub

    <Fact>
    Public Sub DateGroupingMenuRegroupsTheDates()
        Dim frm = Open("ledger.xml")
        ' The default view groups dates by month, so 1, 5 and 2 in the ledger become quarters 1, 2
        ' and 1.
        ClickMenu(frm, "Προβολή", "Ημερομηνία", "Τρίμηνο")
        Assert.Equal({"30|Customers|1|150.50|20|130.50", "30|Customers|2|10|5.25|4.75", "50|Suppliers|1|0|300|-300"}, Shown(frm).Skip(1).Take(3))
        ClickMenu(frm, "Προβολή", "Ημερομηνία", "Ημέρα")
        ' By day, dates show as M/d/yyyy because the constructor set en-US. The month-1 debit of
        ' 150.50 splits into 100.50 on 1/10 and 50 on 1/25.
        Assert.Equal({"30|Customers|1/10/2023|100.50|20|80.50", "30|Customers|1/25/2023|50|0|50", "30|Customers|5/14/2023|10|5.25|4.75"}, Shown(frm).Skip(1).Take(3))
        ' Six lines: the header, four day rows (three for Customers, one for Suppliers) and the
        ' Grand Total.
        Assert.Equal(6, Shown(frm).Length)
    End Sub

    <Fact>
    Public Sub LayoutsOfTwoGridsApplyAfterARestartAndAreRemovedApart()
        Dim layouts = Path.Combine(Application.StartupPath, "Layouts.xml")
        ' The machine's Layouts.xml is saved as bytes and removed, so the test starts without one.
        ' The Finally block writes it back, or deletes the test's file if none existed.
        Dim kept As Byte() = If(File.Exists(layouts), File.ReadAllBytes(layouts), Nothing)
        File.Delete(layouts)
        ' Create: the layout dialog asks for a name and the grid's layout is written to a new file.
        Dim create = Sub(f As Form, name As String)
                         ' The name prompt's handler is registered before Δημιουργία is clicked,
                         ' because that click opens the prompt modally inside the layout dialog.
                         OnDialog(Sub(dlg)
                                      OnDialog(Sub(ask)
                                                   Descendants(ask).OfType(Of TextBox).Single().Text = name
                                                   ask.AcceptButton.PerformClick()
                                               End Sub)
                                      Descendants(dlg).OfType(Of Button).Single(Function(b) b.Text = "Δημιουργία").PerformClick()
                                  End Sub)
                         ClickMenu(f, "Προβολή", "Layout")
                     End Sub
        Try
            Dim frm = Open("ledger.xml")
            Dim original = Shown(frm)
            create(frm, "Accounts by month")
            frm.LoadData(Path.Combine(DataDir, "par.xml"))
            create(frm, "Par by customer")
            ' Each grid's layout is kept as a row of its own pivot type, with its own file.
            Dim saved As New DataSet
            saved.ReadXml(layouts)
            ' Ordering by the PivotType text puts "2" before "4", so rows(0) is the ledger's
            ' layout and rows(1) is the Par layout.
            Dim rows = saved.Tables("Layouts").Rows.Cast(Of DataRow).OrderBy(Function(r) CStr(r("PivotType"))).ToArray()
            Assert.Equal({"2|Accounts by month", "4|Par by customer"}, rows.Select(Function(r) r("PivotType") & "|" & r("LayoutName")))
            Assert.All(rows, Sub(r) Assert.True(File.Exists(CStr(r("LayoutFile")))))

            ' After a restart the user drags the account name out of the rows; applying the saved layout brings it back.
            frm = Open("ledger.xml")
            ShownPivot(frm).Fields.Cast(Of PivotGridField).Single(Function(f) f.Name = "fieldAccountName01").Area = PivotArea.FilterArea
            ' With the name field in the filter area the row loses a column, so it has five cells
            ' instead of six.
            Assert.Equal("30|1|150.50|20|130.50", Shown(frm)(1))
            OnDialog(Sub(dlg) Descendants(dlg).OfType(Of Button).Single(Function(b) b.Text = "Εφαρμογή").PerformClick())
            ClickMenu(frm, "Προβολή", "Layout")
            ' After applying the layout, the header and every row must match the lines captured
            ' before any layout was saved.
            Assert.Equal(original, Shown(frm))

            ' Remove deletes the ledger's row and its layout file; the Par grid's layout stays.
            OnDialog(Sub(dlg)
                         ' The handler clicks Διαγραφή and then closes the layout dialog itself.
                         Descendants(dlg).OfType(Of Button).Single(Function(b) b.Text = "Διαγραφή").PerformClick()
                         dlg.Close()
                     End Sub)
            ClickMenu(frm, "Προβολή", "Layout")
            Assert.False(File.Exists(CStr(rows(0)("LayoutFile"))))
            saved = New DataSet
            saved.ReadXml(layouts)
            Assert.Equal({"Par by customer"}, saved.Tables("Layouts").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("LayoutName"))))
            Assert.True(File.Exists(CStr(rows(1)("LayoutFile"))))
            ' The Par layout file is deleted here, because the Finally block only restores
            ' Layouts.xml.
            File.Delete(CStr(rows(1)("LayoutFile")))
        Finally
            If kept Is Nothing Then File.Delete(layouts) Else File.WriteAllBytes(layouts, kept)
        End Try
    End Sub

    <Fact>
    Public Sub UnreadableLayoutsFileIsReportedAndTheDialogStillOpens()
        Dim layouts = Path.Combine(Application.StartupPath, "Layouts.xml")
        Dim kept As Byte() = If(File.Exists(layouts), File.ReadAllBytes(layouts), Nothing)
        ' The XML is cut off before its closing tags, so reading the layouts fails when the dialog
        ' loads.
        File.WriteAllText(layouts, "<dsLayouts><Layouts>")
        Dim message As String = Nothing
        Dim opened = False
        Try
            Dim frm = Open("ledger.xml")
            ' The layouts dialog is shown first; the message box that its Load opens is the last form.
            OnDialog(Sub(dlg)
                         Dim box = Application.OpenForms.Cast(Of Form).Last()
                         message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                         opened = TypeOf dlg Is frmLayouts
                         box.Close()
                         ' Close is queued with BeginInvoke and runs after this handler returns.
                         ' By then the layout dialog has left the Load that opened the message
                         ' box.
                         dlg.BeginInvoke(New MethodInvoker(AddressOf dlg.Close))
                     End Sub)
            ClickMenu(frm, "Προβολή", "Layout")
            ' Only the presence of a message is checked, not its wording.
            Assert.False(String.IsNullOrEmpty(message))
            Assert.True(opened)
        Finally
            If kept Is Nothing Then File.Delete(layouts) Else File.WriteAllBytes(layouts, kept)
        End Try
    End Sub

    <Fact>
    Public Sub ExportWritesAnXlsThatReadsBackWithTheShownValues()
        Dim frm = Open("ledger.xml")
        ' A new name in the temp folder, so nothing existing is overwritten. It is deleted in the
        ' Finally block.
        Dim target = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xls")
        OnDialog(Sub(dlg) ChooseFile(dlg, target))
        ClickMenu(frm, "Αρχείο", "Export", "Excell")
        Try
            Dim sheet = New HSSFWorkbook(File.OpenRead(target)).GetSheetAt(0)
            ' NPOI reads every sheet row up to LastRowNum, across the first six columns. A missing
            ' cell reads as "", and a numeric cell prints in its shortest form, so 150.50 appears
            ' as 150.5.
            Dim lines = Enumerable.Range(0, sheet.LastRowNum + 1).Select(
                Function(r) String.Join("|", Enumerable.Range(0, 6).Select(
                    Function(c) If(sheet.GetRow(r).GetCell(c)?.ToString(), "")))).ToArray()
            Assert.Equal({"Κωδ.1βαθμιου|Ονομ.1βαθμιου|Ημερομηνία|Χρέωση|Πίστωση|Υπόλοιπο",
                          "30|Customers|1|150.5|20|130.5", "30|Customers|5|10|5.25|4.75", "50|Suppliers|2|0|300|-300"}, lines.Take(4))
            ' Row 4 is the Grand Total and column 3 the debit total: 150.5+10+0=160.5. It is read
            ' as a number, not as text.
            Assert.Equal(160.5, sheet.GetRow(4).GetCell(3).NumericCellValue)
        Finally
            File.Delete(target)
        End Try
    End Sub

    ' Needs the CUPS queue PDF, the default printer, which writes each job to ~/PDF, and pdftotext.
    <Fact>
    Public Sub PrintOpensAPreviewWhoseDocumentPrintsEveryRowOfTheShownPivot()
        ' 120 accounts: more rows than one page holds.
        Dim ledger = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        ' There are 120 accounts, all dated 2023-01-10. Account i has name A{i}, debit i and
        ' credit 0.
        File.WriteAllText(ledger, "<Ledger>" & String.Concat(Enumerable.Range(1, 120).Select(Function(i) String.Format(
            "<LedgerTable><AccountCode01>{0}</AccountCode01><AccountName01>A{0}</AccountName01><EntryDate>2023-01-10T00:00:00</EntryDate><Debit>{0}</Debit><Credit>0</Credit></LedgerTable>", i))) & "</Ledger>")
        Dim frm = Open(ledger)
        Dim outDir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(outDir)
        ' Files already in the folder are excluded, so only the PDF of this job is picked up.
        Dim before = Directory.GetFiles(outDir, "*.pdf")
        Dim preview As PrintPreviewDialog = Nothing
        ' Presses the preview's Print button, the first on its toolbar.
        OnDialog(Sub(dlg)
                     ' TryCast leaves preview Nothing if the window is not a print preview. The
                     ' window is closed either way, and the assert below then fails.
                     preview = TryCast(dlg, PrintPreviewDialog)
                     If preview IsNot Nothing Then
                         Dim bar = Descendants(dlg).OfType(Of ToolBar).Single()
                         ' The toolbar's non-public OnButtonClick is called with its first button,
                         ' which acts as a click on Print.
                         GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                             Invoke(bar, {New ToolBarButtonClickEventArgs(bar.Buttons(0))})
                     End If
                     dlg.Close()
                 End Sub)
        ClickMenu(frm, "Αρχείο", "Εκτύπωση")
        Assert.NotNull(preview)

        Dim pdf As String = Nothing
        Dim deadline = DateTime.Now.AddSeconds(60)
        Do While pdf Is Nothing AndAlso DateTime.Now < deadline
            Thread.Sleep(500)
            ' The folder is polled every 500 ms for up to 60 s. A new PDF only counts once its
            ' text, read as Latin-1, ends with the %%EOF trailer, so a file still being written is
            ' skipped.
            pdf = Directory.GetFiles(outDir, "*.pdf").Except(before).FirstOrDefault(Function(f) File.ReadAllText(f, Text.Encoding.GetEncoding(28591)).TrimEnd().EndsWith("%%EOF"))
        Loop
        ' -q silences warnings, -layout keeps columns on one line, and "-" sends the text to
        ' standard output.
        Dim pdftotext = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", "-q -layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Lines are split at line feeds and at form feeds between pages. All whitespace is removed
        ' and empty lines are dropped, so spacing and page breaks do not affect the comparison.
        Dim printed = pdftotext.StandardOutput.ReadToEnd().Split({ControlChars.Lf, ControlChars.FormFeed}).
            Select(Function(l) Text.RegularExpressions.Regex.Replace(l, "\s", "")).Where(Function(l) l <> "").ToArray()
        ' Each row on a line of its own, in the grid's order, after the header (cut to what fits its columns).
        Assert.Equal(Shown(frm).Skip(1).Select(Function(l) l.Replace("|", "").Replace(" ", "")), printed.Skip(1))
    End Sub

End Class
