Imports System.Windows.Forms

Public Class Select_Form


    ''' <summary>
    ''' Applies the oFont.Oboji styling to this form each time it loads.
    ''' </summary>
    Private Sub Select_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call oFont.Oboji(Me)
    End Sub
End Class
