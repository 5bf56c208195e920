Imports System.Data.SqlClient
Imports System.Data.Linq
Imports System.Data
Imports System.Web
Imports System.Security.AccessControl
Imports VELLELOR.Data.dsVELLELOR
Imports VELLELOR.Data.dsVELLELORTableAdapters
Imports VELLELOR.Functions
Imports System.Drawing.Printing
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Kontrole
Imports Kontrole.Helper
Imports System.Linq
Imports System.ServiceProcess

Partial Public Class frmPocetna
    Inherits Form


#Region "Poruke"

    ''' <summary>
    ''' Wires StatusStrip1_GotFocus to the GotFocus event of input controls found in both
    ''' TabControl1 and TabControl. The scan goes at most three levels deep: tab pages, then Panel,
    ''' CustomPanel or BorderGroup containers, then GroupBox or BorderGroup boxes inside those
    ''' containers. Matching uses exact type equality, so subclasses of the listed control types are
    ''' skipped, and so are controls nested deeper. Each call attaches the handler again, so calling
    ''' it twice makes the handler run twice per focus.
    ''' </summary>
    Public Sub ToolTipoviStatusStrip()

        ' The first pass also treats BorderGroup as a container at the tab page level. Controls
        ' placed directly on the tab control are handled by the ElseIf branch at the end of this
        ' loop.
        For Each ctrl As Control In TabControl1.Controls
            If ctrl.GetType.Equals(GetType(TabPage)) Then
                For Each panel As Control In ctrl.Controls
                    If panel.GetType.Equals(GetType(Panel)) Or panel.GetType.Equals(GetType(CustomPanel)) Or panel.GetType.Equals(GetType(BorderGroup)) Then
                        For Each ProjektControls As Control In panel.Controls
                            ' The same six control types are checked at every level. When adding a
                            ' new input type, it has to be added to each of these conditions in
                            ' both passes.
                            If ProjektControls.GetType.Equals(GetType(ComboBoxExt)) Or ProjektControls.GetType.Equals(GetType(TextBox)) Or ProjektControls.GetType.Equals(GetType(ComboBox)) Or ProjektControls.GetType.Equals(GetType(Date1TimePickerEx)) Or ProjektControls.GetType.Equals(GetType(ListBox)) Or ProjektControls.GetType.Equals(GetType(CheckBox)) Then
                                AddHandler ProjektControls.GotFocus, AddressOf StatusStrip1_GotFocus
                            ElseIf ProjektControls.GetType.Equals(GetType(GroupBox)) Or ProjektControls.GetType.Equals(GetType(BorderGroup)) Then
                                For Each GBProjektControls As Control In ProjektControls.Controls
                                    If GBProjektControls.GetType.Equals(GetType(ComboBoxExt)) Or GBProjektControls.GetType.Equals(GetType(TextBox)) Or GBProjektControls.GetType.Equals(GetType(ComboBox)) Or GBProjektControls.GetType.Equals(GetType(Date1TimePickerEx)) Or GBProjektControls.GetType.Equals(GetType(ListBox)) Or GBProjektControls.GetType.Equals(GetType(CheckBox)) Then
                                        AddHandler GBProjektControls.GotFocus, AddressOf StatusStrip1_GotFocus
                                    End If
                                Next
                            End If
                        Next
                    ElseIf panel.GetType.Equals(GetType(TextBox)) Or panel.GetType.Equals(GetType(ComboBoxExt)) Or panel.GetType.Equals(GetType(ComboBox)) Or panel.GetType.Equals(GetType(Date1TimePickerEx)) Or panel.GetType.Equals(GetType(ListBox)) Or panel.GetType.Equals(GetType(CheckBox)) Then

                        AddHandler panel.GotFocus, AddressOf StatusStrip1_GotFocus

                    End If
                Next
            ElseIf ctrl.GetType.Equals(GetType(TextBox)) Or ctrl.GetType.Equals(GetType(ComboBoxExt)) Or ctrl.GetType.Equals(GetType(ComboBox)) Or ctrl.GetType.Equals(GetType(Date1TimePickerEx)) Or ctrl.GetType.Equals(GetType(ListBox)) Or ctrl.GetType.Equals(GetType(CheckBox)) Then

                AddHandler ctrl.GotFocus, AddressOf StatusStrip1_GotFocus

            End If
        Next

        ' The second pass mirrors the first for TabControl, except that at the tab page level it
        ' only descends into Panel and CustomPanel. A BorderGroup placed directly on one of these
        ' tab pages is therefore not searched.
        For Each ctrl As Control In TabControl.Controls
            If ctrl.GetType.Equals(GetType(TabPage)) Then
                For Each panel As Control In ctrl.Controls
                    If panel.GetType.Equals(GetType(Panel)) Or panel.GetType.Equals(GetType(CustomPanel)) Then
                        For Each ProjektControls As Control In panel.Controls
                            If ProjektControls.GetType.Equals(GetType(ComboBoxExt)) Or ProjektControls.GetType.Equals(GetType(TextBox)) Or ProjektControls.GetType.Equals(GetType(ComboBox)) Or ProjektControls.GetType.Equals(GetType(Date1TimePickerEx)) Or ProjektControls.GetType.Equals(GetType(ListBox)) Or ProjektControls.GetType.Equals(GetType(CheckBox)) Then

                                AddHandler ProjektControls.GotFocus, AddressOf StatusStrip1_GotFocus
                            ElseIf ProjektControls.GetType.Equals(GetType(GroupBox)) Or ProjektControls.GetType.Equals(GetType(BorderGroup)) Then
                                For Each GBProjektControls As Control In ProjektControls.Controls
                                    If GBProjektControls.GetType.Equals(GetType(ComboBoxExt)) Or GBProjektControls.GetType.Equals(GetType(TextBox)) Or GBProjektControls.GetType.Equals(GetType(ComboBox)) Or GBProjektControls.GetType.Equals(GetType(Date1TimePickerEx)) Or GBProjektControls.GetType.Equals(GetType(ListBox)) Or GBProjektControls.GetType.Equals(GetType(CheckBox)) Then
                                        AddHandler GBProjektControls.GotFocus, AddressOf StatusStrip1_GotFocus
                                    End If
                                Next
                            End If
                        Next
                    ElseIf panel.GetType.Equals(GetType(TextBox)) Or panel.GetType.Equals(GetType(ComboBoxExt)) Or panel.GetType.Equals(GetType(ComboBox)) Or panel.GetType.Equals(GetType(Date1TimePickerEx)) Or panel.GetType.Equals(GetType(ListBox)) Or panel.GetType.Equals(GetType(CheckBox)) Then

                        AddHandler panel.GotFocus, AddressOf StatusStrip1_GotFocus

                    End If
                Next
            ElseIf ctrl.GetType.Equals(GetType(TextBox)) Or ctrl.GetType.Equals(GetType(ComboBoxExt)) Or ctrl.GetType.Equals(GetType(ComboBox)) Or ctrl.GetType.Equals(GetType(Date1TimePickerEx)) Or ctrl.GetType.Equals(GetType(ListBox)) Or ctrl.GetType.Equals(GetType(CheckBox)) Then

                AddHandler ctrl.GotFocus, AddressOf StatusStrip1_GotFocus

            End If
         Next
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only once it is attached with AddHandler. It shows
    ''' the whole days from today to the date in txtDSK. For example, a date three days ahead gives
    ''' "3 dana", and a past date gives a negative count. Text that IsDate rejects clears the field.
    ''' </summary>
    Private Sub DanaDoTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If IsDate(txtDSK.Text) Then
            Dim dsk As Date = txtDSK.Text
            Dim treBroj As Date = Now.Date
            ' Now.Date is midnight today. If the parsed date also carries a time, TimeSpan.Days
            ' truncates toward zero, so a date less than a day away shows 0.
            txtDanaDo.Text = dsk.Subtract(treBroj).Days & " dana"
        Else
            txtDanaDo.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Acts as a one-shot handler. It detaches itself from Click and LostFocus on the sender and
    ''' hides the tooltip shown for that control. RemoveHandler on a handler that was never attached
    ''' does nothing, so repeated calls are harmless.
    ''' </summary>
    Private Sub PorukeToolTip_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The check compares full type-name strings, so only the exact Date1TimePickerEx type
        ' takes this branch. Any other sender must be a Control, or the cast in the Else branch
        ' throws.
        If sender.GetType.ToString = "Kontrole.Date1TimePickerEx" Then

            Dim DPicker As Date1TimePickerEx = CType(sender, Kontrole.Date1TimePickerEx)

            RemoveHandler DPicker.Click, AddressOf PorukeToolTip_GotFocus
            RemoveHandler DPicker.lostfocus, AddressOf PorukeToolTip_GotFocus
            PorukeToolTip.Hide(DPicker)

        Else
        Dim ctrl As Control = CType(sender, Control)

        RemoveHandler ctrl.Click, AddressOf PorukeToolTip_GotFocus
        RemoveHandler ctrl.LostFocus, AddressOf PorukeToolTip_GotFocus
        PorukeToolTip.Hide(ctrl)
        End If

    End Sub

