' Declares Statistics as a subclass of _Statistics that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class Statistics
    Inherits _Statistics
End Class
