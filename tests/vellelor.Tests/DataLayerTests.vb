Imports vellelor

' Both tests read the vellelor2.db that the build puts beside the program, and change nothing.
Public Class DataLayerTests

    ' dbConn as it reads when the program starts from its own folder (here it names the test host's).
    Private ReadOnly _conn As String = "Data Source=" & AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & dbConn.Substring(dbConn.IndexOf("/vellelor2.db"))

    <Fact>
    Public Sub ProgramConnectionStringOpensTheDatabaseBesideTheProgram()
        Dim levels As New Levels With {.ConnectionString = _conn}
        levels.LoadAll()
        Assert.Equal(7, levels.RowCount)
    End Sub

    ' Every view of the schema has its entity class of the same name, and loads with every column that
    ' class names.
    <Fact>
    Public Sub EveryViewAnswersTheColumnsOfItsClass()
        Dim views As New List(Of String)
        Using cn As New SQLiteConnection(_conn)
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
            entity.ConnectionString = _conn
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
