''' <summary>
''' Sorts in descending, case-insensitive order by comparing the second argument against the first.
''' </summary>
Public Class myReverserClass
	Implements IComparer
	Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare

		Dim cix As CaseInsensitiveComparer = New CaseInsensitiveComparer()
		Return CType(cix.Compare(y, x), Integer)

	End Function

End Class 'myReverserClass
