' Edits a partner (company) and its contact people in a form bound to a DataSet the caller passes
' in. The constructor's Kako value picks the mode: it loads rows through the table adapters and
' positions the binding sources, or adds a new row. In the two contact-person modes, Panel1 is
' hidden. The required partner fields are checked again each time one of them is validated, and
' the result goes to GasiPaliNavPartner. Save ends the pending edits, sends changed partner rows
' and then changed contact rows to the database, refreshes viewKontaktPartnerList, hands the
' current partner's first column to frmPocetna and closes the form. The constructor or the add
' button sets VELLELOR_DatabaseDataSet.djeluj to True while a partner is added, and FormClosing
' sets it back to False.
Partial Public Class FormPartner
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Private tooltipovi As New ToolTipovi
#End Region

#Region "Konstruktor- New"
    ''' <summary>
    ''' Optional Int64 parameters declared "= Nothing" default to 0, so a caller that omits
    ''' IDPartner fills and searches with 0. The DataSet is a reference type, so every row this form
    ''' adds, edits or deletes lands in the caller's own dataset.
    ''' </summary>
    Sub New(ByVal kak As Kako, ByVal c As DataSet, Optional ByVal IDPartner As Int64 = Nothing, Optional ByVal IDPartnerKontaktOsoba As Int64 = Nothing, Optional ByRef status As StatusStrip = Nothing)

        ' This call is required by the designer.
        InitializeComponent()
        Pripremi(Me, components)

        ' Add any initialization after the InitializeComponent() call.
        statuss = status
        ToolTipoviStatusStrip22()
        ' Both IDs are kept in fields because the Select Case below uses them to position
        ' bsPartner and bsPartnerKontaktOsoba after the fills.
        _IDPartner = IDPartner
        _IDPartnerKontaktOsoba = IDPartnerKontaktOsoba
        VELLELOR_DatabaseDataSet = c

        ' All three parent sources point at the caller's dataset before the relation names are set
        ' just below.
        bsDjelatnost.DataSource = VELLELOR_DatabaseDataSet
        bsDrzava.DataSource = VELLELOR_DatabaseDataSet
        bsPartner.DataSource = VELLELOR_DatabaseDataSet
        ' The relations are given once their parent is the caller's dataset: Mono drops a relation
        ' given before its parent's list is made, and fails when the parent changes under it.
        bsGrad.DataMember = "FK_tblGrad_tblDrzava"
        FKtblPartnerKontaktOsobatblPartnerBindingSource.DataMember = "FK_tblPartnerKontaktOsoba_tblPartner"

        '----------DODAJ AUTOCOMPLETE NA Titula i Polozaj------------------------------
        Dim db As New LinqToSqlDataContext
        ' The connection string is set before either query runs. The LINQ queries are deferred and
        ' only reach the database when ToArray is called.
        db.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString
        ' Distinct keeps each title once, so the autocomplete list holds one entry per value found
        ' in tblPartnerKontaktOsoba.
        Dim autoTitula = (From dr In db.tblPartnerKontaktOsobas Select dr.Titula).Distinct
        txtTitula.AutoCompleteCustomSource.AddRange(autoTitula.ToArray)
        Dim autoPolozaj = (From dr In db.tblPartnerKontaktOsobas Select dr.Polozaj).Distinct
        txtPolozaj.AutoCompleteCustomSource.AddRange(autoPolozaj.ToArray)

        '----------------label setup-----------------------------------------------
        lblDobavljac.Text = My.Resources.Jezik.Dobavljac
        lblKupac.Text = My.Resources.Jezik.Kupac
        lblObrt.Text = My.Resources.Jezik.Obrt
        lblNazivFirme.Text = My.Resources.Jezik.NazivFirme & "*"
        lblVlasnikObrta.Text = My.Resources.Jezik.VlasnikObrta
        lblNapomena.Text = My.Resources.Jezik.Napomena
        lblPorezniBroj.Text = My.Resources.Jezik.PorezniBroj
        lblDjelatnostDodOpis.Text = My.Resources.Jezik.DjelatnostOpis
        lblDjelatnost.Text = My.Resources.Jezik.Djelatnost & "*"
        lblDrzava.Text = My.Resources.Jezik.Drzava & "*"
        lblPostanskiBroj.Text = My.Resources.Jezik.PostanskiBroj
        lblGrad.Text = My.Resources.Jezik.Grad & "*"
        lblUlicaKbr.Text = My.Resources.Jezik.UlicaKbr
        lblTelBr.Text = My.Resources.Jezik.Telefon
        lblFaxBr.Text = My.Resources.Jezik.Fax
        lblWeb.Text = My.Resources.Jezik.Web
        lblEmail.Text = My.Resources.Jezik.email
        lblAktivna.Text = My.Resources.Jezik.Aktivna
        lblTitula.Text = My.Resources.Jezik.Titula
        lblIme.Text = My.Resources.Jezik.Ime
        lblPrezime.Text = My.Resources.Jezik.Prezime & "*"
        lblPolozaj.Text = My.Resources.Jezik.Polozaj
        lblNapomenaOsobe.Text = My.Resources.Jezik.Napomena
        lblTelBrOsobe.Text = My.Resources.Jezik.Telefon
        lblFaxOsobe.Text = My.Resources.Jezik.Fax
        lblEmailOsobe.Text = My.Resources.Jezik.email
        lblGSMBr.Text = My.Resources.Jezik.Mobitel
        '---------------------ToolTipovi------------------------------------------------
        ToolTip.SetToolTip(txtNazivFirme, My.Resources.Jezik.ToolTipNazivFirme)
        ToolTip.SetToolTip(txtVlasnikObrta, My.Resources.Jezik.ToolTipVlasnikObrta)
        ToolTip.SetToolTip(txtPorezniBroj, My.Resources.Jezik.ToolTipPorezniBroj)
        ToolTip.SetToolTip(txtUlicaKbr, My.Resources.Jezik.ToolTipUlicaiKbr)
        ToolTip.SetToolTip(txtPostanskiBroj, My.Resources.Jezik.ToolTipPostanskiBroj)
        ToolTip.SetToolTip(txtTelBr, My.Resources.Jezik.ToolTipTelefonPartnera)
        ToolTip.SetToolTip(txtFaxBr, My.Resources.Jezik.ToolTipFaxPartnera)
        ToolTip.SetToolTip(txtWeb, My.Resources.Jezik.ToolTipWebPartnera)
        ToolTip.SetToolTip(txtEmail, My.Resources.Jezik.ToolTipEmailPartnera)
        ToolTip.SetToolTip(txtDjelatnostDodOpis, My.Resources.Jezik.ToolTipDjelatnostDodOpis)
        ToolTip.SetToolTip(txtNapomena, My.Resources.Jezik.ToolTipNapomenaPartnera)
        ToolTip.SetToolTip(chkObrt, My.Resources.Jezik.ToolTipObrt)
        ToolTip.SetToolTip(chkDobavljac, My.Resources.Jezik.ToolTipDobavljac)
        ToolTip.SetToolTip(chkKupac, My.Resources.Jezik.ToolTipKupac)
        ToolTip.SetToolTip(cbxDjelatnost, My.Resources.Jezik.ToolTipDjelatnostCombo)
        ToolTip.SetToolTip(cbxDrzava, My.Resources.Jezik.ToolTipDrzavaCombo)
        ToolTip.SetToolTip(cbxGrad, My.Resources.Jezik.ToolTipGradCombo)

        ToolTip.SetToolTip(txtTitula, My.Resources.Jezik.ToolTipTitula)
        ToolTip.SetToolTip(txtIme, My.Resources.Jezik.ToolTipIme)
        ToolTip.SetToolTip(txtPrezime, My.Resources.Jezik.ToolTipPrezime)
        ToolTip.SetToolTip(txtPolozaj, My.Resources.Jezik.ToolTipPolozaj)
        ToolTip.SetToolTip(txtNapomenaOsoba, My.Resources.Jezik.ToolTipNapomene)
        ToolTip.SetToolTip(txtTelBrOsoba, My.Resources.Jezik.ToolTipTelefonKontaktOsobe)
        ToolTip.SetToolTip(txtGSMBr, My.Resources.Jezik.ToolTipMobitelKontaktOsobe)
        ToolTip.SetToolTip(txtFaxOsoba, My.Resources.Jezik.ToolTipFaxKontaktOsobe)
        ToolTip.SetToolTip(txtEmailOsoba, My.Resources.Jezik.ToolTipEmailKontaktOsobe)
        ToolTip.SetToolTip(chkAktivna, My.Resources.Jezik.ToolTipAktivna)

        '----------------------------------------------------------------------------
        EditMenu.Text = My.Resources.Jezik.ToolTipEdit
        NoviMenu.Text = My.Resources.Jezik.ToolTipDodaj
        Me.Text = My.Resources.Jezik.NazivFrmPartner 'button ID
        'bindingnavigator 
        navPartnerMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navPartnerMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navPartnerMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navPartnerMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        ' IIf evaluates both resource strings and returns Object. The add button's tooltip
        ' therefore depends on frmPocetna.Dodavanje when the form is built.
        navpartnerAddNew.ToolTipText = IIf(frmPocetna.Dodavanje = True, My.Resources.Jezik.ToolTipDodaj, My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF)

        navPartnerPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        ToolTip.SetToolTip(btnSave, My.Resources.Jezik.ToolTipSnimi)
        ToolTip.SetToolTip(btnCancel, My.Resources.Jezik.ToolTipOdustani)

        navPartnerCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        navPartnerlabel.Text = My.Resources.Jezik.Partner 'label ID
        ToolStripSplitButton1.Text = My.Resources.Jezik.MaticniPodaci 'maticni podaci ID
        ToolStripButton1.ToolTipText = My.Resources.Jezik.ToolTipSnimi 'snimi
        ToolStripButton2.ToolTipText = My.Resources.Jezik.ToolTipZatvori 'zatvori
        DržavaGradToolStripMenuItem.Text = My.Resources.Jezik.DrzavePartnera    'Drzava/Grad ID
        DjelatnostiToolStripMenuItem.Text = My.Resources.Jezik.Djelatnost

        '---------------------BINDING NAVIGATOR OSOBA------------------------------------------------------
        navPartnerKontaktOsobaLabel.Text = My.Resources.Jezik.KontaktOsoba
        navPartnerKontaktOsobaAddNew.ToolTipText = My.Resources.Jezik.ToolTipDodaj
        navPartnerKontaktOsobaDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        navPartnerKontaktOsobaMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navPartnerKontaktOsobaMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navPartnerKontaktOsobaMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navPartnerKontaktOsobaMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        navPartnerKontaktOsobaPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        navPartnerKontaktOsobaCount.ToolTipText = My.Resources.Jezik.ToolTipCount

        ToolTipoviStatusStrip()
        ' Partner rows are loaded for IDPartner in every mode. Each case below then loads contacts
        ' or adds rows on top of this fill.
        adpPartner.FillBy(VELLELOR_DatabaseDataSet.tblPartner, IDPartner)
        '----------------------------------------eventi--------------------------

        AddHandler bsPartnerKontaktOsoba.CurrentChanged, AddressOf bsPartnerKontaktOsoba_CurrentChanged

        ' AllPartner adds nothing beyond the common setup. The two partner modes fill contacts and
        ' extend the name autocomplete. The two contact modes hide Panel1 and shrink the minimum
        ' size.
        Select Case kak 'od kuda se poziva forma
            Case Is = Kako.AllPartner ' davalo je initialising error dok sam stavio "called by buttons"
            Case Is = Kako.AddNewPartner 'novi partner
                ToolStripLabel1.Text = My.Resources.Jezik.PartnerNovi
                ToolStripLabel2.Image = My.Resources.Resources.add3
                adpPartnerKontaktOsoba.FillBy(VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba, IDPartner) 'bindingsource positioning 
                OsobeONOFF()
                Dim autoNazivFirme = (From dr In db.tblPartners Select dr.NazivFirme).Distinct
                txtNazivFirme.AutoCompleteCustomSource.AddRange(autoNazivFirme.ToArray)
                VELLELOR_DatabaseDataSet.djeluj = True
                ' A new partner row becomes current, and its first column is recorded in
                ' frmPocetna._ID_Partner right after. The same order appears in
                ' navpartnerAddNew_Click.
                bsPartner.AddNew()

                frmPocetna._ID_Partner.Add(bsPartnerCurrent(0))
                IzFiltrirano()
            Case Is = Kako.EditPartner 'edit partner
                ToolStripLabel1.Text = My.Resources.Jezik.PartnerUredivanje
                ToolStripLabel2.Image = My.Resources.Resources.edit2_16
                adpPartnerKontaktOsoba.FillBy(VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba, IDPartner) 'bindingsource positioning
                OsobeONOFF()
                Dim autoNazivFirme = (From dr In db.tblPartners Select dr.NazivFirme).Distinct
                txtNazivFirme.AutoCompleteCustomSource.AddRange(autoNazivFirme.ToArray)
                ' Count - 2 stops one short of the last index, so every navigator item except the
                ' last is hidden while a single partner is edited.
                For i = 0 To navPartner.Items.Count - 2
                    navPartner.Items(i).Visible = False
                Next i
                ' Find returns the index of the first row whose ID_Partner equals _IDPartner, and
                ' that row becomes current.
                bsPartner.Position = bsPartner.Find("ID_Partner", _IDPartner)
            Case Is = Kako.AddNewOsoba ' nova kontakt osoba
                ToolStripLabel1.Text = My.Resources.Jezik.KontaktOsobaNova
                ToolStripLabel2.Image = My.Resources.Resources.add3
                ' AcceptChanges right after Clear leaves the contact table with no pending
                ' changes. Save's GetChanges then sees only the contact that PerformClick adds
                ' next.
                VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba.Clear()
                VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba.AcceptChanges()
                navPartnerKontaktOsobaAddNew.PerformClick()

                ' With Panel1 hidden, the minimum height is just Panel2 plus Panel3. The minimum
                ' width stays at 556.
                Me.MinimumSize = New Size(556, Panel2.Height + Panel3.Height)
                Panel1.Visible = False
            Case Is = Kako.EditOsoba 'kontakt osoba
                ToolStripLabel1.Text = My.Resources.Jezik.KontaktOsobaUredivanje
                ToolStripLabel2.Image = My.Resources.Resources.edit2_16
                ' Starting at index 1 keeps only the first contact navigator item visible while a
                ' single contact is edited.
                For i = 1 To navPartnerKontaktOsoba.Items.Count - 1
                    navPartnerKontaktOsoba.Items(i).Visible = False
                Next i
                adpPartnerKontaktOsoba.FillBy(VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba, IDPartner)
                OsobeONOFF()
                bsPartner.Position = bsPartner.Find("ID_Partner", _IDPartner)
                ' The partner is positioned first, so the contact list follows that partner before
                ' the contact with _IDPartnerKontaktOsoba is searched for.
                bsPartnerKontaktOsoba.Position = bsPartnerKontaktOsoba.Find("ID_PartnerKontaktOsoba", _IDPartnerKontaktOsoba)
                Me.MinimumSize = New Size(556, Panel2.Height + Panel3.Height)
                Panel1.Visible = False
        End Select
        ' The window title repeats the mode label set in the case that ran. For AllPartner it is
        ' whatever ToolStripLabel1 already held.
        Me.Text = ToolStripLabel1.Text
    End Sub
#End Region

    ' A city list made while the country list was empty stays empty under Mono (a new
    ' installation's first country); the country list is read again once it has a row.
    Private Sub bsDrzava_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles bsDrzava.ListChanged
        ' ResetBindings(False) refreshes values without re-reading the list schema. Once
        ' bsGrad.List is a DataView, added countries no longer trigger the reset.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Not TypeOf bsGrad.List Is DataView Then bsDrzava.ResetBindings(False)
    End Sub

#Region "Tooltipovi"
    Sub StatusStrip_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Only direct children of the form, pnlOsobe and pnlPartner get the GotFocus handler. Controls
    ''' nested deeper inside other containers are not walked.
    ''' </summary>
    Sub ToolTipoviStatusStrip()
        For Each c As Control In Me.Controls
            AddHandler c.GotFocus, AddressOf StatusStrip_GotFocus
        Next
        For Each c As Control In pnlOsobe.Controls
            AddHandler c.GotFocus, AddressOf StatusStrip_GotFocus
        Next
        For Each c As Control In pnlPartner.Controls
            AddHandler c.GotFocus, AddressOf StatusStrip_GotFocus
        Next
    End Sub

#End Region

#Region "Rounded forma"
    ''' <summary>
    ''' Two-pixel translucent lines are drawn: light ones along the top and right edges and dark
    ''' ones along the bottom and left. A one-pixel black rectangle is drawn over them. Width - 1
    ''' and Height - 1 keep the lines inside the client area.
    ''' </summary>
    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        'selected :
        Using pSel As New Pen(Color.FromArgb(100, 255, 255, 255), 2)
            e.Graphics.DrawLine(pSel, 1, 1, Width - 1, 1)
            e.Graphics.DrawLine(pSel, Width - 1, 1, Width - 1, Height - 1)
        End Using

        'unselected :
        Using pUnsel As New Pen(Color.FromArgb(100, 0, 0, 0), 2)
            e.Graphics.DrawLine(pUnsel, Width - 1, Height - 1, 1, Height - 1)
            e.Graphics.DrawLine(pUnsel, 1, Height - 1, 1, 1)
        End Using

        'always :
        Using pAlways As New Pen(Color.FromArgb(0, 0, 0), 1)
            e.Graphics.DrawRectangle(pAlways, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub

    ''' <summary>
    ''' Each corner diameter starts at 6 and drops to 1 on the sides that _grouppos marks as joined
    ''' to a neighbour. For example, Left gives tr = br = 1, so only the left corners are rounded.
    ''' The four arcs are added clockwise from the top-left corner at 180 degrees, and CloseFigure
    ''' joins them into one outline.
    ''' </summary>
    Sub DrawArc(ByVal re As Rectangle, ByVal pa As System.Drawing.Drawing2D.GraphicsPath)
        Dim tl As Integer = 6
        Dim tr As Integer = 6
        Dim bl As Integer = 6
        Dim br As Integer = 6
        Select Case _grouppos
            Case e_groupPos.Left
                tr = 1
                br = 1
            Case e_groupPos.Center
                tl = 1
                bl = 1
                tr = 1
                br = 1
            Case e_groupPos.Right
                tl = 1
                bl = 1
            Case e_groupPos.Top
                bl = 1
                br = 1
            Case e_groupPos.Bottom
                tl = 1
                tr = 1
        End Select
        pa.AddArc(re.X, re.Y, tl, tl, 180, 90)
        pa.AddArc(re.Right - tr, re.Y, tr, tr, 270, 90)
        pa.AddArc(re.Right - br, re.Bottom - br, br, br, 0, 90)
        pa.AddArc(re.X, re.Bottom - bl, bl, bl, 90, 90)
        pa.CloseFigure()
    End Sub
#End Region

#Region "KeyDown"
    Private Sub FormPartner_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim _textboxMultiple As Boolean = False
        ' The exact type test means that only a plain TextBox is checked for Multiline. Any other
        ' control, including a class derived from TextBox, is treated as single-line.
        If Me.ActiveControl.[GetType]() = GetType(TextBox) Then
            Dim t As TextBox = TryCast(Me.ActiveControl, TextBox)
            _textboxMultiple = t.Multiline
        End If
        If Not _textboxMultiple Then
            ' Enter moves focus to the next tab stop, wrapping and searching nested controls.
            ' Suppressing the key press stops the Enter from reaching the control. In a multiline
            ' TextBox, Enter still inserts a line break.
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub
#End Region

#Region "Save"
    Private Sub Save(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click, ToolStripButton1.Click
        Try
            Potvrdi(Me)
            ' Only spaces are trimmed, so a surname of spaces counts as empty. The surname is
            ' required only while at least one contact row exists.
            If txtPrezime.Text.Trim(" "c).Length < 1 AndAlso bsPartnerKontaktOsoba.Count > 0 Then
                ErrorProviderPartner.SetError(txtPrezime, My.Resources.Jezik.Polje & " '" & My.Resources.Jezik.Prezime & "' " & My.Resources.Jezik.ToolTipPrazno)
                Exit Sub
            End If
            ' The contact edit is committed before the partner error loop, and bsPartner.EndEdit
            ' runs only after that loop finds no error.
            bsPartnerKontaktOsoba.EndEdit()
            ' Only direct children of pnlPartner are checked here. The surname error is handled by
            ' the check above. The children are copied first: Mono's ErrorProvider adds an icon
            ' control to the panel for each control it is asked about.
            For Each v As Control In pnlPartner.Controls.OfType(Of Control)().ToList()

                If ErrorProviderPartner.GetError(v) <> "" Then

                    Exit Sub
                End If
            Next
            bsPartner.EndEdit()

            ' GetChanges returns Nothing when the table has no pending changes, so the three
            ' Update calls run only when something changed. Modified, added and deleted rows are
            ' sent as separate batches in that order.
            If VELLELOR_DatabaseDataSet.tblPartner.GetChanges() Is Nothing = False Then
                adpPartner.Update(VELLELOR_DatabaseDataSet.tblPartner.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent))
                adpPartner.Update(VELLELOR_DatabaseDataSet.tblPartner.Select(Nothing, Nothing, DataViewRowState.Added))
                adpPartner.Update(VELLELOR_DatabaseDataSet.tblPartner.Select(Nothing, Nothing, DataViewRowState.Deleted))
            End If
            ' Partner rows are written before contact rows, so a new partner reaches the database
            ' before the contacts tied to it by FK_tblPartnerKontaktOsoba_tblPartner. If the
            ' contact update fails, the message is shown and the form stays open, but the partner
            ' rows already sent remain written.
            Try
                If VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba.GetChanges() Is Nothing = False Then
                    adpPartnerKontaktOsoba.Update(VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent))
                    adpPartnerKontaktOsoba.Update(VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba.Select(Nothing, Nothing, DataViewRowState.Added))
                    adpPartnerKontaktOsoba.Update(VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba.Select(Nothing, Nothing, DataViewRowState.Deleted))
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Hiding the form happens only after both updates succeed. Any caught exception leaves
        ' through Exit Sub with the form still open for correction.
        Visible = False
        ViewKontaktPartnerListTableAdapter1.Fill(VELLELOR_DatabaseDataSet.viewKontaktPartnerList)

        If bsPartnerCurrent IsNot Nothing Then
            ' Column 0 of the current partner row goes to frmPocetna.PartnerListID. This is the
            ' same column recorded in _ID_Partner when a row is added.
            frmPocetna.PartnerListID = bsPartnerCurrent(0)
        End If
        Me.Close()
    End Sub

    Private Sub FormPartner_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Resets the flag that the constructor's AddNewPartner case and navpartnerAddNew_Click set
        ' to True, whether or not the form closes through Save.
        VELLELOR_DatabaseDataSet.djeluj = False
    End Sub
