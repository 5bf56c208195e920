' Commands to the SQL Server stand-in for the 002 window tests' data (shared with
' VELLELORData.Reports.Tests): the values go in as @p0, @p1 …
Friend Module Naredbe

    Private Function Skalar(sql As String, values() As Object) As Object
        Using c As New SqlConnection(StandIn.ConnectionString()), cmd As New SqlCommand(sql, c)
            c.Open()
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Runs sql; returns the identity it gave a new row.</summary>
    Public Function Exec(sql As String, ParamArray values() As Object) As Long
        Return CLng(Skalar(sql & "; SELECT SCOPE_IDENTITY()", values))
    End Function

    ''' <summary>The count a SELECT COUNT(*) reads.</summary>
    Public Function Broj(sql As String, ParamArray values() As Object) As Integer
        Return CInt(Skalar(sql, values))
    End Function

End Module
