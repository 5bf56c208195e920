''' <summary>
''' Adds no members of its own, so it behaves exactly as _XD.
''' </summary>
Public Class XD
	Inherits _XD
	

End Class
