Imports System.Data.SqlClient

Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Re-entry guard for PozicijaKontakta: it is True while a call runs, so a call made from the
    ''' events that call raises returns at once instead of loading pages again.
    ''' </summary>
    Private m_KontaktPozicija As Boolean
    ''' <summary>
    ''' Re-entry guard shared by PozicijaPartnera and ListaParnteraFiltrirano;
    ''' bsPartnerList_CurrentItemChanged ignores its events while it is True, so rebinding the list
    ''' or moving its position does not start a second positioning.
    ''' </summary>
    Private m_PartnerPozicija As Boolean
    ''' <summary>
    ''' Conditions without WHERE last given to ListaParnteraFiltrirano; PozicijaPartnera reuses them
    ''' for every page load so the loaded pages match the ID list built from the same filter. Empty
    ''' means all partners.
    ''' </summary>
    Private m_PartnerFilter As String = ""

#Region "Forma"

    Private Sub frmPocetna_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        navKontaktiDodaj.Enabled = Dodavanje
        navPartnerAddNew.Enabled = Dodavanje
        AdministracijaKorisnikaMenuItem.Enabled = Administracija
        OsnovniPodaciOTvrtciMenuItem.Enabled = Administracija
        ' Sender is Me rather than bsKontakti, so this first call leaves the contact-persons add
        ' button as designed; it is set only once bsKontakti raises one of its own events.
        bsKontakti_CurrentItemChanged(Me, e)
        bsPartnerKontaktOsoba_CurrentItemChanged(Me, e)
        ' Registers the empty-list clearing for all five sources; each source must be passed only
        ' once, since every call adds another ListChanged handler.
        PrazniPopisi(bsKontakti, bsOsobeKontakti, bsBiljeske, bsPartner, bsPartnerKontaktOsoba)
    End Sub

    Private Sub frmPocetna_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Opacity = 1
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Closing the main window is no logout, so the login form ends the program when it closes.
    ''' </summary>
    Private Sub frmPocetna_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' On a logout (Odjava True) the flag is left as it is.
        If Not Odjava Then frmGlavna.m_odjava = False
    End Sub

#End Region

#Region "Binding formati"

    Private Sub KontaktDanado(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Shows the signed number of days from today to the date: a date two days ahead gives "2
        ' dana", three days past gives "-3 dana"; DBNull or any non-date gives an empty text.
        If IsDate(e.Value) Then e.Value = CDate(e.Value).Date.Subtract(Now.Date).Days & " dana" Else e.Value = ""
    End Sub

    Private Sub DobavljacFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Only a Boolean True shows the resource text; False, DBNull or any other value shows
        ' nothing. KupacFormat below follows the same rule.
        e.Value = If(TypeOf e.Value Is Boolean AndAlso CBool(e.Value), My.Resources.Jezik.Dobavljac, "")
    End Sub

    Private Sub KupacFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = If(TypeOf e.Value Is Boolean AndAlso CBool(e.Value), My.Resources.Jezik.Kupac, "")
    End Sub

#End Region

#Region "Trenutni redovi i prava"

    ''' <summary>
    ''' Nothing when bsKontakti has no current row, so callers that index it must first check the
    ''' count.
    ''' </summary>
    Private ReadOnly Property bsKontaktiCurrent As DataRowView
        Get
            Return Tekuci(bsKontakti)
        End Get
    End Property

    ''' <summary>
    ''' The current row, or Nothing while there is none (Mono's Current throws while a list is being
    ''' reset and its position is still -1).
    ''' </summary>
    Private Shared Function Tekuci(ByVal bs As BindingSource) As DataRowView
        ' Position is -1 on an empty list and can briefly exceed the count while the list changes;
        ' both cases give Nothing instead of touching Current.
        If bs.Position < 0 OrElse bs.Position >= bs.Count Then Return Nothing
        ' The cast holds as long as the source is bound to a DataTable or DataView, whose items
        ' are DataRowView.
        Return DirectCast(bs.Current, DataRowView)
    End Function

    ''' <summary>
    ''' True when the current row was added in this session (its ID is in the given list), which
    ''' lets the user change or delete it without the general right.
    ''' </summary>
    Private Shared Function JeLiNovi(ByVal bs As BindingSource, ByVal lista As ArrayList) As Boolean
        Dim red As DataRowView = Tekuci(bs)
        ' The row's first column is taken as its ID. ArrayList.Contains compares with Equals, so
        ' the boxed types must match: a Long 5 in the list does not match an Integer 5.
        Return red IsNot Nothing AndAlso lista.Contains(red.Item(0))
    End Function

    ''' <summary>
    ''' Each of these three properties pairs a binding source with the list of IDs added in this
    ''' session for that table.
    ''' </summary>
    Public ReadOnly Property JeLiNoviIDKONTAKT As Boolean
        Get
            Return JeLiNovi(bsKontakti, _IDkontakta)
        End Get
    End Property

    Public ReadOnly Property JeLiNoviIDOSOBEKONTAKTI As Boolean
        Get
            Return JeLiNovi(bsOsobeKontakti, _IDpodatka)
        End Get
    End Property

    Public ReadOnly Property JeLiNoviIDBILJESKEKONTAKTI As Boolean
        Get
            Return JeLiNovi(bsBiljeske, _ID_BiljeskaKontakata)
        End Get
    End Property

    ''' <summary>
    ''' True when the partner of the current contact has at least one contact person to link.
    ''' </summary>
    Public ReadOnly Property ImaLiPartnerOsobe As Boolean
        Get
            ' With no contacts there is no current row to read, so the answer is False without a
            ' query.
            If bsKontakti.Count < 1 Then Return False
            Dim idPartnera As Long = CLng(bsKontaktiCurrent("PartnerID"))
            ' A new data context is made on every read, so each read of this property runs a fresh
            ' COUNT query against the database.
            Dim db As New LinqToSqlDataContext(My.Settings.VELLELOR_DatabaseConnectionString)
            Return db.tblPartnerKontaktOsobas.Count(Function(o) o.ID_Partner = idPartnera) > 0
        End Get
    End Property

    Private Sub bsKontakti_CurrentItemChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bsKontakti.CurrentItemChanged, bsKontakti.ListChanged, bsBiljeske.CurrentItemChanged, bsBiljeske.ListChanged
        ' Editing needs a row and either the general change right or a row added in this session;
        ' for example Izmjene False with the current ID in _IDkontakta still enables the button.
        ' Or evaluates both sides, which only costs a look into an in-memory list.
        navKontaktiEdit.Enabled = bsKontakti.Count > 0 AndAlso (Izmjene Or JeLiNoviIDKONTAKT)
        navKontaktiEdit.ToolTipText = ToolTipovi.ToolTipEdit(navKontaktiEdit.Enabled)
        navKontaktiDodaj.Enabled = Dodavanje
        ' Notes hang on a contact, so a note can be added only while a contact exists.
        navBiljeske_btnAddNew.Enabled = Dodavanje AndAlso bsKontakti.Count > 0
        navBiljeske_btnAddNew.ToolTipText = ToolTipovi.ToolTipDodaj(navBiljeske_btnAddNew.Enabled)
        navBiljeskeEdit.Enabled = bsBiljeske.Count > 0 AndAlso (Izmjene Or JeLiNoviIDBILJESKEKONTAKTI)
        navBiljeskeEdit.ToolTipText = ToolTipovi.ToolTipEdit(navBiljeskeEdit.Enabled)
        navBiljeskeDelete.Enabled = bsBiljeske.Count > 0 AndAlso (Brisanje Or JeLiNoviIDBILJESKEKONTAKTI)
        navBiljeskeDelete.ToolTipText = ToolTipovi(bsBiljeske.Count, navBiljeskeDelete.Enabled)
        ' Only events raised by bsKontakti refresh the persons add button, so note changes never
        ' cause the database query in ImaLiPartnerOsobe.
        If sender Is bsKontakti Then
            navOsobeKontakti_btnAddNew.Enabled = Dodavanje AndAlso ImaLiPartnerOsobe
            navOsobeKontakti_btnAddNew.ToolTipText = ToolTipovi.ToolTipDodaj(navOsobeKontakti_btnAddNew.Enabled, My.Resources.Jezik.ToolTipDodavanjeNemaPart)
        End If
        ' The contact's delete button also depends on its notes and persons.
        bsOsobeKontakti_ListChanged(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Recomputes the partner contact-person buttons, the warning look of the person group and the
    ''' partner delete button whenever that list or its current row changes.
    ''' </summary>
    Private Sub bsPartnerKontaktOsoba_CurrentItemChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bsPartnerKontaktOsoba.CurrentItemChanged, bsPartnerKontaktOsoba.ListChanged
        Dim red As DataRowView = Tekuci(bsPartnerKontaktOsoba)
        Dim ima As Boolean = red IsNot Nothing
        ' Same rule as for contacts: the general right or a person added in this session.
        Dim novi As Boolean = JeLiNovi(bsPartnerKontaktOsoba, _ID_PartnerKontaktOsoba)
        navPartnerKontaktOsobeEdit.Enabled = ima AndAlso (Izmjene Or novi)
        navPartnerKontaktOsobeEdit.ToolTipText = ToolTipovi.ToolTipEdit(navPartnerKontaktOsobeEdit.Enabled)
        navPartnerKontaktOsobeDelete.Enabled = ima AndAlso (Brisanje Or novi)
        navPartnerKontaktOsobeDelete.ToolTipText = ToolTipovi(bsPartnerKontaktOsoba.Count, navPartnerKontaktOsobeDelete.Enabled)
        ' A contact person needs a partner, so adding is blocked while the partner list is empty.
        navPartnerKontaktOsobeAddNew.Enabled = Dodavanje AndAlso bsPartner.Count > 0
        navPartnerKontaktOsobeAddNew.ToolTipText = ToolTipovi.ToolTipDodaj(navPartnerKontaktOsobeAddNew.Enabled)
        ' An inactive current person turns the group border red and flashing with its own caption;
        ' otherwise the border takes gbxKupDob's colour and the normal caption.
        Dim neaktivna As Boolean = ima AndAlso Not CBool(red("Aktivna"))
        BorderGroup1.BorderColor = If(neaktivna, Color.Red, gbxKupDob.BorderColor)
        BorderGroup1.Flash = neaktivna
        BorderGroup1.Text = If(neaktivna, My.Resources.Jezik.KontakOsobaNeaktivna, My.Resources.Jezik.KontaktOsoba2)
        ' A partner with contact persons cannot be deleted.
        navPartnerDelete.Enabled = PartnerConstraint() AndAlso (Brisanje Or JeLiNoviIDPARTNER)
        navPartnerDelete.ToolTipText = ToolTipovi(bsPartner.Count, navPartnerDelete.Enabled)
    End Sub

    ''' <summary>
    ''' From now on the boxes bound to these lists show nothing while a list is empty, as on .NET
    ''' (Mono's Binding leaves them as they were).
    ''' </summary>
    Friend Shared Sub PrazniPopisi(ByVal ParamArray popisi() As BindingSource)
        ' Handlers are added, never removed, so the clearing stays for the life of the sources;
        ' Friend Shared lets other forms use it too.
        For Each bs As BindingSource In popisi
            AddHandler bs.ListChanged, AddressOf PrazanPopis
            ' Runs once at once so lists that are already empty are cleared without waiting for a
            ' change.
            PrazanPopis(bs, Nothing)
        Next
    End Sub

    Private Shared Sub PrazanPopis(ByVal sender As Object, ByVal e As EventArgs)
        Dim bs As BindingSource = DirectCast(sender, BindingSource)
        ' Non-empty lists are left to the normal binding.
        If bs.Count > 0 Then Exit Sub
        ' Only Text bindings are blanked; bindings to other properties such as Checked or Value
        ' keep their last value.
        For Each b As Binding In bs.CurrencyManager.Bindings
            If b.PropertyName = "Text" Then b.Control.Text = ""
        Next
    End Sub

#End Region

#Region "Statistika"

    ''' <summary>
    ''' Counts rows of viewKontakti; uvjet is pasted straight after the view name, so it must be
    ''' empty or start with " WHERE", and its @ names must match the parameters passed. The Using
    ''' block closes the connection even though Return sits inside it.
    ''' </summary>
    Private Function BrojKontakata(ByVal uvjet As String, ByVal ParamArray parametri() As SqlParameter) As Integer
        Using conn As New SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
            Dim cmd As New SqlCommand("SELECT COUNT(*) FROM viewKontakti" & uvjet, conn)
            ' A SqlParameter can belong to only one command's collection at a time, which is why
            ' each helper below builds new parameter objects on every call.
            cmd.Parameters.AddRange(parametri)
            conn.Open()
            Return CInt(cmd.ExecuteScalar())
        End Using
    End Function

    Private Shared Function Danas() As SqlParameter
        ' Today at midnight, so "< @Danas" means any day before today, and today itself is not yet
        ' overdue.
        Return New SqlParameter("@Danas", SqlDbType.DateTime) With {.Value = Now.Date}
    End Function

    ''' <summary>
    ''' The period runs over whole days from dat to dat plus dana, both included, so 0 days is dat
    ''' alone.
    ''' </summary>
    Private Shared Function Period(ByVal dat As Date, ByVal dana As Integer) As SqlParameter()
        ' For a day D and dana 7, @Od is D at midnight and @Do is D+8 at midnight; used with ">=
        ' @Od AND < @Do" that covers D to D+7, eight whole days.
        Return {New SqlParameter("@Od", SqlDbType.DateTime) With {.Value = dat.Date},
                New SqlParameter("@Do", SqlDbType.DateTime) With {.Value = dat.Date.AddDays(dana + 1)}}
    End Function

    Private Shared Function Djelatnika(ByVal id As Long) As SqlParameter
        ' BigInt matches the Long ID.
        Return New SqlParameter("@ID", SqlDbType.BigInt) With {.Value = id}
    End Function

    Public ReadOnly Property Svi As Integer
        Get
            ' Every read runs a new query and overwrites _Svi, so the field holds the count from
            ' the last read.
            _Svi = BrojKontakata("")
            Return _Svi
        End Get
    End Property

    Public ReadOnly Property SviNeobavljeni As Integer
        Get
            ' Rows with a NULL next date fail the comparison and are not counted as overdue.
            _svineobavljeni = BrojKontakata(" WHERE DatumSljedecegKontakta < @Danas", Danas())
            Return _svineobavljeni
        End Get
    End Property

    Public ReadOnly Property SviNeupisani As Integer
        Get
            _svineupisani = BrojKontakata(" WHERE DatumSljedecegKontakta IS NULL")
            Return _svineupisani
        End Get
    End Property

    Public ReadOnly Property Sviuperiodu(ByVal dat As Date, ByVal dana As Integer) As Integer
        Get
            _sviuperiodu = BrojKontakata(" WHERE DatumSljedecegKontakta >= @Od AND DatumSljedecegKontakta < @Do", Period(dat, dana))
            Return _sviuperiodu
        End Get
    End Property

    Public ReadOnly Property Djelatnik(ByVal id As Long) As Integer
        Get
            _SviDjelatnik = BrojKontakata(" WHERE PratiDjelatnikID = @ID", Djelatnika(id))
            Return _SviDjelatnik
        End Get
    End Property

    Public ReadOnly Property DjelatnikNeobavljeni(ByVal id As Long) As Integer
        Get
            _Djelatnikneobavljeni = BrojKontakata(" WHERE PratiDjelatnikID = @ID AND DatumSljedecegKontakta < @Danas", Djelatnika(id), Danas())
            Return _Djelatnikneobavljeni
        End Get
    End Property

    Public ReadOnly Property DjelatnikNeupisani(ByVal id As Long) As Integer
        Get
            _Djelatnikneupisani = BrojKontakata(" WHERE PratiDjelatnikID = @ID AND DatumSljedecegKontakta IS NULL", Djelatnika(id))
            Return _Djelatnikneupisani
        End Get
    End Property

    Public ReadOnly Property Djelatnikuperiodu(ByVal id As Long, ByVal dat As Date, ByVal dana As Integer) As Integer
        Get
            ' Concat joins the two period parameters and the employee parameter into one array of
            ' three; order does not matter because they are bound by name.
            _Djelatnikuperiodu = BrojKontakata(" WHERE PratiDjelatnikID = @ID AND DatumSljedecegKontakta >= @Od AND DatumSljedecegKontakta < @Do", Period(dat, dana).Concat({Djelatnika(id)}).ToArray())
            Return _Djelatnikuperiodu
        End Get
    End Property

    ''' <summary>
    ''' Fills the three quick-filter lists: employees with overdue contacts, employees with
    ''' unplanned contacts, and every employee who follows a contact.
    ''' </summary>
    Public Sub DjelatniciNeobavljeni()
        ' The overdue and unplanned lists are kept in fields; the third list, all employees, is
        ' only bound to ComboBox3.
        _DjelatniciNeobavljeni = Djelatnici(" WHERE DatumSljedecegKontakta < @Danas", Danas())
        _DjelatniciNeplanirani = Djelatnici(" WHERE DatumSljedecegKontakta IS NULL")
        PoveziDjelatnike(ComboBox1, _DjelatniciNeobavljeni)
        PoveziDjelatnike(ComboBox2, _DjelatniciNeplanirani)
        PoveziDjelatnike(ComboBox3, Djelatnici(""))
    End Sub

    Private Function Djelatnici(ByVal uvjet As String, ByVal ParamArray parametri() As SqlParameter) As DataTable
        Dim tablica As New DataTable()
        Using conn As New SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
            ' DISTINCT on the ID and name pair gives each employee once, sorted by name; an empty
            ' result still gives a table with both columns.
            Dim cmd As New SqlCommand("SELECT DISTINCT PratiDjelatnikID, Djelatnik FROM viewKontakti" & uvjet & " ORDER BY Djelatnik", conn)
            cmd.Parameters.AddRange(parametri)
            ' Fill opens the closed connection itself and closes it again when done.
            Call New SqlDataAdapter(cmd).Fill(tablica)
        End Using
        Return tablica
    End Function

    Private Shared Sub PoveziDjelatnike(ByVal combo As ComboBox, ByVal tablica As Object)
        ' The selection is read before DataSource is replaced, because rebinding moves the combo
        ' to the first item; it is put back only when a value was selected.
        Dim odabrani As Object = combo.SelectedValue
        ' Display and value members are set before DataSource so the combo binds once with the
        ' right columns.
        combo.DisplayMember = "Djelatnik"
        combo.ValueMember = "PratiDjelatnikID"
        combo.DataSource = tablica
        If odabrani IsNot Nothing Then combo.SelectedValue = odabrani
    End Sub

#End Region

#Region "Filtriranje kontakata"

    Private Shared Function SqlTekst(ByVal tekst As String) As String
        ' Unicode literal with single quotes doubled, so O'Brien becomes N'O''Brien'.
        Return "N'" & tekst.Replace("'", "''") & "'"
    End Function

    Private Shared Function SqlDatum(ByVal dat As Date) As String
        ' Only year, month and day are used, without zero padding: month 3 and day 7 give "Y-3-7
        ' 00:00:00", converted with style 102; any time of day is dropped.
        Return "CONVERT(DATETIME,'" & dat.Year & "-" & dat.Month & "-" & dat.Day & " 00:00:00',102)"
    End Function

    ''' <summary>
    ''' Whole days from od to do, both included.
    ''' </summary>
    Private Shared Function SqlRazdoblje(ByVal polje As String, ByVal od As Date, ByVal [do] As Date) As String
        ' The end is moved to the next midnight and compared with "<": od D and do D+2 give field
        ' >= D and < D+3, so D, D+1 and D+2 all match.
        Return polje & " >= " & SqlDatum(od) & " AND " & polje & " < " & SqlDatum([do].Date.AddDays(1))
    End Function

    ''' <summary>
    ''' Adds one line "name = value" to the filter text printed on the reports; frs counts the line
    ''' breaks.
    ''' </summary>
    Private Sub OpisFiltera(ByVal naziv As String, ByVal vrijednost As String)
        ' Between entries it appends a closing quote, + chrw(13) + and an opening quote, so the
        ' text reads as a quoted expression broken by carriage returns; frs grows by one per
        ' break.
        If FilterReportString.Length > 0 Then FilterReportString.Append(""" " & "+ chrw(13)" & " + """) : frs += 1
        FilterReportString.Append(naziv & " = " & vrijednost)
    End Sub

    Private Sub UvjetKontakta(ByVal uvjet As String, ByVal naziv As String, ByVal vrijednost As String)
        ' SQL condition and report line are added together, which keeps FilterExpr and the report
        ' text in step.
        FilterExpr.Append(" AND " & uvjet & " ")
        OpisFiltera(naziv, vrijednost)
    End Sub

    ''' <summary>
    ''' Builds FilterExpr (" WHERE IDkontakta IS NOT NULL AND ..." over viewKontakti) from the
    ''' checked filter buttons, the note conditions in FilterBiljeskeReport and the report text,
    ''' then lists the matching contacts and keeps the current contact selected when it still
    ''' matches.
    ''' </summary>
    Public Sub FiltriranjeKontakti(ByVal sender As Object, ByVal e As EventArgs)
        ' Read before the list is rebuilt; looked up afterwards in m_KontaktiListCopy to keep the
        ' same contact selected.
        Dim idkontakta As Long = TrenutnaPozicijaFiltriranogKontakta()
        ' FilterExpr, FilterBiljeskeReport, FilterReportString and frs all start empty each time,
        ' so the result reflects only the buttons checked now.
        FilterExpr.Length = 0
        ' Base condition so every later condition can begin with AND.
        FilterExpr.Append(" WHERE IDkontakta IS NOT NULL ")
        FilterBiljeskeReport.Length = 0
        FilterReportString.Length = 0
        frs = 0
        ' Val reads the leading number: "12abc" gives 12 and text with no leading number gives 0.
        If fltIDKontaktaButton.Checked Then UvjetKontakta("IDkontakta = " & CLng(Val(fltIDkontaktaTextBox.Text)), My.Resources.Jezik.IDKontakta, fltIDkontaktaTextBox.Text)
        If fltNazivProjektaButton.Checked Then UvjetKontakta("NazivProjekta = " & SqlTekst(FilterNazivProjektaComboBox.Text), My.Resources.Jezik.NazivProjekta, FilterNazivProjektaComboBox.Text)
        ' CLng of Nothing is 0, so a checked filter with no selection looks for ID 0. The combo
        ' filters below behave the same.
        If fltProgramButton.Checked Then UvjetKontakta("ProgramID = " & CLng(FilterProgramComboBox.SelectedValue), My.Resources.Jezik.Program, FilterProgramComboBox.Text)
        If fltKategorijaButton.Checked Then UvjetKontakta("KategorijaID = " & CLng(FilterKategorijaComboBox.SelectedValue), My.Resources.Jezik.Kategorija, FilterKategorijaComboBox.Text)
        If fltDZKButton.Checked Then
            ' Val of the days box is added to the picker date: "7" gives od to od+7, which
            ' SqlRazdoblje turns into eight whole days.
            Dim od As Date = FilterDatumZadnjegKontaktaDateTimePickerEx.Datum, [do] As Date = od.AddDays(Val(DanaZComboBox.Text))
            UvjetKontakta(SqlRazdoblje("DatumZadnjegKontakta", od, [do]), My.Resources.Jezik.DatumZadnjeg, od.ToShortDateString & " - " & [do].ToShortDateString)
        End If
        If fltDSKButton.Checked Then
            Dim od As Date = FilterDatumSljedecegKontaktaDateTimePickerEx.Datum, [do] As Date = od.AddDays(Val(DanaSComboBox.Text))
            UvjetKontakta(SqlRazdoblje("DatumSljedecegKontakta", od, [do]), My.Resources.Jezik.DatumSljedeceg, od.ToShortDateString & " - " & [do].ToShortDateString)
        End If
        If fltPratiDjelatnikButton.Checked Then UvjetKontakta("PratiDjelatnikID = " & CLng(FilterDjelatnikComboBox.SelectedValue), My.Resources.Jezik.PratiDjelatnik, FilterDjelatnikComboBox.Text)
        If fltPartnerButton.Checked Then UvjetKontakta("PartnerID = " & CLng(FilterPartnerComboBox.SelectedValue), My.Resources.Jezik.Partner, FilterPartnerComboBox.Text)
        If fltDrzavaButton.Checked Then UvjetKontakta("ID_Drzava = " & CLng(FilterDrzavaComboBox.SelectedValue), My.Resources.Jezik.Drzava, FilterDrzavaComboBox.Text)
        If fltGradButton.Checked Then UvjetKontakta("ID_Grad = " & CLng(FilterGradComboBox.SelectedValue), My.Resources.Jezik.Grad, FilterGradComboBox.Text)
        If fltPostBrojButton.Checked Then
            Dim broj As String = FilterPostanskiBrojTextBox.Text.Trim(" "c)
            ' Exact mode compares the whole code; otherwise it is a prefix match, so "10" matches
            ' any code starting with 10.
            UvjetKontakta("PostanskiBroj " & If(rbtExactKontPost.Checked, "= " & SqlTekst(broj), "LIKE " & SqlTekst(broj & "%")), My.Resources.Jezik.PostanskiBroj, broj)
        End If
        ' Note conditions select the contacts that have a matching note; Reports also applies
        ' them to the notes it prints.
        If fltDatumBiljButton.Checked Then
            ' Note conditions go to FilterBiljeskeReport, not FilterExpr; they refer to columns of
            ' tbkBiljeskeKontakti.
            FilterBiljeskeReport.Append(SqlRazdoblje("Datum", BKPocetniDateTimePickerEx.Datum, BKKrajnjiDateTimePickerEx.Datum))
            OpisFiltera(My.Resources.Jezik.DatumBiljeskeKontakta, BKPocetniDateTimePickerEx.Datum.ToShortDateString & " - " & BKKrajnjiDateTimePickerEx.Datum.ToShortDateString)
        End If
        If fltBiljeskaButton.Checked AndAlso FilterBiljeskaTextBox.Text <> "" Then
            If FilterBiljeskeReport.Length > 0 Then FilterBiljeskeReport.Append(" AND ")
            FilterBiljeskeReport.Append("BiljeskaKontakta " & If(rbtExactBilj.Checked, "= " & SqlTekst(FilterBiljeskaTextBox.Text), "LIKE " & SqlTekst("%" & FilterBiljeskaTextBox.Text & "%")))
            OpisFiltera(My.Resources.Jezik.Biljeska, FilterBiljeskaTextBox.Text)
        End If
        ' A contact is kept when at least one of its notes meets all note conditions at once,
        ' since they sit in one WHERE of the subquery.
        If FilterBiljeskeReport.Length > 0 Then FilterExpr.Append(" AND IDkontakta IN (SELECT ID_kontakta FROM tbkBiljeskeKontakti WHERE " & FilterBiljeskeReport.ToString & ") ")
        If fltNeupisaniKButton.Checked Then UvjetKontakta("DatumSljedecegKontakta IS NULL", My.Resources.Jezik.BezSlijedecegKontakta, My.Resources.Jezik.TrueString)
        ' Today's midnight, so a next date earlier today does not count as overdue.
        If fltNeobavljeniKButton.Checked Then UvjetKontakta("DatumSljedecegKontakta < " & SqlDatum(Now.Date), My.Resources.Jezik.NeobavljeniKontakti, My.Resources.Jezik.TrueString)

        ' No real page is -1, so PozicijaKontakta is forced to load a page for the new filter.
        CurrentPage = -1
        ListakontakataFiltrirano(FilterExpr.ToString)
        CountKontakti = m_KontaktiListCopy.Count
        KontaktiFiltrirani = True
        ' IndexOf gives -1 when the old contact no longer matches; Math.Max then selects the first
        ' contact.
        bsKontaktiNavigator.Position = Math.Max(m_KontaktiListCopy.IndexOf(idkontakta), 0)
        ' Called directly because the position may not change (for example from 0 to 0) while the
        ' page still has to be reloaded.
        PozicijaKontakta()
        ' Statistics take the employee, next-date and days values from the filter controls,
        ' whether or not those filters are checked.
        StatistikaKontakataCalculate(CLng(FilterDjelatnikComboBox.SelectedValue), FilterDatumSljedecegKontaktaDateTimePickerEx.Datum, CInt(Val(DanaSComboBox.Text)))
    End Sub

    Private Sub UcitajStranicu(ByVal upit As String, ByVal pocetak As Integer, ByVal velicina As Integer, ByVal tablica As DataTable)
        Using conn As New SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
            tablica.Clear()
            ' The adapter skips the first pocetak rows and keeps up to velicina more, filling the
            ' dataset table of that name, so tablica must be a table of VELLELOR_DatabaseDataSet.
            Call New SqlDataAdapter(upit, conn).Fill(VELLELOR_DatabaseDataSet, pocetak, velicina, tablica.TableName)
        End Using
    End Sub

    ''' <summary>
    ''' Loads the page of viewKontakti (PageSizeKontakti rows, in FilterExpr and KontaktSort order)
    ''' that holds the navigator's position, with its persons and notes, and selects that row.
    ''' </summary>
    Public Sub PozicijaKontakta()
        If m_KontaktPozicija Then Exit Sub
        m_KontaktPozicija = True
        Try
            Dim pozicija As Integer = bsKontaktiNavigator.Position
            ' Pages are numbered from 1 and 0 means nothing to show. With PageSizeKontakti 50 and
            ' position 120: 120 \ 50 + 1 = 3, the page holding rows 100 to 149.
            Dim stranica As Integer = If(pozicija < 0 OrElse bsKontaktiNavigator.Count = 0, 0, pozicija \ PageSizeKontakti + 1)
            ' Moving within the loaded page skips the queries and only moves bsKontakti.
            If stranica <> CurrentPage Then
                CurrentPage = stranica
                ' Persons and notes are cleared first so none of the old page's rows stay with the
                ' new contacts.
                VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.Clear()
                VELLELOR_DatabaseDataSet.vievOsobeKontaktiKontakti.Clear()
                If stranica = 0 Then
                    VELLELOR_DatabaseDataSet.viewKontakti.Clear()
                Else
                    UcitajStranicu("SELECT * FROM viewKontakti" & FilterExpr.ToString & KontaktSort, (stranica - 1) * PageSizeKontakti, PageSizeKontakti, VELLELOR_DatabaseDataSet.viewKontakti)
                    LoadOsobeKontakte()
                End If
            End If
            ' Position within the page: for the example above 120 - 2 * 50 = 20.
            If stranica > 0 Then bsKontakti.Position = pozicija - (stranica - 1) * PageSizeKontakti
        Finally
            ' Finally clears the guard even if a load throws, or later calls would return at once.
            m_KontaktPozicija = False
        End Try
    End Sub

    ''' <summary>
    ''' A new position loads its page; a changed list matters here only when it is empty, since
    ''' otherwise the position change follows.
    ''' </summary>
    Private Sub bsKontaktiNavigator_CurrentItemChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bsKontaktiNavigator.CurrentItemChanged, bsKontaktiNavigator.ListChanged
        ' ListChanged on a non-empty list is skipped; CurrentItemChanged carries plain EventArgs
        ' and always goes on.
        If TypeOf e Is System.ComponentModel.ListChangedEventArgs AndAlso bsKontaktiNavigator.Count > 0 Then Exit Sub
        PozicijaKontakta()
    End Sub

    Private Sub FilterDatumBiljeske_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles DanaKComboBox.Leave, DanaKComboBox.SelectedIndexChanged
        ' A non-numeric days value removes the date filter instead of throwing in CDbl.
        If Not IsNumeric(DanaKComboBox.Text) Then bsBiljeske.RemoveFilter() : Exit Sub
        KrajnjiDateTimePickerEx.Datum = PocetniDateTimePickerEx.Datum.AddDays(CDbl(DanaKComboBox.Text))
        ' DataView filters need #MM/dd/yyyy# dates; invariant culture keeps the slashes. Start D
        ' and days 3 give Datum from D up to before D+4, so D to D+3 are shown.
        bsBiljeske.Filter = String.Format(Globalization.CultureInfo.InvariantCulture, "Datum >= #{0:MM/dd/yyyy}# AND Datum < #{1:MM/dd/yyyy}#", PocetniDateTimePickerEx.Datum.Date, KrajnjiDateTimePickerEx.Datum.Date.AddDays(1))
    End Sub

#End Region

#Region "Trazilica i tipke kontakata"

    ''' <summary>
    ''' Search runs from the button and whenever the search box passes validation.
    ''' </summary>
    Private Sub navKontakti_Search(ByVal sender As Object, ByVal e As EventArgs) Handles navKontakti_btnSearch.ButtonClick, navKontakti_txtTrazilica.Validated
        KontaktSearch()
    End Sub

    Private Sub navKontakti_txtTrazilica_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles navKontakti_txtTrazilica.KeyUp
        If e.KeyCode = Keys.Enter Then KontaktSearch()
    End Sub

    ''' <summary>
    ''' Searches the listed contacts after the current one, wrapping round: by ID when the I item
    ''' is checked, otherwise by a part of the project name.
    ''' </summary>
    Public Sub KontaktSearch()
        ' Search text is trimmed of spaces and lower-cased; an empty text or empty list does
        ' nothing.
        TrazilicaStr = navKontakti_txtTrazilica.Text.Trim(" "c).ToLower
        Dim broj As Integer = m_KontaktiListCopy.Count
        If TrazilicaStr = "" OrElse broj = 0 Then Return
        For k As Integer = 1 To broj
            ' Wraps round after the current contact: with 5 contacts and position 3, i runs 4, 0,
            ' 1, 2, 3, so the current one is checked last. Position -1 is treated as 0.
            Dim i As Integer = (Math.Max(bsKontaktiNavigator.Position, 0) + k) Mod broj
            ' In ID mode the whole ID text must equal the search text; otherwise a part of the
            ' project name is enough. Convert.ToString turns Nothing or DBNull into "" so such
            ' rows never match.
            If If(IToolStripMenuItem.Checked, m_KontaktiListCopy(i).ToString = TrazilicaStr, Convert.ToString(m_KontaktiListCopyNP(i)).ToLower.Contains(TrazilicaStr)) Then
                bsKontaktiNavigator.Position = i
                ' The position change already loads the page through the navigator event, so this
                ' call only sets bsKontakti.Position on the loaded page.
                PozicijaKontakta()
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Marks the current contact as done: its next date becomes the last date (today if it is
    ''' still ahead and the user agrees) and the next date is emptied.
    ''' </summary>
    Private Sub navKontakti_btnDatumKontakta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles navKontakti_btnDatumKontakta.Click
        ' Same right as the edit button: the general change right or a contact added in this
        ' session.
        If bsKontakti.Count < 1 OrElse Not (Izmjene Or JeLiNoviIDKONTAKT) Then Exit Sub
        Dim tablica As New VELLELOR_DatabaseDataSet.tblKontaktiDataTable()
        ' The row is read again from tblKontakti, so the update works on the table row and not on
        ' the view row.
        KontaktiTableAdapter.FillBy(tablica, CLng(bsKontaktiCurrent("IDkontakta")))
        If tablica.Count = 0 OrElse tablica(0).IsDatumSljedecegKontaktaNull Then Exit Sub
        Dim red As VELLELOR_DatabaseDataSet.tblKontaktiRow = tablica(0)
        ' Only a next date after today's midnight needs the user's consent; answering No leaves
        ' the contact unchanged.
        If red.DatumSljedecegKontakta > Now.Date AndAlso MsgBox(My.Resources.Jezik.DatumPoruka2, MsgBoxStyle.YesNo, My.Resources.Jezik.ToolTipDatumKontakta) = MsgBoxResult.No Then Exit Sub
        ' A next date already reached becomes the last date as it is; one still ahead is replaced
        ' by today.
        red.DatumZadnjegKontakta = If(red.DatumSljedecegKontakta > Now.Date, Now.Date, red.DatumSljedecegKontakta)
        red.SetDatumSljedecegKontaktaNull()
        KontaktiTableAdapter.Update(tablica)
        prov()
    End Sub

#End Region

#Region "Partneri"

    ''' <summary>
    ''' "" gives "", and "A = 1" gives " WHERE A = 1".
    ''' </summary>
    Private Shared Function Gdje(ByVal filter As String) As String
        Return If(filter.Length > 0, " WHERE " & filter, "")
    End Function

    Public Sub ListaParntera()
        ListaParnteraFiltrirano(FilterPartner.ToString)
    End Sub

    ''' <summary>
    ''' Fills m_PartnerListCopy (names) and m_PartnerListNFCopy (IDs) with the partners that match
    ''' str (conditions without WHERE), in PartnerSort order, shows them in bsPartnerList and loads the
    ''' first page.
    ''' </summary>
    Public Sub ListaParnteraFiltrirano(ByVal str As String)
        ' Stored so later page loads in PozicijaPartnera use the same conditions as this list.
        m_PartnerFilter = str
        m_PartnerListCopy.Clear()
        m_PartnerListNFCopy.Clear()
        Using conn As New SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
            Dim cmd As New SqlCommand("SELECT ID_Partner, NazivFirme FROM viewAdresarPartnera1" & Gdje(str) & PartnerSort, conn)
            conn.Open()
            Using citac As SqlDataReader = cmd.ExecuteReader()
                While citac.Read()
                    ' The two lists are filled in parallel, so the same index holds one partner's
                    ' ID and name.
                    m_PartnerListNFCopy.Add(CLng(citac(0)))
                    m_PartnerListCopy.Add(CStr(citac(1)))
                End While
            End Using
        End Using
        CountPartner = m_PartnerListNFCopy.Count
        ' The guard keeps the rebinding events from moving the partner; positioning is done once,
        ' explicitly, at the end.
        m_PartnerPozicija = True
        Try
            bsPartnerList.DataSource = m_PartnerListCopy
            bsPartnerList.ResetBindings(False)
        Finally
            m_PartnerPozicija = False
        End Try
        ' No real page is -1, so the first page is always loaded for the new list.
        CurrentPagePartner = -1
        navPartner_txtPosition.Text = "1"
        PozicijaPartnera()
    End Sub

    ''' <summary>
    ''' Moves to the partner whose 1-based number stands in the navigator's position box: loads the
    ''' page of viewAdresarPartnera1 that holds it and selects its row.
    ''' </summary>
    Public Sub PozicijaPartnera()
        If m_PartnerPozicija Then Exit Sub
        m_PartnerPozicija = True
        Try
            Dim broj As Integer = m_PartnerListNFCopy.Count
            ' The box number is clamped to 1..count and made 0-based: "abc" gives 0, so index 0;
            ' "999" with 40 partners gives index 39; an empty list gives 0.
            Dim pozicija As Integer = Math.Min(Math.Max(CInt(Val(navPartner_txtPosition.Text)), 1), Math.Max(broj, 1)) - 1
            ' Same paging as contacts: index 120 with PageSizePartner 50 lands on page 3.
            Dim stranica As Integer = If(broj = 0, 0, pozicija \ PageSizePartner + 1)
            If broj > 0 Then bsPartnerList.Position = pozicija
            If stranica <> CurrentPagePartner Then
                CurrentPagePartner = stranica
                If stranica = 0 Then
                    VELLELOR_DatabaseDataSet.viewAdresarPartnera1.Clear()
                Else
                    UcitajStranicu("SELECT * FROM viewAdresarPartnera1" & Gdje(m_PartnerFilter) & PartnerSort, (stranica - 1) * PageSizePartner, PageSizePartner, VELLELOR_DatabaseDataSet.viewAdresarPartnera1)
                End If
            End If
            ' Selects the row within the page and writes the clamped number back into the box.
            If broj > 0 Then bsPartner.Position = pozicija - (stranica - 1) * PageSizePartner : navPartner_txtPosition.Text = CStr(pozicija + 1)
        Finally
            m_PartnerPozicija = False
        End Try
    End Sub

    Private Sub bsPartnerList_CurrentItemChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bsPartnerList.CurrentItemChanged, bsPartnerList.ListChanged
        ' Ignored while positioning is running, and on ListChanged while the list has rows.
        If m_PartnerPozicija OrElse (TypeOf e Is System.ComponentModel.ListChangedEventArgs AndAlso bsPartnerList.Count > 0) Then Exit Sub
        navPartner_txtPosition.Text = CStr(bsPartnerList.Position + 1)
        PozicijaPartnera()
    End Sub

    ''' <summary>
    ''' Builds FilterPartner (conditions joined by AND, valid on tblPartner and the partner views)
    ''' from the checked partner filters, the report filter, and lists the matching partners.
    ''' </summary>
    Public Sub FiltriranjePartnera(ByVal sender As Object, ByVal e As EventArgs)
        ' ID of the current partner, or 0 when there is none, used to reselect it after filtering.
        Dim idPartnera As Long = If(bsPartner.Count > 0, CLng(bsPartnerCurrent(0)), 0)
        Dim uvjeti As New List(Of String)
        If btnFilterIDPartnera.Checked Then uvjeti.Add("ID_Partner = " & CLng(Val(txtFltIDPartnera.Text)))
        If btnFilterDjelatnost.Checked AndAlso FilterDjelatnostPComboBox.SelectedValue IsNot Nothing Then uvjeti.Add("ID_Djelatnost = " & CLng(FilterDjelatnostPComboBox.SelectedValue))
        ' City and post code are applied only together with a chosen country.
        If btnFilterDrzava.Checked AndAlso FilterDrzavaPComboBox.SelectedValue IsNot Nothing Then
            uvjeti.Add("ID_Drzava = " & CLng(FilterDrzavaPComboBox.SelectedValue))
            If btnFilterGrad.Checked AndAlso FilterGradPComboBox.SelectedValue IsNot Nothing Then uvjeti.Add("ID_Grad = " & CLng(FilterGradPComboBox.SelectedValue))
            Dim broj As String = FilterPostanskiBrojPTextBox.Text.Trim(" "c)
            If btnFilterPostBroj.Checked AndAlso broj <> "" Then uvjeti.Add("PostanskiBroj " & If(rbtExactPartPost.Checked, "= " & SqlTekst(broj), "LIKE " & SqlTekst(broj & "%")))
        End If
        ' Bit columns are compared with 1 or 0 from the checkbox state.
        If btnFilterKupac.Checked Then uvjeti.Add("Kupac = " & If(FilterKupacCheckBox.Checked, 1, 0))
        If btnFilterDobavljac.Checked Then uvjeti.Add("Dobavljac = " & If(FilterDobavljacCheckBox.Checked, 1, 0))
        If btnFilterObrt.Checked Then uvjeti.Add("Obrt = " & If(FilterObrtCheckBox.Checked, 1, 0))
        FilterPartner.Length = 0
        ' With no checked filters String.Join gives "", and Gdje then lists every partner.
        FilterPartner.Append(String.Join(" AND ", uvjeti))
        FiltriranjePartneraReport()
        ListaParnteraFiltrirano(FilterPartner.ToString)
        ' IndexOf gives -1 when the old partner is filtered out, which becomes the first partner;
        ' +1 turns the index into the box's 1-based number.
        navPartner_txtPosition.Text = CStr(Math.Max(m_PartnerListNFCopy.IndexOf(idPartnera), 0) + 1)
        PozicijaPartnera()
    End Sub

    Public Sub PartnerUgasiSveFiltere()
        ' Unchecking the country filter also unchecks city and post code through its own handler.
        btnFilterIDPartnera.Checked = False
        btnFilterDjelatnost.Checked = False
        btnFilterDrzava.Checked = False
        btnFilterKupac.Checked = False
        btnFilterDobavljac.Checked = False
        btnFilterObrt.Checked = False
        FiltriranjePartnera(Me, EventArgs.Empty)
    End Sub

    Private Sub navPartnerSort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles navPartnerSort.Click
        Sortiraj(False, CType(sender, ToolStripButton), PartnerSort)
    End Sub

#End Region

#Region "Filteri partnera"

    Private Sub btnFilterIDPartnera_CheckedChange(ByVal sender As Object, ByVal e As EventArgs) Handles btnFilterIDPartnera.CheckedChange
        ' The ID filter excludes all others, so checking it unchecks them.
        pnlFltIDPartnera.Visible = btnFilterIDPartnera.Checked
        If Not btnFilterIDPartnera.Checked Then Exit Sub
        btnFilterDjelatnost.Checked = False
        btnFilterDrzava.Checked = False
        btnFilterKupac.Checked = False
        btnFilterDobavljac.Checked = False
        btnFilterObrt.Checked = False
        ' The box takes the value kept in its Tag while partners exist, otherwise "0".
        txtFltIDPartnera.Text = If(bsPartner.Count > 0, CStr(txtFltIDPartnera.Tag), "0")
    End Sub

    Private Sub btnFilterDjelatnost_CheckedChange(ByVal sender As Object, ByVal e As EventArgs) Handles btnFilterDjelatnost.CheckedChange
        pnlFltIDDjelatnost.Visible = btnFilterDjelatnost.Checked
        If btnFilterDjelatnost.Checked Then
            ' Starts from the current partner's value, and the field follows the combo; it is 0
            ' while the filter is off.
            If bsPartner.Count > 0 Then FilterDjelatnostPComboBox.SelectedValue = bsPartnerCurrent("ID_Djelatnost")
            btnFilterIDPartnera.Checked = False
            _Djelatnost = CLng(FilterDjelatnostPComboBox.SelectedValue)
        Else
            _Djelatnost = 0L
        End If
    End Sub

    Private Sub btnFilterDrzava_CheckedChange(ByVal sender As Object, ByVal e As EventArgs) Handles btnFilterDrzava.CheckedChange
        pnlFltIDDrzava.Visible = btnFilterDrzava.Checked
        If btnFilterDrzava.Checked Then
            If bsPartner.Count > 0 Then FilterDrzavaPComboBox.SelectedValue = bsPartnerCurrent("ID_Drzava")
            btnFilterIDPartnera.Checked = False
            _Drzava = CLng(FilterDrzavaPComboBox.SelectedValue)
        Else
            ' City and post code depend on the country, so they go off with it.
            btnFilterGrad.Checked = False
            btnFilterPostBroj.Checked = False
            _Drzava = 0L
        End If
    End Sub

    Private Sub btnFilterGrad_CheckedChange(ByVal sender As Object, ByVal e As EventArgs) Handles btnFilterGrad.CheckedChange
        pnlFltIDGrad.Visible = btnFilterGrad.Checked
        If btnFilterGrad.Checked Then
            ' City and post code exclude each other, and each one turns the country filter on.
            btnFilterDrzava.Checked = True
            btnFilterPostBroj.Checked = False
            If bsPartner.Count > 0 Then FilterGradPComboBox.SelectedValue = bsPartnerCurrent("ID_Grad")
            _Grad = CLng(FilterGradPComboBox.SelectedValue)
        Else
            _Grad = 0L
        End If
    End Sub

    Private Sub btnFilterPostBroj_CheckedChange(ByVal sender As Object, ByVal e As EventArgs) Handles btnFilterPostBroj.CheckedChange
        pnlFltPostBroj.Visible = btnFilterPostBroj.Checked
        If btnFilterPostBroj.Checked Then
            btnFilterDrzava.Checked = True
            btnFilterGrad.Checked = False
            If bsPartner.Count > 0 Then FilterPostanskiBrojPTextBox.Text = Convert.ToString(FilterPostanskiBrojPTextBox.Tag)
            _PostBroj = FilterPostanskiBrojPTextBox.Text
        Else
            _PostBroj = Nothing
        End If
    End Sub

    ''' <summary>
    ''' One handler for the three buttons and their checkboxes: each value field is True only when
    ''' its button is checked and its box ticked, so a ticked box under an unchecked button counts
    ''' as off.
    ''' </summary>
    Private Sub btnFilterKupac_CheckedChange(ByVal sender As Object, ByVal e As EventArgs) Handles btnFilterKupac.CheckedChange, btnFilterDobavljac.CheckedChange, btnFilterObrt.CheckedChange, FilterKupacCheckBox.CheckedChanged, FilterDobavljacCheckBox.CheckedChanged, FilterObrtCheckBox.CheckedChanged
        pnlFltKupac.Visible = btnFilterKupac.Checked
        pnlFltDobavljac.Visible = btnFilterDobavljac.Checked
        pnlFltObrt.Visible = btnFilterObrt.Checked
        _KupacButton = btnFilterKupac.Checked
        _DobavljacButton = btnFilterDobavljac.Checked
        _ObrtButton = btnFilterObrt.Checked
        _Kupac = btnFilterKupac.Checked AndAlso FilterKupacCheckBox.Checked
        _Dobavljac = btnFilterDobavljac.Checked AndAlso FilterDobavljacCheckBox.Checked
        _Obrt = btnFilterObrt.Checked AndAlso FilterObrtCheckBox.Checked
        ' Only checking one of the three buttons turns the ID filter off; checkbox changes do not.
        If TypeOf sender Is Kontrole.ButtonFilter AndAlso CType(sender, Kontrole.ButtonFilter).Checked Then btnFilterIDPartnera.Checked = False
    End Sub

    Private Sub FilterDjelatnostPComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FilterDjelatnostPComboBox.SelectedValueChanged, FilterDrzavaPComboBox.SelectedValueChanged, FilterGradPComboBox.SelectedValueChanged
        ' Fields follow the combos only while their filter is checked.
        If btnFilterDjelatnost.Checked Then _Djelatnost = CLng(FilterDjelatnostPComboBox.SelectedValue)
        If btnFilterDrzava.Checked Then _Drzava = CLng(FilterDrzavaPComboBox.SelectedValue)
        If btnFilterGrad.Checked Then _Grad = CLng(FilterGradPComboBox.SelectedValue)
    End Sub

    Private Sub FilterPostanskiBrojPTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles FilterPostanskiBrojPTextBox.Validated
        ' Spaces are trimmed on leaving the box, and an empty code shows a warning in the status
        ' strip.
        FilterPostanskiBrojPTextBox.Text = FilterPostanskiBrojPTextBox.Text.Trim(" "c)
        If btnFilterPostBroj.Checked Then _PostBroj = FilterPostanskiBrojPTextBox.Text
        If FilterPostanskiBrojPTextBox.Text = "" Then PorukaStrip(My.Resources.Jezik.FilterPostanskiBrojToolTip, My.Resources.Warning1)
    End Sub

#End Region

    ''' <summary>
    ''' The partner column shows the partner's name, as .NET's combo box column does (Mono's shows
    ''' the ID it holds).
    ''' </summary>
    Private Sub dgvKontakti_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles dgvKontakti.CellFormatting
        ' Only the partner column with a real value is translated.
        If e.ColumnIndex <> dgvPartner.Index OrElse e.Value Is Nothing OrElse IsDBNull(e.Value) Then Return
        ' Find gives -1 when no partner row has that ID, and the cell then keeps the raw value.
        Dim i As Integer = ViewKontaktPartnerListBindingSource.Find(dgvPartner.ValueMember, e.Value)
        If i >= 0 Then e.Value = CType(ViewKontaktPartnerListBindingSource(i), DataRowView)(dgvPartner.DisplayMember) : e.FormattingApplied = True
    End Sub

End Class

''' <summary>
''' Colours of the filter toolbar (ToolStrip1); the defaults of the professional table.
''' </summary>
Public Class MyColorTable
    Inherits ProfessionalColorTable
End Class
