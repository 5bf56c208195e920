' Declares TeamMatchDetails as a subclass of _TeamMatchDetails that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class TeamMatchDetails
    Inherits _TeamMatchDetails
End Class
