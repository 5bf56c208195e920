' Handles the partner list on the main form. It enables the partner Edit and Delete buttons from
' the current row, the user's rights and any linked contacts. It builds the report selection
' formula and its printable description from the active filter buttons. It also searches the
' partner list by company name or contact surname: each search reads the 1-based position in
' navPartner_txtPosition, looks forward from it with wrap-around, writes the found position back
' and calls PozicijaPartnera. The edit and add handlers open FormPartner modally, then rebuild the
' filtered list with ListaParnteraFiltrirano before looking up the edited or added partner in it.
Imports System.Text
Imports System.Data.SqlClient
Imports System.Data.Objects
Imports VELLELOR.Data.LinqToSqlDataContext
Imports System.Data.Objects.DataClasses
Imports System.Data.Linq.Provider
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common

Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

#Region " Varijable i svojstva "
#Region " Varijable failova "
#End Region

#Region " Varijable Forme "
    'Vremenana varijable
#End Region

#End Region

#Region " Varijable baze Obrazac "
#End Region

#Region " Kontrole "
    ''' <summary>
    ''' When checked, this button adds the Obrt condition in FiltriranjePartneraReport.
    ''' </summary>
    Public WithEvents btnFilterObrt As Kontrole.ButtonFilter
#End Region

#Region "Bindings"

#Region " Current Changed "
    ' A city list made while its country list was empty stays empty under Mono (a new
    ' installation's first country); the country list is read again once it has a row.
    Private Sub fDrzavaBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles fDrzavaBindingSource.ListChanged, fDrzavaPBindingSource.ListChanged
        ' Each country source is paired with its own city source, so the check looks at the city
        ' source that belongs to the sender.
        Dim gradovi As BindingSource = If(sender Is fDrzavaBindingSource, fGradBindingSource, fGradPBindingSource)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Not TypeOf gradovi.List Is DataView Then CType(sender, BindingSource).ResetBindings(False)
    End Sub

    Private Sub bsPartner_CurrentItemChanged(sender As System.Object, e As System.EventArgs) Handles bsPartner.CurrentItemChanged
        LoadPartnerOsobe()

        ' Edit needs at least one partner, and the Izmjene right or the current ID in _ID_Partner.
        navPartnerEdit.Enabled = If(bsPartner.Count = 0 OrElse (Not Izmjene And Not JeLiNoviIDPARTNER), False, True)
        navPartnerEdit.ToolTipText = ToolTipovi.ToolTipEdit(navPartnerEdit.Enabled)

        ' Delete needs a partner with no linked contacts, and the Brisanje right or the ID in
        ' _ID_Partner. An empty list fails the first check.
        navPartnerDelete.Enabled = If(Not PartnerConstraint() OrElse (Not Brisanje And Not JeLiNoviIDPARTNER), False, True)
        navPartnerDelete.ToolTipText = ToolTipovi(bsPartner.Count, navPartnerDelete.Enabled)
    End Sub

    ''' <summary>
    ''' Returns True only when the current partner has no contacts in viewKontakti and the loaded
    ''' viewKontaktOsobaPartner table is empty. An empty list returns False. The ID is the current
    ''' row's: txtIDPartnera shows it only after the current-changed handlers have run.
    ''' </summary>
    Private Function PartnerConstraint() As Boolean
        Dim red As DataRowView = Tekuci(bsPartner)
        If red Is Nothing Then Return False

        ' A new data context is made on each call, so the contact count is read from the database
        ' at call time rather than from the loaded dataset.
        Dim db2 As New LinqToSqlDataContext(My.Settings.VELLELOR_DatabaseConnectionString)

        ' The query is deferred: it is sent to the database only when Count is read on the next
        ' line.
        Dim gf = From l In db2.viewKontaktis Where l.PartnerID = CDbl(red("ID_Partner")) Select l.IDkontakta

        If gf.Count > 0 Then Return False
        ' This second check reads the locally loaded table, not the database; in
        ' bsPartner_CurrentItemChanged it runs after LoadPartnerOsobe.
        If VELLELOR_DatabaseDataSet.viewKontaktOsobaPartner.Count > 0 Then Return False

        Return True
    End Function