#End Region

    Private Sub FormPartner_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Panel1 is hidden only in the two contact-person modes, so the partner lists and the
        ' required-field check run only when the partner part is shown.
        If Panel1.Visible = True Then
            ' The combos show the partner's own activity, country and city before the check writes
            ' them back (Mono's still show their lists' first items).
            Popisi(Me)
            PartneriProvjeriEdit()
        End If
        frmPocetna.PrazniPopisi(bsPartnerKontaktOsoba)
    End Sub


#Region "Navigation binding Partner"
    ''' <summary>
    ''' Returns Nothing when bsPartner has no rows. Save checks for Nothing, but
    ''' ProvjeraPopunjenostiPartnera relies on its own Count test first.
    ''' </summary>
    Private ReadOnly Property bsPartnerCurrent() As DataRowView
        Get
            Return bsPartner.Current
        End Get
    End Property


    ''' <summary>
    ''' Returns True only when a row exists and all four required values are non-empty both in the
    ''' row and in their controls. A DBNull column gives "" from ToString, so it counts as empty. Or
    ''' evaluates both sides, unlike OrElse. If an exception is caught, the message is shown and the
    ''' function returns the Boolean default, False.
    ''' </summary>
    Function ProvjeraPopunjenostiPartnera() As Boolean
        Try
            If bsPartner.Count = 0 Then
                Return False
            End If
            If bsPartnerCurrent("NazivFirme").ToString.Length < 1 Or txtNazivFirme.Text = "" Then
                Return False
            End If
            If bsPartnerCurrent("ID_Djelatnost").ToString.Length < 1 Or cbxDjelatnost.Text = "" Then
                Return False
            End If
            If bsPartnerCurrent("ID_Drzava").ToString.Length < 1 Or cbxDrzava.Text = "" Then
                Return False
            End If
            If bsPartnerCurrent("ID_Grad").ToString.Length < 1 Or cbxGrad.Text = "" Then
                Return False
            End If
            '----------DODAJ AUTOCOMPLETE NA NazivFirme------------------------------
            Zavrsi(Me, bsPartner)
            txtNazivFirme.AutoCompleteCustomSource.Add(txtNazivFirme.Text)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ProvjeraPopunjenostiPartnera")
        End Try
    End Function

    Private Sub PartneriProvjeriEdit()
        ' The check's result is passed straight on, so GasiPaliNavPartner gets True for a complete
        ' partner and False otherwise.
        GasiPaliNavPartner(ProvjeraPopunjenostiPartnera)
    End Sub

