''' <summary>
''' Declares the ceckbCTS_RNO class with an empty body.
''' </summary>
Public Class ceckbCTS_RNO

End Class
