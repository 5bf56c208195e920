''' <summary>
''' Declares the Markball class with an empty body.
''' </summary>
Public Class Markball

End Class
