Imports System.Data.Linq

' 002's SQL, as its TableAdapters, raw commands and LINQ to SQL send it, against the stand-in.
Public Class SqlServerTests

    ''' <summary>Runs sql with @p0, @p1 … and returns the first value it reads.</summary>
    Private Shared Function Exec(sql As String, ParamArray values() As Object) As Object
        Using c As New SqlConnection(StandIn.ConnectionString())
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
    Private Shared Function NewContact(partnerName As String, lastContact As DateTime) As Long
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

    ' Shaped like 002's generated TableAdapter for tblDrzava: INSERT then the refresh SELECT by
    ' SCOPE_IDENTITY(), UPDATE with the optimistic-concurrency WHERE then the refresh SELECT.
    Private Shared Function DrzavaAdapter(c As SqlConnection) As SqlDataAdapter
        Dim a As New SqlDataAdapter("SELECT ID_Drzava, Drzava, DrzavaSkraceno, PozivniBroj FROM dbo.tblDrzava", c)
        a.InsertCommand = New SqlCommand("INSERT INTO [dbo].[tblDrzava] ([Drzava], [DrzavaSkraceno], [PozivniBroj]) VALUES (@Drzava, @DrzavaSkraceno, @PozivniBroj);" & vbCrLf &
            "SELECT ID_Drzava, Drzava, DrzavaSkraceno, PozivniBroj FROM tblDrzava WHERE (ID_Drzava = SCOPE_IDENTITY())", c)
        a.UpdateCommand = New SqlCommand("UPDATE [dbo].[tblDrzava] SET [Drzava] = @Drzava, [DrzavaSkraceno] = @DrzavaSkraceno, [PozivniBroj] = @PozivniBroj " &
            "WHERE (([ID_Drzava] = @Original_ID_Drzava) AND ([Drzava] = @Original_Drzava) AND ([DrzavaSkraceno] = @Original_DrzavaSkraceno) AND " &
            "((@IsNull_PozivniBroj = 1 AND [PozivniBroj] IS NULL) OR ([PozivniBroj] = @Original_PozivniBroj)));" & vbCrLf &
            "SELECT ID_Drzava, Drzava, DrzavaSkraceno, PozivniBroj FROM tblDrzava WHERE (ID_Drzava = @ID_Drzava)", c)
        For Each cmd In {a.InsertCommand, a.UpdateCommand}
            cmd.Parameters.Add("@Drzava", SqlDbType.NVarChar, 0, "Drzava")
            cmd.Parameters.Add("@DrzavaSkraceno", SqlDbType.NVarChar, 0, "DrzavaSkraceno")
            cmd.Parameters.Add("@PozivniBroj", SqlDbType.NVarChar, 0, "PozivniBroj")
        Next
        With a.UpdateCommand.Parameters
            .Add("@Original_ID_Drzava", SqlDbType.BigInt, 0, "ID_Drzava").SourceVersion = DataRowVersion.Original
            .Add("@Original_Drzava", SqlDbType.NVarChar, 0, "Drzava").SourceVersion = DataRowVersion.Original
            .Add("@Original_DrzavaSkraceno", SqlDbType.NVarChar, 0, "DrzavaSkraceno").SourceVersion = DataRowVersion.Original
            .Add(New SqlParameter("@IsNull_PozivniBroj", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "PozivniBroj", DataRowVersion.Original, True, Nothing, "", "", ""))
            .Add("@Original_PozivniBroj", SqlDbType.NVarChar, 0, "PozivniBroj").SourceVersion = DataRowVersion.Original
            .Add("@ID_Drzava", SqlDbType.BigInt, 8, "ID_Drzava")
        End With
        Return a
    End Function

    <Fact>
    Public Sub AdapterInsertReadsBackTheNewIdentity()
        Using c As New SqlConnection(StandIn.ConnectionString())
            Dim t As New DataTable
            DrzavaAdapter(c).Fill(t)
            t.Rows.Add(Nothing, "Slovenija", "SI", Nothing)
            t.Rows.Add(Nothing, "Austrija", "AT", "43")
            Dim added As DataRow() = t.Select("", "", DataViewRowState.Added)
            DrzavaAdapter(c).Update(t)
            Dim first As Long = CLng(added(0)("ID_Drzava"))
            Assert.True(first > 0)
            Assert.Equal(first + 1, added(1)("ID_Drzava"))
            Assert.Equal("Austrija", Exec("SELECT Drzava FROM dbo.tblDrzava WHERE ID_Drzava = @p0", first + 1))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateOfARowChangedMeanwhileRaisesConcurrencyException()
        Using c As New SqlConnection(StandIn.ConnectionString())
            Dim mine As New DataTable, theirs As New DataTable
            Dim id As Long = CLng(Exec("INSERT INTO dbo.tblDrzava (Drzava, DrzavaSkraceno) VALUES (N'Italija', N'IT'); SELECT SCOPE_IDENTITY()"))
            DrzavaAdapter(c).Fill(mine)
            DrzavaAdapter(c).Fill(theirs)
            Dim row As DataRow = mine.Select("ID_Drzava = " & id)(0)
            row("PozivniBroj") = "39"
            Assert.Equal(1, DrzavaAdapter(c).Update(mine))
            theirs.Select("ID_Drzava = " & id)(0)("Drzava") = "Italia"
            Assert.Throws(Of DBConcurrencyException)(Sub() DrzavaAdapter(c).Update(theirs))
            Assert.Equal("Italija", Exec("SELECT Drzava FROM tblDrzava WHERE ID_Drzava = @p0", id))
        End Using
    End Sub

    <Table(Name:="dbo.tblKontakti")>
    Public Class Kontakt
        <Column(IsPrimaryKey:=True, IsDbGenerated:=True, DbType:="BigInt NOT NULL IDENTITY")> Public IDkontakta As Long
        <Column(DbType:="NVarChar(50)")> Public NazivProjekta As String
        <Column(DbType:="BigInt NOT NULL")> Public PartnerID As Long
        <Column(DbType:="DateTime")> Public DatumZadnjegKontakta As DateTime?
        <Column(DbType:="DateTime")> Public DatumSljedecegKontakta As DateTime?
    End Class

    <Fact>
    Public Sub LinqCountsAndDeletesAContactWithItsNotes()
        Dim id As Long = NewContact("Linq d.o.o.", New DateTime(2024, 5, 7, 10, 30, 0, 123))
        Exec("INSERT INTO dbo.tbkBiljeskeKontakti (ID_kontakta, Datum, BiljeskaKontakta) VALUES (@p0, @p1, N'Ponuda')", id, DateTime.Now)
        Dim partner As String = Exec("SELECT PartnerID FROM dbo.tblKontakti WHERE IDkontakta = @p0", id).ToString()

        ' As frmPocetna.8.vb counts a partner's contacts and frmPocetna.11.vb deletes one.
        Dim db As New DataContext(StandIn.ConnectionString())
        Assert.Equal(1, (From k In db.GetTable(Of Kontakt)() Where k.PartnerID = CDbl(partner)).Count())
        Dim contact As Kontakt = (From k In db.GetTable(Of Kontakt)() Where k.IDkontakta = id).Single()
        Assert.Equal(123, contact.DatumZadnjegKontakta.Value.Millisecond)
        db.GetTable(Of Kontakt)().DeleteOnSubmit(contact)
        db.SubmitChanges()

        Assert.Equal(0, Exec("SELECT COUNT(*) FROM viewKontakti WHERE IDkontakta = @p0", id))
        Assert.Equal(0, Exec("SELECT COUNT(*) FROM tbkBiljeskeKontakti WHERE ID_kontakta = @p0", id))
    End Sub

    <Fact>
    Public Sub ErrorsReachTheClientAsSqlException()
        Dim ex As SqlException = Assert.Throws(Of SqlException)(Sub() Exec("INSERT INTO dbo.tblGrad (ID_Drzava, NazivGrada) VALUES (@p0, N'Nigdje')", -1L))
        Assert.Equal(547, ex.Number)
        Assert.Equal(208, Assert.Throws(Of SqlException)(Sub() Exec("SELECT * FROM dbo.tblNema")).Number)
    End Sub

    <Fact>
    Public Sub ScriptsRunThroughSmoGiveViewsThatAnswer002sQueries()
        Assert.NotNull(StandIn.SmoServer().Databases("VELLELOR_Database"))
        Assert.Null(StandIn.SmoServer().Databases("Nema"))
        Dim id As Long = NewContact("Views d.o.o.", New DateTime(2024, 5, 1))
        Dim partner As Object = Exec("SELECT PartnerID FROM viewKontakti WHERE IDkontakta = @p0", id)
        Exec("INSERT INTO dbo.tblPartnerKontaktOsoba (ID_Partner, Prezime) VALUES (@p0, N'Horvat')", partner)

        ' frmPocetna.4.vb (R1), frmPocetna.9.vb (R5) and clsSecurity.vb (R10), as 002 writes them.
        Assert.Equal(1, Exec("SELECT COUNT(*) FROM viewKontakti WHERE IDkontakta = @p0 AND DatumZadnjegKontakta < CONVERT(DATETIME,'2024-5-7 00:00:00',102)", id))
        Dim page As New DataTable
        Call New SqlDataAdapter("SELECT top 100 * FROM viewAdresarPartnera1 WHERE ID_Partner = " & partner.ToString() & " ORDER BY NazivFirme, ID_Partner, Drzava, NazivGrada, NazivDjelatnosti, Obrt DESC, Kupac DESC, Dobavljac DESC", StandIn.ConnectionString()).Fill(page)
        Assert.Equal("Views d.o.o.", page.Rows.Cast(Of DataRow)().Single()("NazivFirme"))
        Assert.Equal("Ana Anić", Exec("SELECT dbo.tblAppUsers.Ime + N' ' + dbo.tblAppUsers.Prezime AS ImePrezime FROM tblAppUsers INNER JOIN tblUserGroups ON tblAppUsers.ID_UserGroup = tblUserGroups.ID_UserGroup WHERE (dbo.tblAppUsers.username = @p0)", "ANA"))
        Assert.Equal(True, Exec("SELECT Aktivna FROM viewKontaktOsobaPartner WHERE ID_Partner = @p0", partner))
        Assert.Equal("Horvat", Exec("SELECT Prezime FROM viewImenikKontaktOsoba WHERE ID_Partner = @p0", partner))
    End Sub

End Class
