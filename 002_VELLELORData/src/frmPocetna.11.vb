' This code handles the start form's actions: deleting contacts, contact persons and notes;
' sorting the contact and partner lists through a popup; applying preset contact filters; keeping
' a layout row sized to a panel; and opening help, purchase, code-entry, e-mail and web targets.
' Each deletion follows one pattern: ask for confirmation, build a LINQ to SQL context on the
' connection string from settings, select rows by the key in the first column of the current row,
' mark each one with DeleteOnSubmit, call SubmitChanges, and then update the bound lists. Sortiraj
' creates the shared popup and sort fields. When the Sort control raises Izlaz, sort_izlaz reloads
' either the contact list or the partner list and tries to reselect the row that was current
' before. Every reload here first sets CurrentPage or CurrentPagePartner to -1.
Imports VELLELOR.Legacy
Imports VELLELOR.Legacy.Brojevi
Imports VELLELOR.Legacy.Datumi
Imports VELLELOR.Legacy.SqlWhereExpression
Imports VELLELOR.Legacy.Tekstovi
Imports System.Configuration

Imports Microsoft.VisualBasic.MsgBoxStyle


Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

    'Kratka dispozicija


#Region "Kontakti"

    Private Sub navKontaktiDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKontaktiDelete.Click

        ' Only a Yes answer deletes anything. Any other answer leaves the database and the lists
        ' untouched.
        If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Dim context As New LinqToSqlDataContext()
            ' The connection string is read from settings on every delete and replaces the
            ' context's default connection.
            context.Connection.ConnectionString = My.MySettings.Default.Item("VELLELOR_DatabaseConnectionString").ToString
            ' The key comes from the first column of the current row. The query runs only when the
            ' loop below enumerates it, and each row it returns is marked for deletion.
            Dim query = From l In context.tblKontaktis Where l.IDkontakta = CLng(bsKontaktiCurrent.Item(0)) Select l

            For Each log In query
                context.tblKontaktis.DeleteOnSubmit(log)
            Next

            ' Nothing reaches the database before this call. If it throws, the handler stops
            ' before the lists are reloaded.
            context.SubmitChanges()

            ' The position is saved before the lists and the page are read again without the
            ' deleted contact, as after an add.
            Dim position As Integer = bsKontaktiNavigator.Position
            ' CurrentPage is set to -1 before ListakontakataFiltrirano here and in sort_izlaz, so
            ' the reload does not start from the page that was showing.
            CurrentPage = -1
            ListakontakataFiltrirano(FilterExpr.ToString)
            ' The statistics are recomputed with the current employee filter, the next-contact
            ' date and the day count from DanaSComboBox. CInt throws if that text is not a number.
            StatistikaKontakataCalculate(CLng(FilterDjelatnikComboBox.SelectedValue), FilterDatumSljedecegKontaktaDateTimePickerEx.Datum, CInt(DanaSComboBox.Text))


            ' This clamps the saved position to the shorter list. With 5 rows, deleting the row at
            ' position 4 leaves a count of 4; 4 < 5, so the position becomes 3. Deleting the row
            ' at position 2 leaves it at 2.
            If bsKontaktiNavigator.Count < position + 1 Then
                position = position - 1
            End If
            bsKontaktiNavigator.Position = position
            ' PozicijaKontakta runs after the position is set, so it acts on the row that was just
            ' selected.
            PozicijaKontakta()
        End If
    End Sub
    Private Sub navOsobeKontaktiDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navOsobeKontaktiDelete.Click

        If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Dim context As New LinqToSqlDataContext()
            context.Connection.ConnectionString = My.MySettings.Default.Item("VELLELOR_DatabaseConnectionString").ToString
            ' This is the same delete pattern, keyed on IDpodatka taken from the first column of
            ' the current contact-person row.
            Dim query = From l In context.tblOsobeKontaktis Where l.IDpodatka = CLng(Me.bsOsobeKontaktiCurrent.Item(0)) Select l

            For Each log In query
                context.tblOsobeKontaktis.DeleteOnSubmit(log)
            Next

            context.SubmitChanges()

            ' Unlike the contact delete, this one reloads nothing. The local row is removed from
            ' the binding source, and AcceptChanges then clears the deleted row's pending state in
            ' the dataset.
            bsOsobeKontakti.RemoveCurrent()
            VELLELOR_DatabaseDataSet.viewOsobeKontakti.AcceptChanges()

            ' Adding is allowed only when both Dodavanje and ImaLiPartnerOsobe are true. CInt
            ' turns the result into -1 or 0, which converts back to True or False for Enabled.
            navOsobeKontakti_btnAddNew.Enabled = CInt((Dodavanje) AndAlso (ImaLiPartnerOsobe))
            ' The tooltip is rebuilt from the new enabled state, with the no-partner resource text
            ' passed as the second argument.
            navOsobeKontakti_btnAddNew.ToolTipText = ToolTipovi.ToolTipDodaj(navOsobeKontakti_btnAddNew.Enabled, My.Resources.Jezik.ToolTipDodavanjeNemaPart)

        End If

    End Sub

    Private Sub navKontaktiSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKontaktiSort.Click
        ' True sends sort_izlaz down its contact branch, and the current KontaktSort is handed to
        ' the Sort control as the starting order.
        Sortiraj(True, CType(sender, ToolStripButton), KontaktSort)
    End Sub



    ''' <summary>
    ''' Each call to Sortiraj replaces these WithEvents fields, so only the newest Sort control's
    ''' Izlaz event reaches sort_izlaz.
    ''' </summary>
    Private WithEvents popup As Popup
    Private WithEvents sort As Sort


    Private Sub Sortiraj(ByVal Iskontakt As Boolean, ByVal sender As ToolStripButton, ByVal orderby As String)

        sort = New Sort(Iskontakt, orderby)
        popup = New Popup(sort, sender)
        popup.AnimationSpeed = 16

        popup.Show()
    End Sub

    ''' <summary>
    ''' Izlaz delivers a Boolean that chooses the contact (True) or partner (False) branch, and the
    ''' new order string in e.
    ''' </summary>
    Private Sub sort_izlaz(ByVal sender As Boolean, ByVal e As String) Handles sort.Izlaz

        If sender = True Then

            KontaktSort = e

            ' The current contact's ID is saved before the reload. If the list is empty,
            ' IDkontaktaVrati keeps whatever value it held before.
            If (bsKontakti.Count > 0) Then IDkontaktaVrati = CLng(Me.bsKontaktiCurrent.Item(0))

            CurrentPage = -1

            ListakontakataFiltrirano(FilterExpr.ToString)

            ' The saved ID is looked up in the reloaded, reordered copy list. For example, if it
            ' now sits at index 7, the navigator moves to 7; if it is gone, the navigator moves to
            ' the last row.
            Dim Ind As Integer = m_KontaktiListCopy.IndexOf(IDkontaktaVrati)

            If Ind > -1 Then
                bsKontaktiNavigator.Position = Ind
                PozicijaKontakta()
            Else
                bsKontaktiNavigator.MoveLast()
            End If

        Else

            PartnerSort = e

            ' The partner branch reuses IDkontaktaVrati to hold the current partner's ID.
            If (bsPartner.Count > 0) Then IDkontaktaVrati = CLng(Me.bsPartnerCurrent.Item(0))

            CurrentPagePartner = -1

            ListaParnteraFiltrirano(FilterPartner.ToString())

            ' The lookup uses m_PartnerListNFCopy, so the restored index refers to the partner
            ' list as reloaded with the new PartnerSort.
            Dim Ind2 As Integer = m_PartnerListNFCopy.IndexOf(IDkontaktaVrati)

            If Ind2 > -1 Then
                Me.bsPartnerList.Position = Ind2
                PozicijaPartnera()

            Else
                bsPartnerList.MoveLast()
            End If

        End If

    End Sub


    Private WithEvents maticni As Maticni

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        maticni = New Maticni(maticni.Kako.All, 0, Me.VELLELOR_DatabaseDataSet, Maticni.Tabl.Programi, _IDprogram)
        maticni.BackColor = My.MySettings.Default.BojaPocetna

        popup = New Popup(maticni, CType(sender, ToolStripButton))
        popup.BorderColor = My.Settings.BojaOkvira
        popup.AnimationSpeed = 16

        popup.Show()


    End Sub


