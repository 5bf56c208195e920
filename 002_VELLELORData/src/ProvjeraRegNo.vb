''' <summary>
''' Form that applies the oFont.Oboji styling to itself whenever it loads.
''' </summary>
Public Class ProvjeraRegNo

    Private Sub Formload() Handles MyBase.Load
        Call oFont.Oboji(Me)
    End Sub

End Class
