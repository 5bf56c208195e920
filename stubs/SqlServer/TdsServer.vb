' Stand-in for Microsoft SQL Server (part of stubs/SqlServer): listens on 127.0.0.1 and speaks the
' TDS 7.4 protocol as System.Data.SqlClient uses it: PRELOGIN without encryption, LOGIN7 with SQL
' logins (any user and password is accepted), SQL batches, RPC sp_executesql with typed
' parameters, transaction manager requests, attention, and the reset of pooled connections.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class TdsServer
    Private ReadOnly listener As TcpListener
    Private ReadOnly folder As String

    ''' <param name="port">0 takes a free port (see Port).</param>
    ''' <param name="folder">Where the databases are kept, one SQLite file each.</param>
    Public Sub New(port As Integer, folder As String)
        Directory.CreateDirectory(folder)
        Me.folder = folder
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        listener.Start()
        Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Return
            End Try
            Dim s As New TdsSession(client, folder)
            Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Class

''' <summary>Builds the bytes of a TDS message (little-endian).</summary>
Friend Class TdsWriter
    Private ReadOnly ms As New MemoryStream
    Private ReadOnly w As New BinaryWriter(ms)

    Public Sub U8(v As Integer)
        w.Write(CByte(v And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        w.Write(CUShort(v And &HFFFF))
    End Sub
    Public Sub I32(v As Integer)
        w.Write(v)
    End Sub
    Public Sub I64(v As Long)
        w.Write(v)
    End Sub
    Public Sub F64(v As Double)
        w.Write(v)
    End Sub
    Public Sub Raw(b As Byte())
        w.Write(b)
    End Sub
    Public Sub Ucs2(s As String)
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub BVarChar(s As String)
        U8(s.Length)
        Ucs2(s)
    End Sub
    Public Sub USVarChar(s As String)
        U16(s.Length)
        Ucs2(s)
    End Sub
    ''' <summary>A token whose body starts with its length (ENVCHANGE, ERROR, LOGINACK).</summary>
    Public Sub Token(type As Integer, body As TdsWriter)
        Dim b As Byte() = body.ToArray()
        U8(type)
        U16(b.Length)
        Raw(b)
    End Sub
    Public Function ToArray() As Byte()
        w.Flush()
        Return ms.ToArray()
    End Function
End Class

''' <summary>Reads a client message.</summary>
Friend Class TdsReader
    Private ReadOnly b As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), pos As Integer)
        b = data
        Me.Pos = pos
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= b.Length
        End Get
    End Property
    Public Function Peek() As Byte
        Return b(Pos)
    End Function
    Public Function U8() As Byte
        Pos += 1
        Return b(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(b, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(b, Pos - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(b, Pos, r, 0, n)
        Pos += n
        Return r
    End Function
    Public Function Ucs2(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function
    Public Function BVarChar() As String
        Return Ucs2(U8())
    End Function
    ''' <summary>Skips ALL_HEADERS (TDS 7.2 and later).</summary>
    Public Sub SkipHeaders()
        Pos += BitConverter.ToInt32(b, Pos)
    End Sub
    ''' <summary>A PLP value: chunks after a total length; Nothing for NULL.</summary>
    Public Function Plp() As Byte()
        Dim total As ULong = BitConverter.ToUInt64(b, Pos)
        Pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n As Integer = I32()
            If n = 0 Then Exit Do
            ms.Write(b, Pos, n)
            Pos += n
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>
    ''' A parameter's TYPE_INFO and value, as the engine keeps it: Long, Double, String (dates as
    ''' their stored text), Byte() or Nothing. SqlClient sends 002's parameters (SqlDbType BigInt,
    ''' Int, Bit, Float, DateTime, NVarChar and Image) as intn, bitn, floatn, datetimen, nvarchar
    ''' and image.
    ''' </summary>
    Public Function TypedValue() As Object
        Dim t As Byte = U8()
        Select Case t
            Case &H26, &H68, &H6D, &H6F
                U8()
                Dim n As Integer = U8()
                If n = 0 Then Return Nothing
                Select Case t
                    Case &H26 : Return If(n = 1, CLng(U8()), If(n = 2, CLng(BitConverter.ToInt16(Bytes(2), 0)), If(n = 4, CLng(I32()), BitConverter.ToInt64(Bytes(8), 0))))
                    Case &H68 : Return CLng(U8())
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(Bytes(4), 0)), BitConverter.ToDouble(Bytes(8), 0))
                    Case Else
                        If n = 4 Then Return Values.DateText(Values.BaseDate.AddDays(U16()).AddMinutes(U16()))
                        Dim days As Integer = I32()
                        Return Values.DateText(Values.FromTds(days, CUInt(I32() And &HFFFFFFFFL)))
                End Select
            Case &HE7
                Dim max As Integer = U16()
                Pos += 5
                Dim data As Byte()
                If max = &HFFFF Then
                    data = Plp()
                Else
                    Dim n As Integer = U16()
                    data = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                Return If(data Is Nothing, Nothing, Encoding.Unicode.GetString(data))
            Case &H22
                I32()
                Dim n As Integer = I32()
                If n < 0 Then Return Nothing
                Return Bytes(n)
            Case Else
                ' Only the intn, bitn, floatn, datetimen, nvarchar and image parameter types are
                ' read, so any other type, such as decimal, money or varbinary, is refused with
                ' error 8016, whereas SQL Server accepts all of them.
                Throw New SqlError(8016, "The parameter type 0x" & t.ToString("X2") & " is not supported by this SQL Server stand-in.")
        End Select
    End Function
