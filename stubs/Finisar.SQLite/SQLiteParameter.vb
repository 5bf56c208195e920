' Stand-in for Finisar.SQLite.SQLiteParameter and its collection: each wraps its Mono.Data.Sqlite
' counterpart, so the parameters added here are the ones the command binds.
Public Class SQLiteParameter
    Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteParameter

    Public Sub New(parameterName As String, type As DbType)
        Inner = New Mono.Data.Sqlite.SqliteParameter(parameterName, type)
    End Sub

    Public Property DbType As DbType
        Get
            Return Inner.DbType
        End Get
        Set(value As DbType)
            Inner.DbType = value
        End Set
    End Property

    Public Property Value As Object
        Get
            Return Inner.Value
        End Get
        Set(value As Object)
            Inner.Value = value
        End Set
    End Property

    Public Property SourceColumn As String
        Get
            Return Inner.SourceColumn
        End Get
        Set(value As String)
            Inner.SourceColumn = value
        End Set
    End Property

    Public Property SourceVersion As DataRowVersion
        Get
            Return Inner.SourceVersion
        End Get
        Set(value As DataRowVersion)
            Inner.SourceVersion = value
        End Set
    End Property
End Class

''' <summary>
''' Only Add is offered here. A provider's own parameter collection implements
''' IDataParameterCollection, which also gives counting, lookup by name and removal.
''' </summary>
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
