' Declares Seeds as a subclass of _Seeds that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class Seeds
    Inherits _Seeds
End Class
