' Stand-in for Microsoft SQL Server (part of stubs/SqlServer): reads the T-SQL that 002, its
' TableAdapters, LINQ to SQL and its database scripts send, splits a batch into statements and
' rewrites each into SQLite's dialect.

Friend Enum TokKind
    Word
    Quoted
    Str
    Num
    Param
    Op
End Enum

Friend Class Tok
    Public Kind As TokKind
    Public Text As String

    Public Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    ''' <summary>An identifier's name without its [ ] or " " quotes.</summary>
    Public ReadOnly Property Name As String
        Get
            If Kind = TokKind.Quoted Then Return Text.Substring(1, Text.Length - 2).Replace("]]", "]")
            Return Text
        End Get
    End Property

    Public ReadOnly Property IsIdent As Boolean
        Get
            Return Kind = TokKind.Word OrElse Kind = TokKind.Quoted
        End Get
    End Property

    Public Function Is_(ParamArray words() As String) As Boolean
        If Kind <> TokKind.Word AndAlso Kind <> TokKind.Op Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsName(n As String) As Boolean
        Return IsIdent AndAlso String.Equals(Name, n, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>The text of a string literal.</summary>
    Public ReadOnly Property StrValue As String
        Get
            Return Text.Substring(1, Text.Length - 2).Replace("''", "'")
        End Get
    End Property

    Public Shared Function Literal(s As String) As Tok
        Return New Tok(TokKind.Str, "'" & s.Replace("'", "''") & "'")
    End Function

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

''' <summary>What the server does with one statement.</summary>
Friend Enum StmtKind
    Query
    Insert
    Update
    Delete
    Other
    NoOp
    Use
    CreateDatabase
    DropDatabase
    Unsupported
End Enum