#End Region

#Region "Kontakti"

    ''' <summary>
    ''' The property has no As clause, so it returns Object. The value comes from the navigator's
    ''' position text, and CInt throws if that text is not numeric.
    ''' </summary>
    Public ReadOnly Property KontaktiPoz()
        Get
            Return CInt(navKontakti_txtPosition.Text)
        End Get
    End Property

    ''' <summary>
    ''' Each combo handler below updates its cached filter field only while the matching toggle is
    ''' checked, so browsing the combo with the filter off leaves the field at 0. CLng turns a
    ''' Nothing selection into 0.
    ''' </summary>
    Private Sub FilterDjelatnikComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterDjelatnikComboBox.SelectedValueChanged
        If fltPratiDjelatnikButton.Checked = True Then
            _Djelatnik = CLng(FilterDjelatnikComboBox.SelectedValue)
        End If
    End Sub

    Private Sub FilterPartnerComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterPartnerComboBox.SelectedValueChanged
        If fltPartnerButton.Checked = True Then
            _Partner1 = CLng(FilterPartnerComboBox.SelectedValue)
        End If
    End Sub

    Private Sub FilterProgramComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterProgramComboBox.SelectedValueChanged
        If fltProgramButton.Checked = True Then
            _Program = CLng(FilterProgramComboBox.SelectedValue)
        End If
    End Sub

    Private Sub FilterKategorijaComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterKategorijaComboBox.SelectedValueChanged
        If fltKategorijaButton.Checked = True Then
            _Kategorija = CLng(FilterKategorijaComboBox.SelectedValue)
        End If
    End Sub

    Private Sub FilterNazivProjektaComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterNazivProjektaComboBox.SelectedValueChanged
        If fltNazivProjektaButton.Checked = True Then
            ' Unlike the ID-based filters, the project name filter is cached as the combo's
            ' display text.
            _NazivKontakta = FilterNazivProjektaComboBox.Text
        End If
    End Sub

    ''' <summary>
    ''' The ID filter is exclusive. Turning it on unchecks every other filter toggle, and each of
    ''' those toggles' own CheckedChange handlers then resets its cached field. The other filters in
    ''' turn uncheck this one when they are switched on.
    ''' </summary>
    Private Sub fltIDKontaktaButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltIDKontaktaButton.CheckedChange
        If fltIDKontaktaButton.Checked = True Then
            fltIDKontaktaPanel.Visible = True
            fltNazivProjektaButton.Checked = False
            fltProgramButton.Checked = False
            fltKategorijaButton.Checked = False
            fltDZKButton.Checked = False
            fltDSKButton.Checked = False
            ' Comparison binds before Or, so this reads False Or (MultiUser = False). In
            ' single-user mode it sets Checked to True, keeping the employee filter on.
            fltPratiDjelatnikButton.Checked = False Or MultiUser = False

            fltPartnerButton.Checked = False
            fltDrzavaButton.Checked = False
            fltGradButton.Checked = False
            fltPostBrojButton.Checked = False

            fltDatumBiljButton.Checked = False
            fltBiljeskaButton.Checked = False

            ' With a current contact, the ID box takes the value kept in its Tag. With no current
            ' contact it shows 0.
            If Not bsKontaktiCurrent Is Nothing Then
                fltIDkontaktaTextBox.Text = fltIDkontaktaTextBox.Tag
            Else
                fltIDkontaktaTextBox.Text = 0
            End If
        Else
            fltIDKontaktaPanel.Visible = False

        End If

    End Sub

    Private Sub fltNazivProjektaButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltNazivProjektaButton.CheckedChange
        If fltNazivProjektaButton.Checked = True Then
            If Not bsKontaktiCurrent Is Nothing Then
                ' FindStringExact returns -1 when the current project name is not in the list, and
                ' assigning -1 clears the selection. _NazivKontakta then becomes the combo's
                ' remaining text.
                FilterNazivProjektaComboBox.SelectedIndex = FilterNazivProjektaComboBox.FindStringExact(txtNazivProjekta.Text)
            End If

            fltNazivProjektaPanel.Visible = True
            fltIDKontaktaButton.Checked = False

            _NazivKontakta = FilterNazivProjektaComboBox.Text

        Else
            ' Turning the filter off restores the group box caption from the language resources
            ' and sets the cached name to Nothing, meaning no name filter.
            gbxNazivProjekta.Text = My.Resources.Jezik.NazivProjekta
            fltNazivProjektaPanel.Visible = False

            _NazivKontakta = Nothing
        End If
    End Sub

    Private Sub fltProgramButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltProgramButton.CheckedChange
        If fltProgramButton.Checked = True Then
            If Not bsKontaktiCurrent Is Nothing Then
                ' The combo is preselected from the current contact row. For the numeric filters,
                ' 0L in the cached field means the filter is off.
                FilterProgramComboBox.SelectedValue = bsKontaktiCurrent.Item("ProgramID")
            End If

            fltProgramPanel.Visible = True
            fltIDKontaktaButton.Checked = False

            _Program = CLng(FilterProgramComboBox.SelectedValue)

        Else
            gbxProgram.Text = My.Resources.Jezik.Program
            fltProgramPanel.Visible = False

            _Program = 0L
        End If
    End Sub

    Private Sub fltKategorijaButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltKategorijaButton.CheckedChange
        If fltKategorijaButton.Checked = True Then

            ' IIf evaluates both branches. The later SelectedValue assignment from the current row
            ' overrides this text-based selection whenever a current contact exists.
            FilterKategorijaComboBox.SelectedItem = IIf(IsNothing(txtKategorija.Text), 0, txtKategorija.Text)
            If Not bsKontaktiCurrent Is Nothing Then
                FilterKategorijaComboBox.SelectedValue = bsKontaktiCurrent.Item("KategorijaID")
            End If

            fltKategorijaPanel.Visible = True
            fltIDKontaktaButton.Checked = False
            _Kategorija = CLng(FilterKategorijaComboBox.SelectedValue)

        Else
            gbxKategorija.Text = My.Resources.Jezik.Kategorija
            fltKategorijaPanel.Visible = False
            _Kategorija = 0L
        End If
    End Sub

    Private Sub fltDZKButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltDZKButton.CheckedChange
        If fltDZKButton.Checked = True Then
            ' Only empty text falls back to today. Any other text in txtDZK is converted straight
            ' to a date, unlike the IsDate check used for txtDSK below.
            If txtDZK.Text = "" Then
                FilterDatumZadnjegKontaktaDateTimePickerEx.Datum = Now.Date
            Else
                FilterDatumZadnjegKontaktaDateTimePickerEx.Datum = txtDZK.Text
            End If
            fltDZKPanel.Visible = True
            fltIDKontaktaButton.Checked = False
        Else
            fltDZKPanel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The next-contact date filter, the unperformed filter and the unentered filter are mutually
    ''' exclusive. Each of the three unchecks the other two when it is turned on.
    ''' </summary>
    Private Sub fltDSKButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltDSKButton.CheckedChange
        If fltDSKButton.Checked = True Then
            If Not IsDate(txtDSK.Text) Then
                FilterDatumSljedecegKontaktaDateTimePickerEx.Datum = Now.Date
            Else
                FilterDatumSljedecegKontaktaDateTimePickerEx.Datum = txtDSK.Text
            End If

            fltDSKPanel.Visible = True
            fltNeobavljeniKButton.Checked = False
            fltNeupisaniKButton.Checked = False
            fltIDKontaktaButton.Checked = False
        Else
            fltDSKPanel.Visible = False
        End If

        ' The contacts-for-period report is available only while the next-contact date filter is
        ' on. It is enabled or disabled on every toggle.
        navKontaktiReportKontaktizaPeriod.Enabled = fltDSKButton.Checked
        KontaktiZaPeriodMenuItem.Enabled = fltDSKButton.Checked

    End Sub

    Private Sub fltPratiDjelatnikButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltPratiDjelatnikButton.CheckedChange
        Dim MultUsers As Boolean = True
        If fltPratiDjelatnikButton.Checked = True Then

            If Not bsKontaktiCurrent Is Nothing Then
                FilterDjelatnikComboBox.SelectedValue = bsKontaktiCurrent.Item("PratiDjelatnikID")
            End If

            ' MultUsers is True at this point, so the panel is visible only when MultiUser is
            ' True. In single-user mode the filter stays active without a visible selector.
            fltPratiDjelatnikPanel.Visible = MultUsers And MultiUser
            fltIDKontaktaButton.Checked = False
            _Djelatnik = CLng(FilterDjelatnikComboBox.SelectedValue)

        Else
            gbxPratiDjelatnik.Text = My.Resources.Jezik.PratiDjelatnik
            fltPratiDjelatnikPanel.Visible = False
            _Djelatnik = 0L
        End If
    End Sub

    Private Sub fltPartnerButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltPartnerButton.CheckedChange
        Dim strPartner As String

        If fltPartnerButton.Checked = True Then
            ' The existing bindings are cleared first because WinForms rejects a second binding to
            ' the same SelectedValue property when the toggle is checked again.
            FilterPartnerComboBox.DataBindings.Clear()
            FilterPartnerComboBox.DataBindings.Add(New Binding("SelectedValue", PartnerKBindingSource, "ID_Partner"))

            ' A new LINQ to SQL context is created on each check, using the connection string from
            ' settings. The query selects only the name and ID columns that the combo displays and
            ' binds.
            Dim dc As New LinqToSqlDataContext()
            dc.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString

            With PartnerKBindingSource
                .DataSource = From part In dc.viewAdresarPartnera1s Select part.NazivFirme, part.ID_Partner

                With FilterPartnerComboBox
                    .DataSource = PartnerKBindingSource
                    .DisplayMember = "NazivFirme"
                End With

                strPartner = txtPartner.Text
                ' RemoveFilter clears fPartnerKBindingSource.Filter first, so the value copied on
                ' the next line leaves PartnerKBindingSource without a filter.
                fPartnerKBindingSource.RemoveFilter()
                .Filter = fPartnerKBindingSource.Filter

                If Not bsKontaktiCurrent Is Nothing Then
                    FilterPartnerComboBox.SelectedValue = bsKontaktiCurrent.Item("PartnerID")
                End If

            End With

            ' The partner filter and the country filter are mutually exclusive. Turning the
            ' partner filter on unchecks the country filter, and the reverse also holds.
            fltDrzavaButton.Checked = False
            fltPartnerPanel.Visible = True
            fltIDKontaktaButton.Checked = False
            _Partner1 = CLng(FilterPartnerComboBox.SelectedValue)
        Else
            gbxPartner.Text = My.Resources.Jezik.Partner
            fltPartnerPanel.Visible = False
            _Partner1 = 0L
        End If
    End Sub

    Private Sub fltDrzavaButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltDrzavaButton.CheckedChange

        If fltDrzavaButton.Checked = True Then
            fltPartnerButton.Checked = False

            If Not bsKontaktiCurrent Is Nothing Then
                FilterDrzavaComboBox.SelectedValue = bsKontaktiCurrent.Item("ID_Drzava")
            End If

            fltDrzavaPanel.Visible = True
            fltIDKontaktaButton.Checked = False

        Else
            ' Turning the country filter off cascades to the city and postal code filters, since
            ' both depend on it.
            fltDrzavaPanel.Visible = False
            fltGradButton.Checked = False
            fltPostBrojButton.Checked = False
        End If
    End Sub

    Private Sub fltGradButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltGradButton.CheckedChange
        If fltGradButton.Checked = True Then
            ' The city filter forces the country filter on and excludes the postal code filter.
            ' The postal code handler does the reverse, so at most one of the two is ever active.
            fltDrzavaButton.Checked = True
            fltPostBrojButton.Checked = False

            If Not bsKontaktiCurrent Is Nothing Then
                FilterGradComboBox.SelectedValue = bsKontaktiCurrent.Item("ID_Grad")
            End If
            fltGradPanel.Visible = True
        Else
            fltGradPanel.Visible = False
        End If

    End Sub

    Private Sub fltPostBrojButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltPostBrojButton.CheckedChange
        If fltPostBrojButton.Checked = True Then
            fltDrzavaButton.Checked = True
            fltGradButton.Checked = False

            If Not bsKontaktiCurrent Is Nothing Then
                ' A DBNull postal code in the current row becomes an empty string instead of being
                ' assigned to the text box.
                FilterPostanskiBrojTextBox.Text = IIf(IsDBNull(bsKontaktiCurrent.Item("PostanskiBroj")), "", bsKontaktiCurrent.Item("PostanskiBroj"))
            End If

            fltPostBrojPanel.Visible = True
        Else
            fltPostBrojPanel.Visible = False
        End If
    End Sub

    Private Sub fltDatumBiljButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltDatumBiljButton.CheckedChange
        If fltDatumBiljButton.Checked = True Then
            ' The first day-count entry is selected, and the end date is the start plus that
            ' count. For example, if the entry reads 7, the end date is the start date plus 7.
            ' CDbl throws on non-numeric combo text.
            BKDanaComboBox.SelectedIndex = 0
            If bsBiljeske.Count > 0 Then
                BKPocetniDateTimePickerEx.Datum = bsBiljeskeCurrent.Item("Datum")
            Else
                BKPocetniDateTimePickerEx.Datum = Now.Date
            End If
            ' The end date is set before the handlers are attached, so this assignment does not
            ' raise BKKrajnjiDateTimePickerBiljeske_ValueChanged.
            BKKrajnjiDateTimePickerEx.Datum = BKPocetniDateTimePickerEx.Datum.AddDays(CDbl(BKDanaComboBox.Text))
            ' These handlers are added every time the toggle turns on and are never removed here.
            ' Each extra on-switch makes Select_DatumaBiljeskiKontakti run one more time per
            ' event.
            AddHandler BKKrajnjiDateTimePickerEx.DatumChanged, AddressOf BKKrajnjiDateTimePickerBiljeske_ValueChanged
            AddHandler BKDanaComboBox.Leave, AddressOf Select_DatumaBiljeskiKontakti
            AddHandler BKPocetniDateTimePickerEx.DatumChanged, AddressOf Select_DatumaBiljeskiKontakti
            AddHandler BKDanaComboBox.SelectedIndexChanged, AddressOf Select_DatumaBiljeskiKontakti
            fltDatumBiljPanel.Visible = True
            fltIDKontaktaButton.Checked = False
        Else
            fltDatumBiljPanel.Visible = False
        End If
    End Sub

    Private Sub fltBiljeskaButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltBiljeskaButton.CheckedChange
        fltBiljeskaPanel.Visible = fltBiljeskaButton.Checked
        ' Unlike the other toggles, this one clears the ID filter even when it is being turned
        ' off.
        fltIDKontaktaButton.Checked = False
    End Sub

    Private Sub fltNeupisaniKButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltNeupisaniKButton.CheckedChange
        If fltNeupisaniKButton.Checked = True Then
            fltNeobavljeniKButton.Checked = False
            fltDSKButton.Checked = False
            fltIDKontaktaButton.Checked = False
        End If
    End Sub

    Private Sub fltNeobavljeniKButton_CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltNeobavljeniKButton.CheckedChange
        If fltNeobavljeniKButton.Checked = True Then
            fltNeupisaniKButton.Checked = False
            fltDSKButton.Checked = False
            fltIDKontaktaButton.Checked = False
        End If
        ' The unperformed-contacts report and its menu item are enabled only while this filter is
        ' on.
        navKontaktiRReportNeobavljeniKontakti.Enabled = fltNeobavljeniKButton.Checked
        NeobavljeniKontaktiToolStripMenuItem.Enabled = fltNeobavljeniKButton.Checked
    End Sub

    ''' <summary>
    ''' Stores the first column of the current row, which UgasiSveFiltere treats as the contact ID,
    ''' so the position can be restored later. An empty list stores 0.
    ''' </summary>
    Public Sub KontaktiPozicijaFiltriranja()

        If bsKontakti.Count = 0 Then
            KontaktiPozicijaPrijeFiltriranja = 0
            Exit Sub
        Else
            'find row in referenced source 
            Dim pom As DataRowView = CType(bsKontakti.Current, DataRowView)
            KontaktiPozicijaPrijeFiltriranja = pom(0)
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as KontaktiPozicijaFiltriranja, but the value is returned as a Long instead of
    ''' stored. It returns 0 when the list is empty.
    ''' </summary>
    Function TrenutnaPozicijaFiltriranogKontakta() As Long
        If bsKontakti.Count = 0 Then
            Return 0
        Else
            Dim pom As DataRowView = CType(bsKontakti.Current, DataRowView)
            Return CType(pom(0), Long)
        End If

    End Function

    Private Sub UgasiSveFiltere_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UgasiSveFiltereButton.Click
        Me.Cursor = anycursor.Cursor
        ' On the partners tab the partner reset is used. Otherwise every contact filter toggle is
        ' unchecked, and each toggle's handler clears its own cached field.
        If TabControl.SelectedTab Is PartneriTabPage Then
            PartnerUgasiSveFiltere()
        Else

            fltIDKontaktaButton.Checked = False
            fltNazivProjektaButton.Checked = False
            fltProgramButton.Checked = False
            fltKategorijaButton.Checked = False
            fltDZKButton.Checked = False
            fltDSKButton.Checked = False
            fltPratiDjelatnikButton.Checked = False Or MultiUser = False

            fltPartnerButton.Checked = False
            fltDrzavaButton.Checked = False
            fltBiljeskaButton.Checked = False
            fltDatumBiljButton.Checked = False

            fltNeobavljeniKButton.Checked = False
            fltNeupisaniKButton.Checked = False

            ' FilterExpr is a StringBuilder. Replacing its whole content resets it to the base
            ' WHERE clause. An empty FilterExpr is left empty, and in single-user mode the
            ' employee condition is added back.
            If FilterExpr.Length > 0 Then
                FilterExpr.Replace(FilterExpr.ToString, " WHERE IDkontakta IS NOT NULL ")
                If MultiUser = False Then
                    FilterExpr.Append(" AND PratiDjelatnikID = " & FilterDjelatnikComboBox.SelectedValue)
                End If
            End If

            ' A reload happens only when the navigator shows fewer or more rows than the full
            ' contact list, that is, when some filter was actually narrowing the view.
            If bsKontaktiNavigator.Count <> m_KontaktiList.Count Then

                ' The current contact ID is captured before reloading so that the same contact can
                ' be reselected afterwards.
                Dim idkontakta As Long = TrenutnaPozicijaFiltriranogKontakta()
                Dim poruka As String = $"ID:{TrenutnaPozicijaFiltriranogKontakta(),7} "
                Dim IndexIDKontakta As Integer = m_KontaktiList.IndexOf(idkontakta)

                Using conn As New SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
                Using cmd1 As New SqlCommand
                conn.Open()
                cmd1.Connection = conn
                ' The count uses the same WHERE text as the reload, which keeps CountKontakti
                ' consistent with the list that ListakontakataFiltrirano builds.
                cmd1.CommandText = "SELECT COUNT(*) FROM viewKontakti" & FilterExpr.ToString
                cmd1.CommandType = CommandType.Text
                CountKontakti = cmd1.ExecuteScalar
                End Using
                End Using

                CurrentPage = -1
                ListakontakataFiltrirano(FilterExpr.ToString)
                KontaktiFiltrirani = False
                ' The ID is looked up in the reloaded copy. If the previous contact is no longer
                ' present, for example because IndexOf returns -1, the navigator moves to the last
                ' row.
                Dim pozicija As Integer = m_KontaktiListCopy.IndexOf(idkontakta)
                If pozicija > -1 Then
                    bsKontaktiNavigator.Position = pozicija
                Else
                    bsKontaktiNavigator.MoveLast()
                End If

                PozicijaKontakta()
                ' Statistics are recomputed with the selected employee, the next-contact date and
                ' the day count. CInt throws if DanaSComboBox holds non-numeric text.
                StatistikaKontakataCalculate(CLng(FilterDjelatnikComboBox.SelectedValue), FilterDatumSljedecegKontaktaDateTimePickerEx.Datum, CInt(DanaSComboBox.Text))
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Despite its name, this runs on Validated. Only spaces are trimmed, so tabs remain. Empty
    ''' text shows a warning in the status strip and leaves the tooltip as it is, while any other
    ''' text hides the tooltip.
    ''' </summary>
    Private Sub FilterBiljeskaTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterBiljeskaTextBox.Validated
        FilterBiljeskaTextBox.Text = FilterBiljeskaTextBox.Text.Trim(" "c)
        If FilterBiljeskaTextBox.Text = "" Then
            PorukaStrip(My.Resources.Jezik.ToolTipFilterTextBiljeski, My.Resources.Warning1)
            Exit Sub
        End If

        PorukeToolTip.Hide(FilterBiljeskaTextBox)
    End Sub


#End Region

End Class
