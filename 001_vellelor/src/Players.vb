' Declares Players as a subclass of _Players that adds no members of its own.
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

Public Class Players
    Inherits _Players
	
End Class
