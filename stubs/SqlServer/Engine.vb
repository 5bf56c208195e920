' Stand-in for Microsoft SQL Server (part of stubs/SqlServer): one client's session. Each database
' is a SQLite file <name>.sqlite in the data folder; "master" is an empty in-memory database.
Imports System.IO
Imports Mono.Data.Sqlite

Friend Enum SqlType
    BigInt
    Int
    Bit
    Float
    DateTime
    NVarChar
    VarBinary
    Image
End Enum

Friend Class ColumnInfo
    Public Name As String
    Public Type As SqlType
    ''' <summary>Characters or bytes for NVarChar/VarBinary, -1 for (max).</summary>
    Public Size As Integer
    Public Table As String
End Class

''' <summary>What one statement gave back.</summary>
Friend Class StatementResult
    Public Columns As List(Of ColumnInfo)
    Public Rows As New List(Of Object())
    Public Count As Long
    Public HasCount As Boolean
    Public CurCmd As UShort
    Public NewDatabase As String
    Public OldDatabase As String
End Class

''' <summary>An error the client receives as an ERROR token (SqlException).</summary>
Friend Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public ReadOnly Severity As Byte

    Public Sub New(number As Integer, message As String, Optional severity As Byte = 16)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
    End Sub
End Class

Friend Class Engine
    Private Shared ReadOnly inUse As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly folder As String
    Private conn As SqliteConnection
    Private identityTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public CurrentDatabase As String
    Public LoginDatabase As String
    Public InTransaction As Boolean

    Public Sub New(folder As String)
        Me.folder = folder
    End Sub

    Private Function FileOf(db As String) As String
        Return Path.Combine(folder, db.ToLowerInvariant() & ".sqlite")
    End Function

    Private Shared Function IsMaster(db As String) As Boolean
        Return String.Equals(db, "master", StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function Exists(db As String) As Boolean
        Return IsMaster(db) OrElse File.Exists(FileOf(db))
    End Function

    Public Sub Open(db As String)
        If Not Exists(db) Then Throw New SqlError(911, "Database '" & db & "' does not exist. Make sure that the name is entered correctly.")
        Close()
        ' Master starts empty on each Open and holds only the identity table, so catalog views
        ' such as sys.databases give error 208 here, unlike in SQL Server's master.
        conn = New SqliteConnection(If(IsMaster(db), "Data Source=:memory:", "Data Source=" & FileOf(db) & ";Default Timeout=30"))
        conn.Open()
        Exec("PRAGMA foreign_keys = ON")
        Exec("CREATE TABLE IF NOT EXISTS _tds_identity (tbl TEXT, col TEXT, type TEXT)")
        LoadIdentityTypes()
        SyncLock inUse
            Dim n As Integer = 0
            inUse.TryGetValue(db, n)
            inUse(db) = n + 1
        End SyncLock
        CurrentDatabase = db
    End Sub

    Public Sub Close()
        If conn Is Nothing Then Return
        conn.Dispose()
        conn = Nothing
        InTransaction = False
        SyncLock inUse
            inUse(CurrentDatabase) -= 1
        End SyncLock
    End Sub

    ''' <summary>A pooled connection handed out again: back to its login state.</summary>
    Public Sub Reset(keepTransaction As Boolean)
        If InTransaction AndAlso Not keepTransaction Then Rollback()
        If Not String.Equals(CurrentDatabase, LoginDatabase, StringComparison.OrdinalIgnoreCase) Then Open(LoginDatabase)
    End Sub

    Private Sub Exec(sql As String)
        Using cmd As New SqliteCommand(sql, conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub LoadIdentityTypes()
        identityTypes.Clear()
        Using cmd As New SqliteCommand("SELECT tbl, col, type FROM _tds_identity", conn)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    identityTypes(r.GetString(0) & "." & r.GetString(1)) = r.GetString(2)
                End While
            End Using
        End Using
    End Sub

    Public Sub BeginTransaction()
        ' SQLite refuses a BEGIN inside an open transaction, and that reaches the client as error
        ' 50000, whereas SQL Server nests BEGIN TRANSACTION and counts it in @@TRANCOUNT.
        Run("BEGIN")
        InTransaction = True
    End Sub

    Public Sub Commit()
        Run("COMMIT")
        InTransaction = False
    End Sub

    Public Sub Rollback()
        Run("ROLLBACK")
        InTransaction = False
    End Sub

    Private Sub Run(sql As String)
        Try
            Exec(sql)
        Catch ex As SqliteException
            Throw Translate(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs a batch statement by statement, adding each result to results. A failing statement
    ''' ends the batch with a SqlError; the results before it stay in the list.
    ''' </summary>
    Public Sub Execute(batch As String, params As Dictionary(Of String, Object), results As List(Of StatementResult))
        For Each st In TSql.Translate(batch)
            Dim res As New StatementResult
            Select Case st.Kind
                Case StmtKind.NoOp
                Case StmtKind.Unsupported
                    ' DECLARE, EXEC, IF and the other statements TSql marks Unsupported end the
                    ' batch here, while SQL Server runs them.
                    Throw New SqlError(156, "'" & st.Sql & "' is not supported by this SQL Server stand-in.", 15)
                Case StmtKind.Use
                    res.OldDatabase = CurrentDatabase
                    Open(st.Target)
                    res.NewDatabase = st.Target
                Case StmtKind.CreateDatabase
                    CreateDatabase(st)
                Case StmtKind.DropDatabase
                    DropDatabase(st.Target)
                Case Else
                    RunStatement(st, params, res)
            End Select
            results.Add(res)
        Next
    End Sub

    Private Sub CreateDatabase(st As Stmt)
        If st.ForAttach Then Throw New SqlError(5120, "Unable to open the physical file: this SQL Server stand-in cannot attach database files.")
        If Exists(st.Target) Then Throw New SqlError(1801, "Database '" & st.Target & "' already exists. Choose a different database name.")
        ' An empty file is an empty SQLite database; Open adds the identity table.
        File.Create(FileOf(st.Target)).Dispose()
    End Sub

    Private Sub DropDatabase(db As String)
        ' Dropping master gives error 3701 here, while SQL Server answers with a separate error
        ' for system databases.
        If IsMaster(db) OrElse Not Exists(db) Then Throw New SqlError(3701, "Cannot drop the database '" & db & "', because it does not exist or you do not have permission.")
        SyncLock inUse
            Dim n As Integer = 0
            If inUse.TryGetValue(db, n) AndAlso n > 0 Then Throw New SqlError(3702, "Cannot drop database """ & db & """ because it is currently in use.")
            File.Delete(FileOf(db))
        End SyncLock
    End Sub

    Private Sub RunStatement(st As Stmt, params As Dictionary(Of String, Object), res As StatementResult)
        Try
            Using cmd As New SqliteCommand(st.Sql, conn)
                For Each name In st.Params
                    Dim v As Object = Nothing
                    If params Is Nothing OrElse Not params.TryGetValue(name, v) Then Throw New SqlError(137, "Must declare the scalar variable """ & name & """.", 15)
                    cmd.Parameters.Add(New SqliteParameter(name, If(v, DBNull.Value)))
                Next
                Using r = cmd.ExecuteReader()
                    If r.FieldCount > 0 Then
                        ReadRows(r, res)
                        res.CurCmd = &HC1
                        res.Count = res.Rows.Count
                        res.HasCount = True
                    Else
                        res.Count = Math.Max(r.RecordsAffected, 0)
                        res.HasCount = st.Kind = StmtKind.Insert OrElse st.Kind = StmtKind.Update OrElse st.Kind = StmtKind.Delete
                        res.CurCmd = If(st.Kind = StmtKind.Insert, &HC3US, If(st.Kind = StmtKind.Delete, &HC4US, If(st.Kind = StmtKind.Update, &HC5US, 0US)))
                    End If
                End Using
            End Using
            For Each kv In st.Identities
                Using cmd As New SqliteCommand("INSERT INTO _tds_identity (tbl, col, type) VALUES (@t, @c, @y)", conn)
                    cmd.Parameters.Add(New SqliteParameter("@t", st.Target))
                    cmd.Parameters.Add(New SqliteParameter("@c", kv.Key))
                    cmd.Parameters.Add(New SqliteParameter("@y", kv.Value))
                    cmd.ExecuteNonQuery()
                End Using
                identityTypes(st.Target & "." & kv.Key) = kv.Value
            Next
        Catch ex As SqliteException
            Throw Translate(ex)
        End Try
    End Sub

    Private Sub ReadRows(r As SqliteDataReader, res As StatementResult)
        Dim n As Integer = r.FieldCount
        Dim schema As DataTable = r.GetSchemaTable()
        res.Columns = New List(Of ColumnInfo)
        Dim known(n - 1) As Boolean
        For i = 0 To n - 1
            Dim name As String = r.GetName(i)
            Dim c As New ColumnInfo With {.Name = If(name.Contains("("), "", name)}
            c.Table = Convert.ToString(schema.Rows(i)("BaseTableName"))
            known(i) = TypeFromDeclaration(r.GetDataTypeName(i), c.Table, Convert.ToString(schema.Rows(i)("BaseColumnName")), c)
            res.Columns.Add(c)
        Next
        While r.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                row(i) = If(r.IsDBNull(i), Nothing, r.GetValue(i))
            Next
            res.Rows.Add(row)
        End While
        For i = 0 To n - 1
            If Not known(i) Then TypeFromValues(res, i)
        Next
    End Sub

    ''' <summary>The SQL type of a column declared in a table (through views too).</summary>
    Private Function TypeFromDeclaration(decl As String, table As String, column As String, c As ColumnInfo) As Boolean
        If String.IsNullOrEmpty(decl) Then Return False
        Dim d As String = decl.ToLowerInvariant().Trim()
        Dim size As Integer = -1
        Dim p As Integer = d.IndexOf("("c)
        If p > 0 Then
            Integer.TryParse(d.Substring(p + 1).TrimEnd(")"c).Split(","c)(0), size)
            d = d.Substring(0, p).Trim()
        End If
        If d = "integer" Then
            d = "bigint"
            identityTypes.TryGetValue(table & "." & column, d)
        End If
        Dim t As SqlType? = TSql.SqlTypeOf(d)
        If t Is Nothing Then Return False
        c.Type = t.Value
        c.Size = size
        If d = "ntext" OrElse d = "text" Then
            c.Size = -1
        ElseIf c.Type = SqlType.NVarChar AndAlso size = 0 Then
            c.Size = 4000
        End If
        Return True
    End Function

    ''' <summary>An expression's type, from the values it gave (COUNT(*) is int, as in SQL Server).</summary>
    Private Shared Sub TypeFromValues(res As StatementResult, i As Integer)
        Dim c As ColumnInfo = res.Columns(i)
        ' The type reported for an expression comes from the returned rows, not from the
        ' expression as in SQL Server. The same query can therefore describe an int or a bigint
        ' column depending on its values, and it reports an all-null or empty result as int.
        c.Type = SqlType.Int
        c.Size = 4000
        For Each row In res.Rows
            Dim v As Object = row(i)
            If v Is Nothing Then Continue For
            If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Boolean Then
                If c.Type = SqlType.Int AndAlso (ToLong(v) > Integer.MaxValue OrElse ToLong(v) < Integer.MinValue) Then c.Type = SqlType.BigInt
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Decimal Then
                c.Type = SqlType.Float
            ElseIf TypeOf v Is DateTime Then
                c.Type = SqlType.DateTime
            ElseIf TypeOf v Is Byte() Then
                c.Type = SqlType.VarBinary
                c.Size = -1
            Else
                c.Type = SqlType.NVarChar
                If CStr(v).Length > 4000 Then c.Size = -1
            End If
        Next
    End Sub

    Private Shared Function Translate(ex As SqliteException) As SqlError
        Dim m As String = ex.Message
        Dim detail As String = m.Substring(m.LastIndexOf(":"c) + 1).Trim()
        If m.Contains("no such table") Then Return New SqlError(208, "Invalid object name '" & detail & "'.")
        If m.Contains("no such column") Then Return New SqlError(207, "Invalid column name '" & detail & "'.")
        If m.Contains("FOREIGN KEY constraint failed") Then Return New SqlError(547, "The statement conflicted with a FOREIGN KEY or REFERENCE constraint.")
        If m.Contains("UNIQUE constraint failed") Then Return New SqlError(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key (" & detail & ").", 14)
        If m.Contains("NOT NULL constraint failed") Then Return New SqlError(515, "Cannot insert the value NULL into column '" & detail & "'; column does not allow nulls.")
        If m.Contains("already exists") Then Return New SqlError(2714, "There is already an object named '" & detail & "' in the database.")
        If m.Contains("syntax error") Then Return New SqlError(102, "Incorrect syntax: " & m, 15)
        ' SQLite messages that match no case arrive as number 50000 with SQLite's own text. SQL
        ' Server uses 50000 for RAISERROR messages, so a client checking error numbers sees these
        ' as user errors.
        Return New SqlError(50000, m)
    End Function
End Class
