' Stand-in for DevExpress.XtraReports.UI's report controls (XRControl, XRLabel, XRTable and its rows and
' cells, XRPageInfo, XRPictureBox, XRBarCode, the bands) and their data bindings.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum

    ''' <summary>Binds a control's property to "Table.Column" of the report's data, with an optional format string.</summary>
    Public Class XRBinding
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String

        ''' <summary>The bound value as text: empty for a null value, else through the format string.</summary>
        Friend Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(value)
            Return String.Format(FormatString, value)
        End Function
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
    End Class

    Public Class XRControlStyles
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseForeColor As Boolean = True
    End Class

    Public Class XRControlCollection
        Inherits Collection(Of XRControl)
        Private ReadOnly owner As XRControl
        Friend Sub New(ByVal owner As XRControl)
            Me.owner = owner
        End Sub
        Public Sub AddRange(ByVal controls() As XRControl)
            For Each c As XRControl In controls
                Add(c)
            Next
        End Sub
        Public Sub SetChildIndex(ByVal control As XRControl, ByVal index As Integer)
            Remove(control)
            Insert(Math.Min(index, Count), control)
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As XRControl)
            item.Parent = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class PrintOnPageEventArgs
        Inherits EventArgs
        Public Sub New(ByVal pageIndex As Integer)
            Me.PageIndex = pageIndex
        End Sub
        Public ReadOnly Property PageIndex As Integer
        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub PrintOnPageEventHandler(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)

    ''' <summary>A control placed in a band, in report units relative to its parent.</summary>
    Public Class XRControl
        Inherits Component

        Private _font As Font
        Private _foreColor As Color = Color.Empty
        Private _borders As BorderSide?
        Private _alignment As TextAlignment?
        Private _controls As XRControlCollection

        Public Property Name As String
        Public Overridable Property Text As String = ""
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Property Padding As PaddingInfo
        Public Property CanGrow As Boolean = True
        Public Property Multiline As Boolean
        Public Property Visible As Boolean = True
        Public Property Dpi As Single = 100
        Public Property Weight As Double = 1
        Public ReadOnly Property StylePriority As New XRControlStyles
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public Property Parent As XRControl

        Public ReadOnly Property Controls As XRControlCollection
            Get
                If _controls Is Nothing Then _controls = New XRControlCollection(Me)
                Return _controls
            End Get
        End Property

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(ByVal value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(ByVal value As Single)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property

        ''' <summary>Own font, else the parent's, else the report default.</summary>
        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                If Parent IsNot Nothing Then Return Parent.Font
                Return DefaultFont
            End Get
            Set(ByVal value As Font)
                _font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                If Not _foreColor.IsEmpty Then Return _foreColor
                If Parent IsNot Nothing Then Return Parent.ForeColor
                Return Color.Black
            End Get
            Set(ByVal value As Color)
                _foreColor = value
            End Set
        End Property

        Public Property Borders As BorderSide
            Get
                If _borders.HasValue Then Return _borders.Value
                If Parent IsNot Nothing Then Return Parent.Borders
                Return BorderSide.None
            End Get
            Set(ByVal value As BorderSide)
                _borders = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                If _alignment.HasValue Then Return _alignment.Value
                If Parent IsNot Nothing Then Return Parent.TextAlignment
                Return TextAlignment.TopLeft
            End Get
            Set(ByVal value As TextAlignment)
                _alignment = value
            End Set
        End Property

        Friend Shared ReadOnly DefaultFont As New Font("Times New Roman", 9.75!)

        Public Event BeforePrint As PrintEventHandler
        Public Event AfterPrint As EventHandler
        Public Event PrintOnPage As PrintOnPageEventHandler

        Protected Friend Overridable Sub OnBeforePrint(ByVal e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub
        Protected Friend Overridable Sub OnAfterPrint(ByVal e As EventArgs)
            RaiseEvent AfterPrint(Me, e)
        End Sub
        Protected Friend Overridable Sub OnPrintOnPage(ByVal e As PrintOnPageEventArgs)
            RaiseEvent PrintOnPage(Me, e)
        End Sub

        ''' <summary>Fills in the brick this control prints; Text is already bound.</summary>
        Friend Overridable Sub FillBrick(ByVal b As Brick, ByVal pageIndex As Integer)
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Angle As Single
        Friend Overrides Sub FillBrick(ByVal b As Brick, ByVal pageIndex As Integer)
            b.Angle = Angle
        End Sub
    End Class

    Public Class XRPageInfo
        Inherits XRLabel
        Public Property PageInfo As PageInfo = PageInfo.Number
        ''' <summary>
        ''' Only PageInfo.Number fills in text here, as the page index plus one (index 0 prints 1).
        ''' Any other kind keeps the control's own Text, unlike the library's XRPageInfo, which also
        ''' fills in page totals, dates and times.
        ''' </summary>
        Friend Overrides Sub FillBrick(ByVal b As Brick, ByVal pageIndex As Integer)
            If PageInfo = PageInfo.Number Then b.Text = (pageIndex + 1).ToString()
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
        Friend Overrides Sub FillBrick(ByVal b As Brick, ByVal pageIndex As Integer)
            b.Image = Image
            b.Sizing = Sizing
            b.Text = ""
        End Sub
    End Class

    Public Class XRBarCode
        Inherits XRControl
        Public Property Symbology As BarCode.BarCodeGeneratorBase = New BarCode.Code128Generator
        Public Property ShowText As Boolean = True
        Public Property [Module] As Single = 2
        Public Property AutoModule As Boolean
        ''' <summary>
        ''' Module and AutoModule are stored but never passed to the brick, so the bar width here
        ''' follows only the control's size. In the library, Module sets the narrowest bar's width
        ''' unless AutoModule is on.
        ''' </summary>
        Friend Overrides Sub FillBrick(ByVal b As Brick, ByVal pageIndex As Integer)
            b.Symbology = Symbology
            b.ShowText = ShowText
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub. In the library's XRTable, this pair holds
        ''' back the re-laying out of rows and cells while they are added.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class XRWatermark
        Public Property Image As Image
        Public Property ImageViewMode As Drawing.ImageViewMode
    End Class
End Namespace
