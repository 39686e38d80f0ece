' Stand-in for DevExpress.XtraGrid: a GridControl showing its MainView's visible columns in a bound
' DataGridView; the GridView reports the focused row and hands back its DataRow.
Imports System.ComponentModel

Namespace DevExpress.XtraGrid

    Public Class NavigatorInfo
        Public Property Name As String = ""
    End Class

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Friend ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .RowHeadersVisible = False}
        Public Property DataSource As Object
        Public Property MainView As Views.Base.BaseView
        Public ReadOnly Property EmbeddedNavigator As New NavigatorInfo
        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Makes a column for each visible view column, in VisibleIndex order, and binds the data.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim view = TryCast(MainView, Views.Grid.GridView)
            If view IsNot Nothing Then
                Grid.ReadOnly = Not view.OptionsBehavior.Editable
                ' Only Visible decides whether a column appears here, with VisibleIndex just
                ' ordering it, while in DevExpress a VisibleIndex of -1 hides the column;
                ' OptionsColumn.AllowEdit is not read in this stub.
                For Each col In view.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex)
                    Grid.Columns.Add(New DataGridViewTextBoxColumn With {.Name = col.Name, .HeaderText = col.Caption,
                        .DataPropertyName = col.FieldName, .ReadOnly = col.OptionsColumn.ReadOnly, .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill})
                Next
            End If
            ' Data is bound only here, so in this stub a DataSource set after EndInit is never
            ' shown, unlike DevExpress, which rebinds at once.
            Grid.DataSource = DataSource
        End Sub

        Friend Function Manager() As CurrencyManager
            If DataSource Is Nothing OrElse Grid.BindingContext Is Nothing Then Return Nothing
            Return CType(Grid.BindingContext(DataSource), CurrencyManager)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Implements ISupportInitialize
        Public Property Name As String = ""
        Public Property GridControl As GridControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class OptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class GridView
        Inherits Base.BaseView
        Public ReadOnly Property Columns As New Columns.GridColumnCollection
        Public ReadOnly Property OptionsBehavior As New OptionsBehavior

        ''' <summary>The index of the current row in the bound list; negative when there is none.</summary>
        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                Dim cm As CurrencyManager = GridControl.Manager()
                If cm Is Nothing Then Return -1
                ' In this stub the handle is just the list position; in DevExpress row handles
                ' stop matching list positions once rows are sorted or grouped.
                Return cm.Position
            End Get
        End Property

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim cm As CurrencyManager = GridControl.Manager()
            If cm Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= cm.Count Then Return Nothing
            Return CType(cm.List(rowHandle), DataRowView).Row
        End Function

        Public Sub RefreshData()
            Dim cm As CurrencyManager = GridControl.Manager()
            If cm IsNot Nothing Then cm.Refresh()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    Public Class GridColumn
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public ReadOnly Property OptionsColumn As New OptionsColumn
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
    End Class

End Namespace
