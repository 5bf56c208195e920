' Stand-in for Finisar.SQLite.SQLiteCommand: wraps Mono.Data.Sqlite's command, which runs the text
' (several statements separated by ; included) with its parameters.
Public Class SQLiteCommand
    Implements IDbCommand

    Friend ReadOnly Inner As New Mono.Data.Sqlite.SqliteCommand()
    Private _connection As SQLiteConnection
    Private _transaction As SQLiteTransaction

    Public ReadOnly Property Parameters As New SQLiteParameterCollection(Inner.Parameters)

    Public Property Connection As IDbConnection Implements IDbCommand.Connection
        Get
            Return _connection
        End Get
        Set(value As IDbConnection)
            _connection = DirectCast(value, SQLiteConnection)
            Inner.Connection = If(_connection Is Nothing, Nothing, _connection.Inner)
        End Set
    End Property

    Public Property Transaction As IDbTransaction Implements IDbCommand.Transaction
        Get
            Return _transaction
        End Get
        Set(value As IDbTransaction)
            _transaction = DirectCast(value, SQLiteTransaction)
            Inner.Transaction = If(_transaction Is Nothing, Nothing, _transaction.Inner)
        End Set
    End Property

    Public Property CommandText As String Implements IDbCommand.CommandText
        Get
            Return Inner.CommandText
        End Get
        Set(value As String)
            Inner.CommandText = value
        End Set
    End Property

    Public Property CommandType As CommandType Implements IDbCommand.CommandType
        Get
            Return Inner.CommandType
        End Get
        Set(value As CommandType)
            Inner.CommandType = value
        End Set
    End Property

    Public Function ExecuteNonQuery() As Integer Implements IDbCommand.ExecuteNonQuery
        Return Inner.ExecuteNonQuery()
    End Function

    Public Function ExecuteReader() As IDataReader Implements IDbCommand.ExecuteReader
        Return Inner.ExecuteReader()
    End Function

    Public Function ExecuteReader(behavior As CommandBehavior) As IDataReader Implements IDbCommand.ExecuteReader
        Return Inner.ExecuteReader(behavior)
    End Function

    Public Function ExecuteScalar() As Object Implements IDbCommand.ExecuteScalar
        Return Inner.ExecuteScalar()
    End Function

    Private ReadOnly Property AnyParameters As IDataParameterCollection Implements IDbCommand.Parameters
        Get
            Return Inner.Parameters
        End Get
    End Property

    Public Function CreateParameter() As IDbDataParameter Implements IDbCommand.CreateParameter
        Return Inner.CreateParameter()
    End Function

    Public Property CommandTimeout As Integer Implements IDbCommand.CommandTimeout
        Get
            Return Inner.CommandTimeout
        End Get
        Set(value As Integer)
            Inner.CommandTimeout = value
        End Set
    End Property

    Public Property UpdatedRowSource As UpdateRowSource Implements IDbCommand.UpdatedRowSource
        Get
            Return Inner.UpdatedRowSource
        End Get
        Set(value As UpdateRowSource)
            Inner.UpdatedRowSource = value
        End Set
    End Property

    Public Sub Prepare() Implements IDbCommand.Prepare
        Inner.Prepare()
    End Sub

    Public Sub Cancel() Implements IDbCommand.Cancel
        Inner.Cancel()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
    End Sub
End Class