#End Region


#Region "Tipke Filteri pored  Djelatnost"
    Private Sub ButtonFilter1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFilter1.Click
        ' Preset 1 keeps only the employee and not-done criteria. It takes the employee from
        ' ComboBox1, clears the other listed filter buttons and leaves fltNeupisaniKButton as it
        ' was, then FiltriranjeKontakti applies the result.
        fltPratiDjelatnikButton.Checked = True
        FilterDjelatnikComboBox.SelectedValue = ComboBox1.SelectedValue
        fltNeobavljeniKButton.Checked = True
        fltNazivProjektaButton.Checked = False
        fltProgramButton.Checked = False
        fltKategorijaButton.Checked = False
        fltPartnerButton.Checked = False
        fltDrzavaButton.Checked = False
        fltDatumBiljButton.Checked = False
        fltBiljeskaButton.Checked = False
        FiltriranjeKontakti(Me, e)
    End Sub

    Private Sub ButtonFilter2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFilter2.Click
        fltPratiDjelatnikButton.Checked = True
        FilterDjelatnikComboBox.SelectedValue = ComboBox2.SelectedValue
        ' Preset 2 mirrors preset 1 but turns on the unrecorded-next-contact filter and leaves
        ' fltNeobavljeniKButton as it was.
        fltNeupisaniKButton.Checked = True
        fltNazivProjektaButton.Checked = False
        fltProgramButton.Checked = False
        fltKategorijaButton.Checked = False
        fltPartnerButton.Checked = False
        fltDrzavaButton.Checked = False
        fltDatumBiljButton.Checked = False
        fltBiljeskaButton.Checked = False
        FiltriranjeKontakti(Me, e)
    End Sub

    Private Sub ButtonFilter3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFilter3.Click
        ' Preset 3 does nothing without a selected employee. Otherwise it clears both status
        ' filters, so only the employee criterion stays on.
        If ComboBox3.SelectedValue Is Nothing Then Exit Sub
        fltPratiDjelatnikButton.Checked = True
        FilterDjelatnikComboBox.SelectedValue = ComboBox3.SelectedValue
        fltNeupisaniKButton.Checked = False
        fltNeobavljeniKButton.Checked = False
        fltNazivProjektaButton.Checked = False
        fltProgramButton.Checked = False
        fltKategorijaButton.Checked = False
        fltPartnerButton.Checked = False
        fltDrzavaButton.Checked = False
        fltDatumBiljButton.Checked = False
        fltBiljeskaButton.Checked = False
        FiltriranjeKontakti(Me, e)
    End Sub

