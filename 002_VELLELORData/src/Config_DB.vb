Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports Microsoft.Win32


Public Class Config_DB

#Region "Trial verzija"

    ''' <summary>
    ''' On load, lists every SQL Server instance that the network enumeration returns as
    ''' server\instance in cbNS_Instance and, for each one, tries to start the chosen local SQL
    ''' Server service if it is stopped.
    ''' </summary>
    Private Sub Config_DB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dta As New DataTable
        Dim igfooja As New System.ServiceProcess.ServiceController


        dta = System.Data.Sql.SqlDataSourceEnumerator.Instance.GetDataSources


        'MSSQLServer$companyExecutiveServer
        For J As Integer = 0 To dta.Rows.Count - 1
            cbNS_Instance.Items.Add(dta.Rows(J).Item(0) & "\" & dta.Rows(J).Item(1))
            If dta.Rows(J).Item(1).ToString() = "companyExecutiveServer" Then
                ' Only an instance with this exact name gets its own service; any other row
                ' targets the MSSQL$SQLEXPRESS service.
                igfooja.ServiceName = ("MSSQL$" & dta.Rows(J).Item(1))
            Else

                igfooja.ServiceName = ("MSSQL$" & "SQLEXPRESS")
            End If
            If dta.Rows.Count > 0 Then

                cbNS_Instance.SelectedIndex = 0
            End If
            ' An InvalidOperationException, such as when the service is not installed, is
            ' swallowed so the loop goes on to the next row.
            Try
                igfooja.Refresh()
                If igfooja.Status = ServiceProcess.ServiceControllerStatus.Stopped Then
                    igfooja.Start()
                End If
            Catch ex As InvalidOperationException
            End Try
        Next

    End Sub

#End Region


End Class
