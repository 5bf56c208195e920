' Declares Ranking as a subclass of _Ranking that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class Ranking
    Inherits _Ranking
End Class