#End Region

#Region "Velicina panela Popuppok1 se prilagođava Tabel Layout panel"
    Private Sub Popuppok1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Popuppok1.SizeChanged

        ' Row 1 follows the panel's height plus 5 when the panel changes size, while the Resize
        ' handler below uses plus 10. The resulting row height therefore depends on which event
        ' fired last.
        TableLayoutPanel1.RowStyles.Item(1).Height = Popuppok1.Height + 5

    End Sub

    Private Sub frmPocetna_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ClientSizeChanged
    End Sub

    Private Sub TableLayoutPanel1_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableLayoutPanel1.ClientSizeChanged


    End Sub

    Private Sub TableLayoutPanel1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableLayoutPanel1.Resize
        TableLayoutPanel1.RowStyles.Item(1).Height = Popuppok1.Height + 10

    End Sub

#End Region

    Private Sub IToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IToolStripMenuItem.Click
        ' These two menu items are kept opposite: clicking either one sets the other to the
        ' inverse of its own checked state.
        ProjToolStripMenuItem.Checked = Not IToolStripMenuItem.Checked
    End Sub

    Private Sub ProjToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProjToolStripMenuItem.Click
        IToolStripMenuItem.Checked = Not ProjToolStripMenuItem.Checked
    End Sub

    Private Sub ImenikKontaktosobaMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImenikKontaktosobaMenuItem1.Click

    End Sub

