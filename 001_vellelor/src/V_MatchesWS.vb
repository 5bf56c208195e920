''' <summary>
''' Read-only entity over the V_MatchesWS view: the women's singles matches, with the same columns
''' as V_MatchesMS, from which every member is inherited.
''' </summary>
Public Class V_MatchesWS
	Inherits V_MatchesMS

	Public Sub New()
		Me.QuerySource = "V_MatchesWS"
		Me.MappingName = "V_MatchesWS"
	End Sub

End Class
