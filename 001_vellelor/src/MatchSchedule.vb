Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

''' <summary>
''' Declares no members of its own; every member and behaviour comes from PlayerStatsEntity.
''' </summary>
Public Class MatchSchedule
    Inherits PlayerStatsEntity
End Class
