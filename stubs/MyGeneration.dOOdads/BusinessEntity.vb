' Stand-in for MyGeneration.dOOdads.BusinessEntity: the rows an entity loaded, a cursor over them,
' typed access to the current row, and Save, which writes the added, changed and deleted rows
' through the commands the generated class builds.
Public MustInherit Class BusinessEntity

    Private _table As DataTable
    Private _row As Integer
    Private _query As DynamicQuery

    Public Property ConnectionString As String
    Public Property QuerySource As String
    Public Property MappingName As String

    Public ReadOnly Property Query As DynamicQuery
        Get
            If _query Is Nothing Then _query = New DynamicQuery(Me)
            Return _query
        End Get
    End Property

    Public ReadOnly Property RowCount As Integer
        Get
            Return If(_table Is Nothing, 0, _table.Rows.Count)
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            Return _row >= RowCount
        End Get
    End Property

    Public Sub MoveNext()
        _row += 1
    End Sub

    Public Sub Rewind()
        _row = 0
    End Sub

    Friend MustOverride Function OpenConnection() As IDbConnection

    ''' <summary>
    ''' The key the database gave the row that the connection inserted last.
    ''' </summary>
    Protected MustOverride Function NewKey(connection As IDbConnection) As Object

    ' Replaces the rows with what cmd selects and puts the cursor on the first.
    Friend Sub Fill(cmd As IDbCommand)
        Dim table As New DataTable(MappingName)
        Using reader = cmd.ExecuteReader()
            For i = 0 To reader.FieldCount - 1
                table.Columns.Add(reader.GetName(i), GetType(Object))
            Next
            Dim values(reader.FieldCount - 1) As Object
            While reader.Read()
                reader.GetValues(values)
                table.Rows.Add(values)
            End While
        End Using
        table.AcceptChanges()
        _table = table
        _row = 0
    End Sub

    ''' <summary>
    ''' Appends an empty row and makes it current. An entity that has loaded nothing takes its
    ''' columns from its table first.
    ''' </summary>
    Public Overridable Sub AddNew()
        If _table Is Nothing Then
            Using connection = OpenConnection()
                Dim cmd = connection.CreateCommand()
                cmd.CommandText = "SELECT * FROM [" & QuerySource & "] WHERE 1 = 0"
                Fill(cmd)
            End Using
        End If
        _table.Rows.Add(_table.NewRow())
        _row = _table.Rows.Count - 1
    End Sub

    Public Sub MarkAsDeleted()
        CurrentRow.Delete()
    End Sub

    Public Overridable Sub FlushData()
        _table = Nothing
        _row = 0
        _query = Nothing
    End Sub

    Public Overridable Function GetAutoKeyColumns() As String
        Return ""
    End Function

    Protected Overridable Function GetInsertCommand() As IDbCommand
        Return Nothing
    End Function

    Protected Overridable Function GetUpdateCommand() As IDbCommand
        Return Nothing
    End Function

    Protected Overridable Function GetDeleteCommand() As IDbCommand
        Return Nothing
    End Function

    ''' <summary>
    ''' Writes every added, changed and deleted row in one transaction; an added row then holds the
    ''' key the database gave it.
    ''' </summary>
    Public Overridable Sub Save()
        If _table Is Nothing Then Return
        Using connection = OpenConnection()
            Dim transaction = connection.BeginTransaction()
            For Each row As DataRow In _table.Rows
                Dim cmd As IDbCommand = Nothing
                Select Case row.RowState
                    Case DataRowState.Added : cmd = GetInsertCommand()
                    Case DataRowState.Modified : cmd = GetUpdateCommand()
                    Case DataRowState.Deleted : cmd = GetDeleteCommand()
                End Select
                If cmd Is Nothing Then Continue For
                cmd.Connection = connection
                cmd.Transaction = transaction
                For Each parameter As IDataParameter In cmd.Parameters
                    Dim version = If(row.RowState = DataRowState.Deleted, DataRowVersion.Original, parameter.SourceVersion)
                    parameter.Value = row(parameter.SourceColumn, version)
                Next
                cmd.ExecuteNonQuery()
                If row.RowState = DataRowState.Added AndAlso GetAutoKeyColumns() <> "" Then
                    row(GetAutoKeyColumns()) = NewKey(connection)
                End If
            Next
            transaction.Commit()
        End Using
        _table.AcceptChanges()
    End Sub

    Private ReadOnly Property CurrentRow As DataRow
        Get
            Return _table.Rows(_row)
        End Get
    End Property

    Public Function IsColumnNull(columnName As String) As Boolean
        Return CurrentRow.IsNull(columnName)
    End Function

    Public Sub SetColumnNull(columnName As String)
        CurrentRow(columnName) = DBNull.Value
    End Sub

    ' Views hand some integer columns over as text, and some text columns as integers: the getters
    ' convert.
    Protected Function GetLong(columnName As String) As Long
        Return Convert.ToInt64(CurrentRow(columnName))
    End Function

    Protected Sub SetLong(columnName As String, value As Long)
        CurrentRow(columnName) = value
    End Sub

    Protected Function GetString(columnName As String) As String
        Return Convert.ToString(CurrentRow(columnName))
    End Function

    Protected Sub SetString(columnName As String, value As String)
        CurrentRow(columnName) = value
    End Sub

    Protected Function GetLongAsString(columnName As String) As String
        Return GetLong(columnName).ToString()
    End Function

    Protected Function SetLongAsString(columnName As String, value As String) As Long
        Return Convert.ToInt64(value)
    End Function

    Protected Function GetStringAsString(columnName As String) As String
        Return GetString(columnName)
    End Function

    Protected Function SetStringAsString(columnName As String, value As String) As String
        Return value
    End Function
End Class
