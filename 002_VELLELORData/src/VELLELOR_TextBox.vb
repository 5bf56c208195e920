Namespace Global.VELLELOR.Controls

    ''' <summary>
    ''' A text box whose Pravo (right) says whether the user may write in it: without it the box is
    ''' read-only.
    ''' </summary>
    Public Class VELLELOR_TextBox
        Inherits TextBox

        Public Property Pravo() As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(ByVal value As Boolean)
                [ReadOnly] = Not value
            End Set
        End Property
    End Class
End Namespace
