' Stand-in for Microsoft SQL Server, which can't be had here: 002 reaches it through
' System.Data.SqlClient as "127.0.0.1,<port>" with SQL Server authentication. Each database is a
' SQLite file in the data folder. Usage: mono SqlServer.exe <port> <data folder>
Module Program
    Function Main(args As String()) As Integer
        Dim port As Integer
        If args.Length < 2 OrElse Not Integer.TryParse(args(0), port) Then
            Console.Error.WriteLine("usage: mono SqlServer.exe <port> <data folder>")
            Return 2
        End If
        Dim server As New TdsServer(port, args(1))
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & server.Port & ", databases in " & IO.Path.GetFullPath(args(1)))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
        Return 0
    End Function
End Module