#Region "Menu Biljeske"

    Private Sub lbxBiljeske_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbxBiljeske.SelectedIndexChanged

    End Sub

    Private Sub FilterProgramComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterProgramComboBox.SelectedIndexChanged


    End Sub

    Private Sub navBiljeskeDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navBiljeskeDelete.Click

        If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Dim context As New LinqToSqlDataContext()
            context.Connection.ConnectionString = My.MySettings.Default.Item("VELLELOR_DatabaseConnectionString").ToString
            Dim query = From l In context.tbkBiljeskeKontaktis Where l.ID_BiljeskaKontakta = CLng(bsBiljeskeCurrent.Item(0)) Select l

            For Each log In query
                context.tbkBiljeskeKontaktis.DeleteOnSubmit(log)
            Next

            context.SubmitChanges()

            bsBiljeske.RemoveCurrent()
            VELLELOR_DatabaseDataSet.ViewBiljeske.AcceptChanges()

        End If
    End Sub
#End Region

#Region "Gradients"

    Private Sub gbxDjelatnost_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles gbxDjelatnost.Paint

    End Sub


    Private Sub PomocMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PomocMenuItem.Click

    End Sub

#End Region

#Region "Menu u fltDSKButton_Click"
    Private Sub fltDSKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fltDSKButton.Click


    End Sub


