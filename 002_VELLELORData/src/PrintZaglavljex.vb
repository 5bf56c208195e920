Imports System.Drawing.Printing

Public Class PrintZaglavljex

    ''' <summary>
    ''' Applies the oFont.Oboji styling to this form each time it loads.
    ''' </summary>
    Private Sub ObojiForm() Handles Me.Load
        Call oFont.Oboji(Me)
    End Sub
End Class
