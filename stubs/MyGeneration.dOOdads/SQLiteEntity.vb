' Stand-in for MyGeneration.dOOdads.SQLiteEntity: the SQLite edition of BusinessEntity, on the
' Finisar.SQLite stand-in's connections.
Imports Finisar.SQLite

Public MustInherit Class SQLiteEntity
    Inherits BusinessEntity

    Friend Overrides Function OpenConnection() As IDbConnection
        Dim connection As New SQLiteConnection(ConnectionString)
        connection.Open()
        Return connection
    End Function

    Protected Overrides Function NewKey(connection As IDbConnection) As Object
        Dim cmd = connection.CreateCommand()
        cmd.CommandText = "SELECT last_insert_rowid()"
        Return cmd.ExecuteScalar()
    End Function
End Class
