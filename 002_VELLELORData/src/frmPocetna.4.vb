' Loads the main form's data and turns contact counts into the statistics labels. UcitajPodatke
' binds three text boxes through format handlers and fills the dataset's lookup tables and lists
' while load notifications are suspended. It then runs six COUNT queries against SQL Server to set
' the paging and counter fields, and finally sets the grid headers from the Jezik resources.
' StatistikaKontakataCalculate reads counts from other members of the form and writes them as
' "count/total" text for all contacts and for one employee, with a caption naming the period. Both
' work on shared form state: the binding sources, the dataset and the count fields.
Imports System.Data.SqlClient

Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

#Region "Prirpema za rad"


#End Region

#Region "Uƒçitavanje"

    ''' <summary>
    ''' With the defaults, dat is the earliest Date value and datkr is 7, so the period runs from
    ''' dat to seven days later. djel defaults to -1 and is passed on unchanged to every
    ''' per-employee member.
    ''' </summary>
    Private Sub StatistikaKontakataCalculate(Optional ByVal djel As Long = -1, Optional ByVal dat As Date = #12:00:00 AM#, Optional ByVal datkr As Integer = 7)

        Dim oUk As Integer, oDjel As Integer
        ' Svi is the denominator for all three overall labels; each label reads as part/total, for
        ' example 4/120.
        oUk = Me.Svi
        Me.lblSKSviNeob.Text = SviNeobavljeni & "/" & oUk
        Me.lblSKSviNepl.Text = SviNeupisani & "/" & oUk
        Me.lblSKSviKont.Text = Me.Sviuperiodu(dat, datkr) & "/" & oUk

        ' The per-employee total comes from Djelatnik(djel) and is the denominator for the next
        ' three labels.
        oDjel = Me.Djelatnik(djel)
        Me.lblSKDjelNeob.Text = Me.DjelatnikNeobavljeni(djel) & "/" & oDjel
        Me.lblSKDjelNepl.Text = Me.DjelatnikNeupisani(djel) & "/" & oDjel
        Me.lblSKDjelKont.Text = Me.Djelatnikuperiodu(djel, dat, datkr) & "/" & oDjel

        ' The date range is shown only while fltDSKButton is checked, and only the date parts of
        ' dat and dat plus datkr appear. With datkr 7 the range ends a week after dat.
        Me.lblSKPeriod.Text = IIf(Me.fltDSKButton.Checked, My.Resources.Jezik.SlijedeKontakti & vbLf & "" & dat.Date & "-" & dat.AddDays(datkr).Date, My.Resources.Jezik.Kontakti)
        Me.lblSKDjelatnik.Text = IIf(Me.fltPratiDjelatnikButton.Checked, Me.FilterDjelatnikComboBox.Text, My.Resources.Jezik.SviDjelatnici)
        DjelatniciNeobavljeni()
        ' The tooltip follows the same checked state as the period caption, so both describe the
        ' same date range.
        Me.ToolTip.SetToolTip(Me.ComboBox3, IIf(Me.fltDSKButton.Checked, My.Resources.Jezik.ToolTipFiltrDjel & " " & My.Resources.Jezik.ToolTipFiltrDjelPeriod & " " & dat.Date & "-" & dat.AddDays(datkr).Date, My.Resources.Jezik.ToolTipFiltrDjel))
    End Sub


    Private Sub UcitajPodatke()

        ' The Format handlers change only the displayed text, and the bound fields are never
        ' rewritten from these boxes (Mono's validation would fail to read that text back and keep
        ' the form from closing).
        Dim b1 As New Binding("Text", Me.bsKontakti, "DatumSljedecegKontakta", False, DataSourceUpdateMode.Never)
        AddHandler b1.Format, AddressOf KontaktDanado
        Me.txtDanaDo.DataBindings.Add(b1)
        Dim b2 As New Binding("Text", Me.bsPartner, "Dobavljac", False, DataSourceUpdateMode.Never)
        AddHandler b2.Format, AddressOf DobavljacFormat
        Me.txtDobavljac.DataBindings.Add(b2)
        Dim b3 As New Binding("Text", Me.bsPartner, "Kupac", False, DataSourceUpdateMode.Never)
        AddHandler b3.Format, AddressOf KupacFormat
        Me.txtKupac.DataBindings.Add(b3)


        ' The flag stays raised for the whole load and is lowered again further down, even when a
        ' fill fails, because both Catch blocks swallow the error.
        My.Settings.Loading = True

        ' BeginLoadData suspends notifications, index upkeep and constraints on every table until
        ' the matching EndLoadData loop below.
        For Each dt As DataTable In Me.VELLELOR_DatabaseDataSet.Tables
            dt.BeginLoadData()
        Next

        Try
            CType(Me.bsPartnerList, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.VELLELOR_DatabaseDataSet.BeginInit()
            Me.TblUserGroupsTableAdapter1.Fill(Me.VELLELOR_DatabaseDataSet.tblUserGroups)
            Me.ProgramiTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tblProgrami)
            Me.KategorijaKontaktiTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tblKategorijaKontakti)
            Me.AppUsersTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tblAppUsers)
            Me.DjelatnostTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tblDjelatnost)
            Me.DrzavaTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tblDrzava)
            Me.GradTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tblGrad)


            ' The view is filled before ListaParntera runs, so that call sees the loaded partner
            ' rows.
            Me.ViewKontaktPartnerListTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.viewKontaktPartnerList)
            Me.ListaParntera()

            Me.TblVELLELOROsnovnoTableAdapter1.Fill(Me.VELLELOR_DatabaseDataSet.tblVELLELOROsnovno)

            Try

                ' The cutoff is midnight at the start of today, so a contact due later today is
                ' not counted as overdue, while anything due yesterday or earlier is.
                Dim strQueryNeobavljeniUk As String = "SELECT COUNT(*) FROM viewKontakti WHERE  DatumSljedecegKontakta < CONVERT(DATETIME,'" & Now.Year & "-" & Now.Month & "-" & Now.Day & " 00:00:00',102)"
                Dim strQueryNeupisaniDjelatnik As String = "SELECT COUNT(*) FROM tblKontakti WHERE PratiDjelatnikID = @UserID AND DatumSljedecegKontakta IS NULL "
                Dim strQueryNeupisani As String = "SELECT COUNT(*) FROM viewKontakti WHERE DatumSljedecegKontakta IS NULL "
                Dim strQueryNeobavljeniDjelatnik As String = "SELECT COUNT(*) FROM tblKontakti WHERE  PratiDjelatnikID = @UserID AND DatumSljedecegKontakta < CONVERT(DATETIME,'" & Now.Year & "-" & Now.Month & "-" & Now.Day & " 00:00:00',102)"
                ' The upcoming window is today at midnight (inclusive) to the same time seven days
                ' later (exclusive), which covers today plus the next six days.
                Dim datZaTjedan As Date = Now.Date.AddDays(7)
                Dim strQuerySlijediKontakataDjelatnik As String = "SELECT COUNT(*) FROM tblKontakti WHERE  PratiDjelatnikID = @UserID AND DatumSljedecegKontakta >= CONVERT(DATETIME,'" & Now.Year & "-" & Now.Month & "-" & Now.Day & " 00:00:00',102) AND DatumSljedecegKontakta < CONVERT(DATETIME,'" & datZaTjedan.Year & "-" & datZaTjedan.Month & "-" & datZaTjedan.Day & " 00:00:00',102)"
                Dim strQuerySlijediKontakata As String = "SELECT COUNT(*) FROM viewKontakti WHERE  DatumSljedecegKontakta >= CONVERT(DATETIME,'" & Now.Year & "-" & Now.Month & "-" & Now.Day & " 00:00:00',102) AND DatumSljedecegKontakta < CONVERT(DATETIME,'" & datZaTjedan.Year & "-" & datZaTjedan.Month & "-" & datZaTjedan.Day & " 00:00:00',102)"

                Using Conn As New SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
                Using cmd As New SqlCommand
                Conn.Open()
                cmd.Connection = Conn
                ' The parameter is added once and stays on cmd for all six queries. Only the
                ' tblKontakti queries reference it, which limits them to the current user.
                cmd.Parameters.AddWithValue("@UserID", My.Settings.UserID)
                cmd.CommandText = "SELECT COUNT(*) FROM viewKontakti"
                cmd.CommandType = CommandType.Text
                ' ExecuteScalar returns the single COUNT value. CountSviKontakti keeps a copy of
                ' this unfiltered total.
                Me.CountKontakti = cmd.ExecuteScalar
                Me.CountSviKontakti = Me.CountKontakti
                ' Rounds the page count up: with 45 contacts and a page size of 20, (45+19)/20 =
                ' 3.2 and Fix gives 3 pages.
                Me.Pages = Fix((Me.CountKontakti + Me.PageSizeKontakti - 1) / Me.PageSizeKontakti)
                Me.CurrentPage = 1
                ' The remainder is the size of the last partial page; in the same example, 45 Mod
                ' 20 = 5. It is 0 when the count divides evenly.
                Me.PageOstatak = Me.CountKontakti Mod Me.PageSizeKontakti

                cmd.CommandText = strQueryNeobavljeniUk
                cmd.CommandType = CommandType.Text
                Me.NeobavljeniUk = cmd.ExecuteScalar

                cmd.CommandText = strQueryNeobavljeniDjelatnik
                cmd.CommandType = CommandType.Text
                Me.NeobavljeniDjelatnik = cmd.ExecuteScalar

                cmd.CommandText = strQueryNeupisani
                cmd.CommandType = CommandType.Text
                Me.Neupisani = cmd.ExecuteScalar

                cmd.CommandText = strQueryNeupisaniDjelatnik
                cmd.CommandType = CommandType.Text
                Me.NeupisaniDjelatnik = cmd.ExecuteScalar

                cmd.CommandText = strQuerySlijediKontakataDjelatnik
                cmd.CommandType = CommandType.Text
                Me.SlijediKontakataDjelatnik = cmd.ExecuteScalar

                cmd.CommandText = strQuerySlijediKontakata
                cmd.CommandType = CommandType.Text
                Me.SlijediKontakata = cmd.ExecuteScalar
                End Using
                End Using


                ' Runs only if all the counts succeeded; any failure in this block shows the
                ' message and skips the list.
                Me.Listakontakata()

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
            End Try

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
            ' After any fill failure, tblDjelatnost is tried once more and loading goes on either way.
            Try
                Me.DjelatnostTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tblDjelatnost)
            Catch
            End Try
        End Try


        ' Load mode ends for every table before the dataset's EndInit, whether or not the fills
        ' succeeded.
        For Each dt As DataTable In Me.VELLELOR_DatabaseDataSet.Tables
            dt.EndLoadData()
        Next
        My.Settings.Loading = False
        CType(Me.bsPartnerList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VELLELOR_DatabaseDataSet.EndInit()

        Try
            ' The headers are set after loading, and a failure here only shows a message.
            Me.dvgDanaDo.HeaderText = My.Resources.Jezik.DanaDo
            Me.dgvDSK.HeaderText = My.Resources.Jezik.DatumSljedeceg
            Me.dgvID.HeaderText = My.Resources.Jezik.ID
            Me.dgvNazivProjekta.HeaderText = My.Resources.Jezik.NazivProjekta
            Me.dgvPartner.HeaderText = My.Resources.Jezik.Partner
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try

    End Sub

#End Region

End Class
