' Declares PointsWon as a subclass of _PointsWon that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class PointsWon
    Inherits _PointsWon
End Class
