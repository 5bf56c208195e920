Option Strict Off
Imports System.Data.SqlClient
Imports VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters
Imports System.Text
Imports System.Linq
Imports System.Collections.Generic

Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

#Region "#PartnerKontaktOSOBe"
    Private Sub navPartnerDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navPartnerDelete.Click
        ' The database delete runs only after the user answers Yes; any other answer leaves both
        ' the database and the bound list untouched.
        If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Dim db As New LinqToSqlDataContext
            db.Connection.ConnectionString = My.MySettings.Default.VELLELOR_DatabaseConnectionString
            ' CType converts the text box value to Double for the key comparison, so non-numeric
            ' or empty text raises InvalidCastException before any row is queried.
            Dim q = _
                From l In db.tblPartners
                Where l.ID_Partner = CType(txtIDPartnera.Text, Double)
                Select l
            ' DeleteOnSubmit only marks rows; nothing reaches the database until SubmitChanges
            ' below, and a matching set of zero rows makes that call a no-op.
            For Each zapis As tblPartner In q
                db.tblPartners.DeleteOnSubmit(zapis)
            Next
            Dim count As Integer
            db.SubmitChanges()
            ' RemoveCurrent only marks the local row deleted; AcceptChanges then commits that, so
            ' the dataset does not later try to delete the row again through an adapter.
            bsPartner.RemoveCurrent()
            Me.VELLELOR_DatabaseDataSet.viewAdresarPartnera1.AcceptChanges()
            ' The navigator position text is read before the list is rebuilt and written back
            ' afterwards, so PozicijaPartnera works from the old position number rather than from
            ' whatever the refill leaves in the box.
            count = CType(navPartner_txtPosition.Text, Integer)
            ListBox2.BeginUpdate()
            ListaParnteraFiltrirano(FilterPartner.ToString)
            navPartner_txtPosition.Text = CStr(count)
            PozicijaPartnera()
            ListBox2.EndUpdate()
        End If
    End Sub
    ''' <summary>
    ''' Adding a person needs a current partner; column 0 of the current partner row supplies the
    ''' partner key and 0 is passed as the person key for the new entry.
    ''' </summary>
    Private Sub navPartnerKontaktOsobeAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navPartnerKontaktOsobeAddNew.Click
        If bsPartner.Count < 1 Then Exit Sub
        Cursor = anycursor.Cursor
        Dim noviKontaktOsobe As New FormPartner(FormPartner.Kako.AddNewOsoba, Me.VELLELOR_DatabaseDataSet, CType(bsPartnerCurrent(0), Long), _
            0, Me.StatusStrip1)
        Dim idPartner As Long = CType(txtIDPartnera.Text, Long)
        ' ShowDialog blocks, so the reload below runs only after the partner form closes, whether
        ' it saved or not.
        noviKontaktOsobe.ShowDialog()
        Me.LoadPartnerOsobe()
        ' After the person list is refilled, selection moves to its last row, and the
        ' contact-person data is reloaded to match.
        Me.bsPartnerKontaktOsoba.MoveLast()
        LoadOsobeKontakte()
        Cursor = Cursors.Default
    End Sub
    Private ReadOnly Property bsPartnerKontaktOsobaCurrent() As DataRowView
        Get
            Return CType(bsPartnerKontaktOsoba.Current, DataRowView)
        End Get
    End Property

    ''' <summary>
    ''' Both keys come from column 0 of the current partner row and the current contact-person row,
    ''' so each binding source must have a current row or the cast fails.
    ''' </summary>
    Private Sub navPartnerKontaktOsobeEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navPartnerKontaktOsobeEdit.Click
        If bsPartner.Count < 1 Then Exit Sub
        Cursor = anycursor.Cursor
        Dim noviKontaktOsobe As New FormPartner(FormPartner.Kako.EditOsoba, Me.VELLELOR_DatabaseDataSet, CType(bsPartnerCurrent(0), Long), _
            CType(bsPartnerKontaktOsobaCurrent(0), Long), Me.StatusStrip1)
        Dim idPartner As Long = CType(bsPartnerCurrent(0), Long)
        Dim idPartnerKontaktOsoba As Long = CType(bsPartnerKontaktOsobaCurrent(0), Long)
        noviKontaktOsobe.ShowDialog()
        ' Only the edited person is refetched into a temporary table instead of reloading the
        ' whole list.
        Dim viewKontaktOsobaPartnerRowTableAdapter As New VELLELOR_DatabaseDataSet.viewKontaktOsobaPartnerDataTable
        adpViewKontaktOsobaPartner.FillById(viewKontaktOsobaPartnerRowTableAdapter, idPartnerKontaktOsoba)
        ' LoadDataRow updates the row whose primary key matches, or adds it otherwise; True leaves
        ' it Unchanged so no pending edit remains. Rows(0) expects FillById to return the row.
        Me.VELLELOR_DatabaseDataSet.viewKontaktOsobaPartner.LoadDataRow( _
                viewKontaktOsobaPartnerRowTableAdapter.Rows(0).ItemArray, True)
        viewKontaktOsobaPartnerRowTableAdapter.Dispose()
        Cursor = Cursors.Default
    End Sub

    Private Sub navPartnerKontaktOsobeDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navPartnerKontaktOsobeDelete.Click
        If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Dim db As New LinqToSqlDataContext
            db.Connection.ConnectionString = My.MySettings.Default.VELLELOR_DatabaseConnectionString
            ' The person to delete is identified by column 0 of the current contact-person row.
            Dim q = _
                From l In db.tblPartnerKontaktOsobas
                Where l.ID_PartnerKontaktOsoba = CType(bsPartnerKontaktOsobaCurrent(0), Long)
                Select l
            For Each zapis As tblPartnerKontaktOsoba In q
                db.tblPartnerKontaktOsobas.DeleteOnSubmit(zapis)
            Next
            db.SubmitChanges()
            ListBox2.BeginUpdate()
            ' The bound row is removed and the change accepted locally, mirroring the database
            ' delete just submitted.
            bsPartnerKontaktOsoba.RemoveCurrent()
            Me.VELLELOR_DatabaseDataSet.viewKontaktOsobaPartner.AcceptChanges()
            ListBox2.EndUpdate()
        End If
    End Sub
