Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

''' <summary>
''' Declares no members of its own; every member and behaviour comes from _MD.
''' </summary>
Public Class MD
    Inherits _MD
End Class
