''' <summary>
''' The MS table's entity; every member is inherited from PlayerStatsEntity.
''' </summary>
Public Class MS
	Inherits PlayerStatsEntity


End Class
