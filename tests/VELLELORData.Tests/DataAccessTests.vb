Imports System.Data
Imports System.Linq
Imports VELLELOR.Data
Imports VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters
Imports Xunit

' 002's TableAdapters against the SQL Server stand-in.
Public Class DataAccessTests

    ''' <summary>
    ''' Runs before each test and points the data library's saved connection string at the test
    ''' database. Every TableAdapter created afterwards connects there. Reading ConnectionString
    ''' starts the server through StandIn's Lazy the first time it is used.
    ''' </summary>
    Public Sub New()
        Global.VELLELOR.Data.My.MySettings.Default.Item("VELLELOR_DatabaseConnectionString") = StandIn.ConnectionString()
    End Sub

    ' One table of the chain: its adapter, how its new row is made (from rows saved before it),
    ' and the column an update changes.
    Private Class Korak
        ''' <summary>
        ''' Typed as Object, so each adapter's Fill and Update are called late-bound. This lets one
        ''' list hold every TableAdapter type.
        ''' </summary>
        Public Adapter As Object
        Public Table As DataTable
        ''' <summary>
        ''' Builds and adds the step's row only when invoked. Its lambda can therefore read
        ''' identities that earlier steps received from the database.
        ''' </summary>
        Public Make As Func(Of DataRow)
        Public Column As String
        Public NewValue As Object
        ''' <summary>
        ''' Set by Spremi from Make. After Update, column 0 holds the identity the database
        ''' assigned.
        ''' </summary>
        Public Row As DataRow
    End Class

    ''' <summary>
    ''' Values come in name/value pairs: even positions are column names, odd ones their values. For
    ''' ("Drzava", "Hrvatska", "DrzavaSkraceno", "HR") the loop runs i = 0 and i = 2 and sets two
    ''' columns. The row is only added in the Added state; nothing is saved here.
    ''' </summary>
    Private Shared Function Rad(table As DataTable, ParamArray values() As Object) As DataRow
        Dim row As DataRow = table.NewRow()
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        table.Rows.Add(row)
        Return row
    End Function

    ' What the adapter's Fill reads from the database for the row with this key (Nothing if none).
    Private Shared Function ReadBack(s As Korak, key As Object) As DataRow
        ' Clone copies the schema, including the primary key, but no rows. Fill then loads
        ' database values apart from the row under test, and Find can search by key.
        Dim fresh As DataTable = s.Table.Clone()
        s.Adapter.Fill(fresh)
        ' Find gives Nothing when no row has the key, which the delete loop checks for.
        Return fresh.Rows.Find(key)
    End Function

    ' Every table the program saves, parents before children, in one typed DataSet.
    Private Shared Function Lanac(ds As VELLELOR_DatabaseDataSet) As List(Of Korak)
        ' The list order is the save order, and positions are fixed: later steps refer to earlier
        ' ones by index.
        Dim k As New List(Of Korak)
        ' id(i) reads step i's column 0 when the lambda runs, not when it is declared. Because
        ' Make runs only after step i is saved, id(2) in the city row is the country's real
        ' identity.
        Dim id = Function(i As Integer) k(i).Row(0)
        Dim dodaj = Sub(adapter As Object, table As DataTable, make As Func(Of DataRow), column As String, value As Object)
                        k.Add(New Korak With {.Adapter = adapter, .Table = table, .Make = make, .Column = column, .NewValue = value})
                    End Sub
        dodaj(New tblUserGroupsTableAdapter, ds.tblUserGroups, Function() Rad(ds.tblUserGroups, "UserGroup", "Grupa", "Administracija", True), "Pregled", True)
        dodaj(New tblAppUsersTableAdapter, ds.tblAppUsers, Function() Rad(ds.tblAppUsers, "Ime", "Ana", "Prezime", "Anić", "username", "ana", "password", "x", "Aktivan", True, "Jezik", "Hrvatski", "ID_UserGroup", id(0)), "Telefon", "01 234")
        dodaj(New tblDrzavaTableAdapter, ds.tblDrzava, Function() Rad(ds.tblDrzava, "Drzava", "Hrvatska", "DrzavaSkraceno", "HR"), "PozivniBroj", "385")
        dodaj(New tblGradTableAdapter, ds.tblGrad, Function() Rad(ds.tblGrad, "ID_Drzava", id(2), "NazivGrada", "Zagreb", "PozivniBroj", "1"), "NazivGrada", "Split")
        dodaj(New tblDjelatnostTableAdapter, ds.tblDjelatnost, Function() Rad(ds.tblDjelatnost, "NazivDjelatnosti", "Trgovina"), "NazivDjelatnosti", "Usluge")
        dodaj(New tblKategorijaKontaktiTableAdapter, ds.tblKategorijaKontakti, Function() Rad(ds.tblKategorijaKontakti, "KategorijaNaziv", "Ponuda"), "KategorijaNaziv", "Upit")
        dodaj(New tblProgramiTableAdapter, ds.tblProgrami, Function() Rad(ds.tblProgrami, "ProgramNaziv", "CRM"), "ProgramNaziv", "ERP")
        ' The partner refers to step 2 (country), step 3 (city) and step 4 (activity).
        dodaj(New tblPartnerTableAdapter, ds.tblPartner, Function() Rad(ds.tblPartner, "NazivFirme", "Firma d.o.o.", "ID_Drzava", id(2), "ID_Grad", id(3), "ID_Djelatnost", id(4), "Dobavljac", False, "Kupac", True, "Obrt", False), "Napomena", "stalni kupac")
        dodaj(New tblPartnerKontaktOsobaTableAdapter, ds.tblPartnerKontaktOsoba, Function() Rad(ds.tblPartnerKontaktOsoba, "ID_Partner", id(7), "Ime", "Iva", "Prezime", "Ivić", "Aktivna", True), "Email", "iva@firma.hr")
        ' The contact refers to the partner (7), the user (1), the category (5) and the program
        ' (6).
        dodaj(New tblKontaktiTableAdapter, ds.tblKontakti, Function() Rad(ds.tblKontakti, "NazivProjekta", "Projekt", "PartnerID", id(7), "PratiDjelatnikID", id(1), "KategorijaID", id(5), "ProgramID", id(6), "DatumZadnjegKontakta", #5/7/2024 10:30:00 AM#), "DatumSljedecegKontakta", #6/1/2024#)
        ' Links contact 9 to contact person 8.
        dodaj(New tblOsobeKontaktiTableAdapter, ds.tblOsobeKontakti, Function() Rad(ds.tblOsobeKontakti, "IDkontakta", id(9), "ID_PartnerKontaktOsoba", id(8)), "Napomena", "nazvati")
        dodaj(New tbkBiljeskeKontaktiTableAdapter, ds.tbkBiljeskeKontakti, Function() Rad(ds.tbkBiljeskeKontakti, "ID_kontakta", id(9), "Datum", #5/7/2024#, "BiljeskaKontakta", "Poslana ponuda"), "BiljeskaKontakta", "Ponuda prihvaćena")
        dodaj(New tblVELLELOROsnovnoTableAdapter, ds.tblVELLELOROsnovno, Function() Rad(ds.tblVELLELOROsnovno, "KratkiNazivFirme", "Moja firma", "LogotipFirme", New Byte() {1, 2, 3}, "Jezik", "Hrvatski"), "LogotipFirme", New Byte() {9, 8, 7, 6})
        dodaj(New tblLicTableAdapter, ds.tblLic, Function() Rad(ds.tblLic, "Naziv", "PC1", "Identitet", "A-1"), "Identitet", "B-2")
        Return k
    End Function

    ' Adds and saves every row of the chain; each comes back with its new identity.
    Private Shared Function Spremi(ds As VELLELOR_DatabaseDataSet) As List(Of Korak)
        Dim k As List(Of Korak) = Lanac(ds)
        For Each s In k
            ' Make runs only now, after every earlier step has been saved, so its id() calls see
            ' database identities.
            s.Row = s.Make()
            ' Update inserts the Added row. The assertions below require the row to carry its new
            ' identity afterwards.
            s.Adapter.Update(s.Table)
            ' Convert.ToInt64 accepts whichever integer type the key column has. The table name
            ' labels a failure.
            Assert.True(Convert.ToInt64(s.Row(0)) > 0, s.Table.TableName)
            ' Compares every column of the in-memory row with the database copy, so a column the
            ' insert drops or alters fails here.
            Assert.Equal(s.Row.ItemArray, ReadBack(s, s.Row(0)).ItemArray)
        Next
        Return k
    End Function

    <Fact>
    Public Sub EachAdapterReadsBackWhatItWrote()
        Dim ds As New VELLELOR_DatabaseDataSet()
        Dim k As List(Of Korak) = Spremi(ds)
        For Each s In k
            ' Changes one column per table, which leaves the row Modified so the next Update sends
            ' an update.
            s.Row(s.Column) = s.NewValue
            s.Adapter.Update(s.Table)
            Assert.Equal(s.NewValue, ReadBack(s, s.Row(0))(s.Column))
        Next

        ' The read-only adapters the forms fill from the views.
        Dim partnerId As Long = CLng(k(7).Row(0)), osobaId As Long = CLng(k(8).Row(0))
        Dim lista As New VELLELOR_DatabaseDataSet.viewKontaktPartnerListDataTable
        ' Call is needed to invoke a method directly on a New expression as a statement.
        Call New viewKontaktPartnerListTableAdapter().Fill(lista)
        Assert.Equal("Firma d.o.o.", lista.FindByID_Partner(partnerId).NazivFirme)
        Dim osobe As New VELLELOR_DatabaseDataSet.viewKontaktOsobaPartnerDataTable
        Dim view As New viewKontaktOsobaPartnerTableAdapter()
        view.FillBy(osobe, partnerId)
        Assert.Equal("iva@firma.hr", osobe.Single().Email)
        ' The calling code comes from the country row changed in the update loop above, not from
        ' the person's own table.
        Assert.Equal("385", osobe.Single().PozivniBroj)
        view.FillById(osobe, osobaId)
        Assert.Equal(osobaId, osobe.Single().ID_PartnerKontaktOsoba)

        ' As FormPartner saves: a new partner and its new contact person, partner first; the
        ' partner's new identity reaches the person's row before the person is inserted.
        Dim partner As DataRow = Rad(ds.tblPartner, "NazivFirme", "Drugi", "ID_Drzava", k(2).Row(0), "ID_Grad", k(3).Row(0), "ID_Djelatnost", k(4).Row(0))
        ' partner(0) is the key the partner has before it is saved.
        Dim osoba As DataRow = Rad(ds.tblPartnerKontaktOsoba, "ID_Partner", partner(0), "Prezime", "Horvat", "Aktivna", True)
        ' Selecting only Added rows keeps rows saved earlier in the chain out of this Update. The
        ' partner goes before the person.
        k(7).Adapter.Update(ds.tblPartner.Select(Nothing, Nothing, DataViewRowState.Added))
        k(8).Adapter.Update(ds.tblPartnerKontaktOsoba.Select(Nothing, Nothing, DataViewRowState.Added))
        ' By now partner(0) holds the identity the database assigned.
        Dim noviPartner As Long = CLng(partner(0))
        view.FillBy(osobe, noviPartner)
        Assert.Equal("Horvat", osobe.Single().Prezime)
        partner.Delete()
        ' The person table is saved before the partner table, the reverse of insert order, so a
        ' child row marked deleted goes before its parent.
        k(8).Adapter.Update(ds.tblPartnerKontaktOsoba)
        k(7).Adapter.Update(ds.tblPartner)

        ' Reverse order deletes children before their parents.
        For Each s In Enumerable.Reverse(k)
            ' The key is taken before Delete because a deleted row's current values can no longer
            ' be read.
            Dim key As Object = s.Row(0)
            s.Row.Delete()
            s.Adapter.Update(s.Table)
            Assert.Null(ReadBack(s, key))
        Next
    End Sub

    ' A contact's person is shown as title, first name, surname and position; here without a title.
    <Fact>
    Public Sub AContactsPersonIsNamedWithTheFirstName()
        ' With constraints off, rows whose keys point at no parent rows can be added to the view's
        ' table.
        Dim ds As New VELLELOR_DatabaseDataSet() With {.EnforceConstraints = False}
        Dim osoba As DataRow = Rad(ds.vievOsobeKontaktiKontakti, "IDkontakta", 1L, "ID_PartnerKontaktOsoba", 1L, "ID_Partner", 1L, "Ime", "Iva", "Prezime", "Ivić", "Aktivna", True)
        ' Nothing is saved, so ImePrezime is computed by the DataTable itself from the other
        ' columns.
        Assert.Equal("Iva Ivić", osoba("ImePrezime"))
    End Sub

    <Fact>
    Public Sub UpdatingARowChangedMeanwhileRaisesConcurrencyException()
        ' Two separate DataSets play two users holding copies of the same row.
        Dim prvi As New VELLELOR_DatabaseDataSet(), drugi As New VELLELOR_DatabaseDataSet()
        Dim adapter As New tblDrzavaTableAdapter()
        Dim row As DataRow = Rad(prvi.tblDrzava, "Drzava", "Slovenija", "DrzavaSkraceno", "SI")
        adapter.Update(prvi.tblDrzava)
        ' The second copy is loaded after the insert, so its original values are the inserted
        ' ones.
        adapter.Fill(drugi.tblDrzava)
        row("PozivniBroj") = "386"
        ' Returns the count of rows affected; the database row now differs from the second copy's
        ' originals.
        Assert.Equal(1, adapter.Update(prvi.tblDrzava))
        drugi.tblDrzava.FindByID_Drzava(CLng(row(0))).Drzava = "Slovenia"
        ' The second copy's update matches no row, because the row changed after it was loaded, so
        ' zero rows are affected and ADO.NET raises DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(drugi.tblDrzava))
    End Sub

End Class
