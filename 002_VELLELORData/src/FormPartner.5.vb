' Partner form logic for adding lookup entries from a context menu, cancelling edits with an offer
' to save, and showing tooltip text in the status strip. The "new" menu item opens the activity,
' country or city dialog for whichever combo box raised the menu. Each dialog is modal, and the
' combo's selection is restored once it closes. Cancelling pushes pending edits into the partner
' and contact-person tables, asks to save if either has changes, then rejects what remains and
' closes the form.
Imports Kontrole
Imports VELLELOR.Data.My.Resources
Partial Public Class FormPartner
    Inherits System.Windows.Forms.Form

    Public Enum Kako
        AddNewPartner = 0
        EditPartner = 1
        AllPartner = 2
        AddNewOsoba = 3
        EditOsoba = 4
    End Enum
    Public Enum KakoDjelatnost
        AddNew = 0
        Edit = 1
        All = 2
    End Enum
    Public Enum KakoDrzava
        DrzavaAddNew = 0
        DrzavaEdit = 1
        All = 2
        GradAddNew = 3
        GradEdit = 4
    End Enum
    Public Enum e_groupPos
        None = 0
        Left = 1
        Center = 2
        Right = 3
        Top = 4
        Bottom = 5
    End Enum

    Private Sub Novi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoviMenu.Click
        ' SourceControl identifies the combo box the context menu was opened on, so one menu item
        ' serves all three combo boxes.
        If Edit_DodajContextMenuStrip.SourceControl.Equals(cbxDjelatnost) Then
            ' The current value is remembered because the combo's selection can move while the
            ' modal dialog works on the same dataset, and it is reapplied afterwards.
            NovaDjelatnost = cbxDjelatnost.SelectedValue
            Dim DjelatnostFrm As New frmMaticni(frmMaticni.Kako.AddNew, 1, Me.VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Djelatnost, frmPocetna._ID_Djelatnost, Me.statuss)
            DjelatnostFrm.ShowDialog()
            cbxDjelatnost.SelectedValue = NovaDjelatnost
            If NovaDjelatnost <> cbxDjelatnost.SelectedValue Then cbxDjelatnost.SelectedValue = NovaDjelatnost

        ElseIf Edit_DodajContextMenuStrip.SourceControl.Equals(cbxDrzava) Then
            NovaDrzava = cbxDrzava.SelectedValue
            Dim DrzavaFrm As New frmDrzava(frmDrzava.Kako.DrzavaAddNew, 0, 1, Me.VELLELOR_DatabaseDataSet, "", Me.statuss)
            DrzavaFrm.ShowDialog()
            ' If the country selection moved, it is put back and the city is cleared, because the
            ' city list depends on the chosen country.
            If NovaDrzava <> cbxDrzava.SelectedValue Then
                cbxDrzava.SelectedValue = NovaDrzava : cbxGrad.SelectedIndex = -1
            End If

        ElseIf Edit_DodajContextMenuStrip.SourceControl.Equals(cbxGrad) Then
            NoviGrad = cbxGrad.SelectedValue
            ' The currently selected country is passed to the city dialog.
            Dim GradFrm As New frmDrzava(frmDrzava.Kako.GradAddNew, cbxDrzava.SelectedValue, 1, Me.VELLELOR_DatabaseDataSet, "", statuss)
            GradFrm.ShowDialog()
            cbxGrad.SelectedValue = NoviGrad
        End If
    End Sub


    Private Sub CancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click, ToolStripButton2.Click
        Dim indikatorPromjene As Boolean = False
        Potvrdi(Me) 'defacto endEdit la binding je source
        Try
            ' EndEdit commits the current row into the DataTable so GetChanges can detect it.
            Me.bsPartner.EndEdit() 'confirmiramo da ni jedna kolona nije u edit modu niti u CurrentEditing modu
            If Not Me.VELLELOR_DatabaseDataSet.tblPartner.GetChanges() Is Nothing Then indikatorPromjene = True

            ' The contact-person table is checked only when the surname box holds characters other
            ' than spaces.
            If txtPrezime.Text.Trim(CType(" ", Char())).Length > 0 Then 'okida ga fill comboBoxa
                Me.bsPartnerKontaktOsoba.EndEdit()
                If Not Me.VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba.GetChanges Is Nothing Then indikatorPromjene = True
            End If
        Catch ex As Exception
            ' Any exception while committing counts as no changes, so the user is not asked to
            ' save.
            indikatorPromjene = False
        End Try
        If indikatorPromjene = True Then
            If MessageBox.Show(Jezik.Pohranjivanje, "Form Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                Me.Save(Me, EventArgs.Empty)
            End If
        End If
        ' Changes are rejected whatever the user answered, so nothing left unsaved survives the
        ' close.
        Me.VELLELOR_DatabaseDataSet.tblPartner.RejectChanges()
        Me.VELLELOR_DatabaseDataSet.tblPartnerKontaktOsoba.RejectChanges()
        Me.bsPartner.CancelEdit()
        Me.Close()
    End Sub


    Private Sub statuss_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles statuss.GotFocus
        Dim tekst As Control = sender
        statuss.Items.Item("PorukaStripLabel").Image = My.Resources.Resources.Information
        ' The label text changes only for senders that are not a date picker, an extended combo
        ' box or a tab page, while the information image is set in every case.
        If sender.GetType.Equals(GetType(Date1TimePickerEx)) Then
            Dim cont As Date1TimePickerEx = CType(sender, Date1TimePickerEx)
        ElseIf sender.GetType.Equals(GetType(ComboBoxExt)) Then
            Dim cont As ComboBoxExt = CType(sender, ComboBoxExt)
        ElseIf sender.GetType.Equals(GetType(TabPage)) Then
            Dim cont As TabPage = CType(sender, TabPage)
        Else
            statuss.Items.Item("PorukaStripLabel").Text = ToolTip.GetToolTip(tekst)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    End Sub

End Class
