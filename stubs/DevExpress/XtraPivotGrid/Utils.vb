' Stand-in for DevExpress.Utils: the format settings of pivot fields and the layout option passed to
' SaveLayoutToXml / RestoreLayoutFromXml.
Namespace DevExpress.Utils

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    ''' <summary>How a value is turned into shown text: FormatString applies to numbers and dates.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        Public Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                Return DirectCast(value, IFormattable).ToString(FormatString, Nothing)
            End If
            Return Convert.ToString(value)
        End Function
    End Class

    ''' <summary>Which parts of a control's layout are written and read; FullLayout takes all of them.</summary>
    Public Class OptionsLayoutBase
        Public Shared ReadOnly Property FullLayout As New OptionsLayoutBase
    End Class

End Namespace
