' Declares Teams as a subclass of _Teams that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class Teams
    Inherits _Teams
End Class
