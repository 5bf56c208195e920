' Stand-in for Finisar.SQLite.SQLiteConnection: wraps Mono.Data.Sqlite's connection, and hands the
' transaction that BeginTransaction opened to every command that CreateCommand makes.
Public Class SQLiteConnection
    Implements IDbConnection

    Friend ReadOnly Inner As New Mono.Data.Sqlite.SqliteConnection()
    Friend OpenTransaction As SQLiteTransaction

    Public Sub New(connectionString As String)
        Me.ConnectionString = connectionString
    End Sub

    Public Property ConnectionString As String Implements IDbConnection.ConnectionString
        Get
            Return Inner.ConnectionString
        End Get
        Set(value As String)
            Inner.ConnectionString = value
        End Set
    End Property

    Public Sub Open() Implements IDbConnection.Open
        Inner.Open()
    End Sub

    Public Sub Close() Implements IDbConnection.Close
        OpenTransaction = Nothing
        Inner.Close()
    End Sub

    Public Function BeginTransaction() As SQLiteTransaction
        OpenTransaction = New SQLiteTransaction(Me, Inner.BeginTransaction())
        Return OpenTransaction
    End Function

    Public Function CreateCommand() As SQLiteCommand
        Return New SQLiteCommand() With {.Connection = Me, .Transaction = OpenTransaction}
    End Function

    Private Function BeginTransactionAt(level As IsolationLevel) As IDbTransaction Implements IDbConnection.BeginTransaction
        Return BeginTransaction()
    End Function

    Private Function BeginAnyTransaction() As IDbTransaction Implements IDbConnection.BeginTransaction
        Return BeginTransaction()
    End Function

    Private Function CreateAnyCommand() As IDbCommand Implements IDbConnection.CreateCommand
        Return CreateCommand()
    End Function

    Public Sub ChangeDatabase(databaseName As String) Implements IDbConnection.ChangeDatabase
        Inner.ChangeDatabase(databaseName)
    End Sub

    Public ReadOnly Property ConnectionTimeout As Integer Implements IDbConnection.ConnectionTimeout
        Get
            Return Inner.ConnectionTimeout
        End Get
    End Property

    Public ReadOnly Property Database As String Implements IDbConnection.Database
        Get
            Return Inner.Database
        End Get
    End Property

    Public ReadOnly Property State As ConnectionState Implements IDbConnection.State
        Get
            Return Inner.State
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
    End Sub
End Class
