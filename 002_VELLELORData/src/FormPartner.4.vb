' Validates and fills the partner form's fields for activity, country, city and company name, and
' manages the contact-person navigator. When a typed activity, country or city is not in its list,
' the user is offered to add it, either directly to the shared typed dataset or through the
' frmDrzava dialog. The name check warns about a duplicate company name. Two LINQ to SQL checks
' decide whether a partner or a contact person still has contacts and so may not be deleted. Most
' handlers read and write the current partner row through bsPartnerCurrent and report problems
' through ErrorProviderPartner. Navigator buttons are gated by the permission flags
' frmPocetna.Dodavanje and frmPocetna.Brisanje.
Imports VELLELOR.Data.ControlExtender
Imports VELLELOR.Data.Funkcije
Imports System.ComponentModel


Partial Public Class FormPartner
    Inherits System.Windows.Forms.Form

#Region "Validanje eventovi"

    'Ako korisnik napiše djelatnost koja još nije u bazi ponudi mu dodavanje 
    Private Sub cbxDjelatnost_Validating(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxDjelatnost.Validating
        ' The handler gets plain EventArgs, so it can never cancel focus. It only flags an error
        ' and clears ID_Djelatnost, or adds the missing activity. Any exception is shown in a
        ' message box.
        Try
            ' A new partner cancelled has no row left when Mono validates every box as the form closes.
            If bsPartnerCurrent Is Nothing Then Exit Sub
            Dim CBXDjelatnostText As String = cbxDjelatnost.Text.Trim(New Char() {" "c})

            ' A String compared with Nothing in VB is true for an empty string. So text of only
            ' spaces, such as "   ", trims to "" and takes this branch.
            If CBXDjelatnostText = Nothing Then
                ErrorProviderPartner.SetError(sender, My.Resources.Jezik.TipDjelatnost)
                bsPartnerCurrent("ID_Djelatnost") = DBNull.Value
                Exit Sub
            Else
                ErrorProviderPartner.SetError(sender, "")
            End If

            'ako očitava po nazivu to natjerati zato što bi ovako pronašao i po vrijednosti
            If bsDjelatnost.Find("NazivDjelatnosti", CBXDjelatnostText) = -1 Then ' ako ga nije našao 

                ' Choosing Cancel in this box leaves the typed text in the combo box, but the
                ' partner row is left without an activity.
                If MsgBox(CBXDjelatnostText & My.Resources.Jezik.DjelatnostNijeNaListi, MsgBoxStyle.OkCancel, "Djelatnost") = MsgBoxResult.Ok Then

                    'dodavanje nove djelatnosti u 
                    With Me.VELLELOR_DatabaseDataSet.tblDjelatnost
                        Dim novi As DataRow = .NewRow()
                        novi("NazivDjelatnosti") = CBXDjelatnostText
                        .Rows.Add(novi)
                        ' The adapter writes the new activity to the database at once. It
                        ' therefore stays saved even if the partner edit is later abandoned,
                        ' unlike a new city, which is only added to the dataset.
                        adpDjelatnost.Update(Me.VELLELOR_DatabaseDataSet.tblDjelatnost)

                        ' osvjježi 
                        cbxDjelatnost.Refresh()
                        ' Sorting by name puts the new row in its place in the list before
                        ' FindStringExact looks up its index. If nothing matches, the index is -1
                        ' and the selection is cleared.
                        bsDjelatnost.Sort = "NazivDjelatnosti"
                        cbxDjelatnost.SelectedIndex = cbxDjelatnost.FindStringExact(CBXDjelatnostText)
                    End With
                Else
                    ErrorProviderPartner.SetError(sender, My.Resources.Jezik.TipDjelatnost)
                    bsPartnerCurrent("ID_Djelatnost") = DBNull.Value
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'Ako korisnik napiše državu koja još nije u bazi ponudi mu dodavanje 

    'UPITI   
    Private Sub cbxdrzava_Validating(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxDrzava.Validating

        ' An empty country clears the city choice. Keeping the same country exits early and leaves
        ' the city alone. Any other change of country, whether to a known one or to a newly
        ' offered one, resets the city.
        Try
            ' A new partner cancelled has no row left when Mono validates every box as the form closes.
            If bsPartnerCurrent Is Nothing Then Exit Sub
            ' The error is set whether or not the row is new, so the IsNew test does not change
            ' the result.
            If cbxDrzava.Text = Nothing Then
                If Not bsPartnerCurrent.IsNew Then
                    ErrorProviderPartner.SetError(sender, My.Resources.Jezik.TipDrzava)
                End If
                ErrorProviderPartner.SetError(sender, My.Resources.Jezik.TipDrzava)
                cbxGrad.SelectedIndex = -1
                Exit Sub
            Else
                ErrorProviderPartner.SetError(sender, "")
            End If

            ' Object.Equals tolerates Nothing or DBNull on either side without throwing. So an
            ' untouched selection, including an unset one, returns here without touching the city.
            If Object.Equals(cbxDrzava.SelectedValue, bsPartnerCurrent("ID_Drzava")) Then Exit Sub

            Dim CBXDrzavaText As String = cbxDrzava.Text

            'ako očitava po nazivu to natjerati zato što bi ovako pronašao i po vrijednosti
            If bsDrzava.Find("Drzava", CBXDrzavaText) = -1 Then ' ako ga nije našao

                If MsgBox(CBXDrzavaText & My.Resources.Jezik.DrzavaNijeNaListi, MsgBoxStyle.OkCancel, "Drzava") = MsgBoxResult.Ok Then

                    ' NovaDrzava records the selection before the dialog. It is compared with the
                    ' selection afterwards to see whether the dialog changed it.
                    NovaDrzava = cbxDrzava.SelectedValue

                    ' The dialog gets the typed name and this form's dataset, so a country it adds
                    ' goes into the same tables the form reads.
                    Dim novi As New frmDrzava(frmDrzava.Kako.DrzavaAddNew, 0, 1, Me.VELLELOR_DatabaseDataSet, CBXDrzavaText, statuss)
                    novi.ShowDialog()

                    If NovaDrzava <> cbxDrzava.SelectedValue Then
                        cbxDrzava.SelectedValue = NovaDrzava
                        cbxGrad.SelectedIndex = -1
                    End If
                Else
                    ErrorProviderPartner.SetError(sender, My.Resources.Jezik.TipDrzava)
                End If
                ' The partner's city is cleared after an unknown country both on OK and on Cancel.
                ' New city rows store their country, so a city chosen under another country would
                ' not match.
                bsPartnerCurrent("ID_Grad") = DBNull.Value
                cbxGrad.SelectedIndex = -1
            Else
                ' The empty Then branch makes an unchanged stored country a no-op. A different one
                ' deselects the city.
                If bsPartnerCurrent("ID_Drzava").Equals(cbxDrzava.SelectedValue) Then
                Else
                    cbxGrad.SelectedIndex = -1
                End If
                ErrorProviderPartner.SetError(sender, "")

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtNazivFirme_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNazivFirme.Validating

        ' Any exception in this check is swallowed, so a failed lookup just shows no warning. An
        ' example is a found partner whose ID_Grad is DBNull and cannot be converted to Integer.
        Try
            'Izbacuje tekst ako korisnik napiše razmake prije ili poslije 
            txtNazivFirme.Text = txtNazivFirme.Text.Trim(New Char() {" "c})

            If txtNazivFirme.TextLength < 1 Then
                ErrorProviderPartner.SetError(sender, My.Resources.Jezik.TipNazivFirme)
                Exit Sub
            Else
                ErrorProviderPartner.SetError(sender, "")
            End If

            'Upozorenje na duple kontakte
            'Iz nekog čudnog razloga uporedba preko bindingsourcea nije dodala grad i državu. 

            Dim bspronala As New BindingSource
            ' A separate BindingSource over the whole tblPartner is searched here. This leaves
            ' bsPartner's position and any filter on it untouched.
            bspronala.DataSource = Me.VELLELOR_DatabaseDataSet
            bspronala.DataMember = "tblPartner"

            Dim dnovi As DataRowView = bsPartner.Current
            ' Column 0 is used as the partner key, read as a string for the comparison below.
            Dim ID_Partner As String = dnovi(0)

            ' Find returns only the first row with this exact name. If that row is the partner
            ' being edited, no warning appears even when another partner shares the name.
            Dim index As Integer = bspronala.Find("NazivFirme", txtNazivFirme.Text)

            If index > -1 Then
                dnovi = bspronala(index)
                If ID_Partner <> dnovi(0) Then
                    bspronala.Position = index

                    Dim dpronadeni As DataRowView = bspronala.Current

                    Dim ID_Grad As Integer = dpronadeni.Item("ID_Grad")

                    Dim ID_Drzava As Integer = dpronadeni.Item("ID_Drzava")

                    ' Reassigning DataMember rebinds the same source to another table. Find,
                    ' Position and Current then work on cities, and later on countries.
                    bspronala.DataMember = "tblGrad"
                    index = bspronala.Find("ID_Grad", ID_Grad)
                    bspronala.Position = index
                    dpronadeni = bspronala.Current
                    ' Worked example: a found partner with ID_Grad 5 whose city is named "Split"
                    ' gives "Split - ". Appending a DrzavaSkraceno of "HR" then gives "Split -
                    ' HR".
                    Dim GradiDrzava As String = dpronadeni.Item("NazivGrada") & " - "

                    bspronala.DataMember = "tblDrzava"
                    index = bspronala.Find("ID_Drzava", ID_Drzava)
                    bspronala.Position = index
                    dpronadeni = bspronala.Current
                    GradiDrzava = GradiDrzava & dpronadeni.Item("DrzavaSkraceno")

                    With PorukeToolTip
                        .ToolTipTitle = My.Resources.Jezik.ToolTipPartnerDuplikat
                        .ToolTipIcon = ToolTipIcon.Info
                        ' The tooltip shows the duplicate's name, city and country beside the name
                        ' box for 3000 milliseconds.
                        .Show(txtNazivFirme.Text & ", " & GradiDrzava, txtNazivFirme, 3000)
                    End With
                End If
            End If

        Catch ex As Exception
        End Try

    End Sub

    'Ako korisnik napiše grad koji još nije u bazi ponudi mu dodavanje
    'UPITI
    Private Sub cbxGrad_Validating(ByVal sender As Object, ByVal e As EventArgs) Handles cbxGrad.Validating

        ' This handler also cannot cancel focus. An empty city only sets the error; an unknown
        ' city may be added under the currently selected country.
        Try

            If cbxGrad.Text = Nothing Then
                ErrorProviderPartner.SetError(sender, My.Resources.Jezik.TipGrad)
                Exit Sub
            Else
                ErrorProviderPartner.SetError(sender, "")
            End If

            Dim bsProvjeri As New BindingSource
            bsProvjeri.DataSource = Me.VELLELOR_DatabaseDataSet
            bsProvjeri.DataMember = "tblGrad"

            ' The third item property of bsGrad is used as the search column. The search runs on a
            ' fresh BindingSource over tblGrad, so bsGrad's position is not moved by it.
            Dim dpDesc As PropertyDescriptor = bsGrad.CurrencyManager.GetItemProperties()(2)

            Dim CBXGradText As String = cbxGrad.Text

            If bsProvjeri.Find(dpDesc, CBXGradText) = -1 Then

                If MsgBox(CBXGradText & My.Resources.Jezik.GradNijeNaListi, MsgBoxStyle.OkCancel, "Grad") = MsgBoxResult.Ok Then

                    ' dodavanje grada u partnere
                    With Me.VELLELOR_DatabaseDataSet.tblGrad
                        Dim novi As DataRow = .NewRow()
                        novi("NazivGrada") = CBXGradText
                        ' Column 1 of tblGrad is filled by position with the selected country.
                        ' Reordering that table's columns would put the country into the wrong
                        ' field.
                        novi(1) = cbxDrzava.SelectedValue

                        ' The new city is only added to the dataset here. No adapter update is
                        ' called in this handler.
                        .Rows.Add(novi)

                        ' osvjježi 
                        cbxGrad.Refresh()
                        bsGrad.Sort = "NazivGrada"
                        cbxGrad.SelectedIndex = cbxGrad.FindStringExact(CBXGradText)

                        ' The new city is then opened in the edit dialog, using the country and
                        ' city IDs now selected in the combo boxes.
                        Dim noviGrad As New frmDrzava(frmDrzava.Kako.GradEdit, cbxDrzava.SelectedValue, cbxGrad.SelectedValue, Me.VELLELOR_DatabaseDataSet, "", statuss)
                        noviGrad.ShowDialog()
                    End With
                Else
                    ' On Cancel the typed text is wiped, so the box is left empty with the city
                    ' error shown.
                    cbxGrad.Text = ""
                    ErrorProviderPartner.SetError(sender, My.Resources.Jezik.TipGrad)
                End If
            End If

            Dim ridv As DataRowView = bsDrzava.Current
            ' The condition below uses And, not AndAlso, so both sides are always evaluated. With
            ' no current city, ridg is Nothing, and reading it throws into the catch, which shows
            ' the message.
            Dim ridg As DataRowView = bsGrad.Current

            ' ako su grad i drzava razliciti
            If cbxGrad.Text.Length > 0 And ridg("NazivGrada") <> cbxGrad.Text Then
                ' Moving bsGrad by the combo box index assumes the box lists bsGrad's items in the
                ' same order.
                bsGrad.Position = cbxGrad.SelectedIndex
                ridg = bsGrad.Current
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

#End Region

#Region "Fukcije"


#End Region

    'Provjera partnera PRIJE spremanja i PRIJE brisanja, u bazi. Da nema postojećih kontakata
    Private Function PartnerConstraint() As Boolean
        'obrada_podataka_relation
        If txtID_Partner.Text = "" Then Return False

        ' Returns True only when the partner has an ID, no row in viewKontaktis has that
        ' PartnerID, and the dataset's tblPartnerKontaktOsoba table holds no rows at all.
        Dim l2sdc As New LinqToSqlDataContext
        Me.Cursor = Windows.Forms.Cursors.WaitCursor

        l2sdc.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString

        Dim sveKontaktiPartnera = (From l In l2sdc.viewKontaktis
                                  Where l.PartnerID = Me.txtID_Partner.Text
                                  Select l.IDkontakta)

        ' The query is deferred and runs only at Count below, after the wait cursor has already
        ' been restored.
        Me.Cursor = Windows.Forms.Cursors.Default

        If sveKontaktiPartnera.Count > 0 Then Return False


        'osobe_kontakt_relation
        If Me.VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba.Count > 0 Then Return False

        Return True
    End Function

#Region "NavigatorFunkcije"

    'Enable ili disable navigatorske gubmice 
    Public Sub GasiPaliNavPartner(ByVal pali As Boolean)
        ' Exceptions are ignored, so a failing control leaves the rest as they were. Add New also
        ' needs the Dodavanje permission. The persons panel also needs at least one person.
        Try
            navPartnerPosition.Enabled = pali
            navpartnerAddNew.Enabled = pali And frmPocetna.Dodavanje
            navPartnerMoveNext.Enabled = pali
            navPartnerMoveLast.Enabled = pali
            navPartnerMovePrevious.Enabled = pali
            navPartnerMoveFirst.Enabled = pali
            pnlOsobe.Enabled = pali And bsPartnerKontaktOsoba.Count > 0
            navPartnerKontaktOsoba.Enabled = pali

        Catch ex As Exception

        End Try

    End Sub

    'Uzima zapise iz tablice Filter
    Private Sub IzFiltrirano()

        ' Copies filter choices from frmPocetna into the current partner row and into its controls
        ' together. The check boxes are copied only when their matching Button flag is set. The
        ' lookups are copied only when their ID is nonzero.
        If frmPocetna._ObrtButton = True Then
            bsPartnerCurrent("Obrt") = frmPocetna._Obrt
            chkObrt.Checked = frmPocetna._Obrt
        End If

        If frmPocetna._KupacButton = True Then
            bsPartnerCurrent("Kupac") = frmPocetna._Kupac
            chkKupac.Checked = frmPocetna._Kupac
        End If

        If frmPocetna._DobavljacButton = True Then
            bsPartnerCurrent("Dobavljac") = frmPocetna._Dobavljac
            chkDobavljac.Checked = frmPocetna._Dobavljac
        End If

        If frmPocetna._Djelatnost <> 0 Then
            bsPartnerCurrent("ID_Djelatnost") = frmPocetna._Djelatnost
            cbxDjelatnost.SelectedValue = frmPocetna._Djelatnost
        End If

        ' City and postal code are applied only inside a nonzero country. For example, _Drzava = 0
        ' with _Grad = 7 leaves the city untouched.
        If frmPocetna._Drzava <> 0 Then
            bsPartnerCurrent("ID_Drzava") = frmPocetna._Drzava
            cbxDrzava.SelectedValue = frmPocetna._Drzava
            If frmPocetna._Grad <> 0 Then
                bsPartnerCurrent("ID_Grad") = frmPocetna._Grad
                cbxGrad.SelectedValue = frmPocetna._Grad
            End If
            Dim PostanskiBroj As String = frmPocetna._PostBroj
            ' An empty postal code also compares equal to Nothing and is skipped.
            If PostanskiBroj <> Nothing Then
                bsPartnerCurrent("PostanskiBroj") = frmPocetna._PostBroj
                txtPostanskiBroj.Text = frmPocetna._PostBroj
            End If

        End If


        PartneriProvjeriEdit()
    End Sub

#End Region

#Region "Promjene na formi"

    'ENABLE ili DISABLE text boxa za Vlasnika Obrta
    'Vlasnik_Obrta_CheckedChanged  Vlasnik Tvrtke
    'Bez promjene baze. gurnuto dalje
    Private Sub chkObrt_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkObrt.CheckedChanged
        Me.txtVlasnikObrta.Enabled = Me.chkObrt.Checked
    End Sub


    Private Sub DržavaGradToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DržavaGradToolStripMenuItem.Click
        ' Opens the country and city dialog in its All mode over this form's dataset.
        Dim frmpDrzavaiGrad As New frmDrzava(frmDrzava.Kako.All, 0, 1, Me.VELLELOR_DatabaseDataSet, "", statuss)
        frmpDrzavaiGrad.ShowDialog()
    End Sub

    Private Sub DjelatnostiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DjelatnostiToolStripMenuItem.Click
        Dim frmpDjelatnosti As New frmMaticni(frmMaticni.Kako.All, 1, Me.VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Djelatnost, frmPocetna._ID_Djelatnost, statuss)
        frmpDjelatnosti.ShowDialog()
    End Sub

#End Region

#Region "NAVIGATORSKE GUMBE KONTAKT OSOBE"

#Region "Funkcije"
    Public ReadOnly Property bsPartnerKontaktOsobaCurrent() As DataRowView
        Get
            Return bsPartnerKontaktOsoba.Current
        End Get
    End Property

    'Provjerava da li je id osobe nulta
    Public ReadOnly Property JeliNoviIDOsoba() As Boolean
        Get
            ' Returns False when there are no persons. Otherwise it tells whether the current
            ' person's first column appears in frmPocetna._ID_PartnerKontaktOsoba. OsobeONOFF uses
            ' this to allow deletion without the Brisanje permission.
            If bsPartnerKontaktOsoba.Count < 1 Then Return False

            Return frmPocetna._ID_PartnerKontaktOsoba.Contains(bsPartnerKontaktOsobaCurrent(0))

        End Get
    End Property

#End Region

#Region "Eventovi"
    Private Sub bsPartnerKontaktOsoba_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bsPartnerKontaktOsoba.CurrentChanged
        ' Every change of the current person re-evaluates the delete button, which runs a database
        ' query through OsobeConstraint.
        OsobeONOFF()
    End Sub

    'Delete gumb
    Private Sub navPartnerKontaktOsobaDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navPartnerKontaktOsobaDelete.Click
        Try
            If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent only removes the person from the binding source. The surname error
                ' is cleared because the person it referred to is gone.
                bsPartnerKontaktOsoba.RemoveCurrent()
                OsobeONOFF()
                Me.ErrorProviderPartner.SetError(txtPrezime, "")
                GasiPaliNavOsobe(True)
            End If

        Catch ex As Exception
        End Try
    End Sub

    'ADD  gumb
    Private Sub navPartnerKontaktOsobaAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navPartnerKontaktOsobaAddNew.Click
        Try
            VELLELOR_DatabaseDataSet.djeluj = True

            ' AddNew starts a pending person row. Navigation is then locked so the user cannot
            ' move away before entering a surname. Delete stays enabled so the new row can be
            ' discarded.
            bsPartnerKontaktOsoba.AddNew()

            pnlOsobe.Enabled = True

            GasiPaliNavOsobe(False)
            navPartnerKontaktOsobaDelete.Enabled = True

            txtTitula.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    'Enable ili disable navigatorske gubmice
    Public Sub GasiPaliNavOsobe(ByVal pali As Boolean)
        Try
            navPartnerKontaktOsobaPosition.Enabled = pali
            navPartnerKontaktOsobaAddNew.Enabled = pali And frmPocetna.Dodavanje
            navPartnerKontaktOsobaMoveNext.Enabled = pali
            navPartnerKontaktOsobaMoveLast.Enabled = pali
            navPartnerKontaktOsobaMovePrevious.Enabled = pali
            navPartnerKontaktOsobaMoveFirst.Enabled = pali
            ' Panel1 is switched together with the navigator buttons. Add New additionally needs
            ' the Dodavanje permission.
            Panel1.Enabled = pali
        Catch ex As Exception

        End Try
    End Sub

    'Validanje prezimena 
    Private Sub txtPrezime_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPrezime.Validating
        Try
            Dim txtPrezimeText As String = txtPrezime.Text.Trim(New Char() {" "c})

            ' A blank surname locks navigation rather than cancelling validation. The message is
            ' set only when no error is shown yet, so an existing message is not overwritten.
            If txtPrezimeText.Length < 1 Then

                GasiPaliNavOsobe(False)

                If ErrorProviderPartner.GetError(txtPrezime) = "" Then
                    ErrorProviderPartner.SetError(txtPrezime, My.Resources.Jezik.Polje & " '" & My.Resources.Jezik.Prezime & "' " & My.Resources.Jezik.ToolTipPrazno)
                End If

            Else
                ' The trimmed surname is written back before Zavrsi runs, so leading and trailing
                ' spaces never reach the row.
                txtPrezime.Text = txtPrezimeText
                Zavrsi(Me, bsPartnerKontaktOsoba)
                ErrorProviderPartner.SetError(txtPrezime, "")
                GasiPaliNavOsobe(True)
            End If

        Catch ex As Exception
        End Try

    End Sub

#End Region
    Public Function OsobeConstraint() As Boolean
        'obrada_osoba_relation
        ' Mono fills the box from a newly current person only after CurrentChanged, which calls this.
        txtID_PartnerKontaktOsoba.DataBindings("Text").ReadValue()
        ' Returns False when the person has no ID yet, or when the person appears in
        ' vievOsobeKontaktiKontaktis with at least one contact.
        If txtID_PartnerKontaktOsoba.Text = "" Then Return False

        Dim l2sdc2 As New LinqToSqlDataContext
        Me.Cursor = Windows.Forms.Cursors.WaitCursor

        l2sdc2.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString

        ' ToList runs the query here, while the wait cursor is still shown.
        Dim sveOsobeKontaktiPartnera = (From l In l2sdc2.vievOsobeKontaktiKontaktis
                                  Where l.ID_PartnerKontaktOsoba = Me.txtID_PartnerKontaktOsoba.Text
                                  Select l.IDkontakta).ToList

        Me.Cursor = Windows.Forms.Cursors.Default
        If sveOsobeKontaktiPartnera.Count > 0 Then Return False

        Return True
    End Function


#End Region

#Region "FUNKCIJE"

    'ONOFF navigatorskog panela
    Private Sub OsobeONOFF()
        Try
            ' With no persons, the method returns early and leaves the buttons in their current
            ' state.
            If bsPartnerKontaktOsoba.Count < 1 Then Exit Sub

            navPartnerKontaktOsobaAddNew.Enabled = frmPocetna.Dodavanje

            navPartnerKontaktOsobaAddNew.ToolTipText = tooltipovi.ToolTipDodaj(navPartnerKontaktOsobaAddNew.Enabled, "c")

            'ako je fasle
            navPartnerKontaktOsobaDelete.Enabled = OsobeConstraint() And (frmPocetna.Brisanje Or JeliNoviIDOsoba)

            navPartnerKontaktOsobaDelete.ToolTipText = tooltipovi(bsPartnerKontaktOsoba.Count, navPartnerKontaktOsobaDelete.Enabled)

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "CONTEXT MENUI"

    'Edit gumb
    Private Sub Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditMenu.Click

        Dim _frmDrzava As frmDrzava
        Dim _frmMaticni As frmMaticni

        ' Opens an editor for whichever combo box the context menu was opened on, and only when
        ' that box has a selection. Activities open frmMaticni; countries and cities open
        ' frmDrzava.
        If Edit_DodajContextMenuStrip.SourceControl.Equals(cbxDjelatnost) And cbxDjelatnost.SelectedIndex > -1 Then

            _frmMaticni = New frmMaticni(frmMaticni.Kako.Edit, _
                                     cbxDjelatnost.SelectedValue, _
                                     Me.VELLELOR_DatabaseDataSet, _
                                     frmMaticni.Tabl.Djelatnost, _
                                     frmPocetna._ID_Djelatnost, _
                                     statuss)

            _frmMaticni.ShowDialog()

        ElseIf Edit_DodajContextMenuStrip.SourceControl.Equals(cbxDrzava) And cbxDrzava.SelectedIndex > -1 Then

            _frmDrzava = New frmDrzava(frmDrzava.Kako.DrzavaEdit, _
                                    cbxDrzava.SelectedValue, 1, _
                                    Me.VELLELOR_DatabaseDataSet, "", _
                                     statuss)
            _frmDrzava.ShowDialog()

        ElseIf Edit_DodajContextMenuStrip.SourceControl.Equals(cbxGrad) And cbxGrad.SelectedIndex > -1 Then

            ' The city editor also receives the selected country ID, in the same order as used
            ' when a new city is added.
            _frmDrzava = New frmDrzava(frmDrzava.Kako.GradEdit, _
                                    cbxDrzava.SelectedValue, cbxGrad.SelectedValue, _
                                    Me.VELLELOR_DatabaseDataSet, "", _
                                     statuss)
            _frmDrzava.ShowDialog()

        End If
    End Sub


#End Region


End Class
