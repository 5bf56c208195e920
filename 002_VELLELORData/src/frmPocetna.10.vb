' Handles the main form's contact screen: painting the days-left column, opening the dialogs that
' add or edit contacts, contact persons, notes and lookup tables, and setting up the report
' dialogs. Each dialog is modal, so the code after ShowDialog runs only once it closes. That code
' then reloads the bound lists and restores the current contact. The handlers share the binding
' sources bsKontakti, bsOsobeKontakti and bsBiljeske, the filter builders (FilterExpr,
' FilterReport, FilterPartner and their report strings), and CurrentPage. Navigator buttons are
' enabled from the row counts of those binding sources and the user's permission flags.
Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs after each row is painted and fills the computed dvgDanaDo cell from the row's dgvDSK
    ''' date, then colours it. For example, with today as the 10th, a next contact on the 12th gives
    ''' 2 (green), on the 10th gives 0 (yellow) and on the 8th gives -2 (pink).
    ''' </summary>
    Private Sub dgvKontakti_RowPostPaint(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvKontakti.RowPostPaint

        ' The dvgDanaDo cell is written here on every paint rather than coming from the data
        ' source, so its value is only as fresh as the last repaint of the row.
        Dim c As DataGridViewCell = dgvKontakti.Item("dvgDanaDo", e.RowIndex)

        'Prvo napunit vrijednosti
        If IsDBNull(dgvKontakti.Item("dgvDSK", e.RowIndex).Value) = True Or IsNothing(dgvKontakti.Item("dgvDSK", e.RowIndex).Value) = True Then
            ' As in the date branch below, the empty value is written only when it differs, so
            ' painting does not set the cell again on every pass.
            If Not Equals(c.Value, "") Then c.Value = ""
            ' With no date, the cell takes the row's inherited back colour so that a colour set
            ' while the row had a date does not remain.
            c.Style.BackColor = dgvKontakti.Rows(e.RowIndex).InheritedStyle.BackColor

        Else
            ' Now.Date is used so the time of day is ignored and the result counts whole calendar
            ' days; a date in the past gives a negative number.
            Dim dana As Long = DateDiff(DateInterval.Day, Now.Date, CDate(dgvKontakti.Item("dgvDSK", e.RowIndex).Value))
            ' Mono repaints the row on every value set, so an unchanged value is not set again.
            If Not Equals(c.Value, dana) Then c.Value = dana
            ' The cell is read back after being set to dana, so the three cases cover every value:
            ' zero, overdue (negative) and upcoming (positive). The selection colour is the
            ' stronger shade of each, so a selected row keeps its meaning.
            Select Case dgvKontakti.Item("dvgDanaDo", e.RowIndex).Value
                Case 0
                    c.Style.BackColor = Color.Yellow
                    c.Style.SelectionBackColor = Color.Orange
                Case Is < 0
                    c.Style.BackColor = Color.LightPink
                    c.Style.SelectionBackColor = Color.Red
                Case Is > 0
                    c.Style.BackColor = Color.LightGreen
                    c.Style.SelectionBackColor = Color.Green
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Keeps lblSKDjelKont in step with the navigator count; the integer Count is converted to text
    ''' on assignment.
    ''' </summary>
    Private Sub navKontakti_lblCount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKontakti_lblCount.TextChanged
        lblSKDjelKont.Text = bsKontaktiNavigator.Count

    End Sub


    ''' <summary>
    ''' Reloads the contact page after an edit: the current list position is saved, CurrentPage is
    ''' set to -4, PozicijaKontakta is called, and the saved position is put back.
    ''' </summary>
    Public Sub prov()
        Dim idkont As Long
        ' CLng needs a current contact row with a value in IDkontakta, so this is called only when
        ' bsKontakti has at least one item.
        idkont = CLng(Me.bsKontaktiCurrent("IDkontakta"))

        Dim pos As Long
        ' The position is taken before PozicijaKontakta runs because reloading the list can move
        ' the current item.
        pos = Me.bsKontakti.Position

        Dim m_dataContext As New LinqToSqlDataContext
        m_dataContext.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString

        Dim someHashtable = From viewKontakti In m_dataContext.viewKontaktis Where viewKontakti.IDkontakta = Me.bsKontaktiCurrent("Idkontakta") Select viewKontakti
        Dim sqlquery As String

        sqlquery = "SELECT     IDkontakta, NazivProjekta, DatumZadnjegKontakta, DatumSljedecegKontakta, NazivFirme, KategorijaNaziv, Djelatnik, ProgramNaziv, UlicaKbr, PostanskiBroj, NazivGrada, Drzava, ProgramID, KategorijaID, PratiDjelatnikID, PartnerID FROM (viewKontakti) WHERE     (IDkontakta = '" & Me.bsKontaktiCurrent("Idkontakta") & "' )"


        CurrentPage = -4
        PozicijaKontakta()

        ' The position is restored by index, not by id, so if the reload reorders the list the
        ' index can point at another contact; navKontaktiEdit_Click finds the contact by id again
        ' afterwards.
        bsKontakti.Position = pos

    End Sub

    ''' <summary>
    ''' Opens the contact dialog in EditKontakt mode for the current contact. After it closes, the
    ''' page is refreshed with prov, the statistics are recalculated from the current filter
    ''' controls, and the edited contact is found again by its id.
    ''' </summary>
    Private Sub navKontaktiEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navKontaktiEdit.Click
        ' Nothing to edit on an empty list; this also keeps bsKontaktiCurrent from being read
        ' without a current row.
        If Me.bsKontakti.Count < 1 Then Exit Sub
        Me.Cursor = anycursor.Cursor

        Dim frmTmp As New frmKontakti(frmKontakti.Kako.EditKontakt, Me.VELLELOR_DatabaseDataSet, Me.bsKontaktiCurrent("idkontakta"), 0, 0, 0, 0, m_KontaktiListaDistinct, StatusStrip1)

        Dim idkont As Long
        ' The id is taken before the dialog and the refresh, so it still identifies the edited
        ' contact after prov has reloaded the list.
        idkont = Me.bsKontaktiCurrent("idkontakta")

        frmTmp.ShowDialog(Me)
        Dim m_dataContext As New LinqToSqlDataContext
        m_dataContext.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString
        prov()
        ' Statistics are recalculated from the worker, date and day-count filters as they stand
        ' now, so they include any change made in the dialog.
        StatistikaKontakataCalculate(Me.FilterDjelatnikComboBox.SelectedValue, Me.FilterDatumSljedecegKontaktaDateTimePickerEx.Datum, Me.DanaSComboBox.Text)

        Me.bsKontakti.Position = Me.bsKontakti.Find("idkontakta", idkont)
        ' The child lists are reloaded after the position is set, so they belong to the contact
        ' that is now current.
        LoadOsobeKontakte()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens the contact dialog in AddNewKontakt mode with zero ids. Afterwards the filtered list
    ''' is rebuilt from page -1, and the navigator moves to the id held in IDkontaktaVrati if that
    ''' id is in m_KontaktiListCopy.
    ''' </summary>
    Private Sub navKontaktiDodaj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navKontaktiDodaj.Click
        Me.Cursor = anycursor.Cursor
        Dim frmTmp As New frmKontakti(frmKontakti.Kako.AddNewKontakt, Me.VELLELOR_DatabaseDataSet, 0, 0, 0, 0, 0, m_KontaktiListaDistinct, StatusStrip1)
        frmTmp.ShowDialog()

        CurrentPage = -1
        ListakontakataFiltrirano(FilterExpr.ToString)
        Dim i As Integer = m_KontaktiListCopy.IndexOf(IDkontaktaVrati)
        If i > -1 Then
            bsKontaktiNavigator.Position = i
            PozicijaKontakta()
        Else
            ' IndexOf returns -1 when the id is not in the copied list, and then the navigator
            ' goes to the last entry instead.
            bsKontaktiNavigator.MoveLast()
        End If


        StatistikaKontakataCalculate(Me.FilterDjelatnikComboBox.SelectedValue, Me.FilterDatumSljedecegKontaktaDateTimePickerEx.Datum, Me.DanaSComboBox.Text)
        Me.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Opens the dialog in EditOsoba mode, passing the contact id, the person id (fourth argument)
    ''' and the person's list position (sixth argument).
    ''' </summary>
    Private Sub navOsobeKontaktiEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navOsobeKontaktiEdit.Click
        'IDkontakta, Idpodatka, kako, InstanceDataSet
        If bsOsobeKontakti.Count < 1 Then Exit Sub
        Me.Cursor = anycursor.Cursor
        ' posmaster is a 16-bit value, so the list position has to stay within 32767 for the
        ' assignment to succeed.
        Dim posmaster As Int16 = bsOsobeKontakti.Position

        Dim frmTmp As New frmKontakti(frmKontakti.Kako.EditOsoba, Me.VELLELOR_DatabaseDataSet, Me.bsKontaktiCurrent("idkontakta"), Me.bsOsobeKontaktiCurrent("idpodatka"), 0, posmaster, 0, Nothing, StatusStrip1)
        frmTmp.ShowDialog()

        ' The person list is reloaded after the dialog so the grid shows what was saved.
        LoadOsobeKontakte()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Adds a contact person to the current contact. The person id and the position are passed as
    ''' zero, and the contact id is read from the current contact row.
    ''' </summary>
    Private Sub navOsobeKontakti_btnAddNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navOsobeKontakti_btnAddNew.Click
        Me.Cursor = anycursor.Cursor
        Dim frmTmp As New frmKontakti(frmKontakti.Kako.AddNewOsoba, Me.VELLELOR_DatabaseDataSet, Me.bsKontaktiCurrent("idkontakta"), 0, 0, 0, 0, Nothing, StatusStrip1)
        frmTmp.ShowDialog()
        LoadOsobeKontakte()
        Me.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' Same pattern as editing a person, but the note id goes in the fifth argument and the
    ''' position in the seventh, where a person edit uses the fourth and sixth. The dialog tells the
    ''' kinds apart by argument slot together with the Kako mode.
    ''' </summary>
    Private Sub navBiljeskeEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navBiljeskeEdit.Click
        'IDkontakta, Idbiljeske, kako, InstanceDataSet
        If Me.bsBiljeske.Count < 1 Then Exit Sub
        Me.Cursor = anycursor.Cursor
        Dim posmaster As Short
        posmaster = Me.bsBiljeske.Position
        ' ID_BiljeskaKontakta is read from the current note, which the count check above ensures
        ' exists.
        Dim frmTmp As New frmKontakti(frmKontakti.Kako.EditBiljeska, Me.VELLELOR_DatabaseDataSet, Me.bsKontaktiCurrent("idkontakta"), 0, Me.bsBiljeskeCurrent("ID_BiljeskaKontakta"), 0, posmaster, Nothing, StatusStrip1)
        frmTmp.ShowDialog()
        LoadOsobeKontakte()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Adds a note to the current contact, then calls LoadOsobeKontakte in the same way as the
    ''' other child-record handlers.
    ''' </summary>
    Private Sub navBiljeske_btnAddNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navBiljeske_btnAddNew.Click
        'IDkontakta, Idbiljeske, kako, InstanceDataSet
        Me.Cursor = anycursor.Cursor
        Dim frmTmp As New frmKontakti(frmKontakti.Kako.AddNewBiljeska, Me.VELLELOR_DatabaseDataSet, Me.bsKontaktiCurrent("idkontakta"), 0, 0, 0, 0, Nothing, StatusStrip1)
        frmTmp.ShowDialog()
        LoadOsobeKontakte()
        Me.Cursor = Cursors.Default
    End Sub



    ''' <summary>
    ''' Opens the lookup editor for categories, passing _IDkategorijaKontakti;
    ''' KategorijeMenuItem_Click below builds the same dialog from the main menu.
    ''' </summary>
    Private Sub KategorijeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navKontaktiKategorije.Click
        Dim frmMaticniTmp As New frmMaticni(frmMaticni.Kako.All, 0, Me.VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Kategorije, _IDkategorijaKontakti, StatusStrip1)
        frmMaticniTmp.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the lookup editor for programmes with _IDprogram; ProgramiMenuItem_Click opens the
    ''' same dialog.
    ''' </summary>
    Private Sub ProgramToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navKontaktiProgram.Click
        Dim frmMaticniTmp As New frmMaticni(frmMaticni.Kako.All, 0, Me.VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Programi, _IDprogram, StatusStrip1)
        frmMaticniTmp.ShowDialog()

    End Sub

    ''' <summary>
    ''' Exit sets both log-off flags to False before Application.Exit, the opposite of the log-off
    ''' handler, which sets them to True.
    ''' </summary>
    Private Sub KrajMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KrajMenuItem.Click
        Odjava = False
        frmGlavna.m_odjava = False
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Log-off sets the flags to True and resets the three FirstTime flags so each view counts as a
    ''' first load next time. This form is hidden rather than closed, and frmGlavna is shown.
    ''' </summary>
    Private Sub OdjavaMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OdjavaMenuItem.Click
        Odjava = True
        frmGlavna.m_odjava = True

        FirstTimeKontakti = True
        FirstTimePartneri = True
        FirstTimeKombinacija = True
        Me.Hide()
        Me.Hide()
        frmGlavna.Show()

    End Sub

    ''' <summary>
    ''' These settings handlers each open their dialog modally and pass the status strip so the
    ''' dialog can use it.
    ''' </summary>
    Private Sub AdministracijaKorisnika_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdministracijaKorisnikaMenuItem.Click

        Dim frmDjelatniciTmp As New frmDjelatnici(Me.StatusStrip1)
        frmDjelatniciTmp.ShowDialog()

    End Sub

    Private Sub KonekcijaNaServerMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KonekcijaNaServerMenuItem.Click
        Dim Konekcija As New frmKonekcija(StatusStrip1)
        Konekcija.ShowDialog()

    End Sub

    Private Sub OsnovniPodaciOTvrtciMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OsnovniPodaciOTvrtciMenuItem.Click

        Dim frmOsnovnoTmp As New frmOsnovno(Me.StatusStrip1)
        frmOsnovnoTmp.ShowDialog()
    End Sub


    Private Sub PodešavanjaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PodesavanjaMenuItem.Click

        Dim frmPodesavanjaTmp As New frmPodesavanja(Me.StatusStrip1)
        frmPodesavanjaTmp.ShowDialog()
    End Sub

    Private Sub KorisnickaPostavkeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KorisnickaPostavkeMenuItem.Click

        Dim frmKorisnickaPodesavanjaTmp As New frmKorisnickaPodesavanja(Me.StatusStrip1)
        frmKorisnickaPodesavanjaTmp.ShowDialog()

    End Sub

    Private Sub InternoOsobljeMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InternoOsobljeMenuItem.Click
        Dim FrmInterno As New frmInterno()
        FrmInterno.ShowDialog()


    End Sub


    Private Sub DjelatnostiMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DjelatnostiMenuItem.Click
        Dim frmMaticniTmp As New frmMaticni(frmMaticni.Kako.All, 0, VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Djelatnost, _ID_Djelatnost, StatusStrip1)
        frmMaticniTmp.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the country editor in All mode with zero ids and the shared dataset.
    ''' </summary>
    Private Sub DrzavePartneraMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DrzavePartneraMenuItem.Click
        Dim frmDrzavaTmp As New frmDrzava(frmDrzava.Kako.All, 0, 0, VELLELOR_DatabaseDataSet, "", StatusStrip1)
        frmDrzavaTmp.ShowDialog()
    End Sub

    Private Sub KategorijeMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KategorijeMenuItem.Click
        Dim frmMaticniTmp As New frmMaticni(frmMaticni.Kako.All, 0, Me.VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Kategorije, _IDkategorijaKontakti, StatusStrip1)
        frmMaticniTmp.ShowDialog()
    End Sub

    Private Sub ProgramiMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramiiMenuItem.Click
        Dim frmMaticniTmp As New frmMaticni(frmMaticni.Kako.All, 0, Me.VELLELOR_DatabaseDataSet, frmMaticni.Tabl.Programi, _IDprogram, StatusStrip1)
        frmMaticniTmp.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the contact list report from the contact page size, page count, current filter
    ''' expression and sort, then copies the report filters into the Reports form.
    ''' </summary>
    Private Sub KontaktiReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navKontaktiReportPopisKontakata.Click, PopisKontakataToolStripMenuItem.Click
        Me.Cursor = anycursor.Cursor
        Dim frmRepPopis As New Reports(Me.VELLELOR_DatabaseDataSet, PageSizeKontakti, Pages, FilterExpr.ToString, KontaktSort)
        ' In a single-line If, every colon-separated statement after Else belongs to the Else
        ' branch, so filterRepstr and frs are set there only when the filter is not empty.
        If FilterBiljeskeReport.Length < 1 Then frmRepPopis.filterRepBilj = Nothing Else frmRepPopis.filterRepBilj = FilterBiljeskeReport.ToString : frmRepPopis.filterRepstr = FilterReportString.ToString : frmRepPopis.frs = frs
        If FilterReport.Length < 1 Then frmRepPopis.filterRep = Nothing Else frmRepPopis.filterRep = FilterReport.ToString : frmRepPopis.filterRepstr = FilterReportString.ToString : frmRepPopis.frs = frs

        If FilterBiljeskeReport.Length < 1 And FilterReport.Length < 1 Then frmRepPopis.filterRepstr = Nothing

        ' These two assignments run in every case after the branches above, so filterRepstr ends
        ' as FilterReportString, including after it was set to Nothing when both filters are
        ' empty.
        frmRepPopis.filterRepstr = FilterReportString.ToString
        frmRepPopis.frs = frs

        ' rep selects the report layout. The five report handlers here each use a different value
        ' from 1 to 5.
        frmRepPopis.rep = 5
        ' The company name and logo are filled in only if the Reports form has not already set
        ' them.
        If IsNothing(frmRepPopis.NazivFirme) = True Then frmRepPopis.NazivFirme = KratkiNazivLabel.Text
        If IsNothing(frmRepPopis.Logo) = True Then frmRepPopis.Logo = Me.LogoPictureBox.Image
        If IsNothing(LogoPictureBox.Image) Then
            frmRepPopis.xx = 0
            frmRepPopis.yy = 0
        Else
            ' The logo size is scaled by 12.5; for example, an 80 x 40 image gives xx = 1000 and
            ' yy = 500. With no logo, both are 0.
            frmRepPopis.xx = LogoPictureBox.Image.Width * 12.5
            frmRepPopis.yy = LogoPictureBox.Image.Height * 12.5
        End If

        frmRepPopis.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds the partner address book report from the partner page size and page count.
    ''' </summary>
    Public Sub AdresarPartneraMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdresarPartneraToolStripMenuItem.Click, AdresarPartneraMenuItem.Click
        Me.Cursor = anycursor.Cursor

        Dim filtertmp As String = ""
        If FilterPartner.Length > 0 Then
            ' A non-empty partner filter becomes a WHERE clause; for example, a filter "x" is
            ' passed as " WHERE x". An empty filter passes an empty string, so no clause is added.
            filtertmp = " WHERE " & FilterPartner.ToString
        End If

        Dim frmRepPopis As New Reports(Me.VELLELOR_DatabaseDataSet, PageSizePartner, PagesPartner, filtertmp, KontaktSort)
        If FilterReport.Length < 1 Then
            frmRepPopis.filterRep = Nothing
            frmRepPopis.filterRepstr = Nothing
        Else
            frmRepPopis.filterRep = FilterReport.ToString
            frmRepPopis.filterRepstr = FilterReportString.ToString
            frmRepPopis.frs = frs
        End If


        frmRepPopis.rep = 1
        ' This overwrites the filterRepstr chosen in the branch above with the partner report
        ' string in every case.
        frmRepPopis.filterRepstr = FilterPartnerReportString.ToString
        frmRepPopis.frs = frs
        If IsNothing(LogoPictureBox.Image) Then
            frmRepPopis.xx = 0
            frmRepPopis.yy = 0
        Else
            frmRepPopis.xx = LogoPictureBox.Image.Width * 12.5
            frmRepPopis.yy = LogoPictureBox.Image.Height * 12.5
        End If
        frmRepPopis.Instancebcm = VELLELOR_DatabaseDataSet
        frmRepPopis.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds the contact-person directory report with 400 entries per page, counting the rows of
    ''' viewImenikKontaktOsoba to get the number of pages.
    ''' </summary>
    Private Sub ImenikKontaktOsobaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImenikKontaktOsobaToolStripMenuItem.Click, ImenikKontaktosobaMenuItem1.Click
        Me.Cursor = anycursor.Cursor
        Dim filtertmp As String = ""
        If FilterPartner.Length > 0 Then
            filtertmp = " WHERE " & FilterPartner.ToString
        End If
        Dim m_dataContext As New LinqToSqlDataContext
        m_dataContext.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString
        ' The count covers the whole view; FilterPartner only goes into the WHERE text passed to
        ' the report.
        Dim broj = Aggregate viewImenikKontaktOsoba In m_dataContext.viewImenikKontaktOsobas Into Count()
        ' Rounds up by adding 399 before dividing: 1001 rows give 1400/400 = 3.5, which Fix
        ' truncates to 3 pages, and 0 rows give 0 pages.
        Dim brojstranica As Integer = Fix((broj + 400 - 1) / 400)
        Dim frmRepPopis As New Reports(Me.VELLELOR_DatabaseDataSet, 400, brojstranica, filtertmp, KontaktSort)
        If FilterReport.Length < 1 Then
            frmRepPopis.filterRep = Nothing
            frmRepPopis.filterRepstr = Nothing
        Else
            ' This local builder hides the form's FilterReportString inside this branch, so the
            ' form's field is left untouched.
            Dim FilterReportString As New System.Text.StringBuilder(1000)
            Dim bs As System.Collections.IList
            Dim drv As DataRowView
            Dim i As Integer
            ' bsPartner is walked as an IList, so the partner rows are read in the order and
            ' filtering the binding source currently shows; each item has to be a DataRowView for
            ' the cast below to work.
            bs = bsPartner
            'Prolazimo kroz sve stavke interne liste i dodajemo u filter
            For i = 0 To bs.Count - 1
                If i > 0 Then
                    FilterReportString.Append(" OR ")
                End If
                drv = CType(bs.Item(i), DataRowView)
                ' Column 0 of each row is used as the partner id, giving a formula such as
                ' "{tblPartner.ID_Partner} = 5 OR {tblPartner.ID_Partner} = 9"; an empty list
                ' gives an empty string.
                FilterReportString.Append("{tblPartner.ID_Partner} = " & drv(0).ToString)
            Next i
            frmRepPopis.filterRep = FilterReportString.ToString
            frmRepPopis.filterRepstr = FilterPartnerReportString.ToString
            frmRepPopis.frs = frs
        End If
        frmRepPopis.rep = 4
        frmRepPopis.filterRepstr = FilterPartnerReportString.ToString
        frmRepPopis.frs = frs
        If IsNothing(LogoPictureBox.Image) Then
            frmRepPopis.xx = 0
            frmRepPopis.yy = 0
        Else
            frmRepPopis.xx = LogoPictureBox.Image.Width * 12.5
            frmRepPopis.yy = LogoPictureBox.Image.Height * 12.5
        End If
        frmRepPopis.Instancebcm = VELLELOR_DatabaseDataSet
        frmRepPopis.ShowDialog()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds the contacts-for-period report. The period starts at the picker date and runs for the
    ''' number of days typed in DanaSComboBox.
    ''' </summary>
    Public Sub KontaktiZaPeriodMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles navKontaktiReportKontaktizaPeriod.Click, KontaktiZaPeriodMenuItem.Click
        Me.Cursor = anycursor.Cursor
        Dim frmRepPopis As New Reports(Me.VELLELOR_DatabaseDataSet, PageSizeKontakti, Pages, FilterExpr.ToString, KontaktSort)
        frmRepPopis.DatumOD = FilterDatumSljedecegKontaktaDateTimePickerEx.Datum
        ' For example, a picker date of the 1st with "7" in the combo box gives a period from the
        ' 1st to the 8th. CDbl throws if the text is not numeric.
        frmRepPopis.DatumDO = FilterDatumSljedecegKontaktaDateTimePickerEx.Datum.AddDays(CDbl(Me.DanaSComboBox.Text))
        frmRepPopis.filterRepstr = Me.FilterReportString.ToString
        frmRepPopis.frs = Me.frs
        frmRepPopis.rep = 2

        If IsNothing(LogoPictureBox.Image) Then
            frmRepPopis.xx = 0
            frmRepPopis.yy = 0
        Else
            frmRepPopis.xx = LogoPictureBox.Image.Width * 12.5
            frmRepPopis.yy = LogoPictureBox.Image.Height * 12.5
        End If
        frmRepPopis.Instancebcm = VELLELOR_DatabaseDataSet
        frmRepPopis.ShowDialog()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds the report of contacts not carried out, using the same page settings, filter and sort
    ''' as the contact list.
    ''' </summary>
    Public Sub NeobavljeniKontaktiMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKontaktiRReportNeobavljeniKontakti.Click, NeobavljeniKontaktiToolStripMenuItem.Click
        Me.Cursor = anycursor.Cursor
        Dim frmRepPopis As New Reports(Me.VELLELOR_DatabaseDataSet, PageSizeKontakti, Pages, FilterExpr.ToString, KontaktSort)
        frmRepPopis.filterRepstr = FilterReportString.ToString
        frmRepPopis.rep = 3
        frmRepPopis.frs = frs
        If IsNothing(LogoPictureBox.Image) Then
            frmRepPopis.xx = 0
            frmRepPopis.yy = 0
        Else
            frmRepPopis.xx = LogoPictureBox.Image.Width * 12.5
            frmRepPopis.yy = LogoPictureBox.Image.Height * 12.5
        End If
        frmRepPopis.Instancebcm = VELLELOR_DatabaseDataSet
        frmRepPopis.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Recomputes the navigator buttons when the current person changes, then marks an inactive
    ''' person with a flashing red border.
    ''' </summary>
    Private Sub bsOsobeKontakti_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsOsobeKontakti.CurrentItemChanged
        ' A contact can be deleted only when one exists, it has no notes and no persons, and
        ' either Brisanje or JeLiNoviIDKONTAKT is set. For example, 1 contact, 0 notes and 0
        ' persons with only JeLiNoviIDKONTAKT True gives Enabled.
        navKontaktiDelete.Enabled = If(bsKontakti.Count = 0, False, If(bsBiljeske.Count < 1, If(bsOsobeKontakti.Count < 1, True And (Brisanje Or JeLiNoviIDKONTAKT), False), False))
        navKontaktiDelete.ToolTipText = Me.ToolTipovi(bsKontakti.Count, navKontaktiDelete.Enabled)

        ' "True And" leaves the permission result unchanged; editing a person needs at least one
        ' person and either Izmjene or JeLiNoviIDOSOBEKONTAKTI.
        navOsobeKontaktiEdit.Enabled = If(bsOsobeKontakti.Count = 0, False, True And (Izmjene Or JeLiNoviIDOSOBEKONTAKTI))
        navOsobeKontaktiEdit.ToolTipText = Me.ToolTipovi.ToolTipEdit(navOsobeKontaktiEdit.Enabled)

        navOsobeKontaktiDelete.Enabled = If(bsOsobeKontakti.Count = 0, False, True And (Brisanje Or JeLiNoviIDOSOBEKONTAKTI))
        navOsobeKontaktiDelete.ToolTipText = Me.ToolTipovi(bsOsobeKontakti.Count, navOsobeKontaktiDelete.Enabled)

        ' The border is updated only when a person exists, so on an empty list it keeps its last
        ' state.
        If bsOsobeKontakti.Count > 0 Then
            If bsOsobeKontaktiCurrent("Aktivna") = False Then
                BorderGroup9.BorderColor = Color.Red
                BorderGroup9.Flash = True
                BorderGroup9.Text = My.Resources.Jezik.KontakOsobaNeaktivna
            Else
                BorderGroup9.BorderColor = gbxKupDob.BorderColor
                BorderGroup9.Flash = False
                BorderGroup9.Text = My.Resources.Jezik.KontaktOsoba2
            End If
        End If
    End Sub
    ''' <summary>
    ''' Repeats the enable rules from CurrentItemChanged so the buttons follow rows being added or
    ''' removed, but without updating the border.
    ''' </summary>
    Private Sub bsOsobeKontakti_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsOsobeKontakti.ListChanged
        navKontaktiDelete.Enabled = If(bsKontakti.Count = 0, False, If(bsBiljeske.Count < 1, If(bsOsobeKontakti.Count < 1, True And (Brisanje Or JeLiNoviIDKONTAKT), False), False))
        navKontaktiDelete.ToolTipText = Me.ToolTipovi(bsKontakti.Count, navKontaktiDelete.Enabled)
        navOsobeKontaktiEdit.Enabled = If(bsOsobeKontakti.Count = 0, False, True And (Izmjene Or JeLiNoviIDOSOBEKONTAKTI))
        navOsobeKontaktiEdit.ToolTipText = Me.ToolTipovi.ToolTipEdit(navOsobeKontaktiEdit.Enabled)
        navOsobeKontaktiDelete.Enabled = If(bsOsobeKontakti.Count = 0, False, True And (Brisanje Or JeLiNoviIDOSOBEKONTAKTI))
        navOsobeKontaktiDelete.ToolTipText = Me.ToolTipovi(bsOsobeKontakti.Count, navOsobeKontaktiDelete.Enabled)
    End Sub

End Class
