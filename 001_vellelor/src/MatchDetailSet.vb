Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

''' <summary>
''' Declares no members of its own; every member and behaviour comes from MatchData.
''' </summary>
Public Class MatchDetailSet
    Inherits MatchData
End Class
