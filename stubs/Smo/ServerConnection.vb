' Stand-in for SQL Server Management Objects (Microsoft.SqlServer.ConnectionInfo), which can't be had
' here: ServerConnection hands scripts, split into batches at their GO lines, through
' System.Data.SqlClient to the server it names.
Imports System.Text.RegularExpressions

Namespace Common
    Public Class ServerConnection
        ''' <summary>Server address as SqlClient takes it, e.g. 127.0.0.1,14330.</summary>
        Public Property ServerInstance As String
        ''' <summary>True for Windows authentication, False for Login and Password.</summary>
        Public Property LoginSecure As Boolean = True
        Public Property Login As String = ""
        Public Property Password As String = ""

        Public Sub New(serverInstance As String)
            Me.ServerInstance = serverInstance
        End Sub

        ''' <summary>An open connection to the server, in database (master when Nothing).</summary>
        Friend Function Open(database As String) As SqlConnection
            Dim b As New SqlConnectionStringBuilder With {.DataSource = ServerInstance, .InitialCatalog = "master", .Pooling = False}
            If LoginSecure Then
                b.IntegratedSecurity = True
            Else
                b.UserID = Login
                b.Password = Password
            End If
            Dim c As New SqlConnection(b.ConnectionString)
            c.Open()
            Try
                If database IsNot Nothing Then c.ChangeDatabase(database)
            Catch
                c.Dispose()
                Throw
            End Try
            Return c
        End Function

        ''' <summary>Runs a script on the server; returns the rows the last batch affected.</summary>
        Public Function ExecuteNonQuery(sqlCommand As String) As Integer
            Return Run(Nothing, sqlCommand)
        End Function

        Friend Function Run(database As String, script As String) As Integer
            Dim affected As Integer = 0
            Using c As SqlConnection = Open(database)
                For Each batch In Regex.Split(script, "^[ \t]*GO[ \t]*(?:\d+[ \t]*)?\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    If batch.Trim() = "" Then Continue For
                    Using cmd As New SqlCommand(batch, c)
                        cmd.CommandTimeout = 0
                        affected = cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
            Return affected
        End Function
    End Class
End Namespace
