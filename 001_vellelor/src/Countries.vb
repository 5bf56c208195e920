' Declares Countries as a subclass of _Countries that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class Countries
    Inherits _Countries
End Class
