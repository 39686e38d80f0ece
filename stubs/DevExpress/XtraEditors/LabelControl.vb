' Stand-in for DevExpress.XtraEditors.LabelControl: a WinForms label that sizes itself to its text,
' with the Appearance settings a form designer sets (a fore colour used when UseForeColor is on).
Namespace DevExpress.XtraEditors

    Public Class LabelControl
        Inherits Label

        Private ReadOnly _appearance As LabelControlAppearance

        Public Sub New()
            AutoSize = True
            _appearance = New LabelControlAppearance(AddressOf ApplyAppearance)
        End Sub

        Public ReadOnly Property Appearance As LabelControlAppearance
            Get
                Return _appearance
            End Get
        End Property

        Private Sub ApplyAppearance()
            If _appearance.Options.UseForeColor Then ForeColor = _appearance.ForeColor Else ResetForeColor()
        End Sub
    End Class

    ''' <summary>
    ''' Only ForeColor and its UseForeColor option are kept. The DevExpress appearance object also
    ''' carries back colour, font and text options, among others.
    ''' </summary>
    Public Class LabelControlAppearance
        Private ReadOnly _changed As Action
        Private _foreColor As Color = Color.Empty

        Friend Sub New(changed As Action)
            _changed = changed
            Options = New LabelControlAppearanceOptions(changed)
        End Sub

        Public ReadOnly Property Options As LabelControlAppearanceOptions

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                _changed()
            End Set
        End Property
    End Class

    Public Class LabelControlAppearanceOptions
        Private ReadOnly _changed As Action
        Private _useForeColor As Boolean

        Friend Sub New(changed As Action)
            _changed = changed
        End Sub

        Public Property UseForeColor As Boolean
            Get
                Return _useForeColor
            End Get
            Set(value As Boolean)
                _useForeColor = value
                _changed()
            End Set
        End Property
    End Class

End Namespace
