' Declares Matches as a subclass of _Matches that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class Matches
    Inherits _Matches
End Class
