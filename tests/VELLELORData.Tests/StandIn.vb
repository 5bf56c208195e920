Imports System.IO
Imports Microsoft.SqlServer.Management.Smo

' The SQL Server stand-in, started once in the test process on a free port with a temporary data
' folder; VELLELOR_Database is created from 002's four scripts through the SMO stand-in, the way
' 002's installer (frmBaseInst) creates it.
Friend Module StandIn
    Private ReadOnly started As New Lazy(Of String)(AddressOf Start)

    Public ReadOnly Property Address As String
        Get
            Return started.Value
        End Get
    End Property

    Public Function ConnectionString() As String
        Return "Data Source=" & Address & ";Initial Catalog=VELLELOR_Database;User ID=sa;Password=test"
    End Function

    ''' <summary>The stand-in as 002's installer reaches it: SMO with SQL Server authentication.</summary>
    Private Function SmoServer(address As String) As Server
        Dim srv As New Server(address)
        srv.ConnectionContext.LoginSecure = False
        srv.ConnectionContext.Login = "sa"
        srv.ConnectionContext.Password = "test"
        Return srv
    End Function

    Public Function Script(name As String) As String
        Return File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name))
    End Function

    Private Function Start() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "sqlserver-tests-" & Guid.NewGuid().ToString("N"))
        Dim server As New SqlServer.TdsServer(0, folder)
        server.Start()
        Dim address As String = "127.0.0.1," & server.Port
        Dim srv As Server = SmoServer(address)
        ' As frmBaseInst: CreateDB, then CreateTB with the database SMO finds.
        srv.ConnectionContext.ExecuteNonQuery(Script("SQLDataBase.sql").Replace("D:", folder & Path.DirectorySeparatorChar))
        Dim db As Database = srv.Databases("VELLELOR_Database")
        db.ExecuteNonQuery(Script("SQLQueryTables.sql"))
        db.ExecuteNonQuery(Script("SQLQueryViews.sql"))
        db.ExecuteNonQuery(Script("SQLQueryProc.sql"))
        Return address
    End Function

End Module
