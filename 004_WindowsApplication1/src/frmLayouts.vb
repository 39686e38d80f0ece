' Lets the user pick, add or delete saved pivot layouts for one pivot type, and reports the choice
' through public fields. On load, every row of Layouts.xml beside the executable goes into
' mDataSet, and the rows matching PivotType are copied into the grid's DsLayouts1. Create and
' Remove change DsLayouts1, then SaveLayouts rewrites Layouts.xml from those rows plus the other
' types' rows kept in mDataSet, so Load must run before any save. The caller reads SelectedAction
' and SelectedLayoutFile after the form closes.
Option Strict On
Option Explicit On 

Imports System.Xml

Public Class frmLayouts

    Public Sub New(ByVal mPivotType As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        PivotType = mPivotType
    End Sub

    ''' <summary>
    ''' Compared with each row's PivotType column on load and save, e.g. 2 for PivotTypeEnum.Cases.
    ''' </summary>
    Public PivotType As Integer
    Public SelectedLayoutFile As String
    ''' <summary>
    ''' Becomes "Save" on Create or "Apply" on Apply; it stays empty on Cancel or a blank
    ''' description.
    ''' </summary>
    Public SelectedAction As String = ""
    ' Every row read from Layouts.xml at load, of all pivot types.
    Private mDataSet As dsLayouts
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Dim FileName As String
        Dim Guid As Guid
        Dim Description As String
        Dim Dummy As String
        Dim NewLayout As dsLayouts
        Dim RowLayout As dsLayouts.LayoutsRow

        ' A fresh GUID both keys the row and names its file, so each new layout gets its own file
        ' name.
        Guid = Guid.NewGuid()
        FileName = Application.StartupPath & "\" & Guid.ToString & ".xml"
        Description = InputBox("Περιγραφή Layout", "Προσθήκη Layout", Dummy)

        ' An empty or whitespace description adds nothing, but the form still closes below.
        If Description.Trim.Length > 0 Then
            NewLayout = New dsLayouts
            ' Only the row is stored here; the layout file itself is not written, and its path
            ' goes back through SelectedLayoutFile.
            RowLayout = NewLayout.Layouts.AddLayoutsRow(PivotType, Guid, Description, FileName)
            DsLayouts1.Merge(NewLayout)
            SaveLayouts()
            SelectedAction = "Save"
            SelectedLayoutFile = FileName
        End If

        Me.Close()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim RowLayout As dsLayouts.LayoutsRow
        ' A negative handle means no data row is focused, e.g. an empty grid.
        If GridView1.FocusedRowHandle >= 0 Then
            RowLayout = CType(GridView1.GetDataRow(GridView1.FocusedRowHandle), dsLayouts.LayoutsRow)
            ' The file is deleted before its row, so the saved Layouts.xml no longer points at it.
            If System.IO.File.Exists(RowLayout.LayoutFile) Then
                System.IO.File.Delete(RowLayout.LayoutFile)
            End If

            DsLayouts1.Layouts.RemoveLayoutsRow(RowLayout)
            SaveLayouts()
            If DsLayouts1.Layouts.Rows.Count = 0 Then
                btnApply.Enabled = False
                btnRemove.Enabled = False
            End If
            GridView1.RefreshData()
        End If
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        If GridView1.FocusedRowHandle >= 0 Then
            If Not IsDBNull(CType(GridView1.GetDataRow(GridView1.FocusedRowHandle)("LayoutFile"), String)) Then
                SelectedLayoutFile = CType(GridView1.GetDataRow(GridView1.FocusedRowHandle)("LayoutFile"), String)
                SelectedAction = "Apply"
                Me.Close()
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Public Function SaveLayouts() As Object
        Dim LayoutsFile As String
        LayoutsFile = Application.StartupPath & "\Layouts.xml"

        ' FileMode.Create truncates Layouts.xml, so it is written back with the rows in DsLayouts1
        ' and the other pivot types' rows read at load.
        Dim MyStream As New System.IO.FileStream(LayoutsFile, System.IO.FileMode.Create)
        Dim MyXMLTextWriter As New System.Xml.XmlTextWriter(MyStream, System.Text.Encoding.Unicode)

        Dim AllLayouts As DataSet = DsLayouts1.Copy
        ' The copy taken at load supplies the other types' rows, e.g. Accounts rows survive while
        ' Cases layouts are edited.
        AllLayouts.Merge(mDataSet.Layouts.Select("PivotType <> " & PivotType))
        AllLayouts.WriteXml(MyXMLTextWriter)
        MyXMLTextWriter.Close()
    End Function


    Private Sub frmLayouts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mFileName As String
        Dim RowNew As dsLayouts.LayoutsRow
        Dim RowOld As dsLayouts.LayoutsRow
        Dim Column As DataColumn

        mFileName = Application.StartupPath & "\Layouts.xml"

        mDataSet = New dsLayouts
        mDataSet.Clear()
        DsLayouts1.Clear()
        If IO.File.Exists(mFileName) Then
            Try
                mDataSet.ReadXml(mFileName)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try

            DsLayouts1.Layouts.BeginLoadData()
            For Each RowOld In mDataSet.Layouts
                If RowOld.PivotType = Me.PivotType Then
                    RowNew = DsLayouts1.Layouts.NewLayoutsRow
                    ' Values are copied column by column because a row from mDataSet's table
                    ' cannot be added to DsLayouts1 directly.
                    For Each Column In RowOld.Table.Columns
                        RowNew.Item(Column.ColumnName) = RowOld.Item(Column.ColumnName)
                    Next
                    DsLayouts1.Layouts.AddLayoutsRow(RowNew)
                End If
            Next
            DsLayouts1.Layouts.EndLoadData()
        End If

        ' Without Layouts.xml or matching rows, Apply and Remove start disabled.
        btnApply.Enabled = (DsLayouts1.Layouts.Count > 0)
        btnRemove.Enabled = (DsLayouts1.Layouts.Count > 0)
    End Sub

End Class
