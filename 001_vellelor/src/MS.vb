Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads

''' <summary>
''' Declares no members of its own; every member and behaviour comes from _MS.
''' </summary>
Public Class MS
    Inherits _MS
End Class
