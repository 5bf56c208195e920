' Stand-in for Finisar.SQLite.SQLiteTransaction: wraps Mono.Data.Sqlite's transaction. Once it has
' ended, the connection's new commands no longer take it.
Public Class SQLiteTransaction
    Implements IDbTransaction

    Private ReadOnly _connection As SQLiteConnection
    Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteTransaction

    Friend Sub New(connection As SQLiteConnection, inner As Mono.Data.Sqlite.SqliteTransaction)
        _connection = connection
        Me.Inner = inner
    End Sub

    Public Sub Commit() Implements IDbTransaction.Commit
        Inner.Commit()
        Ended()
    End Sub

    Public Sub Rollback() Implements IDbTransaction.Rollback
        Inner.Rollback()
        Ended()
    End Sub

    Private Sub Ended()
        If _connection.OpenTransaction Is Me Then _connection.OpenTransaction = Nothing
    End Sub

    Public ReadOnly Property Connection As IDbConnection Implements IDbTransaction.Connection
        Get
            Return _connection
        End Get
    End Property

    Public ReadOnly Property IsolationLevel As IsolationLevel Implements IDbTransaction.IsolationLevel
        Get
            Return Inner.IsolationLevel
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
        Ended()
    End Sub
End Class
