''' <summary>
''' Base of WS; PlayerSkills holds the WS table's columns, clauses and commands.
''' </summary>
Public MustInherit Class _WS
	Inherits PlayerSkills


End Class