#End Region

#End Region

    ''' <summary>
    ''' True when the current row's first column (the partner ID) is in _ID_Partner; this lets Edit
    ''' and Delete stay enabled without the Izmjene or Brisanje rights.
    ''' </summary>
    Public ReadOnly Property JeLiNoviIDPARTNER As Boolean
        Get
            ' Guards the empty list, where bsPartner.Current is Nothing and Item(0) would fail.
            If bsPartner.Count < 1 Then Return False
            Return _ID_Partner.Contains(bsPartnerCurrent.Item(0))
        End Get
    End Property

    Private ReadOnly Property bsPartnerCurrent As DataRowView
        Get
            ' DirectCast gives Nothing when there is no current item and throws if the current
            ' item is not a DataRowView.
            Return DirectCast(bsPartner.Current, DataRowView)
        End Get
    End Property

#Region " Filtriranje "
    ''' <summary>
    ''' Rebuilds FilterReport, a selection formula of {table.field} conditions joined with AND, and
    ''' FilterPartnerReportString, its readable description. Conditions go in a fixed order with the
    ''' ID first, and only the first one appended has no AND prefix.
    ''' </summary>
    Private Sub FiltriranjePartneraReport()
        Try

            ' Both builders are emptied in place before rebuilding, so no condition from an
            ' earlier call remains.
            FilterReport.Remove(0, FilterReport.Length)
            FilterPartnerReportString.Remove(0, FilterPartnerReportString.Length)
            frs = 0 'Filter Row Synchronic broji koji uvjet je upisan u FilterReport radi ispisa u izvjestaj

            If btnFilterIDPartnera.Checked Then 'ID Partnera
                Dim VELLELOR_DatabaseDataSetcurrent = DirectCast(bsPartner.Current, DataRowView)
                ' The ID condition is always the first one appended, so it never needs an AND
                ' prefix.
                FilterReport.Append("{tblPartner.ID_Partner} = " + VELLELOR_DatabaseDataSetcurrent.Item(0).ToString)
                FilterPartnerReportString.Append(My.Resources.Jezik.IDPartnera + " = " + VELLELOR_DatabaseDataSetcurrent.Item(0).ToString)
            End If

            If btnFilterDjelatnost.Checked And FilterDjelatnostPComboBox.Text.Length > 0 Then
                ' IIf builds both strings and takes the one with a leading AND only if a condition
                ' already exists. Example: ID filter on for partner 12 plus activity 3 gives
                ' {tblPartner.ID_Partner} = 12 AND {tblDjelatnost.ID_Djelatnost} = 3.
                FilterReport.Append(IIf(FilterReport.Length < 1, "{tblDjelatnost.ID_Djelatnost} = " & Me.FilterDjelatnostPComboBox.SelectedValue, " AND {tblDjelatnost.ID_Djelatnost} = " & Me.FilterDjelatnostPComboBox.SelectedValue))
                ' The separator is the literal text quote, + chrw(13) +, quote, so that inside a
                ' quoted report formula string each condition prints on its own line. Both
                ' statements belong to the single-line If, so frs grows only when a separator is
                ' added.
                If FilterPartnerReportString.Length > 0 Then FilterPartnerReportString.Append(""" " & "+ chrw(13)" & " + """) : frs += 1
                FilterPartnerReportString.Append(My.Resources.Jezik.Djelatnost & " = " & Me.FilterDjelatnostPComboBox.Text)
            End If

            If btnFilterDrzava.Checked And FilterDrzavaPComboBox.Text.Length > 0 Then
                FilterReport.Append(IIf(FilterReport.Length < 1, "{tblDrzava.ID_Drzava} = " & Me.FilterDrzavaPComboBox.SelectedValue, " AND {tblDrzava.ID_Drzava} = " & Me.FilterDrzavaPComboBox.SelectedValue))
                If FilterPartnerReportString.Length > 0 Then FilterPartnerReportString.Append(""" " & "+ chrw(13)" & " + """) : frs += 1
                FilterPartnerReportString.Append(My.Resources.Jezik.Drzava & " = " & FilterDrzavaPComboBox.Text)

                ' City and postal code are only read inside the country branch, so they are
                ' ignored unless a country is filtered. Because the country condition always
                ' precedes them, they always get the AND prefix and the separator.
                If btnFilterGrad.Checked And Me.FilterGradPComboBox.Text.Length > 0 Then
                    FilterReport.Append(" AND {tblGrad.ID_Grad} = " & Me.FilterGradPComboBox.SelectedValue)
                    FilterPartnerReportString.Append(""" " & "+ chrw(13)" & " + """)
                    FilterPartnerReportString.Append(My.Resources.Jezik.Grad & " = " & Me.FilterGradPComboBox.Text) : frs += 1
                End If

                If btnFilterPostBroj.Checked And Me.FilterPostanskiBrojPTextBox.TextLength > 0 Then
                    ' Single quotes are doubled so the typed postal code stays inside the quoted
                    ' LIKE pattern; the text is otherwise used as typed.
                    FilterReport.Append(" AND {tblPartner.PostanskiBroj} LIKE '" & Me.FilterPostanskiBrojPTextBox.Text.Replace("'", "''") & "'")
                    FilterPartnerReportString.Append(""" " & "+ chrw(13)" & " + """)
                    FilterPartnerReportString.Append(My.Resources.Jezik.PostanskiBroj & " = " & Me.FilterPostanskiBrojPTextBox.Text) : frs += 1
                End If
            End If

            If btnFilterKupac.Checked Then 'Kupac
                ' Concatenating the Boolean Checked value writes True or False into the formula.
                FilterReport.Append(IIf(FilterReport.Length < 1, "{tblPartner.Kupac} = " & Me.FilterKupacCheckBox.Checked, " AND {tblPartner.Kupac} = " & Me.FilterKupacCheckBox.Checked))
                If FilterPartnerReportString.Length > 0 Then FilterPartnerReportString.Append(""" " & "+ chrw(13)" & " + """) : frs += 1
                FilterPartnerReportString.Append(IIf(Me.FilterKupacCheckBox.Checked = True, My.Resources.Jezik.Kupac & " = " & My.Resources.Jezik.TrueString, My.Resources.Jezik.Kupac & " = " & My.Resources.Jezik.FalseString))
            End If

            If btnFilterDobavljac.Checked Then 'dobavljac
                FilterReport.Append(IIf(FilterReport.Length < 1, "{tblPartner.Dobavljac} = " & Me.FilterDobavljacCheckBox.Checked, " AND {tblPartner.Dobavljac} = " & Me.FilterDobavljacCheckBox.Checked))
                If FilterPartnerReportString.Length > 0 Then FilterPartnerReportString.Append(""" " & "+ chrw(13)" & " + """) : frs += 1
                FilterPartnerReportString.Append(IIf(Me.FilterDobavljacCheckBox.Checked = True, My.Resources.Jezik.Dobavljac & " = " & My.Resources.Jezik.TrueString, My.Resources.Jezik.Dobavljac & " = " & My.Resources.Jezik.FalseString))
            End If

            If btnFilterObrt.Checked Then 'obrt
                FilterReport.Append(IIf(FilterReport.Length < 1, "{tblPartner.Obrt} = " & Me.FilterObrtCheckBox.Checked, " AND {tblPartner.Obrt} = " & Me.FilterObrtCheckBox.Checked))
                If FilterPartnerReportString.Length > 0 Then FilterPartnerReportString.Append(""" " & "+ chrw(13)" & " + """) : frs += 1
                FilterPartnerReportString.Append(IIf(Me.FilterObrtCheckBox.Checked = True, My.Resources.Jezik.Obrt & " = " & My.Resources.Jezik.TrueString, My.Resources.Jezik.Obrt & " = " & My.Resources.Jezik.FalseString))
            End If

        Catch ex As Exception
            ' An error is only shown in a message box; the builders keep whatever was appended
            ' before it.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub
#End Region

#Region " Navigacija Partner "

    ''' <summary>
    ''' Fills ss with the IDs of partners that have a contact with a matching surname, and sss with
    ''' the sorted positions of those partners in m_PartnerListNFCopy; navPartnerSearch then steps
    ''' through sss.
    ''' </summary>
    Public Sub osoba(ByVal prezime As String)
        ss.Clear()
        sss.Clear()

        Dim db2 As New LinqToSqlDataContext(My.Settings.VELLELOR_DatabaseConnectionString)

        Dim partneri As IQueryable(Of Long)
        If navPartner_PrezimeStartswith.Checked Then
            ' LINQ to SQL turns StartsWith and Contains into LIKE comparisons, so letter case is
            ' handled by the database collation.
            partneri = From red In db2.tblPartnerKontaktOsobas Where red.Prezime.StartsWith(prezime) Select red.ID_Partner
        Else
            partneri = From red In db2.tblPartnerKontaktOsobas Where red.Prezime.Contains(prezime) Select red.ID_Partner
        End If

        ss.AddRange(partneri.ToArray)

        ' IDs missing from m_PartnerListNFCopy give IndexOf -1 and are skipped. A partner with
        ' several matching contacts is added once per contact, which does not change which
        ' position is found next.
        For i As Integer = 0 To partneri.Count - 1
            If m_PartnerListNFCopy.IndexOf(ss.Item(i)) > -1 Then
                sss.Add(m_PartnerListNFCopy.IndexOf(ss.Item(i)))
            End If
        Next
        ' Sorting lets navPartnerSearch take the first position after the current one as the next
        ' match.
        sss.Sort()
    End Sub

    ''' <summary>
    ''' Maps the checked menu items to a search mode: 0 company starts with, 1 company contains, 2
    ''' surname starts with, 3 surname contains.
    ''' </summary>
    Public Sub partnerSearch()
        Dim searchkako = 0
        If navPartner_SearchPrezime.Checked Then
            If navPartner_PrezimeStartswith.Checked Then
                searchkako = 2
            Else
                searchkako = 3
            End If
        ElseIf navPartner_TvrtkaStartsWith.Checked Then
            searchkako = 0
        Else
            searchkako = 1
        End If
        navPartnerSearch(searchkako)
    End Sub

    Private Sub navPartner_txtTrazilica_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles navPartner_txtTrazilica.KeyUp
        If e.KeyCode = Keys.Enter Then partnerSearch()
    End Sub

    ''' <summary>
    ''' Leaving the box also searches, and every search starts after the current position, so
    ''' leaving after an Enter search moves on to the next match.
    ''' </summary>
    Private Sub navPartner_Search_Click(sender As System.Object, e As System.EventArgs) Handles navPartner_txtTrazilica.Leave, navPartner_btnSearch.ButtonClick
        partnerSearch()
    End Sub

    ''' <summary>
    ''' Keeps the field choice (surname or company) and each match-type pair mutually exclusive,
    ''' then searches at once. Choosing only a field keeps that field's current match type.
    ''' </summary>
    Private Sub navPartner_SearchPrezime_Click(sender As System.Object, e As System.EventArgs) Handles navPartner_SearchPrezime.Click, navPartner_PrezimeStartswith.Click, navPartner_PrezimeKonteins.Click, navPartner_SearchTvrtka.Click, navPartner_TvrtkaStartsWith.Click, navPartner_TvrtkaKonteins.Click
        Dim cbt = DirectCast(sender, System.Windows.Forms.ToolStripMenuItem)

        Dim searchkako = 0
        Select Case cbt.Name
            Case navPartner_SearchPrezime.Name
                navPartner_SearchPrezime.Checked = True
                navPartner_SearchTvrtka.Checked = False

                If navPartner_PrezimeStartswith.Checked Then
                    searchkako = 2
                Else
                    searchkako = 3
                End If
            Case navPartner_PrezimeStartswith.Name
                navPartner_SearchPrezime.Checked = True
                navPartner_SearchTvrtka.Checked = False
                navPartner_PrezimeStartswith.Checked = True
                navPartner_PrezimeKonteins.Checked = False
                searchkako = 2
            Case navPartner_PrezimeKonteins.Name
                navPartner_SearchPrezime.Checked = True
                navPartner_SearchTvrtka.Checked = False
                navPartner_PrezimeStartswith.Checked = False
                navPartner_PrezimeKonteins.Checked = True
                searchkako = 3
            Case navPartner_SearchTvrtka.Name
                navPartner_SearchPrezime.Checked = False
                navPartner_SearchTvrtka.Checked = True

                If navPartner_TvrtkaStartsWith.Checked Then
                    searchkako = 0
                Else
                    searchkako = 1
                End If
            Case navPartner_TvrtkaStartsWith.Name
                navPartner_SearchPrezime.Checked = False
                navPartner_SearchTvrtka.Checked = True
                navPartner_TvrtkaStartsWith.Checked = True
                navPartner_TvrtkaKonteins.Checked = False
                searchkako = 0
            Case navPartner_TvrtkaKonteins.Name
                navPartner_SearchPrezime.Checked = False
                navPartner_SearchTvrtka.Checked = True
                navPartner_TvrtkaStartsWith.Checked = False
                navPartner_TvrtkaKonteins.Checked = True
                searchkako = 1
        End Select
        navPartnerSearch(searchkako)
    End Sub

    ''' <summary>
    ''' Searches from the partner after the current one to the end, then from the start up to and
    ''' including the current one, so repeated searches cycle through every match.
    ''' </summary>
    Private Sub navPartnerSearch(ByVal searchkako As Integer)
        Try
            Dim trazilica As String
            Dim d0 As String

            ' The position text is 1-based, so d is zero-based. Non-numeric text makes CLng throw
            ' into the Catch, and position 0 returns at once.
            Dim d As Long = CLng(navPartner_txtPosition.Text) - 1
            If d < 0 Then Return
            trazilica = navPartner_txtTrazilica.Text.Trim(" "c).ToLower
            If trazilica = "" Then Return
            Dim i As Integer
            Dim k As Integer
            Select Case searchkako
                ' Modes 0 and 1 search company names. Whether a Contains match counts comes from
                ' navPartner_TvrtkaKonteins.Checked, not from the mode. Example: with 10 entries
                ' and position 4 (d = 3), items 4 to 9 are checked, then items 0 to 3.
                Case Is <= 1 ' search Tvrtka
                    If d < m_PartnerListCopy.Count - 1 Then
                        For i = d + 1 To m_PartnerListCopy.Count - 1
                            d0 = m_PartnerListCopy.Item(i).ToString.ToLower
                            If d0.StartsWith(trazilica) Then
                                navPartner_txtPosition.Text = i + 1 : PozicijaPartnera() : Return
                            ElseIf (navPartner_TvrtkaKonteins.Checked And d0.Contains(trazilica)) Then
                                navPartner_txtPosition.Text = i + 1 : PozicijaPartnera() : Return
                            End If
                        Next

                        For k = 0 To d
                            d0 = m_PartnerListCopy.Item(k).ToString.ToLower
                            If d0.StartsWith(trazilica) Then
                                navPartner_txtPosition.Text = k + 1 : PozicijaPartnera() : Return
                            ElseIf (navPartner_TvrtkaKonteins.Checked And d0.Contains(trazilica)) Then
                                navPartner_txtPosition.Text = k + 1 : PozicijaPartnera() : Return
                            End If
                        Next
                        Return
                    Else
                        ' When the current item is the last one, nothing follows it, so the whole
                        ' list is scanned from the start.
                        For k = 0 To m_PartnerListCopy.Count - 1
                            d0 = m_PartnerListCopy.Item(k).ToString.ToLower
                            If d0.StartsWith(trazilica) Then
                                navPartner_txtPosition.Text = k + 1 : PozicijaPartnera() : Return
                            ElseIf navPartner_TvrtkaKonteins.Checked And d0.Contains(trazilica) Then
                                navPartner_txtPosition.Text = k + 1 : PozicijaPartnera() : Return
                            End If
                        Next
                        Return
                    End If
                Case Else  ' search Osoba
                    osoba(trazilica)

                    ' With no surname match, the position stays unchanged.
                    If sss.Count < 1 Then Return

                    ' Takes the first sorted position greater than d; if there is none, d becomes
                    ' -1 so the next pass returns the first entry. Example: with sss = 2, 7, 15, d
                    ' = 7 gives 15 (shown as 16), and d = 15 wraps to 2 (shown as 3). The loop
                    ' ends because sss is not empty.
                    Do
                        For i = 0 To sss.Count - 1
                            If d < sss.Item(i) Then
                                navPartner_txtPosition.Text = sss.Item(i) + 1
                                PozicijaPartnera()
                                Return
                            End If
                        Next
                        d = -1
                    Loop
            End Select

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "PartnerBidingNavigatorButton_Click")
        End Try
    End Sub

