' Stand-in for SQL Server Management Objects (Microsoft.SqlServer.Smo), which can't be had here:
' Server, its databases, and the server list. New Server() and SmoApplication.EnumAvailableSqlServers
' use the address in the environment variable VELLELOR_SQL_SERVER (e.g. 127.0.0.1,14330), the
' setting that points them at this machine's SQL Server stand-in.
Imports Microsoft.SqlServer.Management.Common

Namespace Smo
    Public Class Server
        Public ReadOnly Property ConnectionContext As ServerConnection
        Public ReadOnly Property Databases As DatabaseCollection

        ''' <summary>The local default server.</summary>
        Public Sub New()
            Me.New(If(Environment.GetEnvironmentVariable("VELLELOR_SQL_SERVER"), "(local)"))
        End Sub

        Public Sub New(name As String)
            ConnectionContext = New ServerConnection(name)
            Databases = New DatabaseCollection(Me)
        End Sub
    End Class

    Public Class DatabaseCollection
        Private ReadOnly server As Server

        Friend Sub New(server As Server)
            Me.server = server
        End Sub

        ''' <summary>The database of that name, or Nothing when the server has none.</summary>
        Default Public ReadOnly Property Item(name As String) As Database
            Get
                Try
                    server.ConnectionContext.Open(name).Dispose()
                Catch ex As SqlException When ex.Number = 911
                    Return Nothing
                End Try
                Return New Database(server, name)
            End Get
        End Property
    End Class

    Public Class Database
        Public ReadOnly Property Parent As Server
        Public ReadOnly Property Name As String

        Public Sub New(server As Server, name As String)
            Parent = server
            Me.Name = name
        End Sub

        ''' <summary>Runs a script in this database.</summary>
        Public Sub ExecuteNonQuery(sqlCommand As String)
            Parent.ConnectionContext.Run(Name, sqlCommand)
        End Sub

        Public Sub Drop()
            Parent.ConnectionContext.Run(Nothing, "DROP DATABASE [" & Name.Replace("]", "]]") & "]")
        End Sub
    End Class

    Public NotInheritable Class SmoApplication
        ''' <summary>The servers known here: the one VELLELOR_SQL_SERVER names, in the column Name.</summary>
        Public Shared Function EnumAvailableSqlServers() As DataTable
            Dim t As New DataTable("SqlServers")
            t.Columns.Add("Name", GetType(String))
            Dim name As String = Environment.GetEnvironmentVariable("VELLELOR_SQL_SERVER")
            If Not String.IsNullOrEmpty(name) Then t.Rows.Add(name)
            Return t
        End Function
    End Class
End Namespace
