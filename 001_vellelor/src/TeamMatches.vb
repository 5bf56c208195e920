' Declares TeamMatches as a subclass of _TeamMatches that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class TeamMatches
    Inherits _TeamMatches
End Class
