' Stand-in for MyGeneration.dOOdads' query object (entity.Query): collects where items, aggregates,
' result columns, order and Top, and loads the entity with one SELECT built from them.
Public Class DynamicQuery

    Private Shared ReadOnly OpenItem As New Object()
    Private Shared ReadOnly CloseItem As New Object()

    Private ReadOnly _entity As BusinessEntity
    ' WhereParameters, OpenItem, CloseItem and Conj values, in the order they were added.
    Private ReadOnly _where As New List(Of Object)
    Private ReadOnly _aggregates As New List(Of AggregateParameter)
    Private ReadOnly _resultColumns As New List(Of String)
    Private ReadOnly _orderBy As New List(Of String)

    Public Property Top As Integer = -1
    Public Property Distinct As Boolean

    Friend Sub New(entity As BusinessEntity)
        _entity = entity
    End Sub

    Public Sub AddWhereParemeter(parameter As WhereParameter)
        _where.Add(parameter)
    End Sub

    Public Sub AddAggregateParameter(parameter As AggregateParameter)
        _aggregates.Add(parameter)
    End Sub

    Public Sub FlushWhereParameters()
        _where.Clear()
    End Sub

    Public Sub FlushAggregateParameters()
        _aggregates.Clear()
    End Sub

    Public Sub OpenParenthesis()
        _where.Add(OpenItem)
    End Sub

    Public Sub CloseParenthesis()
        _where.Add(CloseItem)
    End Sub

    Public Sub AddConjunction(conjunction As WhereParameter.Conj)
        _where.Add(conjunction)
    End Sub

    Public Sub AddOrderBy(column As String, Optional direction As WhereParameter.Dir = WhereParameter.Dir.ASC)
        _orderBy.Add("[" & column & "] " & If(direction = WhereParameter.Dir.DESC, "DESC", "ASC"))
    End Sub

    Public Sub AddResultColumn(column As String)
        _resultColumns.Add("[" & column & "]")
    End Sub

    Public Function Load() As Boolean
        Return Load("AND")
    End Function

    ''' <summary>
    ''' conjunction joins two conditions that have no Conjuction of their own.
    ''' </summary>
    Public Function Load(conjunction As String) As Boolean
        Using connection = _entity.OpenConnection()
            Dim cmd = connection.CreateCommand()
            Dim sql As New StringBuilder("SELECT ")
            If Distinct Then sql.Append("DISTINCT ")
            sql.Append(ResultColumns()).Append(" FROM [").Append(_entity.QuerySource).Append("]")
            Dim where = WhereText(cmd, conjunction)
            If where <> "" Then sql.Append(" WHERE ").Append(where)
            If _orderBy.Count > 0 Then sql.Append(" ORDER BY ").Append(String.Join(", ", _orderBy))
            If Top >= 0 Then sql.Append(" LIMIT ").Append(Top)
            cmd.CommandText = sql.ToString()
            _entity.Fill(cmd)
        End Using
        Return _entity.RowCount > 0
    End Function

    ' An aggregate keeps its column's name, so the entity's own property reads the result.
    Private Function ResultColumns() As String
        ' When any result columns are set, they replace the aggregates entirely. Every dirty
        ' aggregate becomes COUNT, whatever its Function, whereas dOOdads itself also offers Sum,
        ' Avg, Min and Max.
        If _resultColumns.Count > 0 Then Return String.Join(", ", _resultColumns)
        Dim aggregates As New List(Of String)
        For Each aggregate In _aggregates
            If aggregate.IsDirty Then aggregates.Add("COUNT([" & aggregate.Column & "]) AS [" & aggregate.Column & "]")
        Next
        Return If(aggregates.Count > 0, String.Join(", ", aggregates), "*")
    End Function

    Private Function WhereText(cmd As IDbCommand, conjunction As String) As String
        Dim text As New StringBuilder()
        Dim joinNext = False
        For Each item In _where
            If item Is OpenItem Then
                If joinNext Then text.Append(" ").Append(conjunction).Append(" ")
                text.Append("(")
                joinNext = False
            ElseIf item Is CloseItem Then
                text.Append(")")
                joinNext = True
            ElseIf TypeOf item Is WhereParameter.Conj Then
                text.Append(If(CType(item, WhereParameter.Conj) = WhereParameter.Conj.Or, " OR ", " AND "))
                joinNext = False
            Else
                Dim parameter = DirectCast(item, WhereParameter)
                If Not parameter.IsDirty Then Continue For
                If joinNext Then
                    Dim own = If(parameter.Conjuction = WhereParameter.Conj.Or, "OR", "AND")
                    text.Append(" ").Append(If(parameter.HasConjuction, own, conjunction)).Append(" ")
                End If
                text.Append(Condition(cmd, parameter))
                joinNext = True
            End If
        Next
        Return text.ToString()
    End Function

    Private Shared Function Condition(cmd As IDbCommand, parameter As WhereParameter) As String
        Dim column = "[" & parameter.Column & "] "
        Select Case parameter.Operator
            Case WhereParameter.Operand.IsNull
                Return column & "IS NULL"
            Case WhereParameter.Operand.In
                Dim names As New List(Of String)
                For Each listed In CStr(parameter.Value).Split(","c)
                    names.Add(AddValue(cmd, parameter, listed.Trim()))
                Next
                Return column & "IN (" & String.Join(", ", names) & ")"
            Case WhereParameter.Operand.NotEqual
                Return column & "<> " & AddValue(cmd, parameter, parameter.Value)
            Case WhereParameter.Operand.GreaterThan
                Return column & "> " & AddValue(cmd, parameter, parameter.Value)
            Case WhereParameter.Operand.GreaterThanOrEqual
                Return column & ">= " & AddValue(cmd, parameter, parameter.Value)
            Case WhereParameter.Operand.LessThan
                Return column & "< " & AddValue(cmd, parameter, parameter.Value)
            Case WhereParameter.Operand.LessThanOrEqual
                Return column & "<= " & AddValue(cmd, parameter, parameter.Value)
            Case WhereParameter.Operand.Like
                Return column & "LIKE " & AddValue(cmd, parameter, parameter.Value)
            Case Else
                Return column & "= " & AddValue(cmd, parameter, parameter.Value)
        End Select
    End Function

    ' Each value gets its own name: one column may stand in several conditions.
    Private Shared Function AddValue(cmd As IDbCommand, parameter As WhereParameter, value As Object) As String
        Dim bound = cmd.CreateParameter()
        bound.ParameterName = "@w" & cmd.Parameters.Count
        bound.DbType = parameter.Type
        bound.Value = If(value, DBNull.Value)
        cmd.Parameters.Add(bound)
        Return bound.ParameterName
    End Function
End Class
