' Declares TournamentOrg as a subclass of _TournamentOrg that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class TournamentOrg
    Inherits _TournamentOrg
End Class
