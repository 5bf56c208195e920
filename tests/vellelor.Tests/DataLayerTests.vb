Imports vellelor

' The read-only tests use the vellelor2.db that the build puts beside the program; the others work on
' their own copy of it.
Public Class DataLayerTests
    Implements IDisposable

    ' dbConn as it reads when the program starts from its own folder (here it names the test host's).
    Private ReadOnly _program As String = "Data Source=" & AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & dbConn.Substring(dbConn.IndexOf("/vellelor2.db"))
    Private ReadOnly _file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
    Private ReadOnly _conn As String

    Public Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vellelor2.db"), _file)
        _conn = "Data Source=" & _file & ";New=False;Compress=True;Synchronous=Off;Version=3"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(_file)
    End Sub

    Private Function Scalar(sql As String) As Long
        Using cn As New SQLiteConnection(_conn)
            cn.Open()
            Dim cmd = cn.CreateCommand()
            cmd.CommandText = sql
            Return CLng(cmd.ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub ProgramConnectionStringOpensTheDatabaseBesideTheProgram()
        Dim levels As New Levels With {.ConnectionString = _program}
        levels.LoadAll()
        Assert.Equal(7, levels.RowCount)
    End Sub

    <Fact>
    Public Sub LoadAppliesWhereOrderAndTop()
        Dim players As New V_Players With {.ConnectionString = _conn}
        players.Where.Gender.Value = "F"
        players.Where.CountryName.Value = "Denmark"
        players.Query.AddOrderBy(V_Players.ColumnNames.Birthday, WhereParameter.Dir.DESC)
        players.Query.Top = 3
        players.Query.Load()
        Dim birthdays As New List(Of String)
        Do While Not players.EOF
            Assert.Equal("F", players.Gender)
            Assert.Equal("Denmark", players.CountryName)
            birthdays.Add(players.Birthday)
            players.MoveNext()
        Loop
        Assert.Equal(3, birthdays.Count)
        Assert.Equal(birthdays.OrderByDescending(Function(b) b), birthdays)
    End Sub

    <Fact>
    Public Sub ParenthesesConjunctionsAndInCombine()
        Dim ms As New V_MS With {.ConnectionString = _conn}
        ms.Query.OpenParenthesis()
        ms.Where.MSID.Value = "1, 2, 3"
        ms.Where.MSID.Operator = WhereParameter.Operand.IN
        ms.Query.CloseParenthesis()
        ms.Query.AddConjunction(WhereParameter.Conj.OR_)
        ms.Query.OpenParenthesis()
        ms.Where.CountryName.Value = "Japan"
        ms.Where.PlayerName.Conjuction = WhereParameter.Conj.AND_
        ms.Where.PlayerName.Value = "% 1"
        ms.Where.PlayerName.Operator = WhereParameter.Operand.Like
        ms.Query.CloseParenthesis()
        ms.Query.AddOrderBy(V_MS.ColumnNames.MSID)
        ms.Query.Load()
        Assert.Equal(4, ms.RowCount)
        ms.Rewind()
        ms.MoveNext() : ms.MoveNext() : ms.MoveNext()
        Assert.Equal("JPN Men 1", ms.PlayerName)
    End Sub

    <Fact>
    Public Sub CountAggregateIsReadThroughItsColumn()
        Dim players As New Players With {.ConnectionString = _conn}
        players.Aggregate.PlayerID.Function = AggregateParameter.Func.Count
        players.Where.Gender.Value = "M"
        players.Query.Load()
        Assert.Equal(Scalar("SELECT COUNT(*) FROM Players WHERE Gender = 'M'"), players.PlayerID)
    End Sub

    <Fact>
    Public Sub SaveGivesEveryNewRowItsKey()
        Dim won As New PointsWon With {.ConnectionString = _conn}
        For points = 100 To 200 Step 100
            won.AddNew()
            won.TournamentID = 1 : won.CompletedDate = "20240107" : won.Events = "MS"
            won.ID = 5 : won.Points = points : won.Round = "Semi"
        Next
        won.Save()
        won.Rewind()
        Dim first = won.WonID
        won.MoveNext()
        Assert.Equal(first + 1, won.WonID)
        Dim again As New PointsWon With {.ConnectionString = _conn}
        again.LoadByPrimaryKey(won.WonID)
        Assert.Equal(200, again.Points)
    End Sub

    <Fact>
    Public Sub SaveWritesChangesAndDeletions()
        Dim ms As New MS With {.ConnectionString = _conn}
        ms.LoadByPrimaryKey(7)
        ms.Speed = 12
        ms.Save()
        Assert.Equal(12, Scalar("SELECT Speed FROM MS WHERE MSID = 7"))
        ms.MarkAsDeleted()
        ms.Save()
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM MS WHERE MSID = 7"))
        Assert.Equal(167, Scalar("SELECT COUNT(*) FROM MS"))
    End Sub

    <Fact>
    Public Sub RollbackThroughTheCommandsTransactionUndoesItsStatements()
        Dim cn As New SQLiteConnection(_conn)
        cn.Open()
        cn.BeginTransaction()
        Dim cmd = cn.CreateCommand()
        cmd.CommandText = "UPDATE MS SET Performance = 1; UPDATE WS SET Performance = 1;"
        cmd.ExecuteNonQuery()
        cmd.Transaction.Rollback()
        cn.Close()
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM MS WHERE Performance = 1") + Scalar("SELECT COUNT(*) FROM WS WHERE Performance = 1"))
    End Sub

    ' Every view of the schema has its entity class of the same name, and loads with every column that
    ' class names.
    <Fact>
    Public Sub EveryViewAnswersTheColumnsOfItsClass()
        Dim views As New List(Of String)
        Using cn As New SQLiteConnection(_program)
            cn.Open()
            Dim cmd = cn.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'view'"
            Using reader = cmd.ExecuteReader()
                While reader.Read()
                    views.Add(reader.GetString(0))
                End While
            End Using
        End Using
        Assert.Equal(55, views.Count)
        For Each view In views
            Dim entity = DirectCast(Activator.CreateInstance(GetType(Levels).Assembly.GetType("vellelor." & view)), BusinessEntity)
            Assert.Equal(view, entity.QuerySource)
            entity.ConnectionString = _program
            entity.Query.Load()
            entity.AddNew()
            Dim columns = entity.GetType().GetNestedType("ColumnNames")
            If columns Is Nothing Then columns = entity.GetType().BaseType.GetNestedType("ColumnNames")
            For Each column In columns.GetFields().Where(Function(f) f.IsLiteral)
                entity.IsColumnNull(CStr(column.GetValue(Nothing)))
            Next
        Next
    End Sub
End Class
