' Declares RankSystem as a subclass of _RankSystem that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class RankSystem
    Inherits _RankSystem
End Class
