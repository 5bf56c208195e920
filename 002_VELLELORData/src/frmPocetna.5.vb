' Reloads the main form's lookup tables and contact and partner lists from the database, counts
' contacts by next-contact date for all users and for the current user, and sets the contact
' paging values. It then restores the user's filter selections and reapplies both filters. The
' rest of the class holds shared session and permission flags, status-strip and balloon-tooltip
' messages, logo scaling, a duplicate-value check against the bound data set, Enter-key
' navigation, and saving of change sets to an XML diffgram file. Instance hands out one form
' object, and Disposed clears it so the next read creates a new one.
Imports Kontrole
Imports Kontrole.KontrolaKonstante
Imports System.Data.SqlClient
Imports VELLELOR.Data.KonstantePostavke
Imports VELLELOR.Data.VELLELOR_DatabaseDataSet
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Xml

Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refilling the data set rebinds the filter combo boxes, so the text of all ten is kept first
    ''' and matched back by exact text at the end. FindStringExact returns -1 when a value has
    ''' disappeared, which leaves that filter with no selection.
    ''' </summary>
    Private Sub RefreshPodadke()
        Dim sNazivProjekta As String = FilterNazivProjektaComboBox.Text
        Dim sProgram As String = FilterProgramComboBox.Text
        Dim sKategorija As String = FilterKategorijaComboBox.Text
        Dim sDjelatnik As String = FilterDjelatnikComboBox.Text
        Dim sPartner As String = FilterPartnerComboBox.Text
        Dim sDrzava As String = FilterDrzavaComboBox.Text
        Dim sGrad As String = FilterGradComboBox.Text
        Dim sDjelatnostP As String = FilterDjelatnostPComboBox.Text
        Dim sDrzavaP As String = FilterDrzavaPComboBox.Text
        Dim sGradP As String = FilterGradPComboBox.Text
        ' Loading stays True from here until after EndLoadData, and BeginLoadData turns off
        ' notifications, constraints and index upkeep on every table during the fills. Both sit
        ' outside the Try, so they are undone on every path.
        My.Settings.Loading = True
        For Each tablica As DataTable In VELLELOR_DatabaseDataSet.Tables
            tablica.BeginLoadData()
        Next
        Try
            ' The BeginInit calls on the binding source and data set are matched by the EndInit
            ' calls after the loop that ends loading.
            CType(bsPartnerList, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
            ' Lookup tables are filled first. ListaParntera runs only after viewKontaktPartnerList
            ' holds fresh rows.
            TblUserGroupsTableAdapter1.Fill(VELLELOR_DatabaseDataSet.tblUserGroups)
            ProgramiTableAdapter.Fill(VELLELOR_DatabaseDataSet.tblProgrami)
            KategorijaKontaktiTableAdapter.Fill(VELLELOR_DatabaseDataSet.tblKategorijaKontakti)
            AppUsersTableAdapter.Fill(VELLELOR_DatabaseDataSet.tblAppUsers)
            DjelatnostTableAdapter.Fill(VELLELOR_DatabaseDataSet.tblDjelatnost)
            DrzavaTableAdapter.Fill(VELLELOR_DatabaseDataSet.tblDrzava)
            GradTableAdapter.Fill(VELLELOR_DatabaseDataSet.tblGrad)
            ViewKontaktPartnerListTableAdapter.Fill(VELLELOR_DatabaseDataSet.viewKontaktPartnerList)
            ListaParntera()
            TblVELLELOROsnovnoTableAdapter1.Fill(VELLELOR_DatabaseDataSet.tblVELLELOROsnovno)
            ' The inner Try keeps a failure in the counts or in Listakontakata to a message box
            ' only, so the outer handler's tblDjelatnost retry is not triggered.
            Try
                Dim DoDatuma As Date
                ' Queries on viewKontakti count contacts for everyone; the tblKontakti queries
                ' count only rows whose PratiDjelatnikID is the logged-in user.
                Dim sqlNeobavljeniUk As String = "SELECT COUNT(*) FROM viewKontakti WHERE  DatumSljedecegKontakta < @Danas"
                Dim sqlNeupisaniDjelatnik As String = "SELECT COUNT(*) FROM tblKontakti WHERE PratiDjelatnikID = @UserID AND DatumSljedecegKontakta IS NULL "
                Dim sqlNeupisani As String = "SELECT COUNT(*) FROM viewKontakti WHERE DatumSljedecegKontakta IS NULL "
                Dim sqlNeobavljeniDjelatnik As String = "SELECT COUNT(*) FROM tblKontakti WHERE  PratiDjelatnikID = @UserID AND DatumSljedecegKontakta < @Danas"
                ' DoDatuma is midnight seven days ahead, so the Slijedi counts cover today and the
                ' next six days: if today is the 10th, dates from the 10th up to but not including
                ' the 17th are counted.
                DoDatuma = Now.Date.AddDays(7)
                Dim sqlSlijediDjelatnik As String = "SELECT COUNT(*) FROM tblKontakti WHERE  PratiDjelatnikID = @UserID AND DatumSljedecegKontakta >= @Danas AND DatumSljedecegKontakta < @DoDatuma"
                Dim sqlSlijedi As String = "SELECT COUNT(*) FROM viewKontakti WHERE  DatumSljedecegKontakta >= @Danas AND DatumSljedecegKontakta < @DoDatuma"
                Using conn As New SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
                Using cmd As New SqlCommand()
                conn.Open()
                cmd.Connection = conn
                ' One command is reused for all seven queries. Its three parameters are added once
                ' and stay attached even for queries that do not mention them. AddWithValue takes
                ' its SQL type from the type of My.Settings.UserID.
                cmd.Parameters.AddWithValue("@UserID", My.Settings.UserID)
                ' @Danas is today at midnight, so "< @Danas" counts next-contact dates before
                ' today, which makes those contacts overdue.
                cmd.Parameters.Add("@Danas", SqlDbType.DateTime).Value = Now.Date
                cmd.Parameters.Add("@DoDatuma", SqlDbType.DateTime).Value = DoDatuma
                cmd.CommandText = "SELECT COUNT(*) FROM viewKontakti"
                cmd.CommandType = CommandType.Text
                CountKontakti = CInt(cmd.ExecuteScalar())
                CountSviKontakti = CountKontakti
                ' "/" divides as Double, so Fix gives ceiling division: 45 contacts with a page
                ' size of 20 give (45 + 19) / 20 = 3.2, which becomes 3 pages. PageOstatak is then
                ' 45 Mod 20 = 5 rows on the last page, and it is 0 when the count is an exact
                ' multiple, for example 40.
                Pages = CInt(Fix((CountKontakti + PageSizeKontakti - 1) / PageSizeKontakti))
                CurrentPage = 1
                PageOstatak = CountKontakti Mod PageSizeKontakti
                cmd.CommandText = sqlNeobavljeniUk
                cmd.CommandType = CommandType.Text
                NeobavljeniUk = CInt(cmd.ExecuteScalar())
                cmd.CommandText = sqlNeobavljeniDjelatnik
                cmd.CommandType = CommandType.Text
                NeobavljeniDjelatnik = CInt(cmd.ExecuteScalar())
                cmd.CommandText = sqlNeupisani
                cmd.CommandType = CommandType.Text
                Neupisani = CInt(cmd.ExecuteScalar())
                cmd.CommandText = sqlNeupisaniDjelatnik
                cmd.CommandType = CommandType.Text
                NeupisaniDjelatnik = CInt(cmd.ExecuteScalar())
                cmd.CommandText = sqlSlijediDjelatnik
                cmd.CommandType = CommandType.Text
                SlijediKontakataDjelatnik = CInt(cmd.ExecuteScalar())
                cmd.CommandText = sqlSlijedi
                cmd.CommandType = CommandType.Text
                SlijediKontakata = CInt(cmd.ExecuteScalar())
                End Using
                End Using
                ' Listakontakata runs after the counts, Pages, CurrentPage and PageOstatak are
                ' set.
                Listakontakata()
            Catch ex As Exception
                MsgBox(vbLf & ex.Message)
            End Try
        Catch ex As Exception
            ' If any fill fails, the message is shown and tblDjelatnost alone is filled again. A
            ' second failure is swallowed.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
            Try
                DjelatnostTableAdapter.Fill(VELLELOR_DatabaseDataSet.tblDjelatnost)
            Catch
            End Try
        End Try
        ' EndLoadData re-enables constraints and rebuilds indexes. A constraint violation left by
        ' a partial fill would surface here.
        For Each tablica As DataTable In VELLELOR_DatabaseDataSet.Tables
            tablica.EndLoadData()
        Next
        My.Settings.Loading = False
        CType(bsPartnerList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Try
            ' Column headers come from the Jezik resource, so they follow the resource culture in
            ' use.
            dvgDanaDo.HeaderText = My.Resources.Jezik.DanaDo
            dgvDSK.HeaderText = My.Resources.Jezik.DatumSljedeceg
            dgvID.HeaderText = My.Resources.Jezik.ID
            dgvNazivProjekta.HeaderText = My.Resources.Jezik.NazivProjekta
            dgvPartner.HeaderText = My.Resources.Jezik.Partner
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
        FilterNazivProjektaComboBox.SelectedIndex = FilterNazivProjektaComboBox.FindStringExact(sNazivProjekta)
        FilterProgramComboBox.SelectedIndex = FilterProgramComboBox.FindStringExact(sProgram)
        FilterKategorijaComboBox.SelectedIndex = FilterKategorijaComboBox.FindStringExact(sKategorija)
        FilterDjelatnikComboBox.SelectedIndex = FilterDjelatnikComboBox.FindStringExact(sDjelatnik)
        FilterPartnerComboBox.SelectedIndex = FilterPartnerComboBox.FindStringExact(sPartner)
        FilterDrzavaComboBox.SelectedIndex = FilterDrzavaComboBox.FindStringExact(sDrzava)
        FilterGradComboBox.SelectedIndex = FilterGradComboBox.FindStringExact(sGrad)
        FilterDjelatnostPComboBox.SelectedIndex = FilterDjelatnostPComboBox.FindStringExact(sDjelatnostP)
        FilterDrzavaPComboBox.SelectedIndex = FilterDrzavaPComboBox.FindStringExact(sDrzavaP)
        FilterGradPComboBox.SelectedIndex = FilterGradPComboBox.FindStringExact(sGradP)
        ' Both filters are reapplied only after all restored selections are in place, with the
        ' form passed as the sender.
        FiltriranjePartnera(Me, EventArgs.Empty)
        FiltriranjeKontakti(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Each shared property here and below wraps a shared backing field, so all code in the
    ''' application reads one set of flags. Izmjene, for example, decides whether BlokirajKontrolu
    ''' changes a textbox.
    ''' </summary>
    Public Shared Property DrugaVerzija() As Boolean
        Get
            Return _DrugaVerzija
        End Get
        Set(ByVal value As Boolean)
            _DrugaVerzija = value
        End Set
    End Property

    Public Shared Property FullVersion() As Boolean
        Get
            Return _FullVersion
        End Get
        Set(ByVal value As Boolean)
            _FullVersion = value
        End Set
    End Property

    Public Shared Property MultiUser() As Boolean
        Get
            Return _MultiUser
        End Get
        Set(ByVal value As Boolean)
            _MultiUser = value
        End Set
    End Property

    Public Shared Property Administracija() As Boolean
        Get
            Return _Administracija
        End Get
        Set(ByVal value As Boolean)
            _Administracija = value
        End Set
    End Property

    Public Shared Property Brisanje() As Boolean
        Get
            Return _Brisanje
        End Get
        Set(ByVal value As Boolean)
            _Brisanje = value
        End Set
    End Property

    Public Shared Property Dodavanje() As Boolean
        Get
            Return _Dodavanje
        End Get
        Set(ByVal value As Boolean)
            _Dodavanje = value
        End Set
    End Property

    Public Shared Property Pregled() As Boolean
        Get
            Return _Pregled
        End Get
        Set(ByVal value As Boolean)
            _Pregled = value
        End Set
    End Property

    Public Shared Property Izmjene() As Boolean
        Get
            Return _Izmjene
        End Get
        Set(ByVal value As Boolean)
            _Izmjene = value
        End Set
    End Property

    Public Shared Property Izvjestaji() As Boolean
        Get
            Return _Izvjestaji
        End Get
        Set(ByVal value As Boolean)
            _Izvjestaji = value
        End Set
    End Property

    Public Shared Property Server() As Boolean
        Get
            Return m_server
        End Get
        Set(ByVal value As Boolean)
            m_server = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is stored as Boolean but exposed as a String. The getter yields "True" or "False".
    ''' The setter accepts those words or numeric text such as "1" or "0", and throws
    ''' InvalidCastException for other text.
    ''' </summary>
    Public Shared Property Autorizirano() As String
        Get
            Return CStr(m_Autorizirano)
        End Get
        Set(ByVal value As String)
            m_Autorizirano = CBool(value)
        End Set
    End Property

    Public Shared Property UserFullName() As String
        Get
            Return m_UserFullName
        End Get
        Set(ByVal Value As String)
            m_UserFullName = Value
        End Set
    End Property

    Public Shared Property UserGroup() As String
        Get
            If m_UserGroup = "Super administrator" Then
                Return "Super administrator"
            Else
                Return m_UserGroup
            End If
        End Get
        Set(ByVal Value As String)
            m_UserGroup = Value
        End Set
    End Property

    Public Shared Property IDUserGroup() As String
        Get

            ' When the group name is exactly "Super administrator", the ID is always reported as
            ' "1", whatever was stored in m_IDUserGroup.
            If m_UserGroup = "Super administrator" Then
                Return "1"
            Else
                Return m_IDUserGroup
            End If
        End Get
        Set(ByVal Value As String)
            m_IDUserGroup = Value
        End Set
    End Property

    ''' <summary>
    ''' Puts a message and icon on the status-strip label. The text stays until another call
    ''' replaces it.
    ''' </summary>
    Public Sub PorukaStrip(ByVal tekst As String, ByVal slika As Image)
        With PorukaStripLabel
            .Image = slika
            .Text = tekst
        End With
    End Sub

    ''' <summary>
    ''' Chooses the tooltip source by the exact runtime type of the sender, so subclasses of these
    ''' three types fall through to the form's ToolTip component. A sender that is not a Control
    ''' makes the CType on the next line throw.
    ''' </summary>
    Public Sub StatusStrip1_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        Dim kontrola As Control = CType(sender, Control)
        PorukaStripLabel.Image = My.Resources.Resources.Information
        If sender.GetType().Equals(GetType(Date1TimePickerEx)) Then
            Dim datum As Date1TimePickerEx = CType(sender, Date1TimePickerEx)
            PorukaStripLabel.Text = datum.ToolTip
        ElseIf sender.GetType().Equals(GetType(ComboBoxExt)) Then
            Dim combo As ComboBoxExt = CType(sender, ComboBoxExt)
            PorukaStripLabel.Text = ToolTip.GetToolTip(combo)
        ElseIf sender.GetType().Equals(GetType(TabPage)) Then
            Dim stranica As TabPage = CType(sender, TabPage)
            PorukaStripLabel.Text = stranica.ToolTipText
        Else
            PorukaStripLabel.Text = ToolTip.GetToolTip(kontrola)
        End If
    End Sub

    ''' <summary>
    ''' Draws the logo scaled down to fit the box while keeping its aspect ratio, fitting width
    ''' first and then height. Example: a 400x200 image in a 200x150 box gives ratio 0.5, width 200
    ''' and height 100; 100 fits, so the image is drawn at 200x100 from the top-left. Smaller images
    ''' are not enlarged. Any error, such as a missing image, leaves the paint silently unfinished.
    ''' </summary>
    Private Sub LogoPictureBox_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles LogoPictureBox.Paint
        Try
            Using slika As New Bitmap(LogoPictureBox.Image)
            Dim razlikaSirine, razlikaVisine As Integer
            Dim omjer As Double
            Dim grafika As Graphics
            Dim pravokutnik As RectangleF
            Dim sirina As Integer = LogoPictureBox.Image.Width
            Dim visina As Integer = LogoPictureBox.Image.Height
            If sirina > LogoPictureBox.Width Then
                razlikaSirine = sirina - LogoPictureBox.Width
                omjer = razlikaSirine / sirina
                sirina = LogoPictureBox.Width
                visina = CInt(visina - visina * omjer)
            End If
            If visina > LogoPictureBox.Height Then
                razlikaVisine = visina - LogoPictureBox.Height
                omjer = razlikaVisine / visina
                visina = LogoPictureBox.Height
                sirina = CInt(sirina - sirina * omjer)
            End If
            grafika = e.Graphics
            ' The background is cleared with the form's BackColor first, because the scaled image
            ' may not cover the whole box.
            grafika.Clear(BackColor)
            pravokutnik = New RectangleF(0, 0, sirina, visina)
            grafika.DrawImage(slika, pravokutnik)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Public Property Odjava() As Boolean
        Get
            Return m_Odjava
        End Get
        Set(ByVal value As Boolean)
            m_Odjava = value
        End Set
    End Property

    Public Property Storno() As Boolean
        Get
            Return m_storno
        End Get
        Set(ByVal value As Boolean)
            m_storno = value
        End Set
    End Property

    Private Property MoguLiVan() As Boolean
        Get
            Return m_MoguLiVan
        End Get
        Set(ByVal value As Boolean)
            m_MoguLiVan = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True only when another record in table Tablica already holds Tekst in column Polje.
    ''' The first matching row's first column is compared with the first column of
    ''' LokalniBindingSource's current row, so a match on the record being edited returns False, and
    ''' no match also returns False. The current item must be a DataRowView.
    ''' </summary>
    Public Function Duplikat(ByVal Tekst As String, ByVal Polje As String, ByVal Tablica As String, ByVal LokalniBindingSource As BindingSource) As Boolean
        Dim bsTablica As New BindingSource()
        bsTablica.DataSource = VELLELOR_DatabaseDataSet
        bsTablica.DataMember = Tablica
        Dim red As DataRowView = CType(LokalniBindingSource.Current, DataRowView)
        Dim pozicija As Integer
        Dim id As String = CStr(red(0))
        pozicija = bsTablica.Find(Polje, Tekst)
        If pozicija > -1 Then
            red = CType(bsTablica(pozicija), DataRowView)
            If id = red(0) Then
                Return False
            End If
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Both handlers mark every key as handled, so a textbox wired to them ignores keystrokes.
    ''' KeyPress blocks typed characters, and KeyDown covers keys that KeyPress never sees.
    ''' </summary>
    Private Sub TextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        e.Handled = True
    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The target control is kept in win so ObrisiPoruku can later hide this balloon.
    ''' </summary>
    Public Sub Poruka(ByVal tekst As String, ByVal kontrola As Control, ByVal ikona As ToolTipIcon, ByVal naziv As String)
        With PorukeToolTip
            .ToolTipIcon = ikona
            .ToolTipTitle = naziv
            .Show(tekst, kontrola)
        End With
        win = kontrola
    End Sub

    ''' <summary>
    ''' Hides only the last balloon shown by Poruka. Clearing win makes further calls do nothing
    ''' until a new message is shown.
    ''' </summary>
    Private Sub ObrisiPoruku()
        If win IsNot Nothing Then
            PorukeToolTip.Hide(win)
            win = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The textbox changes only when the Izmjene flag is False. Its background is forced to white
    ''' so a read-only box does not take the default gray.
    ''' </summary>
    Private Sub BlokirajKontrolu(ByVal sender As TextBox, ByVal Blokiraj As Boolean)
        ObrisiPoruku()
        If Not Izmjene Then
            sender.ReadOnly = Blokiraj
            sender.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A form gets child controls' keys here only when KeyPreview is on. Enter in a multiline
    ''' textbox is left alone so it can add a new line. On a BindingNavigator, Enter is only
    ''' swallowed. Anywhere else, Enter moves focus to the next tab stop, descending into containers
    ''' and wrapping at the end.
    ''' </summary>
    Private Sub frmPocetna_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ObrisiPoruku()
        Dim txt As TextBox
        Dim visered As Boolean = False
        If ActiveControl.GetType() Is GetType(TextBox) Then
            txt = CType(ActiveControl, TextBox)
            visered = txt.Multiline
        End If
        If Not visered AndAlso e.KeyCode = Keys.Return Then
            If ActiveControl.Parent.GetType() Is GetType(BindingNavigator) Then
                e.SuppressKeyPress = True
            Else
                e.SuppressKeyPress = True
                Me.SelectNextControl(ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' After validation, the caret goes to the start and the box scrolls there, so long values show
    ''' their beginning rather than their end.
    ''' </summary>
    Private Sub TextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtPKEmail.Validated, txtPKTelBr.Validated, txtPKGSMBr.Validated, txtPKFax.Validated, txtPorezniBroj.Validated, txtUlicaKbr.Validated, txtDjelatnostDodOpis.Validated, txtWeb.Validated, txtEmail.Validated, txtTelBr1.Validated, txtFaxBr1.Validated, txtPartnerNapomena.Validated
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Select(0, 1)
        txt.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' A tab can be selected only when m_MoguTabove is True at its index; otherwise the switch is
    ''' cancelled.
    ''' </summary>
    Private Sub TabControl_Selecting(ByVal sender As Object, ByVal e As TabControlCancelEventArgs) Handles TabControl.Selecting
        e.Cancel = Not m_MoguTabove(e.TabPageIndex)
    End Sub

    ''' <summary>
    ''' Removing the handler before adding it keeps at most one subscription, even when the combo is
    ''' entered many times.
    ''' </summary>
    Private Sub ComboBox_ENTER(ByVal sender As Object, ByVal e As EventArgs)
        Dim combo As ComboBoxExt = CType(sender, ComboBoxExt)
        RemoveHandler combo.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler combo.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
    End Sub

    ''' <summary>
    ''' The first value change after entering the combo validates the form, which commits the edit,
    ''' and then unsubscribes. Later changes do nothing until the combo is entered again.
    ''' </summary>
    Private Sub ComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim combo As ComboBox = CType(sender, ComboBox)
        Me.Validate()
        RemoveHandler combo.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
    End Sub

    ''' <summary>
    ''' Pending edits in every table whose Snimi flag is False are rejected, so only allowed tables
    ''' keep changes. The file's data is then read into dsChanges, and the whole set is written back
    ''' as a DiffGram that keeps original and current values and row states. The path is relative to
    ''' the working directory, and OpenRead throws if the file does not exist.
    ''' </summary>
    Private Sub SnimiXmlPromjene()
        If Not SnimitblGrad Then
            dsChanges.tblGrad.RejectChanges()
        End If
        If Not SnimitblDrzava Then
            dsChanges.tblDrzava.RejectChanges()
        End If
        If Not SnimitblProgram Then
            dsChanges.tblProgrami.RejectChanges()
        End If
        If Not SnimitblDjelatnost Then
            dsChanges.tblDjelatnost.RejectChanges()
        End If
        If Not SnimitblKategorije Then
            dsChanges.tblKategorijaKontakti.RejectChanges()
        End If
        If Not SnimitblPartnerKontaktOsoba Then
            dsChanges.tblPartnerKontaktOsoba.RejectChanges()
        End If
        If Not SnimitblPartneri Then
            dsChanges.tblPartner.RejectChanges()
        End If
        If Not SnimitblKontakti Then
            dsChanges.tblKontakti.RejectChanges()
        End If
        If Not SnimitblOsobeKontakti Then
            dsChanges.tblOsobeKontakti.RejectChanges()
        End If
        If Not SnimitblBiljeske Then
            dsChanges.tbkBiljeskeKontakti.RejectChanges()
        End If
        If Not SnimitblAppUser Then
            dsChanges.tblAppUsers.RejectChanges()
        End If
        Dim postavke As New XmlReaderSettings()
        ' DTD processing is prohibited and no resolver is set, so the file cannot pull in external
        ' content. CloseInput lets the reader close the file stream when it is disposed.
        postavke.DtdProcessing = DtdProcessing.Prohibit
        postavke.XmlResolver = Nothing
        postavke.CloseInput = True
        Using citac As XmlReader = XmlReader.Create(IO.File.OpenRead("VELLELOR_DatabaseDataSetChangesAccept.xml"), postavke)
            dsChanges.ReadXml(citac, XmlReadMode.IgnoreSchema)
        End Using
        dsChanges.WriteXml("VELLELOR_DatabaseDataSetChangesAccept.xml", XmlWriteMode.DiffGram)
    End Sub

    ''' <summary>
    ''' Reading this property creates the form on first use. On later reads it also activates the
    ''' existing form, bringing it to the front.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As frmPocetna
        Get
            If m_instance Is Nothing Then
                m_instance = New frmPocetna()
            Else
                m_instance.Activate()
            End If
            Return m_instance
        End Get
    End Property

    ''' <summary>
    ''' Clearing the field lets the next Instance read build a new form instead of returning a
    ''' disposed one.
    ''' </summary>
    Private Sub frmPocetna_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_instance = Nothing
    End Sub

End Class