Friend Class Stmt
    Public Kind As StmtKind
    Public Sql As String
    ''' <summary>Database name for USE / CREATE DATABASE / DROP DATABASE; for CREATE TABLE the table.</summary>
    Public Target As String
    Public ForAttach As Boolean
    ''' <summary>Identity columns of a CREATE TABLE and their T-SQL type (int or bigint).</summary>
    Public Identities As New Dictionary(Of String, String)
    ''' <summary>The @parameters the statement reads.</summary>
    Public Params As New List(Of String)
End Class

Friend Module TSql

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim toks As New List(Of Tok)
        Dim i As Integer = 0
        Dim n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            Dim nx As Char = If(i + 1 < n, sql(i + 1), ChrW(0))
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso nx = "-"c Then
                While i < n AndAlso sql(i) <> vbLf
                    i += 1
                End While
            ElseIf c = "/"c AndAlso nx = "*"c Then
                Dim e As Integer = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) Then
                i = AddQuoted(toks, TokKind.Str, sql, If(c = "'"c, i, i + 1), "'"c)
            ElseIf c = "["c OrElse c = """"c Then
                i = AddQuoted(toks, TokKind.Quoted, sql, i, If(c = "["c, "]"c, """"c))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim j As Integer = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "$"c OrElse sql(j) = "#"c)
                    j += 1
                End While
                toks.Add(New Tok(TokKind.Word, sql.Substring(i, j - i)))
                i = j
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                Dim j As Integer = i + 1
                While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c OrElse
                        ((sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c)) OrElse
                        ((sql(j) = "-"c OrElse sql(j) = "+"c) AndAlso (sql(j - 1) = "e"c OrElse sql(j - 1) = "E"c)))
                    j += 1
                End While
                toks.Add(New Tok(TokKind.Num, sql.Substring(i, j - i)))
                i = j
            ElseIf c = "@"c Then
                Dim j As Integer = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c)
                    j += 1
                End While
                toks.Add(New Tok(TokKind.Param, sql.Substring(i, j - i)))
                i = j
            Else
                Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                    toks.Add(New Tok(TokKind.Op, two))
                    i += 2
                Else
                    toks.Add(New Tok(TokKind.Op, c.ToString()))
                    i += 1
                End If
            End If
        End While
        Return toks
    End Function

    ''' <summary>
    ''' Adds the quoted text that opens at start and ends at close (a doubled close stands for itself)
    ''' as one token; returns where the text after it starts.
    ''' </summary>
    Private Function AddQuoted(toks As List(Of Tok), kind As TokKind, sql As String, start As Integer, close As Char) As Integer
        Dim n As Integer = sql.Length
        Dim j As Integer = start + 1
        While j < n
            If sql(j) = close Then
                If j + 1 < n AndAlso sql(j + 1) = close Then
                    j += 2
                    Continue While
                End If
                Exit While
            End If
            j += 1
        End While
        toks.Add(New Tok(kind, sql.Substring(start, Math.Min(j, n - 1) - start + 1)))
        Return j + 1
    End Function

    ''' <summary>Splits a batch at the semicolons outside parentheses and rewrites each statement.</summary>
    Public Function Translate(batch As String) As List(Of Stmt)
        Dim result As New List(Of Stmt)
        Dim cur As New List(Of Tok)
        Dim depth As Integer = 0
        For Each t In Tokenize(batch)
            If t.Is_("(") Then depth += 1
            If t.Is_(")") Then depth -= 1
            ' SqlClient appends " SET FMTONLY OFF;" to a query without a semicolon between.
            Dim setStarts As Boolean = t.Is_("SET") AndAlso depth <= 0 AndAlso cur.Count > 0 AndAlso
                Not cur(0).Is_("UPDATE") AndAlso Not cur(cur.Count - 1).Is_("DELETE", "UPDATE")
            If setStarts Then
                result.Add(TranslateStatement(cur))
                cur = New List(Of Tok) From {t}
            ElseIf t.Is_(";") AndAlso depth <= 0 Then
                If cur.Count > 0 Then result.Add(TranslateStatement(cur))
                cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        If cur.Count > 0 Then result.Add(TranslateStatement(cur))
        Return result
    End Function

    Private Function TranslateStatement(toks As List(Of Tok)) As Stmt
        Dim st As New Stmt With {.Kind = StmtKind.Other}
        Dim first As Tok = toks(0)
        Dim second As Tok = If(toks.Count > 1, toks(1), New Tok(TokKind.Op, ""))
        If first.Is_("USE") Then
            st.Kind = StmtKind.Use
            st.Target = second.Name
            Return st
        ElseIf first.Is_("CREATE") AndAlso second.Is_("DATABASE") Then
            st.Kind = StmtKind.CreateDatabase
            st.Target = toks(2).Name
            st.ForAttach = toks.Exists(Function(t) t.Is_("ATTACH", "ATTACH_REBUILD_LOG"))
            Return st
        ElseIf first.Is_("DROP") AndAlso second.Is_("DATABASE") Then
            st.Kind = StmtKind.DropDatabase
            st.Target = toks(2).Name
            Return st
        ElseIf first.Is_("SET", "PRINT") OrElse (first.Is_("ALTER") AndAlso second.Is_("DATABASE")) OrElse first.Is_("CHECKPOINT") Then
            st.Kind = StmtKind.NoOp
            Return st
        ElseIf first.Is_("DECLARE", "EXEC", "EXECUTE", "IF", "WHILE", "GOTO", "RETURN") OrElse
                (first.Is_("CREATE", "ALTER") AndAlso second.Is_("PROCEDURE", "PROC", "FUNCTION", "TRIGGER")) Then
            st.Kind = StmtKind.Unsupported
            st.Sql = first.Text & " " & second.Text
            Return st
        End If

        Dim out As List(Of Tok) = Rewrite(DropSchemaNames(toks))
        If first.Is_("CREATE") AndAlso second.Is_("TABLE") Then
            out = CreateTable(out, st)
        ElseIf first.Is_("SELECT", "WITH") OrElse (first.Is_("(") AndAlso second.Is_("SELECT")) Then
            st.Kind = StmtKind.Query
        ElseIf first.Is_("INSERT") Then
            st.Kind = StmtKind.Insert
        ElseIf first.Is_("UPDATE") Then
            st.Kind = StmtKind.Update
        ElseIf first.Is_("DELETE") Then
            st.Kind = StmtKind.Delete
        ElseIf first.Is_("BEGIN") AndAlso second.Is_("TRAN", "TRANSACTION") Then
            out = Tokenize("BEGIN")
        ElseIf first.Is_("COMMIT", "ROLLBACK") Then
            out = New List(Of Tok) From {first}
        End If
        out.RemoveAll(Function(t) t.Is_("CLUSTERED", "NONCLUSTERED"))
        For Each t In out
            If t.Kind = TokKind.Param AndAlso Not t.Text.StartsWith("@@") AndAlso
                    Not st.Params.Exists(Function(p) p.Equals(t.Text, StringComparison.OrdinalIgnoreCase)) Then st.Params.Add(t.Text)
        Next
        st.Sql = String.Join(" ", out)
        Return st
    End Function

    ''' <summary>dbo.T, [dbo].[T] and Db.dbo.T become T; dbo.T.col becomes T.col.</summary>
    Private Function DropSchemaNames(toks As List(Of Tok)) As List(Of Tok)
        Dim out As New List(Of Tok)
        Dim i As Integer = 0
        While i < toks.Count
            If toks(i).IsName("dbo") AndAlso i + 1 < toks.Count AndAlso toks(i + 1).Is_(".") Then
                ' The database prefix goes along with the schema, so Db.dbo.T reads T in the
                ' current database rather than in Db as SQL Server would; schemas other than dbo
                ' stay as written.
                If out.Count >= 2 AndAlso out(out.Count - 1).Is_(".") AndAlso out(out.Count - 2).IsIdent Then out.RemoveRange(out.Count - 2, 2)
                i += 2
            Else
                out.Add(toks(i))
                i += 1
            End If
        End While
        Return out
    End Function

    Private Function CloseOf(toks As List(Of Tok), open As Integer) As Integer
        Dim depth As Integer = 0
        For j = open To toks.Count - 1
            If toks(j).Is_("(") Then depth += 1
            If toks(j).Is_(")") Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Return toks.Count - 1
    End Function

    ''' <summary>The comma-separated pieces between the parenthesis at open and its partner.</summary>
    Private Function Args(toks As List(Of Tok), open As Integer, close As Integer) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth As Integer = 0
        For j = open + 1 To close - 1
            If toks(j).Is_("(") Then depth += 1
            If toks(j).Is_(")") Then depth -= 1
            If depth = 0 AndAlso toks(j).Is_(",") Then
                result.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(toks(j))
            End If
        Next
        result.Add(cur)
        Return result
    End Function

    ''' <summary>
    ''' The SqlType a T-SQL type name (without its size) stands for, in a CAST or a column's declaration;
    ''' Nothing for a name it does not know. smallint and tinyint are sent as int.
    ''' </summary>
    Friend Function SqlTypeOf(typeName As String) As SqlType?
        Select Case typeName.ToLowerInvariant()
            Case "bigint" : Return SqlType.BigInt
            Case "int", "smallint", "tinyint" : Return SqlType.Int
            Case "bit", "boolean" : Return SqlType.Bit
            ' decimal, numeric and money are reported and cast as float rather than as SQL
            ' Server's exact decimal types.
            Case "float", "real", "double", "decimal", "numeric", "money", "smallmoney" : Return SqlType.Float
            Case "datetime", "smalldatetime", "date", "datetime2" : Return SqlType.DateTime
            Case "image" : Return SqlType.Image
            Case "varbinary", "binary", "blob" : Return SqlType.VarBinary
            Case "nvarchar", "varchar", "nchar", "char", "sysname", "uniqueidentifier", "ntext", "text" : Return SqlType.NVarChar
        End Select
        Return Nothing
    End Function

    ''' <summary>SQLite's CAST type for a T-SQL type name; a name SqlTypeOf does not know is TEXT.</summary>
    Private Function SqliteCastType(typeName As String) As String
        Select Case SqlTypeOf(typeName).GetValueOrDefault(SqlType.NVarChar)
            Case SqlType.BigInt, SqlType.Int, SqlType.Bit
                Return "INTEGER"
            Case SqlType.Float
                Return "REAL"
            Case SqlType.VarBinary, SqlType.Image
                Return "BLOB"
            Case Else
                Return "TEXT"
        End Select
    End Function

    Private Function Paren(inner As List(Of Tok)) As List(Of Tok)
        Dim l As New List(Of Tok) From {New Tok(TokKind.Op, "(")}
        l.AddRange(inner)
        l.Add(New Tok(TokKind.Op, ")"))
        Return l
    End Function

    ''' <summary>CONVERT/CAST(type, expr) as SQLite: a date literal becomes the stored date text.</summary>
    Private Function Cast(typeName As String, expr As List(Of Tok), style As Integer) As List(Of Tok)
        If SqlTypeOf(typeName) = SqlType.DateTime Then
            If expr.Count = 1 AndAlso expr(0).Kind = TokKind.Str Then
                Return New List(Of Tok) From {Tok.Literal(Values.ParseDateLiteral(expr(0).StrValue, style))}
            End If
            ' A CAST or CONVERT to a date type converts nothing here unless its argument is a
            ' string literal; SQL Server would convert the value.
            Return Paren(expr)
        End If
        Dim l As List(Of Tok) = Tokenize("CAST (")
        l.AddRange(expr)
        l.AddRange(Tokenize("AS " & SqliteCastType(typeName) & " )"))
        Return l
    End Function

    ''' <summary>Functions, TOP and string concatenation.</summary>
    Private Function Rewrite(toks As List(Of Tok)) As List(Of Tok)
        Dim out As New List(Of Tok)
        Dim i As Integer = 0
        While i < toks.Count
            Dim t As Tok = toks(i)
            Dim call_ As Boolean = t.Kind = TokKind.Word AndAlso i + 1 < toks.Count AndAlso toks(i + 1).Is_("(")
            If call_ AndAlso t.Is_("CONVERT", "CAST") Then
                Dim close As Integer = CloseOf(toks, i + 1)
                Dim a As List(Of List(Of Tok)) = Args(toks, i + 1, close)
                If t.Is_("CONVERT") AndAlso a.Count >= 2 Then
                    Dim style As Integer = 0
                    If a.Count > 2 AndAlso a(2).Count = 1 Then Integer.TryParse(a(2)(0).Text, style)
                    out.AddRange(Cast(a(0)(0).Name, Rewrite(a(1)), style))
                ElseIf t.Is_("CAST") Then
                    Dim inner As List(Of Tok) = toks.GetRange(i + 2, close - i - 2)
                    Dim asAt As Integer = inner.FindLastIndex(Function(x) x.Is_("AS"))
                    If asAt > 0 Then
                        out.AddRange(Cast(inner(asAt + 1).Name, Rewrite(inner.GetRange(0, asAt)), 0))
                    Else
                        out.AddRange(toks.GetRange(i, close - i + 1))
                    End If
                Else
                    out.AddRange(toks.GetRange(i, close - i + 1))
                End If
                i = close + 1
                Continue While
            End If
            If call_ AndAlso t.Is_("SCOPE_IDENTITY") Then
                ' last_insert_rowid() is the last rowid this connection inserted into any table,
                ' or 0 before any insert. SCOPE_IDENTITY instead gives the identity from the
                ' current scope, or NULL if there is none.
                out.AddRange(Tokenize("last_insert_rowid()"))
                i = CloseOf(toks, i + 1) + 1
                Continue While
            End If
            If call_ AndAlso t.Is_("GETDATE") Then
                out.AddRange(Tokenize("strftime('%Y-%m-%d %H:%M:%f','now','localtime')"))
                i = CloseOf(toks, i + 1) + 1
                Continue While
            End If
            If t.Kind = TokKind.Param AndAlso t.Text.Equals("@@ROWCOUNT", StringComparison.OrdinalIgnoreCase) Then
                ' changes() counts only the rows changed by the last INSERT, UPDATE or DELETE, so
                ' after a SELECT it does not give the number of rows returned, as @@ROWCOUNT does.
                out.AddRange(Tokenize("changes()"))
            ElseIf call_ AndAlso t.Is_("ISNULL") Then
                out.Add(New Tok(TokKind.Word, "IFNULL"))
            ElseIf call_ AndAlso t.Is_("LEN") Then
                ' SQLite's LENGTH counts trailing spaces, which SQL Server's LEN leaves out.
                out.Add(New Tok(TokKind.Word, "LENGTH"))
            ElseIf call_ AndAlso t.Is_("SUBSTRING") Then
                out.Add(New Tok(TokKind.Word, "SUBSTR"))
            ElseIf t.Is_("+") AndAlso ((out.Count > 0 AndAlso out(out.Count - 1).Kind = TokKind.Str) OrElse
                                       (i + 1 < toks.Count AndAlso toks(i + 1).Kind = TokKind.Str)) Then
                ' + becomes || only beside a string literal; SQLite adds two string columns joined
                ' by + as numbers instead of concatenating them.
                out.Add(New Tok(TokKind.Op, "||"))
            Else
                out.Add(t)
            End If
            i += 1
        End While
        Return MoveTop(out)
    End Function

    ''' <summary>SELECT [DISTINCT] TOP n … becomes SELECT [DISTINCT] … LIMIT n at the end of that query.</summary>
    Private Function MoveTop(toks As List(Of Tok)) As List(Of Tok)
        For i = toks.Count - 1 To 0 Step -1
            If Not toks(i).Is_("SELECT") Then Continue For
            Dim p As Integer = i + 1
            If p < toks.Count AndAlso toks(p).Is_("DISTINCT", "ALL") Then p += 1
            If p >= toks.Count OrElse Not toks(p).Is_("TOP") Then Continue For
            Dim limit As List(Of Tok)
            Dim last As Integer
            If toks(p + 1).Is_("(") Then
                last = CloseOf(toks, p + 1)
                limit = toks.GetRange(p + 2, last - p - 2)
            Else
                last = p + 1
                limit = New List(Of Tok) From {toks(p + 1)}
            End If
            toks.RemoveRange(p, last - p + 1)
            ' The query ends at the parenthesis that closes around it, or at the end.
            Dim depth As Integer = 0
            Dim e As Integer = toks.Count
            For j = i To toks.Count - 1
                If toks(j).Is_("(") Then depth += 1
                If toks(j).Is_(")") Then
                    depth -= 1
                    If depth < 0 Then
                        e = j
                        Exit For
                    End If
                End If
            Next
            Dim ins As New List(Of Tok) From {New Tok(TokKind.Word, "LIMIT")}
            ins.AddRange(limit)
            toks.InsertRange(e, ins)
        Next
        Return toks
    End Function

    ''' <summary>
    ''' CREATE TABLE: an IDENTITY column becomes SQLite's INTEGER PRIMARY KEY AUTOINCREMENT, character
    ''' columns compare without case as SQL Server's default collation does, (max) becomes (-1), and
    ''' the table options SQLite lacks (ON [PRIMARY], TEXTIMAGE_ON) go.
    ''' </summary>
    Private Function CreateTable(toks As List(Of Tok), st As Stmt) As List(Of Tok)
        Dim open As Integer = toks.FindIndex(Function(t) t.Is_("("))
        Dim close As Integer = CloseOf(toks, open)
        st.Target = toks(open - 1).Name
        Dim items As List(Of List(Of Tok)) = Args(toks, open, close)
        Dim pkColumns As New List(Of String)
        For Each it In items
            Dim k As Integer = it.FindIndex(Function(t) t.Is_("PRIMARY"))
            If k >= 0 AndAlso (it(0).Is_("CONSTRAINT", "PRIMARY")) AndAlso k + 2 < it.Count AndAlso it(k + 2).Is_("(") Then
                For j = k + 3 To CloseOf(it, k + 2) - 1
                    If it(j).IsIdent AndAlso Not it(j).Is_("ASC", "DESC") Then pkColumns.Add(it(j).Name)
                Next
            End If
        Next
        Dim out As List(Of Tok) = toks.GetRange(0, open + 1)
        Dim firstItem As Boolean = True
        For Each it In items
            If it.Count = 0 Then Continue For
            Dim isConstraint As Boolean = it(0).Is_("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK")
            Dim col As New List(Of Tok)
            If isConstraint Then
                Dim k As Integer = it.FindIndex(Function(t) t.Is_("PRIMARY"))
                ' A primary key on the identity column is already stated on the column.
                If k >= 0 AndAlso pkColumns.Count = 1 AndAlso items.Exists(Function(c) c.Count > 0 AndAlso c(0).IsName(pkColumns(0)) AndAlso c.Exists(Function(t) t.Is_("IDENTITY"))) Then Continue For
                col.AddRange(it)
            Else
                Dim identity As Integer = it.FindIndex(Function(t) t.Is_("IDENTITY"))
                Dim typeName As String = it(1).Name
                col.Add(it(0))
                Dim rest As Integer = 2
                Dim typeToks As New List(Of Tok) From {New Tok(TokKind.Word, typeName)}
                If it.Count > 2 AndAlso it(2).Is_("(") Then
                    Dim c As Integer = CloseOf(it, 2)
                    For j = 2 To c
                        typeToks.Add(If(it(j).Is_("MAX"), New Tok(TokKind.Num, "-1"), it(j)))
                    Next
                    rest = c + 1
                End If
                Dim tail As List(Of Tok) = it.GetRange(rest, it.Count - rest)
                If identity >= 0 Then
                    st.Identities(it(0).Name) = typeName.ToLowerInvariant()
                    col.Add(New Tok(TokKind.Word, "INTEGER"))
                    Dim ip As Integer = tail.FindIndex(Function(t) t.Is_("IDENTITY"))
                    Dim ipEnd As Integer = If(ip + 1 < tail.Count AndAlso tail(ip + 1).Is_("("), CloseOf(tail, ip + 1), ip)
                    ' The seed and increment of IDENTITY(seed, increment) are dropped, so
                    ' numbering starts at 1 and steps by 1 whatever the declaration says.
                    tail.RemoveRange(ip, ipEnd - ip + 1)
                    tail.RemoveAll(Function(t) t.Is_("CLUSTERED", "NONCLUSTERED"))
                    Dim pk As Integer = tail.FindIndex(Function(t) t.Is_("PRIMARY"))
                    If pk >= 0 Then
                        tail.Insert(pk + 2, New Tok(TokKind.Word, "AUTOINCREMENT"))
                    Else
                        tail.AddRange(Tokenize("PRIMARY KEY AUTOINCREMENT"))
                    End If
                Else
                    col.AddRange(typeToks)
                End If
                col.AddRange(tail)
                If SqlTypeOf(typeName) = SqlType.NVarChar Then
                    ' SQLite's NOCASE folds only ASCII letters, so accented letters still compare
                    ' by case, unlike under SQL Server's case-insensitive default collations.
                    col.AddRange(Tokenize("COLLATE NOCASE"))
                End If
            End If
            If Not firstItem Then out.Add(New Tok(TokKind.Op, ","))
            out.AddRange(col)
            firstItem = False
        Next
        out.Add(New Tok(TokKind.Op, ")"))
        Return out
    End Function

End Module
