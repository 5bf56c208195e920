' Declares Tournaments as a subclass of _Tournaments that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class Tournaments
    Inherits _Tournaments
End Class
