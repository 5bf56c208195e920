' Edits contact records on this form, along with the contact persons and notes attached to each
' contact. The Validating handlers check the four required lookups (partner, staff member,
' category, program) and leave ErrorProvider marks. The Validated handlers and the add and
' navigate paths recompute completeness through ProvjeraPopunjenostiKontakata and pass the result
' to GasiPaliKontakti or GasiPaliOsobe, which lock or unlock the panels and navigators. Save
' refuses to write while any mark remains on the contact panel, then writes the contact, note and
' person tables through their adapters. State is shared with frmPocetna (Dodavanje, Brisanje,
' Izmjene, _IDpodatka, filter values) and with VELLELOR_DatabaseDataSet.djeluj, which the add
' handlers set to 1 and a successful save sets back to 0.
Partial Public Class frmKontakti
    Inherits System.Windows.Forms.Form

#Region "Kontakti"
    Private Sub Save(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        'provjera biljeske..popunjenost

        Try
            Potvrdi(Me)

            ' The person check runs only while the persons panel is visible and has rows. A
            ' missing selection, or a partner person already linked to another row of this
            ' contact, stops the whole save before any table is written.
            If bsOsobeKontakti.Count > 0 And pnlOsobe.Visible = True Then
                If cbxPartnerKontaktOsoba.SelectedValue IsNot Nothing AndAlso OsobaDuplikat() = False Then
                    bsOsobeKontakti.EndEdit()
                Else
                    ' IIf evaluates both resource strings, but the duplicate message wins.
                    ' Example: the selected value equals that of another row, so
                    ' KontaktOsobaDuplikat is shown rather than the fill-in tip.
                    ErrorProvider.SetError(cbxPartnerKontaktOsoba, IIf(OsobaDuplikat = True, My.Resources.Jezik.KontaktOsobaDuplikat, My.Resources.Jezik.ToolTipKontaktOsobaPop))
                    Return
                End If
            End If

            If bsBiljeskeKontakti.Count > 0 And pnlBiljeske.Visible = True Then
                If BiljeskeProvjeraPopunjenosti = True Then
                    bsBiljeskeKontakti.EndEdit()
                Else
                    ' The date mark is set when the value is empty or not a date and cleared
                    ' otherwise, so a mark from an earlier attempt does not linger beside a
                    ' now-valid date.
                    If dtpDatumBiljeske.Value = Nothing Or dtpDatumBiljeske.Value = "" Or Not IsDate(dtpDatumBiljeske.Value) Then
                        ErrorProvider.SetError(dtpDatumBiljeske, My.Resources.Jezik.ToolTipBiljeskaDatumPop)
                    Else
                        ErrorProvider.SetError(dtpDatumBiljeske, "")
                    End If
                    ' The note text is marked separately from the date, so a missing date and an
                    ' empty note each get their own mark in one pass.
                    ErrorProvider.SetError(txtBiljeskaKontakta, IIf(txtBiljeskaKontakta.TextLength > 0, "", My.Resources.Jezik.ToolTipBiljeskaNapomenaPop))
                    Return
                End If
            End If

            ' These checks read the row columns, not the combo text. DBNull.ToString gives an
            ' empty string, so an unset column has length 0 and its combo is marked; the loop
            ' below then sees that mark.
            If bsKontaktiCurrent.Item("PartnerID").ToString.Length < 1 Then ErrorProvider.SetError(cbxPartner, My.Resources.Jezik.PoljePartner)
            If bsKontaktiCurrent.Item("PratiDjelatnikID").ToString.Length < 1 Then ErrorProvider.SetError(cbxPratiDjelatnik, My.Resources.Jezik.PoljeDjelatnik)
            If bsKontaktiCurrent.Item("KategorijaID").ToString.Length < 1 Then ErrorProvider.SetError(cbxKategorija, My.Resources.Jezik.TipKategorijaKontakti)
            If bsKontaktiCurrent.Item("ProgramID").ToString.Length < 1 Then ErrorProvider.SetError(cbxProgram, My.Resources.Jezik.TipProgram)

            ' Any non-empty error on a pnlKontakti child blocks the save, including marks left by
            ' the Validating handlers. The children are copied first: Mono's ErrorProvider adds an
            ' icon control to the panel for each control it is asked about.
            For Each c As Control In pnlKontakti.Controls.OfType(Of Control)().ToList()
                If ErrorProvider.GetError(c) <> "" Then
                    Return
                End If
            Next
            ' The contact row's edit is committed only after the contact panel is free of marks.
            bsKontakti.EndEdit()

            ' Each table is written in three passes: modified, then added, then deleted rows, each
            ' handed to the adapter as a DataRow array from Select with that row state. GetChanges
            ' returns Nothing when nothing is pending, and the table is skipped.
            If Me.VELLELOR_DatabaseDataSet.tblKontakti.GetChanges IsNot Nothing Then
                adpKontakti.Update(Me.VELLELOR_DatabaseDataSet.tblKontakti.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent))
                adpKontakti.Update(Me.VELLELOR_DatabaseDataSet.tblKontakti.Select(Nothing, Nothing, DataViewRowState.Added))
                adpKontakti.Update(Me.VELLELOR_DatabaseDataSet.tblKontakti.Select(Nothing, Nothing, DataViewRowState.Deleted))
            End If
            If Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.GetChanges IsNot Nothing Then
                adpBiljeskeKontakti.Update(Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent))
                adpBiljeskeKontakti.Update(Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.Select(Nothing, Nothing, DataViewRowState.Added))
                adpBiljeskeKontakti.Update(Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.Select(Nothing, Nothing, DataViewRowState.Deleted))

            End If
            If Me.VELLELOR_DatabaseDataSet.tblOsobeKontakti.GetChanges IsNot Nothing Then
                adpOsobeKontakti.Update(Me.VELLELOR_DatabaseDataSet.tblOsobeKontakti.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent))
                adpOsobeKontakti.Update(Me.VELLELOR_DatabaseDataSet.tblOsobeKontakti.Select(Nothing, Nothing, DataViewRowState.Added))
                adpOsobeKontakti.Update(Me.VELLELOR_DatabaseDataSet.tblOsobeKontakti.Select(Nothing, Nothing, DataViewRowState.Deleted))
            End If
            ' Column 0 of the saved contact row is handed back to the start form through
            ' IDkontaktaVrati.
            frmPocetna.IDkontaktaVrati = bsKontaktiCurrent.Item(0)


            Me.Hide()


        Catch ex As Exception
            ' After an error the message is shown and the form made visible, and it stays open
            ' without reaching the Close below.
            MsgBox(ex.Message, , "")
            Me.Visible = True
            Return


        End Try
        ' Reached only when the Try finished without an exception, so djeluj is reset and the form
        ' closes only after a complete save.
        VELLELOR_DatabaseDataSet.djeluj = 0
        Me.Close()
    End Sub

    ''' <summary>
    ''' Casts the binding source's current item; gives Nothing when bsKontakti has no current item.
    ''' </summary>
    Private ReadOnly Property bsKontaktiCurrent() As DataRowView
        Get
            Return CType(bsKontakti.Current, DataRowView)
        End Get
    End Property

    ''' <summary>
    ''' Prefills a new contact from the filter values held on frmPocetna. Each value is written both
    ''' to the row and to its combo, so the display matches the data before any Validating handler
    ''' runs.
    ''' </summary>
    Private Sub IzFiltrirano()
        ' A filter counts as set when it differs from Nothing, the default value of its type. The
        ' project name below uses IsNot Nothing instead, so an empty string is still copied.
        If frmPocetna._Program <> Nothing Then
            bsKontaktiCurrent.Item("ProgramID") = frmPocetna._Program
            cbxProgram.SelectedValue = frmPocetna._Program
        End If
        If frmPocetna._Partner1 <> Nothing Then
            bsKontaktiCurrent.Item("PartnerID") = frmPocetna._Partner1
            cbxPartner.SelectedValue = frmPocetna._Partner1
        End If
        If frmPocetna._Kategorija <> Nothing Then
            bsKontaktiCurrent.Item("KategorijaID") = frmPocetna._Kategorija
            cbxKategorija.SelectedValue = frmPocetna._Kategorija
        End If
        If frmPocetna._Djelatnik <> Nothing Then
            bsKontaktiCurrent.Item("PratiDjelatnikID") = frmPocetna._Djelatnik
            cbxPratiDjelatnik.SelectedValue = frmPocetna._Djelatnik
        End If
        If frmPocetna._NazivKontakta IsNot Nothing Then
            bsKontaktiCurrent.Item("NazivProjekta") = frmPocetna._NazivKontakta
            cbxNazivProjekta.Text = frmPocetna._NazivKontakta
        End If
        ' The completeness result is applied here, but navkontaktiAddNew_Click calls
        ' GasiPaliKontakti(False) right after this, so that later call decides the final state.
        GasiPaliKontakti(ProvjeraPopunjenostiKontakata)
    End Sub
    ''' <summary>
    ''' Returns True only when a contact row exists and each of the four lookups is set either in
    ''' the row or as combo text. A field fails only when both are empty. Example: PartnerID is
    ''' DBNull but cbxPartner.Text is "X", so the check passes. On an exception it shows the message
    ''' and falls through returning Nothing, which callers taking a Boolean receive as False.
    ''' </summary>
    Private Function ProvjeraPopunjenostiKontakata()
        Try
            Dim promjena As Boolean = False
            If bsKontakti.Count = 0 Then
                Return False
            End If
            If bsKontaktiCurrent.Item("PartnerID").ToString.Length < 1 And cbxPartner.Text = "" Then
                Return False
            End If

            If bsKontaktiCurrent.Item("PratiDjelatnikID").ToString.Length < 1 And cbxPratiDjelatnik.Text = "" Then
                Return False
            End If
            If bsKontaktiCurrent.Item("KategorijaID").ToString.Length < 1 And cbxKategorija.Text = "" Then
                Return False
            End If
            If bsKontaktiCurrent.Item("ProgramID").ToString.Length < 1 And cbxProgram.Text = "" Then
                Return False
            End If

            Zavrsi(Me, bsKontakti)
            ' IndexOf below 0 means the typed project name is new. It is kept in strNazivProjekta
            ' so that bsKontakti_CurrentChanged can add it to the shared list later.
            If frmPocetna.m_KontaktiListaDistinct.IndexOf(cbxNazivProjekta.Text) < 0 Then
                strNazivProjekta = cbxNazivProjekta.Text
            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ProvjeraPopunjenostiKontakata")
        End Try
    End Function


    ''' <summary>
    ''' Returns True only when the current contact list is non-empty and neither the notes source
    ''' nor the persons source holds rows. Example: 0 notes and 2 persons build a non-empty
    ''' constraint string, so the result is False. Only the length of constraint decides the result.
    ''' An empty contact list or an exception gives False or Nothing.
    ''' </summary>
    Public Function KontaktiConstraints() As Boolean

        Try

            Dim constraint As String = ""
            If bsKontakti.Count > 0 Then

                'PROVJERA BILJESKE
                If bsBiljeskeKontakti.Count > 0 Then
                    constraint = "- " & My.Resources.Jezik.BiljeskeKontakti & vbLf
                End If

                If bsOsobeKontakti.Count > 0 Then
                    constraint = constraint & "- " & My.Resources.Jezik.KontaktOsoba
                End If
                'AKO postoji bar jedna od tabela, ne moze se brisati
                If constraint.Length > 0 Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "KontaktiConstraint")
        End Try
    End Function

    ''' <summary>
    ''' The handler takes plain EventArgs, so it cannot cancel focus; its outcome shows only as the
    ''' ErrorProvider mark that Save checks. Unlike the category handler, the user is asked first
    ''' and the Dodavanje permission is tested after the OK.
    ''' </summary>
    Private Sub cbxProgramID_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxProgram.Validating
        Try
            If cbxProgram.Text.Length > 0 Then
                Dim strProgram As String = cbxProgram.Text
                If bsProgram.Find("ProgramNaziv", strProgram) = -1 Then
                    If MsgBox(strProgram & My.Resources.Jezik.ProgramNijeNaListi, MsgBoxStyle.OkCancel, "Program") = vbOK Then
                        If frmPocetna.Dodavanje = False Then
                            MsgBox(My.Resources.Jezik.DodavanjeProgramNoDozvole)
                            cbxProgram.Text = ""
                            bsKontaktiCurrent.Item("ProgramID") = DBNull.Value
                            Return
                        End If
                        'dodaj u listu
                        bsProgram.AddNew()
                        Dim PodatakProgrami As DataRowView = bsProgram.Current
                        PodatakProgrami.Item(1) = strProgram
                        bsProgram.EndEdit()
                        ' Only the Added rows of tblProgrami are written, immediately and
                        ' independently of Save, so the new program exists even if the contact is
                        ' later abandoned.
                        adpProgrami.Update(Me.VELLELOR_DatabaseDataSet.tblProgrami.Select(Nothing, Nothing, DataViewRowState.Added))
                        cbxProgram.Refresh()

                        'postavi kao vrijednost
                        bsKontaktiCurrent.Item("ProgramID") = PodatakProgrami.Item(0)
                        'markiraj ComboBox
                        Dim i As Integer = cbxProgram.FindString(strProgram)
                        ' FindString matches the first item that starts with the text and returns
                        ' -1 when none does; an index of -1 clears the selection.
                        cbxProgram.SelectedIndex = i
                        ErrorProvider.SetError(sender, "")
                    Else
                        cbxProgram.Text = ""
                        bsKontaktiCurrent.Item("ProgramID") = DBNull.Value
                        ErrorProvider.SetError(sender, My.Resources.Jezik.TipProgram)
                    End If
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            Else
                ' Empty text clears the stored ProgramID as well as marking the combo, so the row
                ' and the display stay consistent.
                bsKontaktiCurrent.Item("ProgramID") = DBNull.Value
                ErrorProvider.SetError(sender, My.Resources.Jezik.TipProgram)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ProgramComboBox_Leave")
        End Try

    End Sub

    Private Sub Obavezni_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxProgram.Validated, cbxKategorija.Validated, cbxPratiDjelatnik.Validated, cbxPartner.Validated
        ' Completeness is recomputed after any of the four required combos is validated, so the
        ' child panels unlock as soon as the last one is filled.
        GasiPaliKontakti(ProvjeraPopunjenostiKontakata)
    End Sub
    Private Sub cbxKategorija_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxKategorija.Validating
        Try
            ' In VB, comparing a string with Nothing treats Nothing as an empty string, so both
            ' tests are the same and the branch is taken for any non-empty text.
            If cbxKategorija.Text <> Nothing Or cbxKategorija.Text <> "" Then
                Dim strKategorija As String = cbxKategorija.Text
                If bsKategorija.Find("KategorijaNaziv", strKategorija) = -1 Then
                    If frmPocetna.Dodavanje = False Then
                        MsgBox(My.Resources.Jezik.DodavanjeKategorijaNoDozvole)
                        cbxKategorija.Text = ""
                        bsKontaktiCurrent.Item("KategorijaID") = DBNull.Value
                        Return
                    Else
                        If MsgBox(strKategorija & My.Resources.Jezik.KategorijeNijeNaListi, _
                                  MsgBoxStyle.OkCancel + MsgBoxStyle.OkOnly, _
                                  My.Resources.Jezik.Kategorija) = vbOK Then
                            'dodaj u listu
                            bsKategorija.AddNew()
                            Dim PodatakKategorija As DataRowView = bsKategorija.Current
                            PodatakKategorija.Item(1) = strKategorija
                            bsKategorija.EndEdit()
                            adpKategorija.Update(Me.VELLELOR_DatabaseDataSet.tblKategorijaKontakti.Select(Nothing, Nothing, DataViewRowState.Added))
                            cbxKategorija.Refresh()

                            'postavi kao vrijednost
                            bsKontaktiCurrent.Item("KategorijaID") = PodatakKategorija.Item(0)
                            'markiraj ComboBox
                            Dim i As Integer = cbxKategorija.FindString(strKategorija)
                            cbxKategorija.SelectedIndex = i
                            ErrorProvider.SetError(sender, "")

                        Else
                            cbxKategorija.Text = ""
                            bsKontaktiCurrent.Item("KategorijaID") = DBNull.Value
                            ErrorProvider.SetError(sender, My.Resources.Jezik.TipKategorijaKontakti)
                        End If
                    End If
                Else
                    ErrorProvider.SetError(sender, "")
                End If
            Else
                ' Empty text only sets the mark here; the KategorijaID column keeps its value.
                ErrorProvider.SetError(sender, My.Resources.Jezik.TipKategorijaKontakti)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "KategorijaIDComboBox_Leave")
        End Try
    End Sub

    Private Sub cbxPartner_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbxPartner.Validating
        Try
            If cbxPartner.Text.Length < 1 Then
                ErrorProvider.SetError(sender, My.Resources.Jezik.PoljePartner)
                Exit Sub
            Else
                ErrorProvider.SetError(sender, "")
            End If
            ' An unchanged partner skips everything below. A changed one either keeps the existing
            ' persons (the No answer restores the combo from the row) or drops them and reloads
            ' the candidates.
            If Not cbxPartner.SelectedValue.Equals(bsKontaktiCurrent.Item("PartnerID")) Then

                If bsOsobeKontakti.Count > 0 Then
                    If MsgBox(My.Resources.Jezik.PartnetUpozorenje, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        cbxPartner.SelectedValue = bsKontaktiCurrent.Item("PartnerID")

                    Else

                        For i = 0 To bsOsobeKontakti.Count - 1 Step 1
                            bsOsobeKontakti.Position = i
                            bsOsobeKontakti.RemoveCurrent()
                        Next
                        'osobe za partnera
                        adpPartnerOsoba.FillBy(Me.VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba, cbxPartner.SelectedValue)
                        listaOsoba()
                    End If
                Else

                    'osobe za partnera
                    adpPartnerOsoba.FillBy(Me.VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba, cbxPartner.SelectedValue)
                    listaOsoba()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "cbxPartner_Validating ")
        End Try
    End Sub

    Private Sub PratiDjelatnikIDComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbxPratiDjelatnik.Validating
        Try
            ' Only emptiness is checked for the staff member; no lookup against a list or prompt
            ' to add is made.
            If cbxPratiDjelatnik.Text.Length < 1 Then
                ErrorProvider.SetError(sender, My.Resources.Jezik.PoljeDjelatnik)
                Exit Sub
            Else
                ErrorProvider.SetError(sender, "")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "PratiDjelatnikIDComboBox_Validating ")
        End Try

    End Sub

    Private Sub cbxNazivProjekta_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbxNazivProjekta.Validating

        Dim subString As String = cbxNazivProjekta.Text

        Dim result As String
        result = subString.Trim(" "c)

        If Not IsNothing(bsKontaktiCurrent) Then
            ' Only space characters are trimmed, so tabs stay. When nothing remains, column 1 of
            ' the contact row is set to DBNull rather than left as an empty string.
            cbxNazivProjekta.Text = cbxNazivProjekta.Text.Trim(" "c)
            If cbxNazivProjekta.Text = "" Then
                bsKontaktiCurrent.Item(1) = DBNull.Value
            End If


        End If
    End Sub

    Private Sub bsKontakti_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsKontakti.CurrentChanged
        ' The New menu follows the add permission on every move to another contact.
        NoviMenu.Enabled = frmPocetna.Dodavanje

        If frmPocetna.m_KontaktiListaDistinct.IndexOf(strNazivProjekta) < 0 Then
            ' The new name from strNazivProjekta is added and the list sorted between BeginUpdate
            ' and EndUpdate, so the combo repaints once.
            cbxNazivProjekta.BeginUpdate()
            frmPocetna.bsKontaktiListDistinct.Add(strNazivProjekta)
            frmPocetna.m_KontaktiListaDistinct.Sort()
            frmPocetna.bsKontaktiListDistinct.EndEdit()
            cbxNazivProjekta.EndUpdate()
        End If
    End Sub

    ''' <summary>
    ''' One flag locks the notes panel, the persons panel and the contact navigator together, so no
    ''' move or child edit is possible while the current contact is incomplete. AddNew also needs
    ''' Dodavanje. Exceptions are swallowed.
    ''' </summary>
    Public Sub GasiPaliKontakti(ByVal pali As Boolean)
        Try

            pnlBiljeske.Enabled = pali
            pnlOsobe.Enabled = pali
            navKontaktiAddNew.Enabled = pali And frmPocetna.Dodavanje
            navKontaktiMoveFirst.Enabled = pali
            navKontaktiMoveLast.Enabled = pali
            navKontaktiMovePrevious.Enabled = pali
            navKontaktiMoveNext.Enabled = pali
            navKontaktiPosition.Enabled = pali

        Catch ex As Exception
        End Try
    End Sub
    Private Sub navkontaktiAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKontaktiAddNew.Click
        cbxNazivProjekta.Focus()

        ' djeluj stays 1 until a successful Save resets it.
        VELLELOR_DatabaseDataSet.djeluj = 1

        bsKontakti.AddNew()
        IzFiltrirano()
        pnlKontakti.Enabled = True

        ' The contact stays locked after prefill even when every filter was set; the Validated
        ' handlers unlock it.
        GasiPaliKontakti(False)

    End Sub

    Private Sub navKontakti_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles navKontakti.ItemClicked
        ' The delete button is left to its own handler; every other navigator item first commits
        ' or discards the current contact edit.
        If e.ClickedItem.Name = navKontaktiDelete.Name Then
            Exit Sub
        Else
            Potvrdi(Me)
            KontaktiCancleEdit()

        End If

    End Sub
    ''' <summary>
    ''' An incomplete contact gets its missing fields marked and its pending edit cancelled; for a
    ''' row from AddNew this removes the row. A complete one is committed. In both branches the four
    ''' marks are cleared at the end, so none remain after this returns.
    ''' </summary>
    Private Sub KontaktiCancleEdit()

        If ProvjeraPopunjenostiKontakata() = False Then

            If bsKontaktiCurrent.Item("PartnerID").ToString.Length < 1 Then
                ErrorProvider.SetError(cbxPartner, My.Resources.Jezik.PoljePartner)
            End If
            If bsKontaktiCurrent.Item("PratiDjelatnikID").ToString.Length < 1 Then
                ErrorProvider.SetError(cbxPratiDjelatnik, My.Resources.Jezik.PoljeDjelatnik)
            End If
            If bsKontaktiCurrent.Item("KategorijaID").ToString.Length < 1 Then
                ErrorProvider.SetError(cbxKategorija, My.Resources.Jezik.TipKategorijaKontakti)
            End If
            If bsKontaktiCurrent.Item("ProgramID").ToString.Length < 1 Then
                ErrorProvider.SetError(cbxProgram, My.Resources.Jezik.TipProgram)
            End If

            bsKontakti.CancelEdit()

        Else

            bsKontakti.EndEdit()
        End If
        ErrorProvider.SetError(cbxPartner, "")
        ErrorProvider.SetError(cbxPratiDjelatnik, "")
        ErrorProvider.SetError(cbxProgram, "")
        ErrorProvider.SetError(cbxKategorija, "")

    End Sub


    Private ReadOnly Property bsOsobeKontaktiCurrent() As DataRowView
        Get
            Return CType(bsOsobeKontakti.Current, DataRowView)
        End Get
    End Property
    ''' <summary>
    ''' Reads the third item property (index 2) of each person row through the currency manager and
    ''' compares it with the combo selection, skipping the row at the current position. Example:
    ''' rows hold 5 and 7, the position is 1 and 5 is selected, so row 0 matches and the result is
    ''' True.
    ''' </summary>
    Private Function OsobaDuplikat() As Boolean
        Dim prop As System.ComponentModel.PropertyDescriptor = bsOsobeKontakti.CurrencyManager.GetItemProperties().Item(2)
        For id As Integer = 0 To bsOsobeKontakti.Count - 1
            If id <> bsOsobeKontakti.Position AndAlso Object.Equals(prop.GetValue(bsOsobeKontakti(id)), cbxPartnerKontaktOsoba.SelectedValue) Then
                Return True
            End If
        Next

        Return False
    End Function
    ''' <summary>
    ''' The new person row unlocks only its own editing panel. GasiPaliOsobe(False) locks the
    ''' contact panel, the notes and the person navigator until a valid person is chosen.
    ''' </summary>
    Private Sub navOsobeKontaktiAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navOsobeKontaktiAddNew.Click

        VELLELOR_DatabaseDataSet.djeluj = 1
        bsOsobeKontakti.AddNew()
        pnlOsobePod.Enabled = True
        GasiPaliOsobe(False)

        cbxPartnerKontaktOsoba.Focus()

    End Sub

    Private Sub OsobeProvjeriEdit()

        ' Person navigation unlocks only when the parent contact is complete.
        GasiPaliOsobe(ProvjeraPopunjenostiKontakata)

    End Sub

    Private Sub txtNapomena_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNapomena.Validating

        Dim subString As String = txtNapomena.Text
        Dim result As String
        result = subString.Trim(" "c)

        ' The trimmed note is written back only while a person is selected. The notes sub-panel is
        ' enabled only when the contact already has notes.
        If cbxPartnerKontaktOsoba.SelectedValue IsNot Nothing Then
            txtNapomena.Text = result
            Zavrsi(Me, bsOsobeKontakti)
            pnlBiljeskePod.Enabled = If(bsBiljeskeKontakti.Count > 0, True, False)
            pnlKontakti.Enabled = True
        End If
    End Sub

    Private Sub cbxPartnerKontaktOsoba_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbxPartnerKontaktOsoba.Validating

        ' Nothing is checked when the contact has no person rows.
        If bsOsobeKontakti.Count < 1 Then Exit Sub
        If cbxPartnerKontaktOsoba.SelectedValue IsNot Nothing And OsobaDuplikat() = False Then

            Zavrsi(Me, bsOsobeKontakti)
            pnlBiljeskePod.Enabled = If(bsBiljeskeKontakti.Count > 0, True, False)
            pnlKontakti.Enabled = True

            listaOsoba()
            ErrorProvider.SetError(sender, "")
            GasiPaliOsobe(True)
        Else

            ' The duplicate test runs before the selection is reset below, so the message reflects
            ' the rejected value.
            ErrorProvider.SetError(sender, IIf(OsobaDuplikat = True, My.Resources.Jezik.KontaktOsobaDuplikat, My.Resources.Jezik.ToolTipKontaktOsobaPop))
            ' Resetting the selection to DBNull leaves the row without a person, keeping
            ' everything locked through GasiPaliOsobe(False).
            cbxPartnerKontaktOsoba.SelectedValue = DBNull.Value

            GasiPaliOsobe(False)
        End If


    End Sub
    ''' <summary>
    ''' True while this contact links fewer persons than bsPartnerOsobe holds. Example: 2 linked of
    ''' 3 gives True; 3 of 3 gives False.
    ''' </summary>
    Public ReadOnly Property ProvjeraDuplikataOsoba() As Boolean
        Get
            If bsOsobeKontakti.Count >= bsPartnerOsobe.Count Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

    Private Sub navOsobeKontaktiDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navOsobeKontaktiDelete.Click

        Try
            If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' Removal happens in the dataset only; the Deleted row is written to the database
                ' on Save.
                bsOsobeKontakti.RemoveCurrent()
                listaOsoba()
                ErrorProvider.SetError(cbxPartnerKontaktOsoba, "")
                GasiPaliOsobe(True)

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recomputed on every move between person rows. The If(..., 1, 0) values convert to Boolean,
    ''' with 1 giving True and 0 giving False.
    ''' </summary>
    Private Sub OsobeONOFF()
        '1-dodavac izmjene

        navOsobeKontaktiAddNew.Enabled = If(frmPocetna.Dodavanje = True AndAlso cbxPartnerKontaktOsoba.Items.Count > bsOsobeKontakti.Count, 1, 0)
        '2-brisanje
        navOsobeKontaktiDelete.Enabled = If(bsOsobeKontakti.Count > 0 AndAlso (frmPocetna.Brisanje = True Or (frmPocetna._IDpodatka.Contains(bsOsobeKontaktiCurrent.Item(0)))), 1, 0)
        navOsobeKontaktiDelete.ToolTipText = tooltipovi(bsOsobeKontakti.Count, navOsobeKontaktiDelete.Enabled)
        pnlOsobePod.Enabled = If(bsOsobeKontakti.Count > 0, True, False)

        ' The note and the person combo are editable with the general edit permission or when the
        ' current row is listed in _IDpodatka. With no rows, only the permission counts, and the
        ' combo follows the textbox's read-only state.
        txtNapomena.ReadOnly = Not (frmPocetna.Izmjene Or If(bsOsobeKontakti.Count > 0, frmPocetna._IDpodatka.Contains(bsOsobeKontaktiCurrent.Item(0)), False))
        ReadOnlyComboProvider.SetReadOnly(cbxPartnerKontaktOsoba, txtNapomena.ReadOnly)

    End Sub
    ''' <summary>
    ''' The persons-side counterpart of GasiPaliKontakti: one flag locks the contact panel, the
    ''' notes panel and the person navigator together. Exceptions are swallowed.
    ''' </summary>
    Public Sub GasiPaliOsobe(ByVal pali As Boolean)
        Try
            pnlKontakti.Enabled = pali
            navOsobeKontaktiAddNew.Enabled = pali And frmPocetna.Dodavanje
            navOsobeKontaktiMoveFirst.Enabled = pali
            navOsobeKontaktiMoveLast.Enabled = pali
            navOsobeKontaktiMovePrevious.Enabled = pali
            navOsobeKontaktiMoveNext.Enabled = pali
            navOsobeKontaktiPosition.Enabled = pali
            pnlBiljeske.Enabled = pali
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        'PODANJE U CMB PRIKAZ
        If cbxPartnerKontaktOsoba.Text = "" Or cbxPartnerKontaktOsoba.Text = Nothing Then
            bsOsobeKontakti.CancelEdit()
            ErrorProvider.SetError(cbxPartnerKontaktOsoba, "")
        End If
        bsOsobeKontakti.Position = ListBox2.SelectedIndex
    End Sub

    Private Sub bsOsobeKontakti_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsOsobeKontakti.CurrentChanged
        ' Every change of current person reapplies the add, delete and read-only rules for that
        ' row.
        OsobeONOFF()
    End Sub

#End Region


End Class
