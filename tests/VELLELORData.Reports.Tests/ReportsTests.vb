Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms
Imports VELLELOR.Data

' 002's reports as the main window (frmPocetna) opens them from its Izvještaji menu, on entered data in
' the SQL Server stand-in: each holds the rows the main window's filters select, with the filter in its
' header. Each test gets a new main window.
Public Class ReportsTests
    Implements IDisposable

    ''' <summary>
    ''' Identities of the entered rows, keyed by country code ("HR", "SI"), partner ("Alfa",
    ''' "Beta"), contact person's first name ("Iva", "Jan"), user ("Ana", "Marko") and project
    ''' ("Prvi", "Drugi", "Treci"); shared so every test instance reads the ids of the one data set.
    ''' </summary>
    Private Shared ReadOnly id As New Dictionary(Of String, Long)
    Private Shared ReadOnly podaci As New Lazy(Of Boolean)(AddressOf Unesi)
    Private ReadOnly pocetna As frmPocetna

    ' Alfa (Croatia, contact person Iva Ivić) and Beta (Slovenia, Jan Novak); Ana's contacts "Prvi"
    ' (overdue, with Iva and a note) and "Drugi" (in two days), Marko's "Treci" (in three days).
    Private Shared Function Unesi() As Boolean
        Global.VELLELOR.Data.My.MySettings.Default.Item("VELLELOR_DatabaseConnectionString") = StandIn.ConnectionString()
        Exec("INSERT INTO tblVELLELOROsnovno (KratkiNazivFirme) VALUES (N'Moja firma')")
        id("HR") = Exec("INSERT INTO tblDrzava (Drzava, DrzavaSkraceno) VALUES (N'Hrvatska', N'HR')")
        id("SI") = Exec("INSERT INTO tblDrzava (Drzava, DrzavaSkraceno) VALUES (N'Slovenija', N'SI')")
        Dim djelatnost As Long = Exec("INSERT INTO tblDjelatnost (NazivDjelatnosti) VALUES (N'Trgovina')")
        ' Each entry splits on ':' into partner, country key, person's first name and surname;
        ' "Alfa:HR:Iva:Ivić" gives partner "Alfa d.o.o." with a city in id("HR")'s country and an
        ' active person Iva Ivić kept as id("Iva").
        For Each p In {"Alfa:HR:Iva:Ivić", "Beta:SI:Jan:Novak"}
            Dim v As String() = p.Split(":"c)
            Dim grad As Long = Exec("INSERT INTO tblGrad (ID_Drzava, NazivGrada) VALUES (@p0, N'Grad')", id(v(1)))
            id(v(0)) = Exec("INSERT INTO tblPartner (NazivFirme, ID_Drzava, ID_Grad, ID_Djelatnost) VALUES (@p0, @p1, @p2, @p3)", v(0) & " d.o.o.", id(v(1)), grad, djelatnost)
            id(v(2)) = Exec("INSERT INTO tblPartnerKontaktOsoba (ID_Partner, Ime, Prezime, Aktivna) VALUES (@p0, @p1, @p2, 1)", id(v(0)), v(2), v(3))
        Next
        ' One group with Izvjestaji = 1 serves both users.
        Dim grupa As Long = Exec("INSERT INTO tblUserGroups (UserGroup, Izvjestaji) VALUES (N'User', 1)")
        For Each ime In {"Ana", "Marko"}
            ' @p0 fills both Ime and username; the surname Horvat is what the header "Employee in
            ' charge = Ana Horvat" checks.
            id(ime) = Exec("INSERT INTO tblAppUsers (Ime, Prezime, username, password, Aktivan, Jezik, ID_UserGroup) VALUES (@p0, N'Horvat', @p0, N'x', 1, N'English', @p1)", ime, grupa)
        Next
        Dim kategorija As Long = Exec("INSERT INTO tblKategorijaKontakti (KategorijaNaziv) VALUES (N'Ponuda')")
        Dim program As Long = Exec("INSERT INTO tblProgrami (ProgramNaziv) VALUES (N'CRM')")
        ' Project, partner key, user key and the next-contact date as a day offset from today:
        ' Prvi at -3 is overdue, and a 7-day window from today for Ana holds only Drugi (+2),
        ' since Treci (+3) is Marko's.
        For Each k In {"Prvi:Alfa:Ana:-3", "Drugi:Beta:Ana:2", "Treci:Alfa:Marko:3"}
            Dim v As String() = k.Split(":"c)
            id(v(0)) = Exec("INSERT INTO tblKontakti (NazivProjekta, PartnerID, PratiDjelatnikID, KategorijaID, ProgramID, DatumSljedecegKontakta) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                            v(0), id(v(1)), id(v(2)), kategorija, program, Date.Today.AddDays(CInt(v(3))))
        Next
        ' Only Prvi gets a person and a note; the contact list test finds them as a line starting
        ' "Iva Ivić" and one ending "Poslana ponuda".
        Exec("INSERT INTO tblOsobeKontakti (IDkontakta, ID_PartnerKontaktOsoba) VALUES (@p0, @p1)", id("Prvi"), id("Iva"))
        Exec("INSERT INTO tbkBiljeskeKontakti (ID_kontakta, Datum, BiljeskaKontakta) VALUES (@p0, @p1, N'Poslana ponuda')", id("Prvi"), Date.Today)
        ' The value only gives the Lazy something to hold.
        Return True
    End Function

    ' The main window as frmGlavna opens it for Ana, with the right to reports.
    Public Sub New()
        ' Forces the data in before the window reads its settings.
        Dim unused As Boolean = podaci.Value
        ' The window filters and heads its reports by this user.
        Global.VELLELOR.Data.My.MySettings.Default.UserID = id("Ana")
        frmPocetna.Izvjestaji = True
        ' Both shared members are set before the default instance is first read on the next line.
        frmPocetna.anycursor = New AniCursor()
        ' Reading the My.Forms default instance creates the window when none is held.
        pocetna = Global.VELLELOR.Data.My.MyProject.Forms.frmPocetna
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Dropping the default instance makes the next test's constructor build a new window, so
        ' no filter state carries over between tests.
        Global.VELLELOR.Data.My.MyProject.Forms.frmPocetna = Nothing
    End Sub

    ' Clicks the item; the Reports form it opens runs the command given, writes its report as text
    ' and closes. Returns the report's lines.
    Private Function Izvjestaj(item As ToolStripItem, Optional naredba As Action(Of Global.VELLELOR.Data.Reports) = Nothing) As String()
        ' An empty temporary file whose name the export writes to.
        Dim datoteka As String = Path.GetTempFileName()
        ' The file is read as soon as PerformClick returns, so the export has to happen in this
        ' Idle handler while the Reports form is open.
        Dim izvoz As EventHandler =
            Sub(s, e)
                ' ToList takes a copy because Close changes OpenForms during the loop.
                For Each r In Application.OpenForms.OfType(Of Global.VELLELOR.Data.Reports)().ToList()
                    ' The command runs before the export, so a page change it makes is in the
                    ' exported text.
                    If naredba IsNot Nothing Then naredba(r)
                    ' Single throws unless the form holds exactly one viewer.
                    Dim viewer As CrystalReportViewer = r.Controls.OfType(Of CrystalReportViewer)().Single()
                    ' The text export puts cells between tabs, which Redovi depends on.
                    CType(viewer.ReportSource, ReportDocument).Export(New ExportOptions With {.DiskFileName = datoteka, .ExportFormatType = ExportFormatType.Text})
                    r.Close()
                Next
            End Sub
        ' Removed in Finally so that a failing click leaves no handler firing in later tests.
        AddHandler Application.Idle, izvoz
        Try
            item.PerformClick()
        Finally
            RemoveHandler Application.Idle, izvoz
        End Try
        ' If no export ran, the file stays empty and the assertions fail.
        Return File.ReadAllLines(datoteka)
    End Function

    ''' <summary>
    ''' Returns the asked names found as a whole tab-bounded cell, in the order asked; a line with a
    ''' tab, then "Drugi", then a tab yields {"Drugi"}, and a name inside other text is not counted.
    ''' </summary>
    Private Shared Function Redovi(lines As String(), ParamArray projekti() As String) As String()
        Return projekti.Where(Function(p) lines.Any(Function(l) l.Contains(vbTab & p & vbTab))).ToArray()
    End Function

    <Fact>
    Public Sub ContactsForAPeriodHoldTheEmployeesContactsInThePeriod()
        ' Employee Ana and next-contact dates from today over 7 days; Filtriraj applies the
        ' filters before the report reads them.
        pocetna.FilterDjelatnikComboBox.SelectedValue = id("Ana")
        pocetna.fltPratiDjelatnikButton.Checked = True
        pocetna.fltDSKButton.Checked = True
        pocetna.FilterDatumSljedecegKontaktaDateTimePickerEx.Datum = Date.Today
        pocetna.DanaSComboBox.Text = "7"
        pocetna.FiltrirajButtonn.PerformClick()
        Dim lines As String() = Izvjestaj(pocetna.KontaktiZaPeriodMenuItem)
        Assert.Equal({"Drugi"}, Redovi(lines, "Prvi", "Drugi", "Treci"))
        ' The period header is from today to today + 7, in the culture's default date format.
        Assert.Contains(Date.Today & "  -  " & Date.Today.AddDays(7), lines)
        Assert.Contains("Employee in charge = Ana Horvat", lines)
    End Sub

    <Fact>
    Public Sub OverdueContactsHoldThosePastTheirNextDate()
        ' Only the overdue filter is turned on here.
        pocetna.fltNeobavljeniKButton.Checked = True
        pocetna.FiltrirajButtonn.PerformClick()
        Dim lines As String() = Izvjestaj(pocetna.NeobavljeniKontaktiToolStripMenuItem)
        Assert.Equal({"Prvi"}, Redovi(lines, "Prvi", "Drugi", "Treci"))
        Assert.Contains("Overdue contacts = Yes", lines)
    End Sub

    ' The page box emptied and left keeps the report on its page.
    <Fact>
    Public Sub AnEmptiedPageBoxKeepsThePage()
        pocetna.fltNeobavljeniKButton.Checked = True
        pocetna.FiltrirajButtonn.PerformClick()
        Dim lines As String() = Izvjestaj(pocetna.NeobavljeniKontaktiToolStripMenuItem,
            Sub(r)
                r.txtPosition.Text = ""
                ' OnLeave is protected, so it is called through reflection to act as if the
                ' emptied box lost focus.
                GetType(ToolStripControlHost).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(r.txtPosition, {EventArgs.Empty})
            End Sub)
        Assert.Equal({"Prvi"}, Redovi(lines, "Prvi", "Drugi", "Treci"))
    End Sub

    ' A block of PageSizeKontakti contacts at a time, one contact a page, each with its persons and notes.
    <Fact>
    Public Sub ContactListPagesThePartnersContactsInBlocks()
        ' Turned off so the employee filter does not drop Marko's Treci.
        pocetna.fltPratiDjelatnikButton.Checked = False
        pocetna.FilterPartnerComboBox.SelectedValue = id("Alfa")
        pocetna.fltPartnerButton.Checked = True
        pocetna.FiltrirajButtonn.PerformClick()
        Dim lines As String() = Izvjestaj(pocetna.PopisKontakataToolStripMenuItem)
        Assert.Equal({"Prvi", "Treci"}, Redovi(lines, "Prvi", "Drugi", "Treci"))
        Assert.Contains("Partner = Alfa d.o.o.", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("Iva Ivić" & vbTab))
        Assert.Contains(lines, Function(l) l.EndsWith(vbTab & "Poslana ponuda"))

        ' With blocks of one contact, the next block after Prvi holds only Treci, and the
        ' assertion below shows the filter header is absent there.
        pocetna.PageSizeKontakti = 1
        pocetna.FiltrirajButtonn.PerformClick()
        lines = Izvjestaj(pocetna.PopisKontakataToolStripMenuItem, Sub(r) r.btnNextBlok.PerformClick())
        Assert.Equal({"Treci"}, Redovi(lines, "Prvi", "Drugi", "Treci"))
        Assert.DoesNotContain("Partner = Alfa d.o.o.", lines)
    End Sub

    ''' <summary>
    ''' The address book is checked by partner name and the contact-person phone book by first-name
    ''' and surname cells; for SI, Jan Novak is found and Iva Ivić is not.
    ''' </summary>
    <Theory>
    <InlineData(True, "HR", "Alfa d.o.o.", "Beta d.o.o.")>
    <InlineData(False, "SI", vbTab & "Jan" & vbTab & "Novak", vbTab & "Iva" & vbTab & "Ivić")>
    Public Sub PartnerReportsHoldTheCountrysPartners(adresar As Boolean, drzava As String, ima As String, nema As String)
        ' The partners tab is selected before its country filter is set and applied.
        pocetna.TabControl.SelectedTab = pocetna.PartneriTabPage
        pocetna.btnFilterDrzava.Checked = True
        pocetna.FilterDrzavaPComboBox.SelectedValue = id(drzava)
        pocetna.FiltrirajButtonn.PerformClick()
        Dim lines As String() = Izvjestaj(If(adresar, pocetna.AdresarPartneraMenuItem, pocetna.ImenikKontaktosobaMenuItem1))
        Assert.Contains(lines, Function(l) l.Contains(ima))
        Assert.DoesNotContain(lines, Function(l) l.Contains(nema))
        Assert.Contains("Country = " & If(drzava = "HR", "Hrvatska", "Slovenija"), lines)
    End Sub
End Class
