' Declares TeamLineUp as a subclass of _TeamLineUp that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class TeamLineUp
    Inherits _TeamLineUp
End Class
