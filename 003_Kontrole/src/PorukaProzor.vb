''' <summary>
''' An empty class body that declares no fields, methods or events.
''' </summary>
Public Class PorukaProzor

End Class
