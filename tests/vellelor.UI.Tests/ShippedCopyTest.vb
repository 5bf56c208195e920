Imports vellelor
Imports Finisar.SQLite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test works on its own copy of the shipped database, with the flag and photo folders beside
' the tests; Dispose puts the program's paths back and deletes the copy. Linked by the other 001 test projects.
Public MustInherit Class ShippedCopyTest
    Implements IDisposable

    Private ReadOnly _file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
    Private ReadOnly _saved As String() = {dbConn, FLAGSPATH, FLAGBPATH, PLAYERPATH}

    Protected Sub New()
        Dim base = AppDomain.CurrentDomain.BaseDirectory
        File.Copy(Path.Combine(base, "vellelor2.db"), _file)
        dbConn = "Data Source=" & _file & ";New=False;Compress=True;Synchronous=Off;Version=3"
        FLAGSPATH = Path.Combine(base, "images", "flag_small") & "/"
        FLAGBPATH = Path.Combine(base, "images", "flag_big") & "/"
        PLAYERPATH = Path.Combine(base, "players") & "/"
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        dbConn = _saved(0) : FLAGSPATH = _saved(1) : FLAGBPATH = _saved(2) : PLAYERPATH = _saved(3)
        File.Delete(_file)
    End Sub

    ' Runs sql on the copy with the values bound to @p0, @p1, ... in order.
    Protected Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using cn As New SQLiteConnection(dbConn)
            cn.Open()
            Dim cmd = cn.CreateCommand()
            cmd.CommandText = sql
            For i = 0 To values.Length - 1
                cmd.Parameters.Add(New SQLiteParameter("@p" & i, Data.DbType.Object) With {.Value = values(i)})
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Class
