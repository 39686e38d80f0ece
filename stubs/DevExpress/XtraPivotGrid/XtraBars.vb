' Stand-in for DevExpress.XtraBars: a BarManager that turns its main-menu Bar into a WinForms
' MenuStrip; clicking a menu entry raises the item's ItemClick, a check item toggles and raises
' CheckedChanged.
Imports System.ComponentModel

Namespace DevExpress.XtraBars

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
    End Enum

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class LinkPersistInfoCollection
        Inherits List(Of LinkPersistInfo)
    End Class

    Public Class BarItem
        Inherits Component
        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Event ItemClick As ItemClickEventHandler

        ''' <summary>The menu entry made for this item; it raises ItemClick when clicked.</summary>
        Friend Overridable Function CreateMenuItem() As ToolStripMenuItem
            Dim mi As New ToolStripMenuItem(Caption) With {.Name = Name}
            AddHandler mi.Click, Sub() OnClick()
            Return mi
        End Function

        Friend Overridable Sub OnClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Private mChecked As Boolean
        Private menuItem As ToolStripMenuItem
        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(ByVal value As Boolean)
                If value = mChecked Then Return
                mChecked = value
                If menuItem IsNot Nothing Then menuItem.Checked = value
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me))
            End Set
        End Property

        Friend Overrides Function CreateMenuItem() As ToolStripMenuItem
            menuItem = MyBase.CreateMenuItem()
            menuItem.Checked = mChecked
            Return menuItem
        End Function

        Friend Overrides Sub OnClick()
            Checked = Not Checked
            MyBase.OnClick()
        End Sub
    End Class

    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New LinkPersistInfoCollection

        Friend Overrides Function CreateMenuItem() As ToolStripMenuItem
            Dim mi As New ToolStripMenuItem(Caption) With {.Name = Name}
            For Each link As LinkPersistInfo In LinksPersistInfo
                mi.DropDownItems.Add(link.Item.CreateMenuItem())
            Next
            Return mi
        End Function
    End Class

    Public Class BarOptions
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property Text As String = ""
        Public ReadOnly Property LinksPersistInfo As New LinkPersistInfoCollection
        Public ReadOnly Property OptionsBar As New BarOptions
    End Class

    ''' <summary>The strip along one side of the form where bars are docked.</summary>
    Public Class BarDockControl
        Inherits Panel
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property MaxItemId As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Builds each bar as a MenuStrip in the dock control of its side.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' In this stub bars are built once, here, as WinForms menu strips, so bars or items
            ' added after EndInit never appear; DevExpress draws its own bars and shows such
            ' changes.
            For Each b As Bar In Bars
                Dim strip As New MenuStrip With {.Name = b.BarName, .Dock = DockStyle.Fill}
                For Each link As LinkPersistInfo In b.LinksPersistInfo
                    strip.Items.Add(link.Item.CreateMenuItem())
                Next
                ' Only DockStyle places a bar here, matched by name to a dock control or else put
                ' straight on Form; DockRow, DockCol and OptionsBar are ignored in this stub,
                ' unlike DevExpress, which honours them.
                Dim host As Control = DockControls.Find(Function(d) d.Dock.ToString() = b.DockStyle.ToString())
                If host Is Nothing Then host = Form
                host.Controls.Add(strip)
                If b Is MainMenu AndAlso TypeOf Form Is Form Then DirectCast(Form, Form).MainMenuStrip = strip
            Next
        End Sub
    End Class

End Namespace