#Region "Nav Edit add Delete"

#Region "Edit"

    ''' <summary>
    ''' Opens FormPartner in mode 1 for the current partner's ID. Afterwards it rebuilds the
    ''' filtered list, returns to that partner and tries to reselect the previous contact.
    ''' </summary>
    Private Sub navPartnerEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navPartnerEdit.Click
        If bsPartner.Count < 1 Then Return
        Dim pozicija As Integer = bsPartner.Position

        Me.Cursor = anycursor.Cursor
        Dim FormPartner As New FormPartner(1, Me.VELLELOR_DatabaseDataSet, bsPartnerCurrent.Item(0), 0, _
                                           StatusStrip1)
        ' The ID is read before the dialog so the partner can be found again in the rebuilt list.
        Dim IDPARTNERA As Long = CLng(txtIDPartnera.Text)
        FormPartner.ShowDialog()

        Dim db2 As New LinqToSqlDataContext(My.Settings.VELLELOR_DatabaseConnectionString)
        Dim gk = From couatbad In db2.viewAdresarPartnera1s Where couatbad.ID_Partner = IDPARTNERA Select couatbad
        ' ListBox2 stops redrawing while the list is rebuilt and repositioned.
        ListBox2.BeginUpdate()
        ListaParnteraFiltrirano(FilterPartner.ToString)
        ' If the edited partner no longer passes the filter, d is -1 and the position text becomes
        ' 0.
        Dim d As Integer = m_PartnerListNFCopy.IndexOf(IDPARTNERA)
        CurrentPagePartner = -4
        navPartner_txtPosition.Text = d + 1
        PozicijaPartnera()
        ' Converts the list index to an index within the current page. Example: d = 57,
        ' CurrentPagePartner 3 and PageSizePartner 25 give 57 - 50 = 7.
        bsPartner.Position = d - (CurrentPagePartner - 1) * PageSizePartner

        ListBox2.EndUpdate()

        Try
            ' The contact ID is captured before prov() so the same contact can be selected again.
            ' Find returns -1 when that contact is gone, and any exception in this block is
            ' ignored.
            Dim idkontakt As Long = CLng(bsKontaktiCurrent.Item("idkontakta"))
            Dim db3 = New LinqToSqlDataContext(My.Settings.VELLELOR_DatabaseConnectionString)

            prov()

            bsKontakti.Position = bsKontakti.Find("idkontakta", idkontakt)

        Catch ex As Exception
        End Try
        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "AddNew"
    ''' <summary>
    ''' Opens FormPartner in mode 0 with ID 0, then rebuilds the filtered list. It moves to the
    ''' partner whose ID is in PartnerListID only if that partner passes the filter; otherwise the
    ''' position is unchanged.
    ''' </summary>
    Private Sub navPartnerAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navPartnerAddNew.Click
        Me.Cursor = anycursor.Cursor
        Dim FormPartner As New FormPartner(0, Me.VELLELOR_DatabaseDataSet, 0, 0, _
                                           StatusStrip1)
        FormPartner.ShowDialog()

        ListaParnteraFiltrirano(FilterPartner.ToString)
        If m_PartnerListNFCopy.IndexOf(CLng(PartnerListID)) > -1 Then
            navPartner_txtPosition.Text = m_PartnerListNFCopy.IndexOf(CLng(PartnerListID)) + 1
            CurrentPagePartner = -1
            PozicijaPartnera()
        End If

        Me.Cursor = Cursors.Default
    End Sub
#End Region

#End Region
#End Region
End Class