#End Region

#Region "AddNew"
    ''' <summary>
    ''' Both the success and the error paths pass False, the same value the check returns for a
    ''' partner that is not yet filled in.
    ''' </summary>
    Private Sub navpartnerAddNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navpartnerAddNew.Click
        Try
            VELLELOR_DatabaseDataSet.djeluj = True
            bsPartner.AddNew()
            frmPocetna._ID_Partner.Add(bsPartnerCurrent(0))
            IzFiltrirano()
            GasiPaliNavPartner(False)
        Catch ex As Exception
            MsgBox(ex.Message)
            GasiPaliNavPartner(False)
        End Try
    End Sub
#End Region

#Region "Delete"
    Private Sub navPartnerDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navPartnerDelete.Click
        Try
            If System.Windows.Forms.MessageBox.Show(My.Resources.Jezik.Brisanje, _
                    My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent only marks the row in the dataset. The deletion reaches the
                ' database when Save sends the Deleted batch.
                bsPartner.RemoveCurrent()
                GasiPaliNavPartner(True)
                ' Error icons on the five required controls are cleared so they do not stay on
                ' screen after the row they described is removed.
                ErrorProviderPartner.SetError(txtNazivFirme, "")
                ErrorProviderPartner.SetError(cbxDjelatnost, "")
                ErrorProviderPartner.SetError(cbxDrzava, "")
                ErrorProviderPartner.SetError(cbxGrad, "")
                ErrorProviderPartner.SetError(txtPrezime, "")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Any of the four required partner controls re-runs the required-field check once its value
    ''' has been validated.
    ''' </summary>
    Private Sub Obavezni_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNazivFirme.Validated, cbxDrzava.Validated, cbxGrad.Validated, cbxDjelatnost.Validated
        PartneriProvjeriEdit()
    End Sub
#End Region

End Class
