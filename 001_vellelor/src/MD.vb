''' <summary>
''' The MD table's entity; every member is inherited from MatchData.
''' </summary>
Public Class MD
	Inherits MatchData


End Class