End Class

''' <summary>One client connection.</summary>
Friend Class TdsSession
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly engine As Engine
    Private packetSize As Integer = 4096
    Private packetId As Byte
    Private transactionId As Long

    Public Sub New(client As TcpClient, folder As String)
        Me.client = client
        stream = client.GetStream()
        engine = New Engine(folder)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim data As Byte() = ReadMessage(type, status)
                If data Is Nothing Then Exit Do
                If (status And &H18) <> 0 Then engine.Reset((status And &H10) <> 0)
                Select Case type
                    Case 18 : PreLogin()
                    Case 16 : If Not Login(data) Then Exit Do
                    Case 1
                        Dim r As New TdsReader(data, 0)
                        r.SkipHeaders()
                        Execute(Encoding.Unicode.GetString(data, r.Pos, data.Length - r.Pos), Nothing, False)
                    Case 3 : Rpc(data)
                    Case 14 : TransactionRequest(data)
                    ' Attention is read only after the previous request has been fully answered on
                    ' this thread, so nothing is cancelled and the DONE with the attention bit
                    ' goes out at once, while SQL Server interrupts a request that is still
                    ' running.
                    Case 6
                        Dim w As New TdsWriter
                        Done(w, &HFD, &H20, 0, 0)
                        Send(w)
                    Case Else
                        SendErrors(&HFD, New SqlError(4002, "The incoming tabular data stream (TDS) protocol stream is incorrect."))
                End Select
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Finally
            engine.Close()
            client.Close()
        End Try
    End Sub

    Private Function ReadExact(n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got As Integer = 0
        While got < n
            Dim k As Integer = stream.Read(buf, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return buf
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim first As Boolean = True
        Do
            Dim h As Byte() = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then
                type = h(0)
                status = h(1)
                first = False
            End If
            Dim len As Integer = (CInt(h(2)) << 8) Or h(3)
            Dim body As Byte() = ReadExact(len - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    ''' <summary>Sends a tabular result, split into packets of the agreed size.</summary>
    Private Sub Send(w As TdsWriter)
        Dim data As Byte() = w.ToArray()
        Dim room As Integer = packetSize - 8
        Dim pos As Integer = 0
        Do
            Dim n As Integer = Math.Min(room, data.Length - pos)
            Dim last As Boolean = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4
            p(1) = If(last, CByte(1), CByte(0))
            p(2) = CByte((n + 8) >> 8)
            p(3) = CByte((n + 8) And &HFF)
            packetId = CByte((packetId + 1) And &HFF)
            p(6) = packetId
            Array.Copy(data, pos, p, 8, n)
            stream.Write(p, 0, p.Length)
            pos += n
            If last Then Exit Do
        Loop
    End Sub

    Private Sub PreLogin()
        ' VERSION 10.50.1600, ENCRYPTION = not supported, INSTOPT = ok, THREADID, MARS = off.
        Dim opts As Byte()() = {New Byte() {10, 50, 6, 64, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim w As New TdsWriter
        Dim offset As Integer = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            w.U8(i)
            w.U8(offset >> 8) : w.U8(offset)
            w.U8(opts(i).Length >> 8) : w.U8(opts(i).Length)
            offset += opts(i).Length
        Next
        w.U8(&HFF)
        For Each o In opts
            w.Raw(o)
        Next
        Send(w)
    End Sub

    Private Function Login(data As Byte()) As Boolean
        Dim r As New TdsReader(data, 0)
        Dim text As Func(Of Integer, String) = Function(at)
                                                   r.Pos = at
                                                   Dim ib As Integer = r.U16()
                                                   Dim cch As Integer = r.U16()
                                                   r.Pos = ib
                                                   Return r.Ucs2(cch)
                                               End Function
        Dim requested As Integer = BitConverter.ToInt32(data, 8)
        Dim user As String = text(40)
        Dim database As String = text(68)
        If database = "" Then database = "master"
        ' Integrated authentication, flagged by bit 0x80 of OptionFlags2 in the LOGIN7 record, is
        ' refused here, although SQL Server can accept it.
        If (data(25) And &H80) <> 0 Then
            SendErrors(&HFD, New SqlError(18452, "Login failed. This SQL Server stand-in accepts SQL Server logins only (User ID and Password), not Windows authentication.", 14))
            Return False
        End If
        If Not engine.Exists(database) Then
            SendErrors(&HFD, New SqlError(4060, "Cannot open database """ & database & """ requested by the login. The login failed.", 11),
                       New SqlError(18456, "Login failed for user '" & user & "'.", 14))
            Return False
        End If
        engine.Open(database)
        engine.LoginDatabase = database
        Dim w As New TdsWriter
        Dim size As Integer = If(requested <= 0, 4096, Math.Max(512, Math.Min(32767, requested)))
        EnvChange(w, 1, database, "master")
        Dim col As New TdsWriter
        col.U8(7)
        col.U8(5) : col.Raw(Collation)
        col.U8(0)
        w.Token(&HE3, col)
        EnvChange(w, 2, "us_english", "")
        EnvChange(w, 4, size.ToString(), "4096")
        Dim ack As New TdsWriter
        ack.U8(1)
        ' TDS 7.4 is acknowledged whatever version the client requested, where SQL Server answers
        ' with a version both sides support.
        ack.Raw(New Byte() {&H74, 0, 0, 4})
        ack.BVarChar("Microsoft SQL Server")
        ack.Raw(New Byte() {10, 50, 6, 64})
        w.Token(&HAD, ack)
        Done(w, &HFD, 0, 0, 0)
        Send(w)
        packetSize = size
        Return True
    End Function

    Private Sub Rpc(data As Byte())
        Dim r As New TdsReader(data, 0)
        r.SkipHeaders()
        Dim nameLen As Integer = r.U16()
        ' A procedure sent by ID other than 10 becomes "?". Any name not ending in sp_executesql,
        ' such as sp_prepexec or a user procedure, is refused below with error 2812, whereas SQL
        ' Server runs them.
        Dim proc As String = If(nameLen = &HFFFF, If(r.U16() = 10, "sp_executesql", "?"), r.Ucs2(nameLen))
        r.U16()
        Dim args As New List(Of KeyValuePair(Of String, Object))
        Try
            While Not r.AtEnd AndAlso r.Peek() <> &H80 AndAlso r.Peek() <> &HFF
                Dim name As String = r.BVarChar()
                ' The parameter status flags are skipped, so parameters marked for output are
                ' never sent back, unlike SQL Server, which returns them in RETURNVALUE tokens.
                r.U8()
                args.Add(New KeyValuePair(Of String, Object)(name, r.TypedValue()))
            End While
        Catch ex As SqlError
            SendErrors(&HFE, ex)
            Return
        End Try
        If Not proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse args.Count = 0 Then
            SendErrors(&HFE, New SqlError(2812, "Could not find stored procedure '" & proc & "'."))
            Return
        End If
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ' The parameter declaration string, the second argument, is skipped, so the declared types
        ' are neither checked nor applied as SQL Server would.
        For i = 2 To args.Count - 1
            params(args(i).Key) = args(i).Value
        Next
        Execute(CStr(args(0).Value), params, True)
    End Sub

    ''' <summary>Runs a batch and sends its results; inProc is True for sp_executesql.</summary>
    Private Sub Execute(sql As String, params As Dictionary(Of String, Object), inProc As Boolean)
        Dim results As New List(Of StatementResult)
        Dim failure As SqlError = Nothing
        Try
            engine.Execute(sql, params, results)
        Catch ex As SqlError
            failure = ex
        Catch ex As Exception
            failure = New SqlError(50000, ex.Message)
        End Try
        Dim w As New TdsWriter
        Dim doneToken As Integer = If(inProc, &HFF, &HFD)
        For i = 0 To results.Count - 1
            Dim res As StatementResult = results(i)
            If res.NewDatabase IsNot Nothing Then EnvChange(w, 1, res.NewDatabase, res.OldDatabase)
            If res.Columns IsNot Nothing Then
                ColMetadata(w, res.Columns)
                For Each row In res.Rows
                    w.U8(&HD1)
                    For c = 0 To row.Length - 1
                        WriteValue(w, res.Columns(c), row(c))
                    Next
                Next
            End If
            Dim more As Boolean = inProc OrElse i < results.Count - 1 OrElse failure IsNot Nothing
            Done(w, doneToken, If(more, 1, 0) Or If(res.HasCount, &H10, 0), res.CurCmd, res.Count)
        Next
        If failure IsNot Nothing Then
            ErrorToken(w, failure)
            Done(w, doneToken, 2 Or If(inProc, 1, 0), 0, 0)
        End If
        If inProc Then
            w.U8(&H79)
            w.I32(If(failure Is Nothing, 0, 1))
            Done(w, &HFE, If(failure Is Nothing, 0, 2), &HE0, 0)
        ElseIf results.Count = 0 AndAlso failure Is Nothing Then
            Done(w, &HFD, 0, 0, 0)
        End If
        Send(w)
    End Sub

    ''' <summary>BeginTransaction, Commit and Rollback of SqlConnection (LINQ's SubmitChanges).</summary>
    Private Sub TransactionRequest(data As Byte())
        Dim r As New TdsReader(data, 0)
        r.SkipHeaders()
        ' Only begin (5), commit (7) and rollback (8) are handled, and other requests such as save
        ' points get error 3933. The isolation level and transaction name of a begin, and the
        ' begin-new-transaction flag of commit and rollback, are ignored here, while SQL Server
        ' applies them.
        Dim kind As Integer = r.U16()
        Dim env As New TdsWriter
        Try
            Select Case kind
                Case 5
                    engine.BeginTransaction()
                    transactionId += 1
                    env.U8(8)
                    env.U8(8) : env.Raw(BitConverter.GetBytes(transactionId))
                    env.U8(0)
                Case 7, 8
                    If kind = 7 Then engine.Commit() Else engine.Rollback()
                    env.U8(If(kind = 7, 9, 10))
                    env.U8(0)
                    env.U8(8) : env.Raw(BitConverter.GetBytes(transactionId))
                Case Else
                    Throw New SqlError(3933, "This transaction request is not supported by this SQL Server stand-in.")
            End Select
        Catch ex As SqlError
            SendErrors(&HFD, ex)
            Return
        End Try
        Dim w As New TdsWriter
        w.Token(&HE3, env)
        Done(w, &HFD, 0, 0, 0)
        Send(w)
    End Sub

    ''' <summary>Sends the errors, closed by a DONE (&amp;HFD) or DONEPROC (&amp;HFE) token that marks the error.</summary>
    Private Sub SendErrors(doneToken As Integer, ParamArray errors() As SqlError)
        Dim w As New TdsWriter
        For Each e In errors
            ErrorToken(w, e)
        Next
        Done(w, doneToken, 2, 0, 0)
        Send(w)
    End Sub

    Private Shared Sub Done(w As TdsWriter, token As Integer, status As Integer, curCmd As Integer, count As Long)
        w.U8(token)
        w.U16(status)
        w.U16(curCmd)
        w.I64(count)
    End Sub

    Private Shared Sub EnvChange(w As TdsWriter, type As Integer, newValue As String, oldValue As String)
        Dim b As New TdsWriter
        b.U8(type)
        b.BVarChar(newValue)
        b.BVarChar(oldValue)
        w.Token(&HE3, b)
    End Sub

    Private Shared Sub ErrorToken(w As TdsWriter, e As SqlError)
        Dim b As New TdsWriter
        b.I32(e.Number)
        ' The state and line number are always 1 and the procedure name is empty, while SQL Server
        ' reports the real state, procedure and line of the error.
        b.U8(1)
        b.U8(e.Severity)
        b.USVarChar(e.Message)
        b.BVarChar(Dns.GetHostName())
        b.BVarChar("")
        b.I32(1)
        w.Token(&HAA, b)
    End Sub

    Private Shared Sub ColMetadata(w As TdsWriter, cols As List(Of ColumnInfo))
        w.U8(&H81)
        w.U16(cols.Count)
        For Each c In cols
            w.I32(0)
            ' Every column is flagged nullable with user type 0, even where SQL Server would
            ' report a NOT NULL column.
            w.U16(1)
            Select Case c.Type
                Case SqlType.BigInt, SqlType.Int
                    w.U8(&H26) : w.U8(IntSize(c.Type))
                Case SqlType.Bit
                    w.U8(&H68) : w.U8(1)
                Case SqlType.Float
                    w.U8(&H6D) : w.U8(8)
                Case SqlType.DateTime
                    w.U8(&H6F) : w.U8(8)
                Case SqlType.NVarChar
                    w.U8(&HE7) : w.U16(If(c.Size < 0 OrElse c.Size > 4000, &HFFFF, c.Size * 2)) : w.Raw(Collation)
                Case SqlType.VarBinary
                    w.U8(&HA5) : w.U16(If(c.Size < 0 OrElse c.Size > 8000, &HFFFF, c.Size))
                Case SqlType.Image
                    w.U8(&H22) : w.I32(Integer.MaxValue)
                    w.U8(1) : w.USVarChar(If(String.IsNullOrEmpty(c.Table), "table", c.Table))
            End Select
            w.BVarChar(c.Name)
        Next
    End Sub

    Private Shared Function IntSize(t As SqlType) As Integer
        Return If(t = SqlType.BigInt, 8, 4)
    End Function

    Private Shared Sub WriteValue(w As TdsWriter, c As ColumnInfo, v As Object)
        Dim isMax As Boolean = (c.Type = SqlType.NVarChar AndAlso (c.Size < 0 OrElse c.Size > 4000)) OrElse (c.Type = SqlType.VarBinary AndAlso (c.Size < 0 OrElse c.Size > 8000))
        If v Is Nothing Then
            If c.Type = SqlType.NVarChar OrElse c.Type = SqlType.VarBinary Then
                If isMax Then w.I64(-1) Else w.U16(&HFFFF)
            Else
                w.U8(0)
            End If
            Return
        End If
        Select Case c.Type
            Case SqlType.BigInt, SqlType.Int
                Dim n As Integer = IntSize(c.Type)
                w.U8(n)
                w.Raw(BitConverter.GetBytes(Values.ToLong(v)).Take(n).ToArray())
            Case SqlType.Bit
                w.U8(1) : w.U8(If(Values.ToLong(v) <> 0, 1, 0))
            Case SqlType.Float
                w.U8(8) : w.F64(Values.ToDouble(v))
            Case SqlType.DateTime
                Dim days As Integer, ticks As UInteger
                Values.ToTds(Values.ToDate(v), days, ticks)
                w.U8(8) : w.I32(days) : w.I32(CInt(ticks))
            Case SqlType.Image
                Dim b As Byte() = Values.ToBytes(v)
                w.U8(16) : w.Raw(New Byte(15) {}) : w.Raw(New Byte(7) {})
                w.I32(b.Length) : w.Raw(b)
            Case Else
                Dim b As Byte() = If(c.Type = SqlType.NVarChar, Encoding.Unicode.GetBytes(Values.ToText(v)), Values.ToBytes(v))
                If isMax Then
                    w.I64(b.Length)
                    If b.Length > 0 Then w.I32(b.Length) : w.Raw(b)
                    w.I32(0)
                Else
                    w.U16(b.Length) : w.Raw(b)
                End If
        End Select
    End Sub
End Class
