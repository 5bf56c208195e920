''' <summary>
''' Read-only entity over the V_Winner_WD view: the women's doubles late-round matches, with the same
''' columns as V_Winner_MD, from which every member is inherited.
''' </summary>
Public Class V_Winner_WD
	Inherits V_Winner_MD

	Public Sub New()
		Me.QuerySource = "V_Winner_WD"
		Me.MappingName = "V_Winner_WD"
	End Sub

End Class
