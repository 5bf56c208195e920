Imports VELLELOR.Data

' 002's main window (frmPocetna) and the dialogs it opens, as frmGlavna shows it after login, on
' data in the SQL Server stand-in. Each test gets a new main window.
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Maps short keys to the IDs that Exec returned on insert: country code, city, partner,
    ''' contact person's first name, employee, project, category and program. It is shared by every
    ''' test, since the data is seeded once.
    ''' </summary>
    Private Shared ReadOnly id As New Dictionary(Of String, Long)
    ''' <summary>
    ''' The Lazy runs Unesi only on the first read of Value. Tests that add rows delete them again,
    ''' and the shared seed stays as these assertions expect.
    ''' </summary>
    Private Shared ReadOnly podaci As New Lazy(Of Boolean)(AddressOf Unesi)
    Private ReadOnly pocetna As frmPocetna

    ' Partners Alfa (Croatia, Zagreb, customer) and Beta (Slovenia, Ljubljana, supplier), each with a
    ' contact person; employees Ana and Marko; Ana's contacts Prvi (overdue), Drugi (in two days),
    ' Marko's Treci (no next date).
    Private Shared Function Unesi() As Boolean
        ' The setting is pointed at StandIn.ConnectionString() before any insert, so code reading
        ' this setting connects to the same database that Exec writes.
        Global.VELLELOR.Data.My.MySettings.Default.Item("VELLELOR_DatabaseConnectionString") = StandIn.ConnectionString()
        Exec("INSERT INTO tblVELLELOROsnovno (KratkiNazivFirme) VALUES (N'Moja firma')")
        Dim djelatnost As Long = Exec("INSERT INTO tblDjelatnost (NazivDjelatnosti) VALUES (N'Trgovina')")
        ' Each entry splits on ':' into name, country, city, person's first name, surname,
        ' customer flag and supplier flag. For example, "Alfa:HR:Zagreb:Iva:Ivić:1:0" gives Alfa
        ' as a customer (v(5) = "1" is True) and not a supplier.
        For Each p In {"Alfa:HR:Zagreb:Iva:Ivić:1:0", "Beta:SI:Ljubljana:Jan:Novak:0:1"}
            Dim v As String() = p.Split(":"c)
            ' The code fills both Drzava and DrzavaSkraceno, so the country's name is "HR" or
            ' "SI". Later tests find and show countries by these names.
            id(v(1)) = Exec("INSERT INTO tblDrzava (Drzava, DrzavaSkraceno) VALUES (@p0, @p0)", v(1))
            id(v(2)) = Exec("INSERT INTO tblGrad (ID_Drzava, NazivGrada) VALUES (@p0, @p1)", id(v(1)), v(2))
            id(v(0)) = Exec("INSERT INTO tblPartner (NazivFirme, ID_Drzava, ID_Grad, ID_Djelatnost, Kupac, Dobavljac, Obrt, PostanskiBroj) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 0, N'10000')",
                            v(0), id(v(1)), id(v(2)), djelatnost, v(5) = "1", v(6) = "1")
            id(v(3)) = Exec("INSERT INTO tblPartnerKontaktOsoba (ID_Partner, Ime, Prezime, Aktivna) VALUES (@p0, @p1, @p2, 1)", id(v(0)), v(3), v(4))
        Next
        ' The three groups the installer makes.
        Dim grupa As Long = Exec("INSERT INTO tblUserGroups (UserGroup, Administracija, Pregled, Izmjena, Dodavanje, Brisanje, Izvjestaji) VALUES (N'Administrator', 1, 1, 1, 1, 1, 1)")
        Exec("INSERT INTO tblUserGroups (UserGroup, Administracija, Pregled, Izmjena, Dodavanje, Brisanje, Izvjestaji) VALUES (N'User', 0, 1, 1, 1, 1, 1)")
        Exec("INSERT INTO tblUserGroups (UserGroup, Administracija, Pregled, Izmjena, Dodavanje, Brisanje, Izvjestaji) VALUES (N'Supervizor', 0, 1, 1, 1, 1, 1)")
        For Each ime In {"Ana", "Marko"}
            id(ime) = Exec("INSERT INTO tblAppUsers (Ime, Prezime, username, password, Aktivan, Jezik, ID_UserGroup) VALUES (@p0, N'Horvat', @p0, N'x', 1, N'English', @p1)", ime, grupa)
        Next
        id("Trgovina") = djelatnost
        id("Ponuda") = Exec("INSERT INTO tblKategorijaKontakti (KategorijaNaziv) VALUES (N'Ponuda')")
        id("CRM") = Exec("INSERT INTO tblProgrami (ProgramNaziv) VALUES (N'CRM')")
        ' The fourth field is a day offset from today for the next contact date, and an empty
        ' field gives DBNull. Prvi is due today−3, Drugi today+2, and Treci has no date. CObj
        ' gives the If expression a common Object type for DBNull and Date.
        For Each k In {"Prvi:Alfa:Ana:-3", "Drugi:Beta:Ana:2", "Treci:Alfa:Marko:"}
            Dim v As String() = k.Split(":"c)
            id(v(0)) = Exec("INSERT INTO tblKontakti (NazivProjekta, PartnerID, PratiDjelatnikID, KategorijaID, ProgramID, DatumSljedecegKontakta) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                            v(0), id(v(1)), id(v(2)), id("Ponuda"), id("CRM"), If(v(3) = "", CObj(DBNull.Value), Date.Today.AddDays(CInt(v(3)))))
        Next
        Return True
    End Function

    ' The main window as frmGlavna opens it for Ana with every right.
    Public Sub New()
        ' Reading Value seeds the database on the first construction. The Boolean itself is not
        ' used.
        Dim unused As Boolean = podaci.Value
        Dim postavke = Global.VELLELOR.Data.My.MySettings.Default
        ' Settings and the rights below are shared. They are reset here for every test, so a test
        ' that changed them cannot leak its state into the next.
        postavke.UserID = id("Ana")
        postavke.fltDjelatnik = False
        postavke.fltDSK = False
        postavke.fltNeobavljeno = False
        postavke.fltNeplanirano = False
        postavke.fltBrojDana = 7
        frmPocetna.Administracija = True
        frmPocetna.Dodavanje = True
        frmPocetna.Izmjene = True
        frmPocetna.Brisanje = True
        frmPocetna.Izvjestaji = True
        frmPocetna.anycursor = New AniCursor()
        ' Reading the My.Forms default instance creates a new frmPocetna whenever it was set to
        ' Nothing. Dispose does exactly that, so each test gets a fresh window.
        pocetna = Global.VELLELOR.Data.My.MyProject.Forms.frmPocetna
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' These sort orders are restored because SortingReordersContactsAndPartners changes them.
        ' Without this, the next window would load in another order and break order assertions
        ' such as {"Treci", "Prvi", "Drugi"}.
        frmPocetna.KontaktSort = " ORDER BY DatumSljedecegKontakta, IDkontakta"
        frmPocetna.PartnerSort = " ORDER BY NazivFirme, ID_Partner, Drzava, NazivGrada, NazivDjelatnosti, Obrt DESC, Kupac DESC, Dobavljac DESC"
        ' A country filter left on gives the next new partner its country.
        frmPocetna._Drzava = 0
        Global.VELLELOR.Data.My.MyProject.Forms.frmPocetna = Nothing
    End Sub

    ' Runs klik; when the dialog of type T it opens is up, fills it and closes it.
    Private Shared Sub Dijalog(Of T As Form)(klik As Action, popuni As Action(Of T))
        ' gotovo records that popuni has run. ostao records that the dialog was still visible
        ' afterwards and had to be closed here.
        Dim gotovo As Boolean = False, ostao As Boolean = False
        Dim radi As EventHandler =
            Sub(s, e)
                Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                ' A modal ShowDialog runs its own message loop, which raises Application.Idle, so
                ' this handler runs while klik is still blocked. gotovo stops a second run on
                ' later Idle events, for example those raised by a nested dialog's loop.
                If f Is Nothing OrElse gotovo OrElse Not f.Visible Then Return
                gotovo = True
                popuni(f)
                ' Closing here also ends a modal loop so that klik can return. ostao is then
                ' asserted False, so popuni must close the dialog itself by saving or cancelling.
                If f.Visible Then ostao = True : f.Close()
            End Sub
        AddHandler Application.Idle, radi
        Try
            klik()
            ' A form shown without ShowDialog is filled at once, or waited for.
            radi(Nothing, EventArgs.Empty)
            For i = 1 To 100
                If gotovo Then Exit For
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Next
        Finally
            ' The handler is removed even on failure, so later Idle events cannot fill forms in
            ' other tests.
            RemoveHandler Application.Idle, radi
        End Try
        Assert.True(gotovo, GetType(T).Name)
        Assert.False(ostao, GetType(T).Name & " stayed open")
    End Sub

    Private Shared Sub Dijalog(Of T As Form)(item As ToolStripItem, popuni As Action(Of T))
        Dijalog(Of T)(AddressOf item.PerformClick, popuni)
    End Sub

    ' Runs klik and answers Yes (the first button) to the question it asks.
    Private Shared Sub Da(klik As Action)
        ' A result that is not Nothing proves a message box appeared and was answered.
        Assert.NotNull(Poruka(klik))
    End Sub

    ' Runs klik and answers the messages it shows with the first button; returns the first one's
    ' text (Nothing when none was shown).
    Private Shared Function Poruka(klik As Action) As String
        Dim tekst As String = Nothing
        Dim radi As EventHandler =
            Sub(s, e)
                ' Message boxes are recognised by a type name containing "MessageBox", not by one
                ' fixed type.
                Dim f As Form = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.GetType().Name.Contains("MessageBox"))
                If f Is Nothing Then Return
                ' Only the first box's text is kept, read from the private msgbox_text field.
                ' Every later box is still answered.
                If tekst Is Nothing Then tekst = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.Controls.OfType(Of Button)().First().PerformClick()
            End Sub
        AddHandler Application.Idle, radi
        Try
            ' There is no waiting loop, so only boxes shown modally during klik are answered. A
            ' box opened after klik returns leaves tekst as Nothing.
            klik()
        Finally
            RemoveHandler Application.Idle, radi
        End Try
        Return tekst
    End Function

    ' Types or picks a value as a user does: the control gets the focus first, so the one left
    ' before it is validated.
    ' Types into a combo box's text as a user does (Mono's own text box; setting Text would select
    ' the item at once).
    Private Shared Sub Utipkaj(kombo As ComboBox, tekst As String)
        kombo.Focus()
        ' This relies on the runtime's ComboBox having a private textbox_ctrl field.
        CType(GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(kombo), TextBox).Text = tekst
    End Sub

    Private Shared Sub Polje(c As Control, v As Object)
        c.Focus()
        ' A value that is not a String counts as a key, such as id("Alfa") as a Long, and is
        ' chosen by SelectedValue. A String is typed as the control's Text.
        If TypeOf c Is ComboBox AndAlso Not TypeOf v Is String Then CType(c, ComboBox).SelectedValue = v Else c.Text = CStr(v)
    End Sub

    Private Function Projekti() As String()
        ' Names come in the order of the loaded page of viewKontakti, which is what the order
        ' assertions compare.
        Return pocetna.VELLELOR_DatabaseDataSet.viewKontakti.Select(Function(r) r.NazivProjekta).ToArray()
    End Function

    Private Function Partneri() As String()
        Return pocetna.m_PartnerListCopy.Cast(Of String)().ToArray()
    End Function

    Private Function Izraz(polje As String) As String
        ' Reads a private field of the main window, such as FilterExpr, as text so that the built
        ' conditions can be compared.
        Return GetType(frmPocetna).GetField(polje, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pocetna).ToString()
    End Function

    Private Sub Kontakt(naziv As String)
        ' m_KontaktiListCopyNP keeps names in navigator order, so the index of a name is its
        ' navigator position. A name that is not in the list gives -1.
        pocetna.bsKontaktiNavigator.Position = pocetna.m_KontaktiListCopyNP.IndexOf(naziv)
    End Sub

    <Fact>
    Public Sub ContactListPagesColoursAndCounts()
        ' The default order is DatumSljedecegKontakta, then IDkontakta. Treci has no date and
        ' comes first, since SQL Server sorts NULL first in ascending order, then Prvi at today−3
        ' and Drugi at today+2.
        Assert.Equal({"Treci", "Prvi", "Drugi"}, Projekti())
        ' These counts are set when the window is built, before Show. Prvi is the one overdue
        ' contact of three, Treci the one of three without a date, and Prvi the overdue one of
        ' Ana's two.
        Assert.Equal({"1/3", "1/3", "1/2"}, {pocetna.lblSKSviNeob.Text, pocetna.lblSKSviNepl.Text, pocetna.lblSKDjelNeob.Text})
        pocetna.Show()
        ' Pumping messages for about a second lets the grid paint, which sets the cell colours
        ' checked below.
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        ' Row 1 is Prvi. Its −3 days gives LightPink.
        Assert.Equal(Drawing.Color.LightPink, pocetna.dgvKontakti.Item("dvgDanaDo", 1).Style.BackColor)
        Assert.Equal(-3, CInt(pocetna.dgvKontakti.Item("dvgDanaDo", 1).Value))
        Assert.Equal("Beta", pocetna.dgvKontakti.Item("dgvPartner", 2).FormattedValue)
        ' Due tomorrow: green like any later day.
        pocetna.dgvKontakti.Item("dgvDSK", 1).Value = Date.Today.AddDays(1)
        pocetna.dgvKontakti.Refresh()
        Assert.Equal(Drawing.Color.LightGreen, pocetna.dgvKontakti.Item("dvgDanaDo", 1).Style.BackColor)
        ' A page size of 2 over three contacts makes two pages, {Treci, Prvi} and {Drugi}.
        ' FiltrirajButtonn reloads with the new size.
        pocetna.PageSizeKontakti = 2
        pocetna.FiltrirajButtonn.PerformClick()
        Assert.Equal({"Treci", "Prvi"}, Projekti())
        ' Moving to the last row loads the next page, and the detail box follows the current row.
        pocetna.navKontakti_btnMoveLast.PerformClick()
        Assert.Equal({"Drugi"}, Projekti())
        Assert.Equal("Drugi", pocetna.txtNazivProjekta.Text)
        ' Moving back from the first row of page 2 loads page 1 and lands on its last row, Prvi.
        pocetna.navKontakti_btnMovePrevious.PerformClick()
        Assert.Equal({"Treci", "Prvi"}, Projekti())
        Assert.Equal("Prvi", pocetna.txtNazivProjekta.Text)
    End Sub

    <Fact>
    Public Sub ContactIsAddedEditedAndDeleted()
        ' A person of Treci, loaded by Treci's editor.
        Dim osoba As Long = Exec("INSERT INTO tblOsobeKontakti (IDkontakta, ID_PartnerKontaktOsoba) VALUES (@p0, @p1)", id("Treci"), id("Iva"))
        Dim pitanje As String = Nothing
        Kontakt("Treci")
        Dijalog(Of frmKontakti)(pocetna.navKontaktiEdit, Sub(f) f.ToolStripButton2.PerformClick())
        ' These are the shared defaults the add dialog starts from: no partner, category Ponuda,
        ' program CRM and employee Ana.
        frmPocetna._Partner1 = Nothing
        frmPocetna._Kategorija = id("Ponuda")
        frmPocetna._Program = id("CRM")
        frmPocetna._Djelatnik = id("Ana")
        Dijalog(Of frmKontakti)(pocetna.navKontaktiDodaj,
            Sub(f)
                ' As wide and high as its panels (the form sizes itself to them).
                Assert.Equal(New Drawing.Size(f.Panel1.Width, f.Panel1.Height + f.pnlKontakti.Height + f.pnlOsobe.Height + f.pnlBiljeske.Height) + f.Padding.Size, f.ClientSize)
                ' A new contact has no persons to lose when its partner is picked; it comes last.
                Polje(f.cbxPartner, id("Alfa"))
                ' Poruka catches any message raised while the project name is typed. The Null
                ' check below shows that picking a partner for a new contact asked nothing.
                pitanje = Poruka(Sub() Polje(f.cbxNazivProjekta, "Novi"))
                ' Today+9 is later than Drugi's today+2, and Treci's NULL sorts first, which is
                ' why the new contact comes last.
                f.dtpDatumSljedecegKontakta.Datum = Date.Today.AddDays(9)
                f.ToolStripButton2.PerformClick()
            End Sub)
        Assert.Null(pitanje)
        Assert.Equal(1, Broj("SELECT COUNT(*) FROM tblOsobeKontakti WHERE IDpodatka = @p0", osoba))
        ' The row is removed so that later tests see only the seed data.
        Exec("DELETE FROM tblOsobeKontakti WHERE IDpodatka = @p0", osoba)
        ' After the save, the main window moves to the contact just added.
        Assert.Equal("Novi", pocetna.txtNazivProjekta.Text)
        Dijalog(Of frmKontakti)(pocetna.navKontaktiEdit,
            Sub(f)
                ' A contact without notes can be edited.
                Assert.True(f.pnlKontakti.Enabled)
                Polje(f.cbxNazivProjekta, "Promijenjeni")
                f.ToolStripButton2.PerformClick()
            End Sub)
        Assert.Equal(1, Broj("SELECT COUNT(*) FROM tblKontakti WHERE NazivProjekta = N'Promijenjeni'"))
        Assert.Equal("Promijenjeni", pocetna.txtNazivProjekta.Text)
        Da(AddressOf pocetna.navKontaktiDelete.PerformClick)
        Assert.Equal(0, Broj("SELECT COUNT(*) FROM tblKontakti WHERE NazivProjekta = N'Promijenjeni'"))
        Assert.DoesNotContain("Promijenjeni", Projekti())
        ' The navigator (and its count) and the search lists hold exactly the other contacts.
        Assert.Equal({"Treci", "Prvi", "Drugi"}, pocetna.m_KontaktiListCopyNP.Cast(Of String)())
        Assert.Equal({id("Treci"), id("Prvi"), id("Drugi")}, pocetna.m_KontaktiListCopy.Cast(Of Long)())
        Assert.Equal({id("Treci"), id("Prvi"), id("Drugi")}, pocetna.bsKontaktiNavigator.Cast(Of Long)())
    End Sub

    <Fact>
    Public Sub ContactPersonAndNoteAreAddedAndDeleted()
        ' Prvi gets a note in the database directly. FiltrirajButtonn then reloads the window so
        ' that the note is read.
        Dim biljeska As Long = Exec("INSERT INTO tbkBiljeskeKontakti (ID_kontakta, Datum, BiljeskaKontakta) VALUES (@p0, @p1, N'Nazvati')", id("Prvi"), Date.Today)
        pocetna.FiltrirajButtonn.PerformClick()
        Kontakt("Treci")
        Dijalog(Of frmKontakti)(pocetna.navOsobeKontakti_btnAddNew,
            Sub(f)
                Polje(f.cbxPartnerKontaktOsoba, id("Iva"))
                Polje(f.txtNapomena, "nazvati")
                f.ToolStripButton2.PerformClick()
            End Sub)
        ' Persons are listed as surname followed by first name.
        Assert.Equal("Ivić Iva", pocetna.lbxOsobeKontakti.Text)
        ' The contact keeps its employee (its combo shows the contact's one, not the list's first).
        Assert.Equal(1, Broj("SELECT COUNT(*) FROM tblKontakti WHERE NazivProjekta = N'Treci' AND PratiDjelatnikID = @p0", id("Marko")))
        Dijalog(Of frmKontakti)(pocetna.navBiljeske_btnAddNew,
            Sub(f)
                f.dtpDatumBiljeske.Datum = Date.Today
                Polje(f.txtBiljeskaKontakta, "Poslana ponuda")
                f.ToolStripButton2.PerformClick()
            End Sub)
        Assert.Equal("Poslana ponuda", pocetna.txtBiljeskaKontakta.Text)
        ' The first note is listed at once, and the next contact, with a note of its own, opens.
        Assert.Equal(1, pocetna.lbxBiljeske.Items.Count)
        ' The next contact after Treci is Prvi, which has a note; moving back returns to Treci
        ' before Prvi's note is removed.
        pocetna.navKontakti_btnMoveNext.PerformClick()
        pocetna.navKontakti_btnMovePrevious.PerformClick()
        Exec("DELETE FROM tbkBiljeskeKontakti WHERE ID_BiljeskaKontakta = @p0", biljeska)
        ' While Treci has a person and a note, deleting it is disabled. Once both are deleted it
        ' is enabled again.
        Assert.False(pocetna.navKontaktiDelete.Enabled)
        Da(AddressOf pocetna.navBiljeskeDelete.PerformClick)
        Da(AddressOf pocetna.navOsobeKontaktiDelete.PerformClick)
        Assert.Equal(0, Broj("SELECT COUNT(*) FROM tbkBiljeskeKontakti") + Broj("SELECT COUNT(*) FROM tblOsobeKontakti"))
        Assert.True(pocetna.navKontaktiDelete.Enabled)
    End Sub

    ' Boxes bound to a list that is or becomes empty show nothing: a deleted only person's, and a
    ' partner's without persons (first after the partners' Refresh, again when it is picked, and in
    ' its editor).
    <Fact>
    Public Sub BoxesOfAnEmptyListShowNothing()
        ' Treci gets one person whose note is 'Zamjenik'. The test later deletes that person
        ' through the window.
        Exec("INSERT INTO tblOsobeKontakti (IDkontakta, ID_PartnerKontaktOsoba, Napomena) VALUES (@p0, @p1, N'Zamjenik')", id("Treci"), id("Iva"))
        ' Aaa has no contact persons, and by name it sorts before Alfa and Beta, so the partners'
        ' Refresh lands on it first.
        Dim partner As Long = Exec("INSERT INTO tblPartner (NazivFirme, ID_Drzava, ID_Grad, ID_Djelatnost, Kupac, Dobavljac, Obrt) VALUES (N'Aaa', @p0, @p1, @p2, 0, 0, 0)", id("HR"), id("Zagreb"), id("Trgovina"))
        Try
            pocetna.Show()
            pocetna.TabControl.SelectedTab = pocetna.PartneriTabPage
            pocetna.ToolStripButton2.PerformClick()
            Assert.Equal({"Aaa", "", ""}, {pocetna.txtNazivFirme.Text, pocetna.TextBox9.Text, pocetna.txtPKEmail.Text})
            ' Find gives the row index for the column value. Beta fills the person boxes first, so
            ' moving to Aaa must clear them.
            pocetna.bsPartner.Position = pocetna.bsPartner.Find("NazivFirme", "Beta")
            Assert.Equal("Novak Jan", pocetna.TextBox9.Text)
            pocetna.bsPartner.Position = pocetna.bsPartner.Find("NazivFirme", "Aaa")
            Assert.Equal("", pocetna.TextBox9.Text)
            Dijalog(Of FormPartner)(pocetna.navPartnerEdit,
                Sub(f)
                    Assert.Equal("", f.txtEmailOsoba.Text)
                    ' Cancelling may ask a question, and Poruka answers it with the first button.
                    Poruka(AddressOf f.btnCancel.PerformClick)
                End Sub)
            Kontakt("Treci")
            Assert.Equal("Zamjenik", pocetna.txtOKNapomena.Text)
            Da(AddressOf pocetna.navOsobeKontaktiDelete.PerformClick)
            ' After Treci's only person is deleted, the bound boxes read empty.
            Assert.Equal({"", ""}, {pocetna.txtOsobaKontakt.Text, pocetna.txtOKNapomena.Text})
        Finally
            ' Aaa is removed even if an assertion failed, since every test shares the database.
            Exec("DELETE FROM tblPartner WHERE ID_Partner = @p0", partner)
        End Try
    End Sub

    <Fact>
    Public Sub ContactFiltersSelectAndClear()
        ' Filtering to Ana's contacts that are not done leaves Prvi. Drugi is still in the future,
        ' and Treci is Marko's.
        pocetna.fltPratiDjelatnikButton.Checked = True
        pocetna.FilterDjelatnikComboBox.SelectedValue = id("Ana")
        pocetna.fltNeobavljeniKButton.Checked = True
        pocetna.FiltrirajButtonn.PerformClick()
        Assert.Equal({"Prvi"}, Projekti())
        pocetna.UgasiSveFiltereButton.PerformClick()
        Assert.Equal({"Treci", "Prvi", "Drugi"}, Projekti())
    End Sub

    <Fact>
    Public Sub ContactSearchFindsByProjectAndId()
        ' The text search finds "rug" inside Drugi. After IToolStripMenuItem is chosen, the same
        ' box matches Prvi's ID.
        pocetna.navKontakti_txtTrazilica.Text = "rug"
        pocetna.navKontakti_btnSearch.PerformButtonClick()
        Assert.Equal("Drugi", pocetna.txtNazivProjekta.Text)
        pocetna.IToolStripMenuItem.PerformClick()
        pocetna.navKontakti_txtTrazilica.Text = CStr(id("Prvi"))
        pocetna.navKontakti_btnSearch.PerformButtonClick()
        Assert.Equal("Prvi", pocetna.txtNazivProjekta.Text)
    End Sub

    ' Moves the column labelled naziv to the top of the sort popup the button opens.
    Private Shared Sub Sortiraj(gumb As ToolStripItem, naziv As String)
        Dijalog(Of Popup)(gumb,
            Sub(p)
                ' Single requires exactly one Sort control in the popup.
                Dim s As Sort = p.Controls.OfType(Of Sort)().Single()
                ' The list's text stands out from its ground (not the popup frame's colour).
                Assert.NotEqual(s.ListBox1.ForeColor.ToArgb(), s.ListBox1.BackColor.ToArgb())
                s.ListBox1.SelectedIndex = s.ListBox1.Items.IndexOf(naziv)
                s.btnFirst.PerformClick()
                ' The popup must be closed here, since Dijalog fails when the form stays open.
                p.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub SortingReordersContactsAndPartners()
        ' With the project name first the order becomes alphabetical. With Dobavljac first, Beta,
        ' the only supplier, comes first. Dispose restores both sort orders.
        Sortiraj(pocetna.navKontaktiSort, Global.VELLELOR.Data.My.Resources.Jezik.NazivProjekta)
        Assert.Equal({"Drugi", "Prvi", "Treci"}, Projekti())
        Sortiraj(pocetna.navPartnerSort, Global.VELLELOR.Data.My.Resources.Jezik.Dobavljac)
        Assert.Equal({"Beta", "Alfa"}, Partneri())
    End Sub

    <Fact>
    Public Sub PartnerListPagesAndSearches()
        Assert.Equal({"Alfa", "Beta"}, Partneri())
        ' A page size of 1 with two partners puts one partner on each page. ListaParntera reloads,
        ' and the second page holds a single view row.
        pocetna.PageSizePartner = 1
        pocetna.ListaParntera()
        Assert.Equal("Alfa", pocetna.txtNazivFirme.Text)
        pocetna.navPartner_btnMoveNext.PerformClick()
        Assert.Equal("Beta", pocetna.txtNazivFirme.Text)
        Assert.Equal(1, pocetna.VELLELOR_DatabaseDataSet.viewAdresarPartnera1.Count)
        pocetna.navPartner_txtTrazilica.Text = "alf"
        pocetna.navPartner_btnSearch.PerformButtonClick()
        Assert.Equal("Alfa", pocetna.txtNazivFirme.Text)
        ' After this item is clicked, the search goes by contact persons' surnames, so "ova" finds
        ' Novak, Beta's person.
        pocetna.navPartner_PrezimeKonteins.PerformClick()
        pocetna.navPartner_txtTrazilica.Text = "ova"
        pocetna.navPartner_btnSearch.PerformButtonClick()
        Assert.Equal("Beta", pocetna.txtNazivFirme.Text)
    End Sub

    <Fact>
    Public Sub PartnerAndItsContactPersonAreAddedEditedAndDeleted()
        ' A new partner cancelled closes without an error.
        Dijalog(Of FormPartner)(pocetna.navPartnerAddNew, Sub(f) Assert.Null(Poruka(AddressOf f.btnCancel.PerformClick)))
        Dijalog(Of FormPartner)(pocetna.navPartnerAddNew,
            Sub(f)
                Polje(f.txtNazivFirme, "Gama")
                ' Typed text keeps the combo from selecting an item at once. "Slovenija" matches
                ' no country, whose names are "HR" and "SI".
                Utipkaj(f.cbxDjelatnost, "Trgovina")
                ' A country not on the list is offered and added.
                Utipkaj(f.cbxDrzava, "Slovenija")
                ' Focusing the city box leaves the country box. The question it asks is answered
                ' yes, and then frmDrzava opens. The nested Dijalog works because Idle also fires
                ' in the inner dialog's loop.
                Dijalog(Of frmDrzava)(Sub() Da(AddressOf f.cbxGrad.Focus),
                    Sub(d)
                        Polje(d.txtDrzavaSkraceno, "SLO")
                        d.ToolStripButton2.PerformClick()
                    End Sub)
                ' A city not on the list is added to its country, no other city changed.
                Utipkaj(f.cbxDrzava, "HR")
                Utipkaj(f.cbxGrad, "Split")
                Dijalog(Of frmDrzava)(Sub() Da(Sub() Polje(f.txtTelBr, "01 234")), Sub(d) d.ToolStripButton2.PerformClick())
                ' What was typed was taken: the partner is complete, so persons can be added.
                Assert.True(f.navPartnerKontaktOsoba.Enabled)
                f.btnSave.PerformClick()
            End Sub)
        Assert.Equal("Gama", pocetna.txtNazivFirme.Text)
        ' There is one Slovenija. AND binds tighter than OR, so the city count is Zagreb and Split
        ' under HR plus Ljubljana, giving 3. Gama joins its city on both city and country, giving
        ' 1.
        Assert.Equal({1, 3, 1}, {Broj("SELECT COUNT(*) FROM tblDrzava WHERE Drzava = N'Slovenija'"), Broj("SELECT COUNT(*) FROM tblGrad WHERE ID_Drzava = @p0 AND NazivGrada IN (N'Zagreb', N'Split') OR NazivGrada = N'Ljubljana'", id("HR")),
                                 Broj("SELECT COUNT(*) FROM tblPartner p INNER JOIN tblGrad g ON p.ID_Grad = g.ID_Grad AND p.ID_Drzava = g.ID_Drzava WHERE p.NazivFirme = N'Gama' AND g.NazivGrada = N'Split'")})
        Dijalog(Of FormPartner)(pocetna.navPartnerKontaktOsobeAddNew,
            Sub(f)
                Polje(f.txtIme, "Ana")
                Polje(f.txtPrezime, "Anić")
                f.btnSave.PerformClick()
            End Sub)
        Assert.Equal("Anić Ana", pocetna.lbxPartnerKontaktOsoba.Text)
        Dijalog(Of FormPartner)(pocetna.navPartnerEdit,
            Sub(f)
                Polje(f.txtNazivFirme, "Gama 2")
                f.btnSave.PerformClick()
            End Sub)
        Assert.Equal("Gama 2", pocetna.txtNazivFirme.Text)
        ' The person is deleted before its partner. The partner list is then back to Alfa and
        ' Beta.
        Da(AddressOf pocetna.navPartnerKontaktOsobeDelete.PerformClick)
        Da(AddressOf pocetna.navPartnerDelete.PerformClick)
        Assert.Equal({"Alfa", "Beta"}, Partneri())
        Assert.Equal(0, Broj("SELECT COUNT(*) FROM tblPartnerKontaktOsoba WHERE Prezime = N'Anić'"))
        ' An older partner's name alone is changed: its own country and city show and stay. Its
        ' person in a contact can't be deleted, a person in none can.
        Dim veza As Long = Exec("INSERT INTO tblOsobeKontakti (IDkontakta, ID_PartnerKontaktOsoba) VALUES (@p0, @p1)", id("Drugi"), id("Jan"))
        Dim slobodna As Long = Exec("INSERT INTO tblPartnerKontaktOsoba (ID_Partner, Ime, Prezime, Aktivna) VALUES (@p0, N'Zoran', N'Zorić', 1)", id("Beta"))
        pocetna.bsPartner.Position = pocetna.bsPartner.Find("NazivFirme", "Beta")
        Dijalog(Of FormPartner)(pocetna.navPartnerEdit,
            Sub(f)
                Assert.Equal({"SI", "Ljubljana"}, {f.cbxDrzava.Text, f.cbxGrad.Text})
                For Each osoba In {id("Jan"), slobodna}
                    f.bsPartnerKontaktOsoba.Position = f.bsPartnerKontaktOsoba.Find("ID_PartnerKontaktOsoba", osoba)
                    ' Delete is enabled only for Zoran, the person in no contact.
                    Assert.Equal(osoba = slobodna, f.navPartnerKontaktOsobaDelete.Enabled)
                Next
                Polje(f.txtNazivFirme, "Beta 2")
                f.btnSave.PerformClick()
            End Sub)
        ' Only the name changed: the country and city IDs are still SI and Ljubljana.
        Assert.Equal(1, Broj("SELECT COUNT(*) FROM tblPartner WHERE NazivFirme = N'Beta 2' AND ID_Drzava = @p0 AND ID_Grad = @p1", id("SI"), id("Ljubljana")))
        Exec("UPDATE tblPartner SET NazivFirme = N'Beta' WHERE ID_Partner = @p0", id("Beta"))
        ' The name is restored and both added rows are removed in one batch, so the seed data is
        ' as it was.
        Exec("DELETE FROM tblOsobeKontakti WHERE IDpodatka = @p0; DELETE FROM tblPartnerKontaktOsoba WHERE ID_PartnerKontaktOsoba = @p1", veza, slobodna)
    End Sub

    <Fact>
    Public Sub PartnerFiltersSelectAndClear()
        pocetna.TabControl.SelectedTab = pocetna.PartneriTabPage
        pocetna.btnFilterKupac.Checked = True
        ' With the customer filter on and its box checked, only Alfa, the customer, remains.
        pocetna.FilterKupacCheckBox.Checked = True
        pocetna.FiltrirajButtonn.PerformClick()
        Assert.Equal({"Alfa"}, Partneri())
        pocetna.UgasiSveFiltereButton.PerformClick()
        Assert.Equal({"Alfa", "Beta"}, Partneri())
    End Sub

    <Fact>
    Public Sub RefreshReadsWhatOthersSaved()
        ' Both rows are inserted beside the window, as another user would save them. After the
        ' contacts' Refresh, Cetvrti appears, and 2/4 counts Treci and Cetvrti without a date.
        Dim novi As Long = Exec("INSERT INTO tblKontakti (NazivProjekta, PartnerID, PratiDjelatnikID, KategorijaID, ProgramID) VALUES (N'Cetvrti', @p0, @p1, @p2, @p3)", id("Alfa"), id("Marko"), id("Ponuda"), id("CRM"))
        Dim partner As Long = Exec("INSERT INTO tblPartner (NazivFirme, ID_Drzava, ID_Grad, ID_Djelatnost, Kupac, Dobavljac, Obrt) VALUES (N'Delta', @p0, @p1, @p2, 0, 0, 0)", id("SI"), id("Ljubljana"), id("Trgovina"))
        Try
            pocetna.ToolStripButton1.PerformClick()
            Assert.Contains("Cetvrti", Projekti())
            Assert.Equal("2/4", pocetna.lblSKSviNepl.Text)
            ' The partners' Refresh keeps their country filter.
            pocetna.TabControl.SelectedTab = pocetna.PartneriTabPage
            ' Beta and Delta are both in SI, so the list after Refresh shows that the country
            ' filter stayed on.
            pocetna.btnFilterDrzava.Checked = True
            pocetna.FilterDrzavaPComboBox.SelectedValue = id("SI")
            pocetna.ToolStripButton2.PerformClick()
            Assert.Equal({"Beta", "Delta"}, Partneri())
        Finally
            Exec("DELETE FROM tblKontakti WHERE IDkontakta = @p0", novi)
            Exec("DELETE FROM tblPartner WHERE ID_Partner = @p0", partner)
        End Try
    End Sub

    ' A first run's lists are empty: the first entry gets its ID and is kept when its name is left
    ' (unsaved here, so the database stays as it is).
    <Fact>
    Public Sub ListEditorTakesTheFirstEntryOfAnEmptyList()
        ' This is a new, empty dataset not filled from the database, so IDs come only from the
        ' columns' settings.
        Dim ds As New VELLELOR_DatabaseDataSet()
        Using f As New frmMaticni(frmMaticni.Kako.All, 0, ds, frmMaticni.Tabl.Programi, New ArrayList, pocetna.StatusStrip1)
            f.Show()
            f.NavigatorAddNew.PerformClick()
            ' The new row's ID is the column's AutoIncrementSeed, the first value it hands out.
            Assert.Equal(CStr(ds.tblProgrami.IDprogramColumn.AutoIncrementSeed), f.txtID.Text)
            Polje(f.txtNaziv, "ERP")
            ' Moving the focus forward leaves the name box, which is the step that commits the
            ' entry.
            f.SelectNextControl(f.txtNaziv, True, True, True, True)
            Assert.Equal({"ERP"}, ds.tblProgrami.Select(Function(r) r.ProgramNaziv).ToArray())
        End Using
    End Sub

    ' A name is checked against the entries left after one was deleted.
    <Fact>
    Public Sub ListEditorRenamesBesideADeletedEntry()
        Dim ds As New VELLELOR_DatabaseDataSet()
        ds.tblProgrami.Rows.Add(1001L, "CRM")
        ds.tblProgrami.Rows.Add(1002L, "ERP")
        ds.AcceptChanges()
        Using f As New frmMaticni(frmMaticni.Kako.All, 0, ds, frmMaticni.Tabl.Programi, New ArrayList, pocetna.StatusStrip1)
            f.Show()
            Da(AddressOf f.NavigatorDelete.PerformClick)
            Polje(f.txtNaziv, "SAP")
            f.SelectNextControl(f.txtNaziv, True, True, True, True)
            ' CurrentRows leaves out the deleted CRM row, so the one remaining row, ERP, must now
            ' read SAP.
            Assert.Equal({"SAP"}, ds.tblProgrami.Select("", "", DataViewRowState.CurrentRows).Select(Function(r) r("ProgramNaziv")).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ListEditorsAddACategoryAndACountryWithACity()
        Dijalog(Of frmMaticni)(pocetna.KategorijeMenuItem,
            Sub(f)
                f.NavigatorAddNew.PerformClick()
                Polje(f.txtNaziv, "Upit")
                f.NavigatorSave.PerformClick()
            End Sub)
        ' The new category shows both in the main window's dataset and in the database.
        Assert.Equal({"Ponuda", "Upit"}, pocetna.VELLELOR_DatabaseDataSet.tblKategorijaKontakti.Select(Function(r) r.KategorijaNaziv).ToArray())
        Assert.Equal(1, Broj("SELECT COUNT(*) FROM tblKategorijaKontakti WHERE KategorijaNaziv = N'Upit'"))
        ' A country someone else saved meanwhile: the database's next ID is past the dataset's.
        Dim drugi As Long = Exec("INSERT INTO tblDrzava (Drzava, DrzavaSkraceno) VALUES (N'Njemačka', N'DE')")
        Dijalog(Of frmDrzava)(pocetna.DrzavePartneraMenuItem,
            Sub(f)
                ' The country editor's width must fall between 406 and 1000.
                Assert.InRange(f.Width, 406, 1000)
                f.navDrzavaAddNew.PerformClick()
                Polje(f.txtDrzava, "Austrija")
                Polje(f.txtDrzavaSkraceno, "AT")
                Polje(f.txtPozivniBroj, "43")
                ' Another country's cities can be picked after this one without any.
                f.bsDrzava.Position = f.bsDrzava.Find("Drzava", "HR")
                Assert.True(f.pnlGrad.Enabled)
                f.bsDrzava.Position = f.bsDrzava.Find("Drzava", "Austrija")
                Assert.Equal("", f.txtNazivGrada.Text)
                f.navGradAddNew.PerformClick()
                ' The country's first city can be typed in.
                Assert.True(f.pnlGrad.Enabled)
                Polje(f.txtNazivGrada, "Beč")
                ' The first city shows its own ID (its row went straight into the table) and is
                ' committed when the name is left.
                Assert.Equal(CType(f.bsGrad.Current, DataRowView)("ID_Grad").ToString(), f.txtID_Grad.Text)
                f.SelectNextControl(f.txtNazivGrada, True, True, True, True)
                ' A second new country with its city, saved together with the first.
                f.navDrzavaAddNew.PerformClick()
                Polje(f.txtDrzava, "Italija")
                Polje(f.txtDrzavaSkraceno, "IT")
                Polje(f.txtPozivniBroj, "39")
                f.navGradAddNew.PerformClick()
                Polje(f.txtNazivGrada, "Rim")
                f.SelectNextControl(f.txtNazivGrada, True, True, True, True)
                ' Its second city is a row of its own.
                f.navGradAddNew.PerformClick()
                Polje(f.txtNazivGrada, "Milano")
                f.SelectNextControl(f.txtNazivGrada, True, True, True, True)
                f.ToolStripButton2.PerformClick()
            End Sub)
        Assert.Equal(3, Broj("SELECT COUNT(*) FROM tblGrad g INNER JOIN tblDrzava d ON g.ID_Drzava = d.ID_Drzava WHERE d.Drzava = N'Austrija' AND g.NazivGrada = N'Beč' OR d.Drzava = N'Italija' AND g.NazivGrada IN (N'Rim', N'Milano')"))
        ' DE is removed so that later tests see only the seeded countries.
        Exec("DELETE FROM tblDrzava WHERE ID_Drzava = @p0", drugi)
        ' A new installation's first country: the main window shown with no countries gets one
        ' with a city, and the city filters offer it at once.
        pocetna.Show()
        Dim ds = pocetna.VELLELOR_DatabaseDataSet
        ' Constraints are turned off so that cities and countries can be cleared in any order.
        ' ResetBindings makes the filter combos reread their emptied sources.
        ds.EnforceConstraints = False
        ds.tblGrad.Clear()
        ds.tblDrzava.Clear()
        pocetna.fDrzavaBindingSource.ResetBindings(False)
        pocetna.fDrzavaPBindingSource.ResetBindings(False)
        Dim prva = ds.tblDrzava.NewtblDrzavaRow()
        prva.Drzava = "Malta"
        prva.DrzavaSkraceno = "MT"
        ds.tblDrzava.AddtblDrzavaRow(prva)
        ds.tblGrad.AddtblGradRow(prva, "Valletta", "")
        pocetna.fltGradButton.Checked = True
        ' Both the contacts' and the partners' city filters must list only Valletta.
        For Each kombo In {pocetna.FilterGradComboBox, pocetna.FilterGradPComboBox}
            Assert.Equal({"Valletta"}, kombo.Items.Cast(Of DataRowView)().Select(Function(r) r("NazivGrada").ToString()).ToArray())
        Next
    End Sub

    <Fact>
    Public Sub UserAdministrationAddsAUserWithAHashedPassword()
        frmPocetna.m_IDUserGroup = "1"
        Dijalog(Of frmDjelatnici)(pocetna.AdministracijaKorisnikaMenuItem,
            Sub(f)
                f.navKorisniciAddNew.PerformClick()
                Polje(f.ImeTextBox, "Iva")
                Polje(f.PrezimeTextBox, "Kovač")
                Polje(f.UsernameTextBox, "ikovac")
                Polje(f.PasswordTextBox, "tajna1")
                Polje(f.PotvrdaPassTextBox, "tajna1")
                f.ComboBox1.SelectedItem = "English"
                f.ToolStripButton2.PerformClick()
                ' Closing may raise a message, and Poruka answers it.
                Poruka(AddressOf f.Close)
            End Sub)
        ' The stored password differs from the typed one, so it was changed before saving.
        Assert.Equal(1, Broj("SELECT COUNT(*) FROM tblAppUsers WHERE username = N'ikovac' AND password <> N'tajna1'"))
    End Sub

    ' The next start's main window applies the saved filter: next contact date, 14 days from today.
    <Fact>
    Public Sub UserSettingsKeepTheDefaultFilters()
        Dim postavke = Global.VELLELOR.Data.My.MySettings.Default
        Try
            Dijalog(Of frmKorisnickaPodesavanja)(pocetna.KorisnickaPostavkeMenuItem,
                Sub(f)
                    f.chkDSK.Checked = True
                    f.txtDana.Text = "14"
                    f.ToolStripButton1.PerformClick()
                    f.ToolStripButton2.PerformClick()
                End Sub)
            Assert.True(postavke.fltDSK)
            ' Clearing the default instance makes the next read build a new window, which reads
            ' the saved settings.
            Global.VELLELOR.Data.My.MyProject.Forms.frmPocetna = Nothing
            Dim sljedeci As frmPocetna = Global.VELLELOR.Data.My.MyProject.Forms.frmPocetna
            Assert.True(sljedeci.fltDSKButton.Checked)
            ' Only Drugi, at today+2, falls within 14 days. Prvi is three days past and Treci has
            ' no date.
            Assert.Equal({"Drugi"}, sljedeci.VELLELOR_DatabaseDataSet.viewKontakti.Select(Function(r) r.NazivProjekta).ToArray())
        Finally
            ' The defaults are restored and saved, so later windows and runs start without the
            ' filter.
            postavke.fltDSK = False
            postavke.fltBrojDana = 7
            postavke.Save()
        End Try
    End Sub

    <Fact>
    Public Sub CompanyDataKeepsNameAndLogo()
        Dim logo As New IO.MemoryStream()
        ' An 8×4 PNG goes into the stream. The stream stays open, which Image.FromStream needs for
        ' as long as the image is used.
        Call New Drawing.Bitmap(8, 4).Save(logo, Drawing.Imaging.ImageFormat.Png)
        Dijalog(Of frmOsnovno)(pocetna.OsnovniPodaciOTvrtciMenuItem,
            Sub(f)
                ' The stored data shows without a logo.
                Assert.Equal("Moja firma", f.KratkiNazivFirmeTextBox.Text)
                Polje(f.KratkiNazivFirmeTextBox, "Moja firma d.o.o.")
                Polje(f.PuniNazivFirmeTextBox, "Moja firma, društvo s ograničenom odgovornošću")
                f.LogotipFirmePictureBox.Image = Drawing.Image.FromStream(logo)
                f.ToolStripButton1.PerformClick()
                f.ToolStripButton2.PerformClick()
            End Sub)
        ' The saved row must hold the new short name and a logo that is not NULL.
        Assert.Equal(1, Broj("SELECT COUNT(*) FROM tblVELLELOROsnovno WHERE KratkiNazivFirme = N'Moja firma d.o.o.' AND LogotipFirme IS NOT NULL"))
    End Sub

    <Fact>
    Public Sub EmployeeDirectoryListsTheEmployees()
        Dijalog(Of frmInterno)(pocetna.InternoOsobljeMenuItem,
            Sub(f)
                ' The employee directory's dataset must contain Marko.
                Assert.Contains(f.VELLELOR_DatabaseDataSet.tblAppUsers, Function(r) r.Ime = "Marko")
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub LicenceSeatIsDeleted()
        Exec("INSERT INTO tblLic (Naziv, Identitet) VALUES (N'Server', N'S-1')")
        Exec("INSERT INTO tblLic (Naziv, Identitet) VALUES (N'PC2', N'P-2')")
        Dijalog(Of frmClient)(pocetna.ClientKodToolStripMenuItem,
            Sub(f)
                ' The last row is expected to be PC2, the second seat inserted.
                f.BindingSource.MoveLast()
                Da(AddressOf f.NavigatorDelete.PerformClick)
                f.NavigatorSave.PerformClick()
            End Sub)
        ' After the delete is confirmed and saved, no PC2 row is left.
        Assert.Equal(0, Broj("SELECT COUNT(*) FROM tblLic WHERE Naziv = N'PC2'"))
    End Sub

    <Fact>
    Public Sub AboutShowsTheCompany()
        Dijalog(Of frmOProgramu)(pocetna.OProgramuMenuItem,
            Sub(f)
                Assert.StartsWith("Moja firma", f.Label2.Text)
                f.btnOK.PerformClick()
            End Sub)
    End Sub

    ' A right click on the partner's and the contact persons' mail and web boxes opens the program's
    ' menu, whose item hands the link to the desktop's opener: here an xdg-open that writes down what
    ' it gets.
    <Fact>
    Public Sub WebAndMailLinksOpenOnTheDesktop()
        ' A fresh temporary folder is created per run under a Guid name.
        Dim mapa As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim zapis As String = IO.Path.Combine(mapa, "zapis")
        IO.Directory.CreateDirectory(mapa)
        ' The script appends its first argument as one line to zapis.
        IO.File.WriteAllText(IO.Path.Combine(mapa, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & zapis & "'" & vbLf)
        ' Waiting for chmod ensures the script is executable before any menu item runs it.
        Process.Start("chmod", "+x " & IO.Path.Combine(mapa, "xdg-open")).WaitForExit()
        Dim put As String = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first on PATH makes this script the xdg-open that is found. PATH is
        ' restored in Finally.
        Environment.SetEnvironmentVariable("PATH", mapa & ":" & put)
        Dim skriveno = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Try
            For Each p In {(pocetna.txtWeb, "http://alfa.example", pocetna.OpenMenu), (pocetna.txtEmail, "ured@alfa.example", pocetna.OpenEmailMenu),
                           (pocetna.txtPKEmail, "iva@alfa.example", pocetna.OpenEmailMenu), (pocetna.txtOsobaEmail, "jan@beta.example", pocetna.OpenEmailMenu)}
                ' Mono's own menu would come first (and keep the test in its loop).
                Assert.Null(GetType(Control).GetField("context_menu", skriveno).GetValue(p.Item1))
                ' A right click sends the box WM_CONTEXTMENU.
                GetType(Control).GetMethod("WndProc", skriveno).Invoke(p.Item1, {Message.Create(p.Item1.Handle, &H7B, p.Item1.Handle, New IntPtr(-1))})
                ' The item's owner is the menu that opened, and its SourceControl must be the box
                ' that was clicked.
                Dim meni As ContextMenuStrip = DirectCast(p.Item3.Owner, ContextMenuStrip)
                Assert.True(meni.Visible)
                Assert.Same(p.Item1, meni.SourceControl)
                ' The link is set after the menu opens, so the item reads the box's text when
                ' clicked.
                p.Item1.Text = p.Item2
                p.Item3.PerformClick()
                meni.Close()
            Next
            ' Each xdg-open runs as its own process. The test polls up to 100 × 50 ms until all
            ' four lines are written.
            For i = 1 To 100
                If IO.File.Exists(zapis) AndAlso IO.File.ReadAllLines(zapis).Length = 4 Then Exit For
                Threading.Thread.Sleep(50)
            Next
        Finally
            Environment.SetEnvironmentVariable("PATH", put)
        End Try
        ' The lines are sorted because the processes can finish in any order. Mail addresses gain
        ' "mailto:" while the web address passes unchanged.
        Assert.Equal({"http://alfa.example", "mailto:iva@alfa.example", "mailto:jan@beta.example", "mailto:ured@alfa.example"}, IO.File.ReadAllLines(zapis).OrderBy(Function(l) l))
    End Sub

    <Fact>
    Public Sub ConnectionFormTestsTheServer()
        Dijalog(Of frmKonekcija)(pocetna.KonekcijaNaServerMenuItem,
            Sub(f)
                f.cbxServerName.Text = StandIn.Address
                f.RadioButton2.Checked = True
                f.TextBox3.Text = "sa"
                f.TextBox4.Text = "test"
                ' A successful server test answers with the text "OK".
                Assert.Equal("OK", Poruka(AddressOf f.btnTestServer.PerformClick))
                ' A save without a server name is refused with the message.
                f.cbxServerName.Text = ""
                ' With no server name, saving is refused with the resource's NemaServera text.
                Assert.Equal(Global.VELLELOR.Data.My.Resources.Jezik.NemaServera, Poruka(AddressOf f.btnSaveServer.PerformClick))
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub ContactAndPartnerFiltersBuildTheirConditions()
        pocetna.fltProgramButton.Checked = True
        pocetna.fltDSKButton.Checked = True
        pocetna.FilterDatumSljedecegKontaktaDateTimePickerEx.Datum = Date.Today
        pocetna.DanaSComboBox.Text = "2"
        pocetna.fltPostBrojButton.Checked = True
        pocetna.FilterPostanskiBrojTextBox.Text = "10"
        pocetna.fltBiljeskaButton.Checked = True
        pocetna.rbtLikeBilj.Checked = True
        pocetna.FilterBiljeskaTextBox.Text = "pon"
        pocetna.FiltrirajButtonn.PerformClick()
        ' d(n) formats today+n as the date literal the filter builds. With 2 days from today the
        ' range runs from d(0) up to, but not including, d(3), so today through today+2. The
        ' spacing must match exactly.
        Dim d As Func(Of Integer, String) = Function(n) "CONVERT(DATETIME,'" & Date.Today.AddDays(n).ToString("yyyy-M-d") & " 00:00:00',102)"
        Assert.Equal(" WHERE IDkontakta IS NOT NULL  AND ProgramID = " & id("CRM") & "  AND DatumSljedecegKontakta >= " & d(0) & " AND DatumSljedecegKontakta < " & d(3) &
                     "  AND ID_Drzava = " & id("HR") & "  AND PostanskiBroj LIKE N'10%'  AND IDkontakta IN (SELECT ID_kontakta FROM tbkBiljeskeKontakti WHERE BiljeskaKontakta LIKE N'%pon%') ", Izraz("FilterExpr"))
        Assert.Equal(4, pocetna.frs)
        pocetna.TabControl.SelectedTab = pocetna.PartneriTabPage
        pocetna.btnFilterPostBroj.Checked = True
        pocetna.FilterPostanskiBrojPTextBox.Text = "100"
        pocetna.rbtExactPartPost.Checked = True
        pocetna.btnFilterKupac.Checked = True
        pocetna.FiltrirajButtonn.PerformClick()
        ' An unchecked customer box gives Kupac = 0, and the exact post code "100" matches no
        ' partner, whose code is 10000.
        Assert.Equal("ID_Drzava = " & id("HR") & " AND PostanskiBroj = N'100' AND Kupac = 0", Izraz("FilterPartner"))
        Assert.Empty(Partneri())
    End Sub

    <Fact>
    Public Sub AnEmptyListClearsThePage()
        pocetna.fltIDKontaktaButton.Checked = True
        ' No contact has ID 0, so the filtered list is empty and the current page reads 0.
        pocetna.fltIDkontaktaTextBox.Text = "0"
        pocetna.FiltrirajButtonn.PerformClick()
        Assert.Equal(0, pocetna.CurrentPage)
        Assert.Empty(Projekti())
    End Sub

    <Fact>
    Public Sub StatisticsCountThePeriodAndTheEmployeesContacts()
        ' Within 2 days from today there is one contact, Drugi at +2. Within 1 day there are none.
        Assert.Equal({1, 0}, {pocetna.Sviuperiodu(Date.Today, 2), pocetna.Sviuperiodu(Date.Today, 1)})
        ' Marko has one contact without a date, Treci, and Ana has one within 2 days, Drugi.
        Assert.Equal({1, 1}, {pocetna.DjelatnikNeupisani(id("Marko")), pocetna.Djelatnikuperiodu(id("Ana"), Date.Today, 2)})
        Assert.Equal({"Ana Horvat"}, CType(pocetna.ComboBox1.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("Djelatnik")).ToArray())
        Assert.Equal({"Marko Horvat"}, CType(pocetna.ComboBox2.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("Djelatnik")).ToArray())
    End Sub

    <Fact>
    Public Sub RightsEnableTheCommands()
        ' Contacts this session added or changed (shared by the tests before) stay editable.
        frmPocetna._IDkontakta.Clear()
        frmPocetna.Administracija = False
        frmPocetna.Dodavanje = False
        frmPocetna.Izmjene = False
        frmPocetna.Brisanje = False
        pocetna.Show()
        ' With these rights off, all five commands are disabled once the window is shown.
        Assert.Equal({False, False, False, False, False}, {pocetna.navKontaktiDodaj.Enabled, pocetna.navKontaktiEdit.Enabled, pocetna.navKontaktiDelete.Enabled, pocetna.navPartnerAddNew.Enabled, pocetna.AdministracijaKorisnikaMenuItem.Enabled})
        ' Drugi's ID in the session list makes it editable and deletable even without the rights.
        ' Prvi, which is not in the list, stays read-only.
        frmPocetna._IDkontakta.Add(id("Drugi"))
        Try
            Kontakt("Drugi")
            Assert.True(pocetna.navKontaktiEdit.Enabled)
            Assert.True(pocetna.navKontaktiDelete.Enabled)
        Finally
            frmPocetna._IDkontakta.Clear()
        End Try
        Kontakt("Prvi")
        Assert.False(pocetna.navKontaktiEdit.Enabled)
        ' With the right to change, a partner of an earlier run can be edited.
        frmPocetna.Izmjene = True
        ' Position 1 is Beta.
        pocetna.bsPartner.Position = 1
        Assert.True(pocetna.navPartnerEdit.Enabled)
        ' With the right to delete, an older partner without contacts can be deleted.
        Dim partner As Long = Exec("INSERT INTO tblPartner (NazivFirme, ID_Drzava, ID_Grad, ID_Djelatnost, Kupac, Dobavljac, Obrt) VALUES (N'Delta', @p0, @p1, @p2, 0, 0, 0)", id("SI"), id("Ljubljana"), id("Trgovina"))
        Try
            frmPocetna.Brisanje = True
            ' Reloading brings in Delta, which has no contacts, so it can be deleted.
            pocetna.ListaParntera()
            pocetna.bsPartner.Position = pocetna.bsPartner.Find("NazivFirme", "Delta")
            Assert.True(pocetna.navPartnerDelete.Enabled)
        Finally
            Exec("DELETE FROM tblPartner WHERE ID_Partner = @p0", partner)
        End Try
    End Sub

    ' The close button closes the main window once its display-only boxes have shown a contact's
    ' days to the next date and a supplier.
    <Fact>
    Public Sub TheCloseButtonClosesTheMainWindow()
        pocetna.Show()
        Kontakt("Prvi")
        pocetna.TabControl1.SelectTab(pocetna.tbpKontakti)
        Application.DoEvents()
        ' Prvi is three days past its date, which shows as "-3 dana".
        Assert.Equal("-3 dana", pocetna.txtDanaDo.Text)
        pocetna.TabControl.SelectedTab = pocetna.PartneriTabPage
        pocetna.bsPartner.Position = pocetna.bsPartner.Find("NazivFirme", "Beta")
        Application.DoEvents()
        ' Beta is a supplier, so its supplier box is filled.
        Assert.NotEqual("", pocetna.txtDobavljac.Text)
        pocetna.Close()
        ' Closing a form opened with Show disposes it.
        Assert.True(pocetna.IsDisposed)
    End Sub
End Class