#End Region

    Private Sub OProgramuMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OProgramuMenuItem.Click
        Dim NewO As New frmOProgramu
        NewO.Show()

    End Sub

    Private Sub Pomoc1MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pomoc1MenuItem.Click
        Try

            Dim Config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            Dim path As String = Config.FilePath
            ' The Windows three-letter language name HRV, which is Croatian, selects the hr help
            ' subfolder; any other culture gets the default help.
            If My.Resources.Jezik.Culture.ThreeLetterWindowsLanguageName = "HRV" Then
                path = Replace(path, "vellelor.data.exe.config", "Help\hr\VELLELOR_Help.htm", Compare:=CompareMethod.Text)
            Else
                path = Replace(path, "vellelor.data.exe.config", "Help\VELLELOR_Help.htm", Compare:=CompareMethod.Text)
            End If

            path = path.Replace("\", "/")
            path = "file://" & path
            WinAPI.ShellExecute(path)


        Catch ex As Exception
            ' Any failure while building or opening the path is shown to the user and not
            ' rethrown.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    ToolStripButton1.Click, ToolStripButton2.Click
        ' The form shows anycursor's cursor while RefreshPodadke reloads the data, and returns to
        ' the default cursor afterwards. Both toolbar buttons share this handler.
        Me.Cursor = anycursor.Cursor
        RefreshPodadke()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ListBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.MouseEnter
    End Sub

    Private Sub ListBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.MouseHover
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
    End Sub

#Region "Bez veze projekti"

    Private Sub OpenContextMenuStrip_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenContextMenuStrip.Opening

    End Sub


    Private Sub OpenEmailContextMenuStrip_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenEmailContextMenuStrip.Opening

    End Sub

#End Region

    ''' <summary>
    ''' Pozovi web app zadan u registry
    ''' (moze biti na koliko god mjesta LOCAL MACHINE i CURRENT USE)
    ''' </summary>
    ''' <param name="publisher">ime publishera zadano u registry</param>
    ''' <param name="appName">ime app zadano u registry</param>
    ''' <param name="appVer">ime verzije zadano u registry</param>
    ''' <remarks></remarks>
    Public Function regGetBuyURL(ByVal publisher As String, ByVal appName As String, ByVal appVer As String) As String
        ' The value is looked up under the local machine hive first and under the current user
        ' hive only if that lookup gives Nothing. If neither holds BuyURL, Nothing is returned.
        Dim buyURL As String = Nothing
        Dim regSubKey As String

        regSubKey = "\SOFTWARE\Digital River\SoftwarePassport\" & publisher & "\" & appName & "\" & appVer

        buyURL = CStr(My.Computer.Registry.GetValue(("HKEY_LOCAL_MACHINE" & regSubKey), "BuyURL", Nothing))
        If (buyURL Is Nothing) Then _
            buyURL = CStr(My.Computer.Registry.GetValue(("HKEY_CURRENT_USER" & regSubKey), "BuyURL", Nothing))

        Return buyURL

    End Function

    Private Sub BuyProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyProgramToolStripMenuItem.Click

        ' If DrugaVerzija is false, the in-app purchase form opens with the user's full name.
        ' Otherwise the purchase address comes from the registry, falling back to a fixed address,
        ' and opens through the shell.
        If Not DrugaVerzija Then
            Dim ff As New frmBuy(m_UserFullName)
            ff.ShowDialog()
        Else
            Dim buyUrl As Object = regGetBuyURL("VALVAVIA Business Solutions Ltd.", "VALVAVIA Business Contact Manager 7", "0")
            If buyUrl Is Nothing Then buyUrl = "www.valvavia.example/VELLELOR_files/kupi.asp"
            WinAPI.ShellExecute(buyUrl)
        End If

    End Sub

    Private Sub IalredyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IalredyToolStripMenuItem.Click
        Dim ff As New frmUpisKoda
        ff.ShowDialog()
    End Sub

    Private Sub ClientKodToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientKodToolStripMenuItem.Click

        Dim ff As New frmClient(StatusStrip1)
        ff.ShowDialog()

    End Sub


    Private Sub OpenEmailMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenEmailMenu.Click

        Dim emailAdd As String = Nothing

        ' SourceControl tells which of the three e-mail boxes opened the context menu, and that
        ' box's text gets a mailto: prefix so the shell opens a mail client.
        If Me.OpenEmailContextMenuStrip.SourceControl.Equals(txtOsobaEmail) Then
            emailAdd = "mailto:" & Me.txtOsobaEmail.Text
        ElseIf Me.OpenEmailContextMenuStrip.SourceControl.Equals(txtEmail) Then
            emailAdd = "mailto:" & Me.txtEmail.Text
        ElseIf Me.OpenEmailContextMenuStrip.SourceControl.Equals(txtPKEmail) Then
            emailAdd = "mailto:" & Me.txtPKEmail.Text
        End If

        WinAPI.ShellExecute(emailAdd)

    End Sub

    Private Sub OpeMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenMenu.Click
        ' The web field's text is passed unchanged to the shell, which opens it with the
        ' associated program.
        WinAPI.ShellExecute(Me.txtWeb.Text)
    End Sub

    Private Sub dgvKontakti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKontakti.CellDoubleClick
        ' Despite its name, this handler is bound to CellDoubleClick: double-clicking a contact
        ' row switches to the contact detail tab.
        TabControl1.SelectTab(tbpKontakti)

    End Sub

    Private Sub fltProgramPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles fltProgramPanel.Paint

    End Sub

    ''' <summary>
    ''' The values are Short and numbered from 0 in declaration order, so inserting or reordering
    ''' members changes the value of every member after that point.
    ''' </summary>
    Enum FilteriKontakti As Short
        ID
        NazivProjekta
        Program
        Kategorija
        DatumZadnjegKontakta
        DatumSljedecegKontakta
        PratiDjelatnik
        Partner
        Drzava
        Grad
        PostanskiBroj
        DatumBiljeske
        Biljeska
        NeupisanSljedeciKontakt
        NeobavljenKontakt
    End Enum

    ''' <summary>
    ''' Na svim formama sam napravio enum Tab
    ''' sa svim mogucim tabovima koji se vrte na tom formu
    ''' </summary>
    ''' <remarks></remarks>
    Enum Tabovi As Integer
        ''' <summary>
        ''' The members number from 0, in the order SlijedeKontakti, Kontakti, Partneri, Ostalo.
        ''' </summary>
        SlijedeKontakti
        Kontakti
        Partneri
        Ostalo
    End Enum


    ''' <summary>
    ''' Da li se unose novi (addNew) ili edita se.
    ''' </summary>
    ''' <remarks></remarks>
    Enum Kako As Integer
        ''' <summary>
        ''' AddNew is 0, Edit is 1 and All is 2, which is the mode passed to Maticni elsewhere in
        ''' this code.
        ''' </summary>
        AddNew
        Edit
        All
    End Enum


    Enum SearchPartner
        ''' <summary>
        ''' The members number from 0 in declaration order, pairing each of two search fields with a
        ''' starts-with variant and a second variant.
        ''' </summary>
        TvrtkaStartWith
        TvrtkaKonteins
        PrezimeStartWith
        PrezimeKonteins
    End Enum

End Class
