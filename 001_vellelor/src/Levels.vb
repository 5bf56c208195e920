' Declares Levels as a subclass of _Levels that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class Levels
    Inherits _Levels
End Class