#End Region
    
    Private Sub txtDobavljac_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDobavljac.EnabledChanged
        ' The box shows the resource caption while enabled and is emptied when disabled, so its
        ' text doubles as an on/off indicator.
        If txtDobavljac.Enabled = True Then txtDobavljac.Text = My.Resources.Jezik.Dobavljac Else txtDobavljac.Text = Nothing
    End Sub

    Private Sub txtKupac_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKupac.EnabledChanged
        If txtKupac.Enabled = True Then txtKupac.Text = My.Resources.Jezik.Kupac Else txtKupac.Text = Nothing
    End Sub

    Private Sub SlijedeKontaktiTabPage_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlijedeKontaktiTabPage.Enter
        ' Swaps which filter panel is on top and retitles the shared filter label for the contacts
        ' page.
        FilteriKontakataPanel.BringToFront()
        pnlFilteriPartnera.SendToBack()
        FIlteriNazivLabel.Text = My.Resources.Jezik.FilterKontakata.ToUpper
    End Sub

    Private Sub PartneriTabPage_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartneriTabPage.Enter
        ' Puts the partner filter panel on top and shows the partner filter title in upper case.
        pnlFilteriPartnera.BringToFront()
        FIlteriNazivLabel.Text = My.Resources.Jezik.FilterPartnera.ToUpper
    End Sub

    Private Sub KontaktiTabPage_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same panel swap and title as the contacts page handler above.
        FilteriKontakataPanel.BringToFront()
        pnlFilteriPartnera.SendToBack()
        FIlteriNazivLabel.Text = My.Resources.Jezik.FilterKontakata.ToUpper
    End Sub

    Public Sub LoadOsobeKontakte()
        lbxOsobeKontakti.BeginUpdate()
        ' With no contacts loaded, the list update is ended before leaving so the list box is not
        ' left suspended.
        If bsKontakti.Count < 1 Then
            lbxOsobeKontakti.EndUpdate()
            Exit Sub
        End If
        ' Two statements are built with the same OR chain of contact keys: one for the linked
        ' persons, one for the notes. For keys 5 and 9 the first ends in "WHERE IDkontakta = 5 OR
        ' IDkontakta = 9".
        Dim queryString As New StringBuilder
        Dim biljeskeQuery As New StringBuilder
        queryString.Append("SELECT     IDpodatka, IDkontakta, ID_PartnerKontaktOsoba, Napomena, ID_Partner, Ime, Prezime, " & _
                "Polozaj, Titula, Email, TelBr1, GSMBr1, Fax, Aktivna, PozivniBroj, EXPR1 " & _
             "FROM vievOsobeKontaktiKontakti WHERE IDkontakta = " & CType(VELLELOR_DatabaseDataSet.viewKontakti.Rows(0)(0), String))
        biljeskeQuery.Append("SELECT ID_BiljeskaKontakta, ID_kontakta, Datum, BiljeskaKontakta FROM dbo.tbkBiljeskeKontakti WHERE ID_kontakta = " & _
            CType(VELLELOR_DatabaseDataSet.viewKontakti.Rows(0)(0), String))
        ' The loop bound comes from bsKontakti.Count but keys are read from viewKontakti rows by
        ' index, so the table must hold at least that many rows in the same order; the Short
        ' counter caps this at 32767.
        For i As Short = 1 To bsKontakti.Count - 1
            queryString.Append(" OR IDkontakta = " & CType(VELLELOR_DatabaseDataSet.viewKontakti.Rows(i)(0), String))
            biljeskeQuery.Append(" OR ID_kontakta = " & CType(VELLELOR_DatabaseDataSet.viewKontakti.Rows(i)(0), String))
        Next i
        ' Notes are ordered newest first.
        biljeskeQuery.Append(" ORDER BY Datum DESC")
        Dim conn As New SqlConnection(My.MySettings.Default.VELLELOR_DatabaseConnectionString)
        Dim SQLCommand As New SqlCommand
        conn.Open()
        SQLCommand.Connection = conn
        SQLCommand.CommandText = queryString.ToString
        SQLCommand.CommandType = CommandType.Text
        ' One adapter and open connection are reused for both fills by swapping CommandText
        ' between them.
        Dim DataAdapter As New SqlDataAdapter(SQLCommand)
        Me.VELLELOR_DatabaseDataSet.vievOsobeKontaktiKontakti.Clear()
        DataAdapter.Fill(Me.VELLELOR_DatabaseDataSet.vievOsobeKontaktiKontakti)
        SQLCommand.CommandText = biljeskeQuery.ToString
        SQLCommand.CommandType = CommandType.Text
        Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.Clear()
        ' The foreign key from notes to tblKontakti is dropped, once, before filling, so notes
        ' whose contact row isn't in the local tblKontakti do not raise a constraint error.
        If Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.Constraints.Contains("FK_tbkBiljeskeKontakti_tblKontakti") Then Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.Constraints.Remove("FK_tbkBiljeskeKontakti_tblKontakti")
        DataAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti)
        conn.Close()
        ' The add button is enabled only when both Dodavanje and ImaLiPartnerOsobe are True; And
        ' evaluates both operands, and the 1/0 result is turned back into a Boolean.
        navOsobeKontakti_btnAddNew.Enabled = CBool(If(Dodavanje = True And ImaLiPartnerOsobe = True, 1, 0))
        navOsobeKontakti_btnAddNew.ToolTipText = ToolTipovi.ToolTipDodaj(navOsobeKontakti_btnAddNew.Enabled, _
            My.Resources.Jezik.ToolTipDodavanjeNemaPart)
        lbxOsobeKontakti.EndUpdate()
    End Sub
    ''' <summary>
    ''' Setting the count also writes it to lblSKSviKont, relying on implicit Integer-to-String
    ''' conversion under Option Strict Off.
    ''' </summary>
    <System.ComponentModel.Bindable(True, System.ComponentModel.BindingDirection.TwoWay)> _
 Public Property CountSviKontakti() As Integer
        Get
            Return _countsvikontakti
        End Get
        Set(value As Integer)
            _countsvikontakti = value
            lblSKSviKont.Text = value
        End Set
    End Property

    Public Property CountKontakti() As Integer
        Get
            Return m_CountKontakti
        End Get
        Set(ByVal value As Integer)
            m_CountKontakti = value
            ' Page count is ceiling division: 250 contacts with page size 100 give Fix(349 / 100)
            ' = 3 pages and a remainder of 50. A positive page size is assumed.
            Pages = Fix((m_CountKontakti + PageSizeKontakti - 1) / PageSizeKontakti)
            PageOstatak = m_CountKontakti Mod PageSizeKontakti
        End Set
    End Property
    Public Property CountPartner() As Integer
        Get
            Return m_CountPartner
        End Get
        Set(ByVal value As Integer)
            m_CountPartner = value
            ' Same paging arithmetic for partners, using PageSizePartner.
            PagesPartner = Fix((m_CountPartner + PageSizePartner - 1) / PageSizePartner)
            PageOstatakPartner = m_CountPartner Mod PageSizePartner
        End Set
    End Property
    Public Sub LoadPartneriFiltrirano(ByVal str As String)
        Try
            ' The caller passes only the condition; " WHERE " is prepended when it is longer than
            ' one character, and an empty string loads everything unfiltered.
            If str.Length > 1 Then str = str.Insert(0, " WHERE ")
            Using conn As New SqlConnection(My.MySettings.Default.VELLELOR_DatabaseConnectionString)
            Dim SQLCommand As New SqlCommand
            conn.Open()
            SQLCommand.Connection = conn
            ' The count is taken from tblPartner while rows come from viewAdresarPartnera1, so the
            ' condition must be valid against both; both use the caller's text verbatim in the
            ' SQL.
            SQLCommand.CommandText = "SELECT COUNT(*) FROM tblPartner" & str
            SQLCommand.CommandType = CommandType.Text
            CountPartner = CType(SQLCommand.ExecuteScalar, Integer)
            ' Any new filter resets paging to the first page.
            CurrentPagePartner = 1

            SQLCommand.CommandText = "SELECT top 100 * FROM viewAdresarPartnera1" & str & PartnerSort
            SQLCommand.CommandType = CommandType.Text
            Dim DataAdapter As New SqlDataAdapter(SQLCommand)
            Me.VELLELOR_DatabaseDataSet.viewAdresarPartnera1.Clear()
            ' Only the first 100 rows of the sorted view are loaded here regardless of
            ' CountPartner.
            DataAdapter.Fill(Me.VELLELOR_DatabaseDataSet.viewAdresarPartnera1)
            conn.Close()
            End Using
        Catch ex As Exception
            ' Any failure is reported in a message box; if it happens after Clear, the partner
            ' table stays empty.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    Public Sub LoadPartnerOsobe()
        ' Without partner rows there is no current row to read a key from, so nothing is loaded.
        If VELLELOR_DatabaseDataSet.viewAdresarPartnera1.Count = 0 Then Exit Sub
        Dim bsPartnerRowView As DataRowView = CType(bsPartner.Current, DataRowView)
        lbxPartnerKontaktOsoba.BeginUpdate()
        Me.adpViewKontaktOsobaPartner.FillBy(Me.VELLELOR_DatabaseDataSet.viewKontaktOsobaPartner, CType(bsPartnerRowView(0), Long))
        lbxPartnerKontaktOsoba.EndUpdate()
        ' The partner key used for this load is remembered in m_IDPartnerPrijePoziva.
        m_IDPartnerPrijePoziva = CType(bsPartnerRowView(0), Long)
    End Sub
    Public Sub LoadKontaktiFiltrirano(ByVal str As String)
        Try
            ' Unlike the partner version, str is appended as-is, so the caller must supply the
            ' leading WHERE.
            Using conn As New SqlConnection(My.MySettings.Default.VELLELOR_DatabaseConnectionString)
            Dim SQLCommand As New SqlCommand
            conn.Open()
            SQLCommand.Connection = conn
            SQLCommand.CommandText = "SELECT COUNT(*) FROM viewKontakti" & str
            SQLCommand.CommandType = CommandType.Text
            CountKontakti = CType(SQLCommand.ExecuteScalar, Integer)
            CurrentPage = 1

            ' The navigator key list is rebuilt with the same filter before the first page is
            ' loaded.
            ListakontakataFiltrirano(str)
            SQLCommand.CommandText = "SELECT top " & PageSizeKontakti & " * FROM viewKontakti" & str & KontaktSort
            SQLCommand.CommandType = CommandType.Text
            Dim DataAdapter As New SqlDataAdapter(SQLCommand)

            ' Notes and persons belong to the previous contact set, so they are cleared along with
            ' viewKontakti.
            Me.VELLELOR_DatabaseDataSet.tbkBiljeskeKontakti.Clear()
            Me.VELLELOR_DatabaseDataSet.tblOsobeKontakti.Clear()
            Me.VELLELOR_DatabaseDataSet.viewKontakti.Clear()
            DataAdapter.Fill(Me.VELLELOR_DatabaseDataSet.viewKontakti)
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub
    Sub ListakontakataFiltrirano(ByVal str As String)
        ' These defaults are always replaced by one of the branches below.
        Dim qKontakti As String = "SELECT IDkontakta FROM tblKontakti"
        Dim qKont2 As String = "SELECT NazivProjekta FROM tblKontakti"
        If str.Length > 0 Then
            ' Both queries share the filter and KontaktSort, so the key list and the project-name
            ' list line up index by index.
            qKontakti = "SELECT IDkontakta FROM viewKontakti " & str & KontaktSort
            qKont2 = "SELECT NazivProjekta FROM viewKontakti " & str & KontaktSort
        Else
            qKontakti = "SELECT IDkontakta FROM viewKontakti" & KontaktSort
            qKont2 = "SELECT NazivProjekta FROM viewKontakti " & KontaktSort
        End If
        Dim db As New LinqToSqlDataContext
        db.Connection.ConnectionString = My.MySettings.Default.VELLELOR_DatabaseConnectionString

        m_KontaktiListCopyNP.Clear()
        m_KontaktiListCopy.Clear()
        ' Binding is suspended while the navigator's data source is swapped for the new key list.
        bsKontaktiNavigator.SuspendBinding()
        ' The key query is executed twice: once for the navigator's source and once for
        ' m_KontaktiListCopy. Both need IDkontakta convertible to Long.
        bsKontaktiNavigator.DataSource = db.tblKontaktis.Context.ExecuteQuery(Of Long)(qKontakti).ToList
        m_KontaktiListCopy.AddRange(db.tblKontaktis.Context.ExecuteQuery(Of Long)(qKontakti).ToList)
        m_KontaktiListCopyNP.AddRange(db.tblKontaktis.Context.ExecuteQuery(Of String)(qKont2).ToList)
    End Sub
    Sub Listakontakata()
        Dim Offset As Integer
        Using conn As New SqlConnection(My.MySettings.Default.VELLELOR_DatabaseConnectionString)
        Dim SQLCommand As New SqlCommand
        conn.Open()
        SQLCommand.Connection = conn
        SQLCommand.CommandText = "SELECT     IDkontakta, NazivProjekta " & _
             "FROM viewKontakti"
        SQLCommand.CommandType = CommandType.Text
        ' EndExecuteReader below blocks until the asynchronous read completes, so the lists are
        ' fully filled before use.
        Dim result As IAsyncResult = SQLCommand.BeginExecuteReader
        ' The two copy lists are cleared, but m_KontaktiList is only appended to.
        m_KontaktiListCopyNP.Clear()
        m_KontaktiListCopy.Clear()
        Offset = -1
        
        Using reader As SqlDataReader = SQLCommand.EndExecuteReader(result)
            While reader.Read
                Dim naziv As String = String.Format("ID:{0,7} {1}", reader.GetValue(0), reader.GetValue(1))
                ' Each record adds its key to m_KontaktiList and m_KontaktiListCopy and its
                ' project name to m_KontaktiListCopyNP, keeping them parallel.
                m_KontaktiList.Add(reader.GetValue(0))
                m_KontaktiListCopyNP.Add(reader.GetValue(1))
                m_KontaktiListCopy.Add(reader.GetValue(0))
            End While
            reader.Close()

            Try
                Dim KontaktiListaDistinctDB As New LinqToSqlDataContext
                KontaktiListaDistinctDB.Connection.ConnectionString = My.MySettings.Default.VELLELOR_DatabaseConnectionString
                ' Distinct project names come from a separate LINQ to SQL query over the view; the
                ' result is appended to m_KontaktiListaDistinct, which is not cleared first, then
                ' sorted.
                Dim query = _
                    From l In KontaktiListaDistinctDB.viewKontaktis _
                    Where l.NazivProjekta <> Nothing _
                    Order By l.NazivProjekta Ascending _
                    Select l.NazivProjekta
                m_KontaktiListaDistinct.AddRange(query.Distinct.ToArray)
                m_KontaktiListaDistinct.Sort()
            Catch ex As Exception
                ' On failure the message also shows how many names had already been collected.
                MsgBox(ex.Message & vbNewLine & "a" & vbNewLine & CType(m_KontaktiListaDistinct.Count, String))
            End Try
            ' The distinct names feed the project-name filter combo box through
            ' bsKontaktiListDistinct.
            bsKontaktiListDistinct.DataSource = m_KontaktiListaDistinct
            FilterNazivProjektaComboBox.DataSource = bsKontaktiListDistinct
        End Using
        ' The navigator is finally bound to the full key copy list.
        bsKontaktiNavigator.DataSource = m_KontaktiListCopy
        m_KontaktiListaDistinct.Sort()
        End Using

    End Sub
    Private ReadOnly Property bsBiljeskeCurrent() As DataRowView
        Get
            Return CType(bsBiljeske.Current, DataRowView)
        End Get
    End Property
    Private ReadOnly Property bsOsobeKontaktiCurrent() As DataRowView
        Get
            Return CType(bsOsobeKontakti.Current, DataRowView)
        End Get
    End Property

    Private Sub FiltriranjeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltrirajButtonn.Click
        Cursor = anycursor.Cursor
        ' The selected tab decides which filter runs, with the form passed as sender.
        If CType(TabControl.SelectedTab, System.Windows.Forms.TabPage) Is PartneriTabPage Then
            FiltriranjePartnera(Me, e)
        Else
            FiltriranjeKontakti(Me, e)
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub dgvKontakti_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKontakti.RowEnter
        ' RowIndex -1 is the header row and is ignored.
        If e.RowIndex = -1 Then Exit Sub
        ' Converts the grid row on the current page to an absolute navigator position: position
        ' 237 with page size 100 gives page start 200, so row 5 maps to 205.
        bsKontaktiNavigator.Position = Fix(bsKontaktiNavigator.Position / PageSizeKontakti) * PageSizeKontakti + e.RowIndex
    End Sub

    Private Sub dgvKontakti_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvKontakti.DataError
        Try
            ' Handling this event keeps the grid from showing its default error dialog, and Cancel
            ' cancels the operation that failed.
            e.Cancel = True
        Catch ex As Exception

        End Try
    End Sub
End Class
