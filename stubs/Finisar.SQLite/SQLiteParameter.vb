' Stand-in for Finisar.SQLite.SQLiteParameter and its collection: each wraps its Mono.Data.Sqlite
' counterpart, so the parameters added here are the ones the command binds.
Public Class SQLiteParameter
    Implements IDataParameter

    Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteParameter

    Public Sub New(parameterName As String, type As DbType)
        Inner = New Mono.Data.Sqlite.SqliteParameter(parameterName, type)
    End Sub

    Public Property ParameterName As String Implements IDataParameter.ParameterName
        Get
            Return Inner.ParameterName
        End Get
        Set(value As String)
            Inner.ParameterName = value
        End Set
    End Property

    Public Property DbType As DbType Implements IDataParameter.DbType
        Get
            Return Inner.DbType
        End Get
        Set(value As DbType)
            Inner.DbType = value
        End Set
    End Property

    Public Property Value As Object Implements IDataParameter.Value
        Get
            Return Inner.Value
        End Get
        Set(value As Object)
            Inner.Value = value
        End Set
    End Property

    Public Property SourceColumn As String Implements IDataParameter.SourceColumn
        Get
            Return Inner.SourceColumn
        End Get
        Set(value As String)
            Inner.SourceColumn = value
        End Set
    End Property

    Public Property SourceVersion As DataRowVersion Implements IDataParameter.SourceVersion
        Get
            Return Inner.SourceVersion
        End Get
        Set(value As DataRowVersion)
            Inner.SourceVersion = value
        End Set
    End Property

    Public Property Direction As ParameterDirection Implements IDataParameter.Direction
        Get
            Return Inner.Direction
        End Get
        Set(value As ParameterDirection)
            Inner.Direction = value
        End Set
    End Property

    Public ReadOnly Property IsNullable As Boolean Implements IDataParameter.IsNullable
        Get
            Return Inner.IsNullable
        End Get
    End Property
End Class

Public Class SQLiteParameterCollection
    Private ReadOnly _inner As Mono.Data.Sqlite.SqliteParameterCollection

    Friend Sub New(inner As Mono.Data.Sqlite.SqliteParameterCollection)
        _inner = inner
    End Sub

    Public Function Add(parameter As SQLiteParameter) As SQLiteParameter
        _inner.Add(parameter.Inner)
        Return parameter
    End Function
End Class
