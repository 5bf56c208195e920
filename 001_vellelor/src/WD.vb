''' <summary>
''' Adds no members of its own, so it behaves exactly as _WD.
''' </summary>
Public Class WD
	Inherits _WD
	

End Class
