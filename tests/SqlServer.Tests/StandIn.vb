Imports System.IO
Imports Microsoft.SqlServer.Management.Smo

' The SQL Server stand-in, started once for these tests on a free port with a temporary data
' folder; VELLELOR_Database is created from 002's four scripts through the SMO stand-in, the way
' 002's installer creates it.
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

    Public Function SmoServer() As Server
        Dim srv As New Server(Address)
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
        Dim srv As New Server(address)
        srv.ConnectionContext.LoginSecure = False
        srv.ConnectionContext.Login = "sa"
        srv.ConnectionContext.Password = "test"
        ' As frmBaseInst: CreateDB, then CreateTB with the database SMO finds.
        srv.ConnectionContext.ExecuteNonQuery(Script("SQLDataBase.sql").Replace("D:", folder & Path.DirectorySeparatorChar))
        Dim db As Database = srv.Databases("VELLELOR_Database")
        db.ExecuteNonQuery(Script("SQLQueryTables.sql"))
        db.ExecuteNonQuery(Script("SQLQueryViews.sql"))
        db.ExecuteNonQuery(Script("SQLQueryProc.sql"))
        Return address
    End Function

    ''' <summary>Runs sql with @p0, @p1 … and returns the first value it reads.</summary>
    Public Function Exec(sql As String, ParamArray values() As Object) As Object
        Using c As New SqlConnection(ConnectionString())
            c.Open()
            Using cmd As New SqlCommand(sql, c)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A partner with its lookups, a user and a contact; returns the contact's IDkontakta.</summary>
    Public Function NewContact(partnerName As String, lastContact As DateTime) As Long
        Dim drzava As Object = Exec("INSERT INTO dbo.tblDrzava (Drzava, DrzavaSkraceno, PozivniBroj) VALUES (@p0, N'HR', N'385'); SELECT SCOPE_IDENTITY()", "Hrvatska")
        Dim grad As Object = Exec("INSERT INTO dbo.tblGrad (ID_Drzava, NazivGrada, PozivniBroj) VALUES (@p0, N'Zagreb', N'01'); SELECT SCOPE_IDENTITY()", drzava)
        Dim djelatnost As Object = Exec("INSERT INTO dbo.tblDjelatnost (NazivDjelatnosti) VALUES (N'Trgovina'); SELECT SCOPE_IDENTITY()")
        Dim partner As Object = Exec("INSERT INTO dbo.tblPartner (NazivFirme, ID_Drzava, ID_Grad, ID_Djelatnost) VALUES (@p0, @p1, @p2, @p3); SELECT SCOPE_IDENTITY()", partnerName, drzava, grad, djelatnost)
        Dim grupa As Object = Exec("INSERT INTO dbo.tblUserGroups (UserGroup, Administracija) VALUES (N'Administrator', 1); SELECT SCOPE_IDENTITY()")
        Dim user As Object = Exec("INSERT INTO dbo.tblAppUsers (Ime, Prezime, username, password, Aktivan, Jezik, ID_UserGroup) VALUES (N'Ana', N'Anić', N'ana', N'x', 1, N'Hrvatski', @p0); SELECT SCOPE_IDENTITY()", grupa)
        Dim kategorija As Object = Exec("INSERT INTO dbo.tblKategorijaKontakti (KategorijaNaziv) VALUES (N'Ponuda'); SELECT SCOPE_IDENTITY()")
        Dim program As Object = Exec("INSERT INTO dbo.tblProgrami (ProgramNaziv) VALUES (N'CRM'); SELECT SCOPE_IDENTITY()")
        Return CLng(Exec("INSERT INTO dbo.tblKontakti (NazivProjekta, PartnerID, PratiDjelatnikID, KategorijaID, ProgramID, DatumZadnjegKontakta) VALUES (N'Projekt', @p0, @p1, @p2, @p3, @p4); SELECT SCOPE_IDENTITY()",
                          partner, user, kategorija, program, lastContact))
    End Function
End Module
