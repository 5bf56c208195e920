''' <summary>
''' Adds no members of its own, so it behaves exactly as _WS.
''' </summary>
Public Class WS
	Inherits _WS
	

End Class
