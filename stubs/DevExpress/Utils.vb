' Stand-in for the DevExpress WinForms controls, which cannot be had here: the shared value
' types, appearances and look and feel that the program's forms set.

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum HorzAlignment
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        Top
        Center
        Bottom
    End Enum

    Public Enum FormatType
        None
        Numeric
    End Enum

    ''' <summary>How a value is shown: FormatString is a composite format such as "{0:n3} %".</summary>
    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType

        Friend Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatString = "" Then Return value.ToString()
            Return String.Format(FormatString, value)
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace

Namespace DevExpress.Data

    Public Enum SummaryItemType
        Sum
    End Enum

End Namespace
