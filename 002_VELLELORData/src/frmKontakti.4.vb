' Runs an edit form for one contact, its contact persons and its notes, all bound to the dataset
' the caller passes in. The constructor wires binding sources and resource captions. The Kako mode
' then picks what is loaded, which navigator items and panels stay usable, and which add-new
' action runs at once. Ucitaj fills the tables for one contact id, and listaOsoba then builds
' ListBox2 from those filled rows, so it must run after them. Focusing a control copies its
' tooltip to the caller's status strip, Enter moves focus forward outside multiline text boxes,
' and the window is moved by dragging its surface or ToolStrip1.
Imports System.Data.SqlClient

Partial Public Class frmKontakti
    Inherits System.Windows.Forms.Form

#Region "Declare private Variables"

    Private tooltipovi As New ToolTipovi
    Private strNazivProjekta As String = ""
    Private bsNazivProjekta As New BindingSource
    Private clickfail As Boolean = False

#End Region

    ''' <summary>
    ''' Given by the caller through the constructor and may stay Nothing, in which case focus
    ''' changes show nothing; when set, it must hold an item keyed "PorukaStripLabel", since the
    ''' keyed lookup in statuss_GotFocus returns Nothing otherwise and the next assignment throws.
    ''' </summary>
    Public WithEvents statuss As StatusStrip

    ''' <summary>
    ''' Adds a closed rounded-rectangle figure for re to pa, with a 6-pixel corner diameter by
    ''' default and 1 pixel on the sides that touch a neighbour, as given by _grouppos. For Left,
    ''' the two right corners shrink to 1, so the shape is rounded on the left and nearly square on
    ''' the right; Center squares all four, and a position matching no case keeps all four at 6. The
    ''' arcs run clockwise from the top-left at 180, 270, 0 and 90 degrees, and CloseFigure joins
    ''' them with straight edges.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As Drawing2D.GraphicsPath)

        'gets the appropriate arc depending on where this control is in a grouping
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
                bl = 1 'top of group for shape
                br = 1 'top of group for shape
            Case e_groupPos.Bottom
                tl = 1 'bottom of group for shape
                tr = 1 'bottom of group for shape
        End Select

        'select the appropriate arc from above
        pa.AddArc(re.X, re.Y, tl, tl, 180, 90) 'top left
        ' Each arc's bounding square has the corner diameter as its side and is pushed in from the
        ' right or bottom edge by that diameter, so the curve ends on the rectangle's edge.
        pa.AddArc(re.Right - tr, re.Y, tr, tr, 270, 90) 'top right
        pa.AddArc(re.Right - br, re.Bottom - br, br, br, 0, 90) 'bottom right
        pa.AddArc(re.X, re.Bottom - bl, bl, bl, 90, 90) 'bottom left
        pa.CloseFigure()

    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        ' &H84 is the Win32 hit-test message WM_NCHITTEST; answering 2 (HTCAPTION) makes Windows
        ' treat a press on the form's own surface as a press on the title bar, so the form can be
        ' dragged by its body. Every other message goes to the base handler unchanged.
        If m.Msg = &H84 Then
            m.Result = New IntPtr(2)
        Else
            MyBase.WndProc(m)
        End If
    End Sub

    Private Sub Panel4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseDown

        Dim cp As CreateParams = MyBase.CreateParams
        If DropShadowSupported() Then
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
        End If
        ' The tool strip holds the mouse capture after MouseDown; releasing it first lets the
        ' system move loop started below take over the drag.
        Me.ToolStrip1.Capture = False
        ' Sends WM_SYSCOMMAND (&H112) with a move command to the form, so dragging ToolStrip1
        ' moves the whole window as a title bar would.
        SendMessage(Me.Handle, &H112, CType(New IntPtr(&HF012L), Integer), CType(New IntPtr(0), Integer))

    End Sub

    ''' <summary>
    ''' Initialises the form and its controls
    ''' </summary>

    Public Sub New(ByVal kak As Kako, ByVal c As VELLELOR_DatabaseDataSet, Optional ByVal Kontakt As Int64 = 0, Optional ByVal Osoba As Int64 = 0, Optional ByVal biljeska As Int64 = 0, Optional ByVal Osobapos As Int16 = 0, Optional ByVal BiljeskaPos As Int16 = 0, Optional ByVal ListaKontakataEx As ArrayList = Nothing, Optional ByRef status As StatusStrip = Nothing)

        ' This call is required by the designer.
        InitializeComponent()
        Pripremi(Me, components)
        ' Add any initialization after the InitializeComponent() call.
        Me.VELLELOR_DatabaseDataSet = c
        ' The typed dataset is a class, so this keeps a reference to the caller's object: every
        ' binding source here edits the caller's own tables, and the Clear calls in the
        ' AddNewKontakt branch empty them for the caller too.
        Me.bsKontakti.DataSource = Me.VELLELOR_DatabaseDataSet
        ' The relations are given once their parent is the caller's dataset: Mono drops a relation
        ' given before its parent's list is made, and fails when the parent changes under it.
        Me.bsOsobeKontakti.DataMember = "FK_tblOsobeKontakti_tblKontakti"
        Me.bsBiljeskeKontakti.DataMember = "FK_tbkBiljeskeKontakti_tblKontakti"
        ' The strip is stored before the GotFocus handlers are attached; the handler reads statuss
        ' at each focus change and exits while it is Nothing.
        Me.statuss = status
        ToolTipoviStatusStrip22()
        Me.bsPartner.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.bsKategorija.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.bsPratiDjelatnik.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.bsProgram.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.bsPartnerOsobe.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.lblKategorija.Text = My.Resources.Jezik.Kategorija & "*"
        Me.lblProgram.Text = My.Resources.Jezik.Program & "*"
        Me.lblPartner.Text = My.Resources.Jezik.Partner & "*"
        Me.lblPratiDjelatnik.Text = My.Resources.Jezik.PratiDjelatnik & "*"
        Me.lblDatumSljedecegKontakta.Text = My.Resources.Jezik.DatumSljedeceg
        Me.lblDatumZadnjegKontakta.Text = My.Resources.Jezik.DatumZadnjeg
        Me.lblNazivProjekta.Text = My.Resources.Jezik.NazivProjekta
        Me.lblIDkontakta.Text = My.Resources.Jezik.IDKontakta
        ToolTip.SetToolTip(Me.cbxNazivProjekta, My.Resources.Jezik.NazivProjektaToolTip)
        ToolTip.SetToolTip(Me.cbxProgram, My.Resources.Jezik.ProgramToolTip)
        ToolTip.SetToolTip(Me.cbxKategorija, My.Resources.Jezik.KategorijaToolTip)
        ToolTip.SetToolTip(Me.cbxPratiDjelatnik, My.Resources.Jezik.PratiDjelatnikToolTip)
        ToolTip.SetToolTip(Me.cbxPartner, My.Resources.Jezik.PartnerToolTip)

        '----------------------------------------------------------------------
        Me.dtpDatumSljedecegKontakta.ToolTip = My.Resources.Jezik.DatumSlijedecegToolTip
        ' These date pickers keep their text in their own ToolTip property rather than in the
        ' shared ToolTip component, which is why statuss_GotFocus reads it from the control for
        ' that type.
        Me.dtpDatumZadnjegKontakta.ToolTip = My.Resources.Jezik.DatumZadnjegToolTip

        Me.navKontaktiAddNew.ToolTipText = My.Resources.Jezik.ToolTipDodaj
        Me.navKontaktiDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        Me.navKontaktiMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        Me.navKontaktiMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        Me.navKontaktiMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        Me.navKontaktiMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        Me.navKontaktiPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        Me.navKontaktiCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        Me.navKontaktiDatum.ToolTipText = My.Resources.Jezik.ToolTipDatumKontakta
        Me.navKontaktiLabel.Text = My.Resources.Jezik.Kontakti

        Me.lblDatumBiljeske.Text = My.Resources.Jezik.Datum
        Me.lblBiljeskaKontakta.Text = My.Resources.Jezik.BiljeskeKontakti

        Me.navBiljeskeAddNew.ToolTipText = My.Resources.Jezik.ToolTipDodaj
        Me.navBiljeskeDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        Me.navBiljeskeMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        Me.navBiljeskeMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        Me.navBiljeskeMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        Me.navBiljeskeMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        Me.navBiljeskePosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        Me.navBiljeskeCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        Me.navBiljeskeLabel.Text = My.Resources.Jezik.BiljeskeKontakti

        Me.lblID_BiljeskaKontakta.Text = My.Resources.Jezik.IDBiljeske
        ToolTip.SetToolTip(Me.txtBiljeskaKontakta, My.Resources.Jezik.ToolTipBiljeske)

        Me.dtpDatumBiljeske.ToolTip = My.Resources.Jezik.ToolTipDatumBiljeske
        ToolTip.SetToolTip(Me.lbxBiljeske, My.Resources.Jezik.ToolTipListaBiljeski)

        Me.lblNapomena.Text = My.Resources.Jezik.Napomena
        Me.lblPartnerKontaktOsoba.Text = My.Resources.Jezik.KontaktOsoba2
        Me.lblDatumBiljeske.Text = My.Resources.Jezik.Datum
        Me.lblBiljeskaKontakta.Text = My.Resources.Jezik.BiljeskeKontakti

        ' The add-person tooltip is chosen from the button's Enabled state at this point, before
        ' the mode-specific code below runs.
        Me.navOsobeKontaktiAddNew.ToolTipText = tooltipovi.ToolTipDodaj(Me.navOsobeKontaktiAddNew.Enabled, My.Resources.Jezik.ToolTipDodavanjeNemaPart)
        Me.navOsobeKontaktiDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        Me.navOsobeKontaktiMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        Me.navOsobeKontaktiMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        Me.navOsobeKontaktiMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        Me.navOsobeKontaktiMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        Me.navOsobeKontaktiPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        Me.navOsobeKontaktiCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        Me.navOsobeKontaktiLabel.Text = My.Resources.Jezik.KontaktOsoba

        Me.lblIDpodatka.Text = My.Resources.Jezik.IDOsobe
        Me.ToolStripLabel1.Text = My.Resources.Jezik.KontaktiUredjivanje
        Me.ToolStripLabel1.Image = My.Resources.edit2_16

        ToolTip.SetToolTip(Me.ListBox2, My.Resources.Jezik.ToolTipOsobeLista)
        ToolTip.SetToolTip(Me.txtNapomena, My.Resources.Jezik.ToolTipNapomenaOsobe)
        ToolTip.SetToolTip(Me.cbxPartnerKontaktOsoba, My.Resources.Jezik.PartnerKontaktOsobaToolTip)
        ToolTip.SetToolTip(Me.ListBox2, My.Resources.Jezik.ToolTipOsobeLista)

        Me.ToolStripButton2.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        Me.ToolStripButton3.Text = My.Resources.Jezik.ToolTipZatvori
        Me.navKontaktiDatum.ToolTipText = My.Resources.Jezik.ToolTipOdustani
        '----------------------------------------------------------------------

        Select Case kak
            ' Each mode decides which tables are loaded, which navigator items are hidden, which
            ' panels remain and the minimum size. Navigator items are addressed by index, so
            ' reordering the buttons changes what each loop hides.
            Case Kako.AddNewKontakt

                Me.cbxNazivProjekta.DataSource = frmPocetna.bsKontaktiListDistinct

                ' Only the last contact navigator item is hidden while adding; the others stay
                ' available.
                Me.navKontakti.Items(Me.navKontakti.Items.Count - 1).Visible = False

                Me.ToolStripLabel1.Text = My.Resources.Jezik.KontaktiDodavanje
                Me.ToolStripLabel1.Image = My.Resources.add2_16
                Me.Text = Me.ToolStripLabel1.Text
                ' The table is emptied first, so the navigator holds only the row that the add-new
                ' click below creates; so are its persons and notes, which Mono lists under a new row.
                Me.VELLELOR_DatabaseDataSet.tblOsobeKontakti.Clear()
                Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.Clear()
                ' Persons and notes are cleared before contacts: if the relations carry enforced
                ' foreign-key constraints, clearing a parent table that still has child rows
                ' raises an exception.
                Me.VELLELOR_DatabaseDataSet.tblKontakti.Clear()
                ' PerformClick runs the add-new button's own handling, so the new row is created
                ' the same way as by a user click, once the tables are empty.
                Me.navKontaktiAddNew.PerformClick()
            Case Kako.EditKontakt
                Me.cbxNazivProjekta.DataSource = frmPocetna.bsKontaktiListDistinct
                Ucitaj(Kontakt)
                ' Keeps items 0, 1 and the last one visible; e.g. with 12 items, indexes 2 to 10
                ' are hidden and 0, 1 and 11 stay.
                For i As Integer = 2 To (Me.navKontakti.Items.Count - 2)
                    Me.navKontakti.Items(i).Visible = False
                Next

                'za brisanje

                If bsBiljeskeKontakti.Count > 0 Or bsOsobeKontakti.Count > 0 Then
                    ' A contact that still has notes or persons cannot be deleted here. The
                    ' tooltip then names that reason when frmPocetna.Brisanje allows deleting, or
                    ' the missing delete permission otherwise.
                    Me.navKontaktiDelete.Enabled = False
                    Me.navKontaktiDelete.ToolTipText = IIf(frmPocetna.Brisanje, My.Resources.Jezik.ToolTipObrisiOffKontakt, My.Resources.Jezik.ToolTipDozvolaBrisanjeOFF)
                Else
                    Me.navKontaktiDelete.ToolTipText = IIf(frmPocetna.Brisanje, My.Resources.Jezik.ToolTipObrisi, My.Resources.Jezik.ToolTipDozvolaBrisanjeOFF)
                End If


                GasiPaliKontakti(ProvjeraPopunjenostiKontakata())
                Me.ToolStripLabel1.Text = My.Resources.Jezik.KontaktiUredjivanje
                Me.ToolStripLabel1.Image = My.Resources.edit2_16
            Case Kako.AddNewOsoba
                Ucitaj(Kontakt)
                ' Unlike EditKontakt, this range runs to the last item, so only items 0 and 1 of
                ' the contact navigator stay visible.
                For i As Integer = 2 To (Me.navKontakti.Items.Count - 1)
                    Me.navKontakti.Items(i).Visible = False
                Next

                Me.navOsobeKontaktiAddNew.PerformClick()
                Me.MinimumSize = New Size(621, (Me.Panel1.Height + Me.pnlOsobe.Height))
                ' If() short-circuits, so bsOsobeKontaktiCurrent is read only when at least one
                ' person exists. With persons, deletion is allowed by the global flag, or when
                ' item 0 of the current person is among the values in frmPocetna._IDpodatka.
                Me.navOsobeKontaktiDelete.Enabled = If(Me.bsOsobeKontakti.Count = 0, False, frmPocetna.Brisanje Or frmPocetna._IDpodatka.Contains(Me.bsOsobeKontaktiCurrent.Item(0)))
                Me.navOsobeKontaktiDelete.ToolTipText = tooltipovi(Me.bsOsobeKontakti.Count, Me.navOsobeKontaktiDelete.Enabled)
                Me.ToolStripLabel1.Text = My.Resources.Jezik.KontaktOsoba2
                Me.ToolStripLabel1.Image = My.Resources.add2_16
            Case Kako.EditOsoba

                Ucitaj(Kontakt)
                ' Leaves only item 0 of the person navigator visible, so the user can neither move
                ' to another person nor add one from it.
                For i As Integer = 1 To (Me.navOsobeKontakti.Items.Count - 1)
                    Me.navOsobeKontakti.Items(i).Visible = False
                Next

                ' Set after Ucitaj, so the index refers to the persons just loaded.
                Me.bsOsobeKontakti.Position = Osobapos
                ' Everything except the person fields is disabled, and the contact and notes
                ' panels are hidden, so only the chosen person is edited.
                Me.pnlBiljeskePod.Enabled = False
                Me.navBiljeske.Enabled = False
                Me.pnlKontakti.Enabled = False
                Me.navKontakti.Enabled = False
                Me.ListBox2.Enabled = False
                Me.pnlBiljeske.Visible = False
                Me.pnlKontakti.Visible = False

                'za kontakt

                Me.MinimumSize = New Size(621, (Me.Panel1.Height + Me.pnlOsobe.Height))
                Me.ToolStripLabel1.Text = My.Resources.Jezik.KontaktOsoba2
                Me.ToolStripLabel1.Image = My.Resources.edit2_16

            Case Kako.AddNewBiljeska
                Ucitaj(Kontakt)
                ' Calls the note add handler directly rather than through PerformClick, so it runs
                ' even if the button is disabled.
                Me.navBiljeskeAddNew_Click(Me, EventArgs.Empty)
                Me.pnlOsobe.Visible = False
                Me.pnlKontakti.Visible = False
                Me.MinimumSize = New Size(621, (Me.Panel1.Height + Me.pnlBiljeske.Height))
                ' Same pattern as for persons: with at least one note, deletion is allowed by the
                ' global flag or when frmPocetna.JeLiNoviIDBILJESKEKONTAKTI is set.
                Me.navBiljeskeDelete.Enabled = If(Me.bsBiljeskeKontakti.Count = 0, False, (frmPocetna.Brisanje Or frmPocetna.JeLiNoviIDBILJESKEKONTAKTI))
                Me.navBiljeskeDelete.ToolTipText = tooltipovi(Me.bsBiljeskeKontakti.Count, Me.navBiljeskeDelete.Enabled)
                Me.ToolStripLabel1.Text = My.Resources.Jezik.Biljeska
                Me.ToolStripLabel1.Image = My.Resources.add2_16
            Case Kako.EditBiljeska
                Ucitaj(Kontakt)
                ' Hides every note navigator item but the first, mirroring EditOsoba.
                For i As Integer = 1 To (Me.navBiljeske.Items.Count - 1)
                    Me.navBiljeske.Items(i).Visible = False
                Next

                ' Applied after Ucitaj, like Osobapos above, so the index refers to the loaded
                ' notes.
                Me.bsBiljeskeKontakti.Position = BiljeskaPos
                Me.pnlOsobePod.Enabled = False
                Me.pnlKontakti.Enabled = False
                Me.navOsobeKontakti.Enabled = False
                Me.navKontakti.Enabled = False
                Me.lbxBiljeske.Enabled = False
                Me.pnlOsobe.Visible = False
                Me.pnlKontakti.Visible = False

                'za kontakt

                Me.MinimumSize = New Size(621, (Me.Panel1.Height + Me.pnlBiljeske.Height))
                Me.ToolStripLabel1.Text = My.Resources.Jezik.Biljeska
                Me.ToolStripLabel1.Image = My.Resources.edit2_16

        End Select

        ' These run after every mode, so they see the panels and counts the chosen branch left
        ' behind.
        BiljeskeONOFF()
        OsobeONOFF()
        ' Restores the contact-date tooltip, replacing the cancel text assigned to the same item
        ' just before the Select.
        Me.navKontaktiDatum.ToolTipText = My.Resources.Jezik.ToolTipDatumKontakta
        ' The follow-up employee can be changed only in multi-user mode.
        Me.cbxPratiDjelatnik.Enabled = frmPocetna.MultiUser

    End Sub
    ''' <summary>
    ''' Fills the persons and the contact for the given id, then the partner's contact persons for
    ''' the PartnerID of the current contact, which is why the contact fill must come first.
    ''' listaOsoba needs both filled tables. Any exception is swallowed and skips the remaining
    ''' steps silently; e.g. a failed contact fill leaves ListBox2 as it was.
    ''' </summary>
    Private Sub Ucitaj(ByVal Kontakt As Int64)
        Try
            adpOsobeKontakti.FillBy(Me.VELLELOR_DatabaseDataSet.tblOsobeKontakti, Kontakt)
            adpKontakti.FillBy(Me.VELLELOR_DatabaseDataSet.tblKontakti, Kontakt)
            adpPartnerOsoba.FillBy(Me.VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba, Me.bsKontaktiCurrent.Item("PartnerID"))
            listaOsoba()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Attaches statuss_GotFocus to the direct children of the form and of five panels; controls
    ''' nested deeper are not covered, and each call adds another handler to the same controls.
    ''' </summary>
    Public Sub ToolTipoviStatusStrip22()

        For Each c As Control In Me.Controls
            AddHandler c.GotFocus, AddressOf statuss_GotFocus
        Next

        For Each c As Control In Me.pnlOsobe.Controls
            AddHandler c.GotFocus, AddressOf statuss_GotFocus
        Next

        For Each c As Control In Me.pnlOsobePod.Controls
            AddHandler c.GotFocus, AddressOf statuss_GotFocus
        Next

        For Each c As Control In Me.pnlKontakti.Controls
            AddHandler c.GotFocus, AddressOf statuss_GotFocus
        Next

        For Each c As Control In Me.pnlBiljeske.Controls
            AddHandler c.GotFocus, AddressOf statuss_GotFocus
        Next

        For Each c As Control In Me.pnlBiljeskePod.Controls
            AddHandler c.GotFocus, AddressOf statuss_GotFocus

        Next

    End Sub

    Private Sub statuss_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        ' Types are matched exactly, so a subclass of either custom control falls to the last
        ' branch and uses the shared ToolTip component. A TabPage gets the information image but
        ' keeps the previous text.
        Dim c As Control = CType(sender, Control)
        If Me.statuss Is Nothing Then
            Exit Sub
        End If
        Me.statuss.Items("PorukaStripLabel").Image = My.Resources.Information
        If sender.GetType.Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim zzz As Kontrole.Date1TimePickerEx = sender
            Me.statuss.Items("PorukaStripLabel").Text = zzz.ToolTip
        ElseIf sender.GetType.Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim zzz As Kontrole.ComboBoxExt = sender
            Me.statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(zzz)
        ElseIf sender.GetType.Equals(GetType(System.Windows.Forms.TabPage)) Then
            Dim zzz As System.Windows.Forms.TabPage = sender

        Else
            Me.statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(c)
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds ListBox2 with the names of the person rows in binding order, then selects the
    ''' current person so the list mirrors bsOsobeKontakti.Position.
    ''' </summary>
    Private Sub listaOsoba()

        Me.ListBox2.Items.Clear()
        If Me.bsOsobeKontakti.Count = 0 Then
            Exit Sub
        End If
        Dim ctx As New LinqToSqlDataContext()
        ctx.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString
        Dim matches As IEnumerable(Of String)
        Dim sList As IList = Me.bsOsobeKontakti
        Dim be As System.Data.DataRowView = sList(0)
        Dim o As Integer
        Try
            ' Each lookup runs on the in-memory tblPartnerKontaktOsoba filled by Ucitaj, not on
            ' the database. A person whose key has no match adds nothing, which shifts later names
            ' up one index against the binding source. A DBNull key makes CLng throw, and the
            ' Catch shows the message, leaving only the names added so far.
            For o = 0 To Me.bsOsobeKontakti.Count - 1
                be = sList(o)
                ' Each person is one contact-person row, found by its key, so ListBox2 holds one
                ' name per person.
                matches = From d In Me.VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba _
                                            Where d.ID_PartnerKontaktOsoba = CLng(be.Row.Item("ID_PartnerKontaktOsoba")) _
                                            Select d.PrezimeIme
                Me.ListBox2.Items.AddRange(matches.ToArray)


            Next
            ' Setting SelectedIndex on a list box whose SelectionMode is None throws, hence the
            ' check.
            If Not Me.ListBox2.SelectionMode.Equals(SelectionMode.None) Then
                Me.ListBox2.SelectedIndex = Me.bsOsobeKontakti.Position
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Turns Enter into a move to the next tab stop, entering nested containers and wrapping at the
    ''' end. A multiline TextBox is exempt so that Enter still inserts a line break there. The form
    ''' sees keys before its controls only when KeyPreview is on. The type test is exact, so a
    ''' subclass of TextBox is treated as single-line.
    ''' </summary>
    Private Sub FormKont_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Dim Textboxic As TextBox
        Dim tipac As Boolean = False
        If Me.ActiveControl IsNot Nothing AndAlso Me.ActiveControl.GetType Is GetType(TextBox) Then
            Textboxic = Me.ActiveControl
            tipac = Textboxic.Multiline
        End If
        If (Not tipac AndAlso e.KeyCode = Keys.Enter) Then
            ' Keeps the focused control from also receiving the Enter.
            e.SuppressKeyPress = True
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub

End Class
