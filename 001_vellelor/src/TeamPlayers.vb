' Declares TeamPlayers as a subclass of _TeamPlayers that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class TeamPlayers
    Inherits _TeamPlayers
End Class
