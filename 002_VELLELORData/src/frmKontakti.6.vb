' Manages the contact form's persons list, contact notes, the partner, category and program
' lookups, the contact dates and closing the form. Binding-source events (ListChanged,
' PositionChanged, CurrentChanged) set which panels and navigator buttons are enabled, based on
' the permission flags on frmPocetna and the note IDs held in frmPocetna._ID_BiljeskaKontakata. A
' note's text and date are checked together by BiljeskeProvjeraPopunjenosti. While a note is
' incomplete, GasiPaliBiljeske(False) locks the contact and person panels and the note navigation;
' once it is complete, Zavrsi runs on the notes binding source and they are unlocked again.
' Context-menu items open FormPartner or frmMaticni as modal dialogs and then restore the combo
' selection. Closing offers to save pending changes in the three tables, then discards whatever is
' left.
Partial Public Class frmKontakti
    Inherits System.Windows.Forms.Form

    '========================RJEŠAVANJE OSOBA

    Private Sub bsOsobeKontakti_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsOsobeKontakti.ListChanged
        ' Mono reports a new list's columns before it has a current row; the reset follows.
        If e.ListChangedType = System.ComponentModel.ListChangedType.PropertyDescriptorChanged Then Exit Sub
        ' Every other kind of list change (add, delete, reset) re-evaluates the persons controls
        ' through OsobeONOFF.
        OsobeONOFF()
    End Sub


    Private Sub bsOsobeKontakti_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsOsobeKontakti.PositionChanged
        Try
            ' A position of -1 means there is no current row, so there is nothing to mirror into
            ' the list box.
            If bsOsobeKontakti.Position = -1 Then Exit Sub

            ' The binding position is copied into ListBox2 only if the list box has that index,
            ' allows selection, and the current row is not a new one. For example, with 3 items,
            ' positions 0 to 2 are copied and position 3 is skipped.
            If ListBox2.Items.Count > 0 AndAlso ListBox2.SelectionMode <> SelectionMode.None AndAlso bsOsobeKontaktiCurrent.IsNew = False AndAlso bsOsobeKontakti.Position <= ListBox2.Items.Count - 1 Then
                ListBox2.SelectedIndex = bsOsobeKontakti.Position
            End If
        Catch ex As Exception
            ' Errors are shown in a message box so they do not escape the event handler.
            MsgBox(ex.Message, , "")
        End Try
    End Sub
    Private Sub navOsobeKontakti_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles navOsobeKontakti.ItemClicked
        ' Delete has its own handler, so it is left out here.
        If e.ClickedItem.Name = navOsobeKontaktiDelete.Name Then Exit Sub
        ' For any other navigator button, a pending edit is cancelled while the contact-person
        ' combo is empty, so no person row is kept without a chosen person.
        If cbxPartnerKontaktOsoba.Text = "" Or cbxPartnerKontaktOsoba.Text = Nothing Then bsOsobeKontakti.CancelEdit()
    End Sub
    ''' <summary>
    ''' The current row of the notes binding source, or Nothing when the list has no current row.
    ''' </summary>
    Private ReadOnly Property bsBiljeskeKontaktiCurrent() As System.Data.DataRowView
        Get
            Return bsBiljeskeKontakti.Current
        End Get
    End Property

    Private Sub BiljeskaKontaktaTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBiljeskaKontakta.Validating
        Dim tmp As String = txtBiljeskaKontakta.Text()

        ' Only spaces are trimmed, so tabs and line breaks stay in the text; "  call back  "
        ' becomes "call back".
        Dim BiljeskaKontatka As String = tmp.Trim(New Char() {" "c})
        ' Both sides of And are always evaluated. The trimmed text must not be empty, and the
        ' property also needs a valid date; text made only of spaces fails here even though the
        ' property alone would accept it.
        If BiljeskaKontatka.Length > 0 And BiljeskeProvjeraPopunjenosti Then
            txtBiljeskaKontakta.Text = BiljeskaKontatka
            ' The trimmed text is written back first so the bound row takes the trimmed value when
            ' Zavrsi runs.
            Zavrsi(Me, bsBiljeskeKontakti)
            GasiPaliBiljeske(True)
        Else
            GasiPaliBiljeske(False)
        End If
        ' The text error depends only on whether trimmed text exists; date errors are set in the
        ' date handler.
        ErrorProvider.SetError(txtBiljeskaKontakta, IIf(BiljeskaKontatka.Length > 0, "", My.Resources.Jezik.ToolTipBiljeskaNapomenaPop))
    End Sub

    Private Sub BiljeskeDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDatumBiljeske.DatumChanged
        ' With no note there is no date to check (the designer's date comes before any note, and
        ' locking the panels then left a contact without notes uneditable).
        If bsBiljeskeKontakti.Count = 0 Then Return
        ' Uses the same completeness test as the text validation: text and date must both be
        ' filled.
        If BiljeskeProvjeraPopunjenosti Then

            Zavrsi(Me, bsBiljeskeKontakti)
            ErrorProvider.SetError(dtpDatumBiljeske, "")

            ' The text error is cleared as well, because a complete note means both fields are
            ' valid.
            ErrorProvider.SetError(txtBiljeskaKontakta, "")
            GasiPaliBiljeske(True)
        Else
            ' A date error is shown only when the date is the cause; empty text with a valid date
            ' gets no date error here.
            If dtpDatumBiljeske.Value = Nothing Or dtpDatumBiljeske.Value = "" Or IsDate(dtpDatumBiljeske.Value) = False Then
                ErrorProvider.SetError(dtpDatumBiljeske, My.Resources.Jezik.ToolTipBiljeskaDatumPop)
            Else
                ErrorProvider.SetError(dtpDatumBiljeske, "")
            End If

            GasiPaliBiljeske(False)
        End If
    End Sub
    ''' <summary>
    ''' True only when the note text has at least one character and the date control's Value parses
    ''' as a date. The text is not trimmed here, so "   " counts as filled.
    ''' </summary>
    Public ReadOnly Property BiljeskeProvjeraPopunjenosti() As Boolean
        Get
            If txtBiljeskaKontakta.TextLength > 0 And IsDate(dtpDatumBiljeske.Value) = True Then
                Return True
            Else : Return False
            End If
        End Get
    End Property

    Private Sub navBiljeskeDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navBiljeskeDelete.Click

        If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

            ' Once the current note is removed, the rest of the form is unlocked and both note
            ' errors are cleared, since the half-filled note no longer blocks it.
            bsBiljeskeKontakti.RemoveCurrent()
            ErrorProvider.SetError(dtpDatumBiljeske, "")

            ErrorProvider.SetError(txtBiljeskaKontakta, "")
            GasiPaliBiljeske(True)
        End If
    End Sub
    Private Sub BiljeskeONOFF()
        ' The note fields can be used only when at least one note exists.
        pnlBiljeskePod.Enabled = bsBiljeskeKontakti.Count > 0
        navBiljeskeAddNew.Enabled = frmPocetna.Dodavanje
        navBiljeskeAddNew.ToolTipText = tooltipovi.ToolTipDodaj(navBiljeskeAddNew.Enabled, "c")
        ' With a note present, delete is allowed if the global delete flag is set or the note's
        ' first column value is in frmPocetna._ID_BiljeskaKontakata. AndAlso keeps Item(0) from
        ' being read when there is no current row.
        navBiljeskeDelete.Enabled = bsBiljeskeKontakti.Count > 0 AndAlso (frmPocetna.Brisanje Or frmPocetna._ID_BiljeskaKontakata.Contains(bsBiljeskeKontaktiCurrent.Item(0)))
        navBiljeskeDelete.ToolTipText = tooltipovi.ToolTipBrisanje(bsBiljeskeKontakti.Count, navBiljeskeDelete.Enabled)
        ' The same ID rule applies to editing: the note is read-only unless the global edit flag
        ' is set or the note is in that list.
        dtpDatumBiljeske.CitajSamo = Not (frmPocetna.Izmjene Or (bsBiljeskeKontakti.Count > 0 AndAlso frmPocetna._ID_BiljeskaKontakata.Contains(bsBiljeskeKontaktiCurrent.Item(0))))
        ' The text box takes the same read-only state as the date control.
        txtBiljeskaKontakta.ReadOnly = dtpDatumBiljeske.CitajSamo
    End Sub
    Private Sub bsBiljeskeKontakti_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsBiljeskeKontakti.CurrentChanged
        BiljeskeONOFF()
    End Sub

    Private Sub bsBiljeskeKontakti_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsBiljeskeKontakti.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.PropertyDescriptorChanged Then Exit Sub
        ' Unlike BiljeskeONOFF, this leaves the add tooltip and the read-only state alone;
        ' CurrentChanged refreshes those.
        pnlBiljeskePod.Enabled = bsBiljeskeKontakti.Count > 0

        navBiljeskeAddNew.Enabled = frmPocetna.Dodavanje
        navBiljeskeDelete.Enabled = bsBiljeskeKontakti.Count > 0 AndAlso (frmPocetna.Brisanje Or frmPocetna._ID_BiljeskaKontakata.Contains(bsBiljeskeKontaktiCurrent.Item(0)))
        navBiljeskeDelete.ToolTipText = tooltipovi.ToolTipBrisanje(bsBiljeskeKontakti.Count, navBiljeskeDelete.Enabled)

    End Sub
    Private Sub navBiljeskeAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navBiljeskeAddNew.Click
        VELLELOR_DatabaseDataSet.djeluj = True
        bsBiljeskeKontakti.AddNew()

        pnlBiljeskePod.Enabled = True
        ' A new note starts empty, so the rest of the form stays locked until both text and date
        ' are filled.
        GasiPaliBiljeske(False)

        dtpDatumBiljeske.Focus()
    End Sub

    ''' <summary>
    ''' True unlocks the contact and person panels and the note navigation; False locks them while a
    ''' note is incomplete.
    ''' </summary>
    Public Sub GasiPaliBiljeske(ByVal pali As Boolean)
        Try
            pnlKontakti.Enabled = pali
            pnlOsobe.Enabled = pali

            ' Add stays disabled without the Dodavanje permission, even when unlocking.
            navBiljeskeAddNew.Enabled = pali And frmPocetna.Dodavanje
            navBiljeskeMoveFirst.Enabled = pali
            navBiljeskeMoveLast.Enabled = pali
            navBiljeskeMovePrevious.Enabled = pali
            navBiljeskeMoveNext.Enabled = pali
            navBiljeskePosition.Enabled = pali
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditMenu.Click
        ' SourceControl tells which combo opened the menu. With no selection (SelectedIndex -1)
        ' none of the branches run.
        If Edit_DodajContextMenuStrip.SourceControl.Equals(cbxPartner) And cbxPartner.SelectedIndex > -1 Then
            ' The selection is saved before the dialog and restored after it.
            Dim selected As Long = cbxPartner.SelectedValue
            Dim FormEdit As New FormPartner(FormPartner.Kako.EditPartner, VELLELOR_DatabaseDataSet, cbxPartner.SelectedValue, 0, statuss)
            FormEdit.ShowDialog()
            cbxPartner.SelectedValue = selected
            ' ResetBindings(False) refreshes the bound values without a schema change, so the
            ' persons list shows any partner edits.
            bsOsobeKontakti.ResetBindings(False)
        ElseIf Edit_DodajContextMenuStrip.SourceControl.Equals(cbxKategorija) And cbxKategorija.SelectedIndex > -1 Then
            cbxKategorija.SuspendLayout()
            Dim FormEdit As New frmMaticni(frmMaticni.Kako.Edit, cbxKategorija.SelectedValue, VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Kategorije, frmPocetna._IDkategorijaKontakti, statuss)
            FormEdit.ShowDialog()
            cbxKategorija.ResumeLayout()
        ElseIf Edit_DodajContextMenuStrip.SourceControl.Equals(cbxProgram) And cbxProgram.SelectedIndex > -1 Then
            Dim FormEdit As New frmMaticni(frmMaticni.Kako.Edit, cbxProgram.SelectedValue, VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Programi, frmPocetna._IDprogram, statuss)
            FormEdit.ShowDialog()
        End If

    End Sub
    Private Sub Novi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoviMenu.Click
        If Edit_DodajContextMenuStrip.SourceControl.Equals(cbxPartner) Then
            NovaDjelatnost = cbxPartner.SelectedValue
            ' frmPocetna.PartnerListID is set before the dialog, and its value after the dialog
            ' decides the final selection.
            frmPocetna.PartnerListID = cbxPartner.SelectedValue
            Dim FormEdit As New FormPartner(FormPartner.Kako.AddNewPartner, VELLELOR_DatabaseDataSet, cbxPartner.SelectedValue, 0, statuss)
            FormEdit.ShowDialog()
            If NovaDjelatnost <> cbxPartner.SelectedValue Then
                cbxPartner.SelectedValue = NovaDjelatnost
            End If
            ' This assignment runs last, so it sets the partner shown after adding.
            cbxPartner.SelectedValue = frmPocetna.PartnerListID
        Else : If Edit_DodajContextMenuStrip.SourceControl.Equals(cbxKategorija) Then
                NovaKategorija = cbxKategorija.SelectedValue
                ' A new category passes 0 as its ID.
                Dim FormEdit As New frmMaticni(frmMaticni.Kako.AddNew, 0, VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Kategorije, frmPocetna._IDkategorijaKontakti, statuss)
                FormEdit.ShowDialog()
                If NovaKategorija <> cbxKategorija.SelectedValue Then
                    cbxKategorija.SelectedValue = NovaKategorija
                End If

            Else : If Edit_DodajContextMenuStrip.SourceControl.Equals(cbxProgram) Then
                    NoviProgram = cbxProgram.SelectedValue
                    Dim FormEdit As New frmMaticni(frmMaticni.Kako.AddNew, 0, VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Programi, frmPocetna._IDprogram, statuss)
                    FormEdit.ShowDialog()
                    ' The program combo always returns to the value selected before the dialog.
                    cbxProgram.SelectedValue = NoviProgram

                End If
            End If
        End If

    End Sub


    Private Sub navKontaktiCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim changes As Boolean = False
        ' Potvrdi runs before the contact edit is ended and the changes are counted.
        Potvrdi(Me)
        Try


            bsKontakti.EndEdit()

            ' GetChanges returns Nothing when a table has no added, modified or deleted rows, so
            ' any other result means unsaved work.
            If VELLELOR_DatabaseDataSet.tblKontakti.GetChanges Is Nothing = False Then changes = True
            If VELLELOR_DatabaseDataSet.tblOsobeKontakti.GetChanges Is Nothing = False Then changes = True
            If VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.GetChanges Is Nothing = False Then changes = True
        Catch ex As Exception
            ' A failure while ending the edit or checking for changes counts as no changes, so no
            ' save prompt appears.
            changes = False
        End Try

        If changes = True Then
            If MessageBox.Show(My.Resources.Jezik.Pohranjivanje, "Form Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then Save(Me, EventArgs.Empty)

        End If
        ' Whatever the answer, pending edits are cancelled and remaining changes rejected in all
        ' three tables before the form closes.
        bsKontakti.CancelEdit()
        VELLELOR_DatabaseDataSet.tblKontakti.RejectChanges()
        bsBiljeskeKontakti.CancelEdit()
        VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.RejectChanges()
        bsOsobeKontakti.CancelEdit()
        VELLELOR_DatabaseDataSet.tblOsobeKontakti.RejectChanges()
        Me.Close()


    End Sub


    Private Sub dtpDatumSljedecegKontakta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDatumSljedecegKontakta.DatumChanged
        ' Empty dates get defaults: the next date becomes today and the last date becomes
        ' yesterday. With the last date empty and the next date today, today > yesterday, so it is
        ' accepted.
        Dim sljedeci As Date = If(IsDate(dtpDatumSljedecegKontakta.Value) = True, dtpDatumSljedecegKontakta.Datum, Now.Date)
        Dim zadnji As Date = If(IsDate(dtpDatumZadnjegKontakta.Value) = True, dtpDatumZadnjegKontakta.Datum, Now.Date.AddDays(-1))

        ' The next date must be strictly after the last one. With both on the 5th, the error is
        ' set and the next date is cleared. Comparing Value > "" means an empty value never raises
        ' the error.
        If sljedeci <= zadnji And dtpDatumSljedecegKontakta.Value > "" Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.DatumPoruka1)
            dtpDatumSljedecegKontakta.Value = Nothing
        Else
            ErrorProvider.SetError(sender, "")

        End If
    End Sub


    Private Sub dtpDatumZadnjegKontakta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDatumZadnjegKontakta.DatumChanged
        Dim sljedeci As Date = dtpDatumSljedecegKontakta.Datum
        Dim zadnji As Date = dtpDatumZadnjegKontakta.Datum

        ' A last-contact date in the future must be confirmed; answering No clears it and stops
        ' here.
        If zadnji.Date > Now.Date Then

            If MsgBox(My.Resources.Jezik.DatumPoruka3, MsgBoxStyle.YesNo, My.Resources.Jezik.ToolTipDatumKontakta) = MsgBoxResult.No Then
                dtpDatumZadnjegKontakta.Value = Nothing
                Exit Sub
            End If
        End If

        ' A next date that is not after the new last date is cleared. With last on the 10th and
        ' next on the 8th, next is cleared.
        If zadnji >= sljedeci Then dtpDatumSljedecegKontakta.Value = Nothing

    End Sub


    Private Sub navKontaktiDatum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKontaktiDatum.Click

        ' Marks the planned contact as done by moving the next date into the last-contact date and
        ' clearing the next date; without a valid next date nothing happens.
        If IsDate(dtpDatumSljedecegKontakta.Value) = True Then

            ' If the planned date is still in the future, confirming records today as the last
            ' contact instead.
            If dtpDatumSljedecegKontakta.Datum > Now.Date Then
                If MsgBox(My.Resources.Jezik.DatumPoruka2, MsgBoxStyle.YesNo, My.Resources.Jezik.ToolTipDatumKontakta) = MsgBoxResult.No Then
                    Exit Sub
                Else
                    ' The row column and the control are both set, so the row has the value even
                    ' before the binding pushes it.
                    bsKontaktiCurrent.Item("DatumZadnjegKontakta") = Now.Date()
                    dtpDatumZadnjegKontakta.Datum = Now.Date
                    dtpDatumSljedecegKontakta.Datum = Nothing
                    dtpDatumSljedecegKontakta.Value = ""
                End If
            Else
                bsKontaktiCurrent.Item("DatumZadnjegKontakta") = dtpDatumSljedecegKontakta.Datum
                dtpDatumZadnjegKontakta.Datum = dtpDatumSljedecegKontakta.Datum
                dtpDatumSljedecegKontakta.Datum = Nothing
                dtpDatumSljedecegKontakta.Value = ""

            End If

        End If
    End Sub

    Private Sub frmKontakti_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Cursor = Cursors.Default
        ' Once the form is shown, the persons and notes binding sources are passed to
        ' frmPocetna.PrazniPopisi.
        frmPocetna.PrazniPopisi(bsOsobeKontakti, bsBiljeskeKontakti)
    End Sub
    Private Sub navKontaktiDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKontaktiDelete.Click
        Try
            If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                bsKontakti.RemoveCurrent()
                ' After the contact row is removed, the panels are unlocked and every field error
                ' is cleared, because the row they referred to is gone.
                GasiPaliKontakti(True)
                ErrorProvider.SetError(cbxKategorija, "")
                ErrorProvider.SetError(cbxPartner, "")
                ErrorProvider.SetError(cbxPratiDjelatnik, "")
                ErrorProvider.SetError(cbxProgram, "")
                ErrorProvider.SetError(txtBiljeskaKontakta, "")
                ErrorProvider.SetError(dtpDatumBiljeske, "")
                ErrorProvider.SetError(cbxPartnerKontaktOsoba, "")
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub navKontaktiAddNew_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKontaktiAddNew.EnabledChanged

    End Sub

    Private Sub navOsobeKontaktiAddNew_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navOsobeKontaktiAddNew.EnabledChanged
        ' The tooltip is recomputed whenever the button's enabled state changes, passing the
        ' resource text ToolTipDodavanjeNemaPart.
        navOsobeKontaktiAddNew.ToolTipText = tooltipovi.ToolTipDodaj(navOsobeKontaktiAddNew.Enabled, My.Resources.Jezik.ToolTipDodavanjeNemaPart)
    End Sub

    ''' <summary>
    ''' Modes for contacts, persons and notes, plus All, with implicit values 0 to 6 in the order
    ''' listed.
    ''' </summary>
    Public Enum Kako
        AddNewKontakt
        EditKontakt
        All

        AddNewOsoba
        EditOsoba

        AddNewBiljeska
        EditBiljeska
    End Enum

    ''' <summary>
    ''' Explicitly Integer-based, with None = 0 through Bottom = 5.
    ''' </summary>
    Public Enum e_groupPos As Integer
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum

End Class
