Imports CrystalDecisions.CrystalReports

Imports CrystalDecisions.Shared

''' <summary>
''' Windows form that shows one of five Crystal reports, chosen by rep. The rows are loaded in
''' blocks of PageSize rows. The viewer holds only the current block, and the toolbar pages across
''' blocks with global page numbers. CrystalReportViewer1_Load does the first load. NoviBlok reloads
''' a block after CurrentPage changes, and the navigation handlers then refresh the viewer, record
''' the block's page count through TotalAll and update the position box.
''' </summary>
Public Class Reports
    ''' <summary>
    ''' Being Shared, one dataset is held by every Reports instance. Instancebcm reads and replaces
    ''' it. The report loading in this class fills the per-instance Bcminst instead.
    ''' </summary>
    Public Shared m_instancebcm As New VELLELOR_DatabaseDataSet

    ''' <summary>
    ''' A pz of -1 only records the value in cashing and returns without filling anything.
    ''' Reports_Load then closes the form, and the viewer's Load handler skips report loading. Any
    ''' other pz becomes the block size used by UcitajBlok.
    ''' </summary>
    Sub New(ByVal dataset As VELLELOR_DatabaseDataSet, Optional ByVal pz As Integer = 1, Optional ByVal pgs As Integer = 1, Optional ByVal filter As String = "", Optional ByVal sortiranje As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        If pz = -1 Then
            Me.cashing = pz
            Exit Sub
        End If

        ' tblVELLELOROsnovno is filled into Bcminst, the dataset every report here is bound to,
        ' before any block is loaded.
        Me.TblVELLELOROsnovnoTableAdapter2.Fill(Bcminst.tblVELLELOROsnovno)

        ' CurrentPage is assigned before Pages. Its setter writes the block label while _pages is
        ' still 0, and appends TotalInBlok to BlokPage because BlokPage is empty. Setting Pages
        ' afterwards rewrites the label.
        Me.CurrentPage = 1
        Me.PageSize = pz
        Me.Pages = pgs
        ' A block count of 0 becomes 1, so the label reads "1/1" and the block buttons treat the
        ' report as one block.
        If Me.Pages = 0 Then
            Me.Pages = 1
        End If
        Me.FilterExpr = filter
        Me.KontaktSort = sortiranje
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Return moves focus to the next control instead of reaching the control, unless the active
    ''' control is a multiline TextBox, where Return must insert a line break. The type test is an
    ''' exact match, so a control derived from TextBox counts as not multiline.
    ''' </summary>
    Private Sub Reports_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim tx As TextBox
        Dim multiline As Boolean = False
        If Me.ActiveControl.GetType Is GetType(TextBox) Then
            tx = Me.ActiveControl
            multiline = tx.Multiline
        End If
        If multiline = False Then
            If e.KeyCode = Keys.Return Then
                e.SuppressKeyPress = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs CommText and keeps only the current block's rows. The first row is (CurrentPage - 1) *
    ''' PageSize and at most PageSize rows are taken. For example, CurrentPage 3 with PageSize 50
    ''' skips 100 rows and keeps rows 101 to 150. Rows go into the Bcminst table with Tablica's
    ''' name.
    ''' </summary>
    Private Sub UcitajBlok(ByVal CommText As String, ByVal Tablica As DataTable)
        Dim myConnection As New SqlClient.SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
        Dim myCommand As New SqlClient.SqlCommand
        ' The connection is opened before the Try. If Open fails, My.Settings.Loading is never set
        ' and the exception reaches the caller.
        myConnection.Open()
        myCommand.Connection = myConnection
        myCommand.CommandText = CommText
        myCommand.CommandType = CommandType.Text
        Dim myDataAdapter As New SqlClient.SqlDataAdapter(myCommand)
        Try
            My.Settings.Loading = True
            ' The table is cleared first, so only one block's rows are in memory and the report
            ' shows just that block.
            Tablica.Clear()
            myDataAdapter.Fill(Bcminst, ((Me.CurrentPage - 1) * Me.PageSize), Me.PageSize, Tablica.TableName())
        Finally
            ' The Finally resets the Loading flag and closes the connection even when the fill
            ' throws.
            My.Settings.Loading = False
            myConnection.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Loads the contact persons and contact notes for the contacts in the current block of
    ''' viewKontakti. The IDs come from the first column of each loaded row. Nothing is loaded when
    ''' no contacts are loaded. With IDs 7 and 9, the persons query ends "WHERE IDkontakta = 7 OR
    ''' IDkontakta = 9". The notes query ends "WHERE (ID_kontakta = 7 OR ID_kontakta = 9) ORDER BY
    ''' Datum DESC".
    ''' </summary>
    Private Sub LoadOsobeKontakte()
        If Bcminst.viewKontakti.Count < 1 Then
            Exit Sub
        End If
        Dim strOsobe As New System.Text.StringBuilder
        Dim strbcj As New Text.StringBuilder

        strOsobe.Append("SELECT     IDpodatka, IDkontakta, ID_PartnerKontaktOsoba, Napomena, ID_Partner, Ime, " & _
                    "Prezime, Polozaj, Titula, Email, TelBr1, GSMBr1, Fax, Aktivna, " & _
                    "PozivniBroj, EXPR1, EXPR2 " & _
                    "FROM vievOsobeKontaktiKontakti " & _
                    "WHERE IDkontakta = " & Bcminst.viewKontakti.Rows(0)(0))

        strbcj.Append("SELECT ID_BiljeskaKontakta, ID_kontakta, Datum, BiljeskaKontakta FROM dbo.tbkBiljeskeKontakti")

        ' VB treats a string compared with Nothing like an empty string, so an empty filterRepBilj
        ' is also skipped. When set, the filter is ANDed in front of the parenthesised OR chain.
        ' The parentheses make the AND apply to every ID, not just the first.
        If filterRepBilj <> Nothing Then
            strbcj.Append(" WHERE " & filterRepBilj.ToString & " AND (ID_kontakta = " & Bcminst.viewKontakti.Rows(0)(0))
        Else
            strbcj.Append(" WHERE (ID_kontakta = " & Bcminst.viewKontakti.Rows(0)(0))
        End If

        For i As Int16 = 1 To Bcminst.viewKontakti.Count - 1
            strOsobe.Append(" OR IDkontakta = " & Bcminst.viewKontakti.Rows(i)(0))
            strbcj.Append(" OR ID_kontakta = " & Bcminst.viewKontakti.Rows(i)(0))
        Next
        ' Closes the parenthesis opened in either WHERE branch above. The ORDER BY has to come
        ' after it.
        strbcj.Append(") ")
        strbcj.Append(" ORDER BY Datum DESC")

        Dim myConnection As New SqlClient.SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
        Dim myCommand As New SqlClient.SqlCommand
        myConnection.Open()
        myCommand.Connection = myConnection
        myCommand.CommandText = strOsobe.ToString
        myCommand.CommandType = CommandType.Text
        Dim myDataAdapter As New SqlClient.SqlDataAdapter(myCommand)

        ' Clearing first drops the persons of the previously loaded block.
        Bcminst.vievOsobeKontaktiKontakti.Clear()
        myDataAdapter.Fill(Bcminst.vievOsobeKontaktiKontakti)

        myCommand.CommandText = strbcj.ToString
        myCommand.CommandType = CommandType.Text
        ' Any error while loading notes is swallowed. The notes table stays empty because it was
        ' already cleared, and the report is still shown.
        Try
            Bcminst.tbkBiljeskeKontakti.Clear()
            ' tblKontakti is not filled in this class. Under this foreign key, the notes rows
            ' would have no parent rows in Bcminst. The Contains check skips the removal on later
            ' calls, once the constraint is gone.
            If Bcminst.tbkBiljeskeKontakti.Constraints.Contains("FK_tbkBiljeskeKontakti_tblKontakti") Then Bcminst.tbkBiljeskeKontakti.Constraints.Remove("FK_tbkBiljeskeKontakti_tblKontakti")
            myDataAdapter.Fill(Bcminst.tbkBiljeskeKontakti)
        Catch ex As Exception

        End Try

        myConnection.Close()

    End Sub

    ''' <summary>
    ''' Set to -1 by the constructor to mark an instance that is only opened to be closed.
    ''' Reports_Load and CrystalReportViewer1_Load both test it.
    ''' </summary>
    Private cashing As Int16
    Private _filterexpr As String
    Public Property FilterExpr() As String
        Get
            Return Me._filterexpr
        End Get
        Set(ByVal value As String)
            Me._filterexpr = value
        End Set
    End Property
    Private _KontaktSort As String
    Public Property KontaktSort() As String
        Get
            Return Me._KontaktSort
        End Get
        Set(ByVal value As String)
            Me._KontaktSort = value
        End Set
    End Property
    ''' <summary>
    ''' Holds one entry per block reached, appended by the CurrentPage setter. The value is read
    ''' before the new block is loaded, so it holds the last page number of the report the viewer
    ''' showed at that moment.
    ''' </summary>
    Public BlokPage As New ArrayList
    Private _currentpage As Integer
    ''' <summary>
    ''' The setter keeps the block label in "current/total" form, for example "2/5".
    ''' </summary>
    Public Property CurrentPage() As Integer
        Get
            Return Me._currentpage
        End Get
        Set(ByVal value As Integer)
            Me._currentpage = value
            lblBlok.Text = Me._currentpage & "/" & Me._pages
            If Me.BlokPage.Count < Me._currentpage Then
                Me.BlokPage.Add(TotalInBlok)
            End If
        End Set
    End Property
    Private _pagesize As Integer
    Public Property PageSize() As Integer
        Get
            Return Me._pagesize
        End Get
        Set(ByVal value As Integer)
            Me._pagesize = value
        End Set
    End Property
    Private _pages As Integer
    Public Property Pages() As Integer
        Get
            Return Me._pages
        End Get
        Set(ByVal value As Integer)
            Me._pages = value
            lblBlok.Text = Me._currentpage & "/" & Me._pages
        End Set
    End Property
    Private bmpp As New IO.MemoryStream

    Public Property bmppp() As System.IO.MemoryStream
        Get
        End Get
        Set(ByVal value As System.IO.MemoryStream)

            bmpp = value
        End Set
    End Property
    ''' <summary>
    ''' The field is untyped, and the property converts it to Integer. DefReporta writes the scaled
    ''' logo size back into xx and yy, so a later call starts from the already scaled values.
    ''' </summary>
    Private m_yy
    Public Property yy() As Integer
        Get
            Return m_yy
        End Get
        Set(ByVal value As Integer)
            m_yy = value
        End Set
    End Property
    Private m_xx
    Public Property xx() As Integer
        Get
            Return m_xx
        End Get
        Set(ByVal value As Integer)
            m_xx = value
        End Set
    End Property
    Private m_NazivFirme As String
    Public Property NazivFirme() As String
        Get
            Return m_NazivFirme
        End Get
        Set(ByVal value As String)
            m_NazivFirme = value
        End Set
    End Property

    Private m_Logo As System.Drawing.Image
    Public Property Logo() As System.Drawing.Image
        Get
            Return m_Logo
        End Get
        Set(ByVal value As System.Drawing.Image)
            m_Logo = value
        End Set
    End Property

    ''' <summary>
    ''' DatumOD and DatumDO give the period printed in the header of report 2. An unset DatumOD
    ''' keeps the Date default year, which is below 100.
    ''' </summary>
    Private m_datumDO As Date
    Public Property DatumDO() As Date
        Get
            Return m_datumDO
        End Get
        Set(ByVal value As Date)
            m_datumDO = value
        End Set
    End Property
    Private m_datumOD As Date
    Public Property DatumOD() As Date
        Get
            Return m_datumOD
        End Get
        Set(ByVal value As Date)
            m_datumOD = value
        End Set
    End Property
    ''' <summary>
    ''' A SQL condition that LoadOsobeKontakte ANDs into the notes query.
    ''' </summary>
    Private m_filterRepBilj As String
    Public Property filterRepBilj() As String
        Get
            Return m_filterRepBilj
        End Get
        Set(ByVal value As String)
            m_filterRepBilj = value
        End Set
    End Property
    Private m_filterRep As String
    Public Property filterRep() As String
        Get
            Return m_filterRep
        End Get
        Set(ByVal value As String)
            m_filterRep = value
        End Set
    End Property
    ''' <summary>
    ''' When not empty, DefReporta prints this text in the report's strFilter field.
    ''' </summary>
    Private m_filterRepstr As String
    Public Property filterRepstr() As String
        Get
            Return m_filterRepstr
        End Get
        Set(ByVal value As String)
            m_filterRepstr = value
        End Set
    End Property

    ''' <summary>
    ''' Number of filter text lines. DefReporta grows the filter box by this many field heights.
    ''' </summary>
    Private m_frs As Integer
    Public Property frs() As Integer
        Get
            Return m_frs
        End Get
        Set(ByVal value As Integer)
            m_frs = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltips come from the language resources, so the toolbar follows the resource culture.
    ''' </summary>
    Private Sub Reports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.btnFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvaStranica
        Me.btnPrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodnaStranica
        Me.btnNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedecaStranica
        Me.btnLast.ToolTipText = My.Resources.Jezik.ToolTipZadnjaStranica
        Me.btnExport.ToolTipText = My.Resources.Jezik.ToolTipExport
        Me.btnPrint.ToolTipText = My.Resources.Jezik.ToolTipPrint
        Me.btnRefresh.ToolTipText = My.Resources.Jezik.ToolTipRefresh
        Me.btnPreviousBlok.ToolTipText = My.Resources.Jezik.ToolTipPrethodniBlok
        Me.btnNextBlok.ToolTipText = My.Resources.Jezik.ToolTipSlijedeciBlok
        Me.lblBlok.ToolTipText = My.Resources.Jezik.ToolTipBrojBlokova
        Me.btnSearch.ToolTipText = My.Resources.Jezik.ToolTipTrazi
        Me.txtSearch.ToolTipText = My.Resources.Jezik.ToolTipTrazi
        Me.txtPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaStranica
        Me.cbxZoom.ToolTipText = My.Resources.Jezik.ToolTipZoomFaktor

        If cashing = -1 Then
            Me.Close()
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Chooses the report in CrystalReportViewer1_Load, NoviBlok and TotalAprox. The case numbers
    ''' there match the Reporti values.
    ''' </summary>
    Private m_rep As Integer
    Public Property rep() As Integer
        Get
            Return m_rep
        End Get
        Set(ByVal value As Integer)
            m_rep = value
        End Set
    End Property
    Public Enum Reporti
        Adresar = 1
        KontaktiZaPeriod = 2
        NeobavljeniKontakti = 3
        ImenikKontaktOsoba = 4
        Kontakti = 5
    End Enum
    ''' <summary>
    ''' The per-instance dataset that UcitajBlok and LoadOsobeKontakte fill and every report is
    ''' bound to through SetDataSource.
    ''' </summary>
    Private Bcminst As New VELLELOR_DatabaseDataSet

    ''' <summary>
    ''' Reading the property recreates the shared dataset if it was set to Nothing, so the getter
    ''' does not return Nothing.
    ''' </summary>
    Public Property Instancebcm() As VELLELOR_DatabaseDataSet
        Get
            If m_instancebcm Is Nothing Then
                m_instancebcm = New VELLELOR_DatabaseDataSet
            End If
            Return m_instancebcm
        End Get
        Set(ByVal value As VELLELOR_DatabaseDataSet)
            m_instancebcm = value
        End Set
    End Property
    ''' <summary>
    ''' Each report object is created once per form. CrystalReportViewer1_Load loads it and binds
    ''' it, and NoviBlok reuses it for later blocks.
    ''' </summary>
    Private AdresarPartnera As New AdresarPartneraReport1
    Private PopisKontakataReport As New PopisKontakataReport
    Private KontaktiZaPeriod As New KontaktiZaPeriod
    Private NeobavljeniKontakti As New NeobavljeniKontakti1
    Private ImenikKontaktOsobaReport As New ImenikKontaktOsobaReport1

    Private Sub CrystalReportViewer1_DrillDownSubreport(ByVal source As System.Object, ByVal e As CrystalDecisions.Windows.Forms.DrillSubreportEventArgs) Handles CrystalReportViewer1.DrillDownSubreport
        ' Marking the drill-down handled keeps the viewer from opening a subreport in its own tab.
        e.Handled = True

    End Sub

    ''' <summary>
    ''' Prepares a report for the current block. The page-number formula adds the pages of all
    ''' earlier blocks, so printed numbers continue across blocks. Section1 is shown only in the
    ''' first block and Section4 only in the last, so each appears once in the whole multi-block
    ''' report.
    ''' </summary>
    Private Sub Stranica(ByRef KojiReport As CrystalDecisions.CrystalReports.Engine.ReportClass, Optional ByVal str As String = "")
        Dim repikojisubSR As CrystalDecisions.CrystalReports.Engine.FormulaFieldDefinition = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).DataDefinition.FormulaFields.Item("UnboundString9")
        ' If earlier blocks had 4 and 3 pages, Dodaj returns 7. The formula becomes the Strana
        ' text followed by totext((Pagenumber + 7),0), so the block's second page prints 9.
        repikojisubSR.Text = """" & My.Resources.Jezik.Strana & " "" + totext((Pagenumber + " & Dodaj(Me.CrystalReportViewer1.GetCurrentPageNumber) & "),0)"
        If Me.CurrentPage = 1 Then
            CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportDefinition.Sections("Section1").SectionFormat.EnableSuppress = False
        Else
            CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportDefinition.Sections("Section1").SectionFormat.EnableSuppress = True
        End If

        If Me.CurrentPage = Me.Pages Then
            CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportDefinition.Sections("Section4").SectionFormat.EnableSuppress = False
        Else
            CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportDefinition.Sections("Section4").SectionFormat.EnableSuppress = True
        End If

    End Sub

    ''' <summary>
    ''' Sets the window title from the report's ReportName text, the print-date formula and the
    ''' "osn" subreport's logo layout. It also sets the optional filter text. It is called once per
    ''' report in CrystalReportViewer1_Load, not in NoviBlok, so these settings carry over to later
    ''' blocks.
    ''' </summary>
    Private Sub DefReporta(ByRef KojiReport As CrystalDecisions.CrystalReports.Engine.ReportClass)
        Dim ReportName As CrystalDecisions.CrystalReports.Engine.TextObject = CType(CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportDefinition.Sections("Section1").ReportObjects("ReportName"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Me.Text = ReportName.Text
        Dim repikojiFF As CrystalDecisions.CrystalReports.Engine.FormulaFieldDefinition = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).DataDefinition.FormulaFields.Item("Datum")
        repikojiFF.Text = """" & My.Resources.Jezik.DatumIspisa & " "" + totext(CurrentDate)"

        Dim repikojiBox2 As CrystalDecisions.CrystalReports.Engine.BoxObject = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports("osn").ReportDefinition.ReportObjects("Box3")
        Dim repikojiBox1 As CrystalDecisions.CrystalReports.Engine.BoxObject = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports("osn").ReportDefinition.ReportObjects("Box2")
        Dim repikojiBox As CrystalDecisions.CrystalReports.Engine.BoxObject = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports("osn").ReportDefinition.ReportObjects("Box1")
        Dim repikojikratkiNaziv As CrystalDecisions.CrystalReports.Engine.FieldObject = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports("osn").ReportDefinition.ReportObjects("KratkiNazivFirme1")
        Dim repikojiLogo As CrystalDecisions.CrystalReports.Engine.BlobFieldObject = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).Subreports("osn").ReportDefinition.ReportObjects("LogotipFirme1")

        Dim x As Integer
        Dim y As Integer
        Dim s As Double

        Dim xx_copy As Integer
        Dim yy_copy As Integer
        xx_copy = xx
        yy_copy = yy

        ' The logo is shrunk to fit the field while keeping its width-to-height ratio. With xx
        ' 400, yy 200 and a field 200 by 150, s is 0.5, giving 200 by 100. The height test then
        ' leaves that size unchanged. If the height still exceeds the field, the second step
        ' scales both sides again.
        If xx > repikojiLogo.Width Then
            x = xx - repikojiLogo.Width
            s = x / xx
            xx = repikojiLogo.Width
            yy = yy - (yy * s)
        End If

        If yy > repikojiLogo.Height Then
            y = yy - repikojiLogo.Height
            s = y / yy
            yy = repikojiLogo.Height
            xx = xx - (xx * s)
        End If

        repikojiLogo.Width = xx
        repikojiLogo.Height = yy
        ' The three boxes start 60 units right of the logo's new right edge, and the company short
        ' name sits 80 units inside them. The header then moves with the logo size.
        repikojiBox2.Left = repikojiLogo.Left + xx + 60
        repikojiBox1.Left = repikojiLogo.Left + xx + 60
        repikojiBox.Left = repikojiLogo.Left + xx + 60
        repikojikratkiNaziv.Left = repikojiBox2.Left + 80

        If filterRepstr <> Nothing Then
            Dim rreportpimboxFilter As CrystalDecisions.CrystalReports.Engine.BoxObject = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportDefinition.Sections("Section1").ReportObjects("boxFilter")
            Dim rrreportpimstrFilter As CrystalDecisions.CrystalReports.Engine.FormulaFieldDefinition = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).DataDefinition.FormulaFields.Item("strFilter")
            Dim rrrreportpimstrFilter As CrystalDecisions.CrystalReports.Engine.FieldObject = CType(KojiReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportDefinition.Sections("Section1").ReportObjects("strFilter")

            ' The box grows by one field height per filter line given in frs. The formula text is
            ' wrapped in double quotes so Crystal reads it as a string literal.
            rreportpimboxFilter.Bottom += rrrreportpimstrFilter.Height * Me.frs
            rrreportpimstrFilter.Text = """" & filterRepstr & """"
        End If

    End Sub

    ''' <summary>
    ''' Skipped for a cashing instance. Otherwise it loads the chosen report's first block, binds
    ''' the report, and sets its header and paging sections. It then renders the report and records
    ''' the first block's page count. rep must be set before the viewer loads.
    ''' </summary>
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        If Me.cashing = -1 Then
            Exit Sub
        End If

        Me.TblVELLELOROsnovnoTableAdapter2.Fill(Bcminst.tblVELLELOROsnovno)
        Dim Text As CrystalDecisions.CrystalReports.Engine.TextObject

        Select Case m_rep

            Case 1

                Me.AdresarPartnera.Load()
                Me.AdresarPartnera.SetDataSource(Bcminst)

                Me.CrystalReportViewer1.ReportSource = Me.AdresarPartnera

                ' FilterExpr is joined directly into the SQL, so it must carry its own WHERE and a
                ' trailing space. "WHERE Grad = 'X' " gives "... viewAdresarPartnera1 WHERE Grad =
                ' 'X' ORDER BY NazivFirme". An empty filter gives "... viewAdresarPartnera1 ORDER
                ' BY NazivFirme". KontaktSort likewise carries its own ORDER BY.
                Me.UcitajBlok("SELECT  * FROM viewAdresarPartnera1 " & Me.FilterExpr.ToString & "ORDER BY NazivFirme", Bcminst.viewAdresarPartnera1)
                DefReporta(Me.AdresarPartnera)
                Stranica(Me.AdresarPartnera)

            Case 2

                Me.UcitajBlok("SELECT * FROM viewKontakti " & Me.FilterExpr & Me.KontaktSort, Bcminst.viewKontakti)
                Me.KontaktiZaPeriod.Load()
                Me.KontaktiZaPeriod.SetDataSource(Bcminst)
                Me.CrystalReportViewer1.ReportSource = Me.KontaktiZaPeriod
                Text = Me.KontaktiZaPeriod.Section1.ReportObjects("Text11")
                ' A DatumOD left at the Date default has year 1, so the header shows only the end
                ' date.
                If Me.DatumOD.Year < 100 Then
                    Text.Text = "-  " & Me.DatumDO.Date
                Else
                    Text.Text = Me.DatumOD.Date & "  -  " & Me.DatumDO.Date
                End If

                DefReporta(Me.KontaktiZaPeriod)
                Stranica(Me.KontaktiZaPeriod)

            Case 3

                Me.NeobavljeniKontakti.Load()
                Me.NeobavljeniKontakti.SetDataSource(Bcminst)
                Me.CrystalReportViewer1.ReportSource = Me.NeobavljeniKontakti

                Me.UcitajBlok("SELECT * FROM viewKontakti " & Me.FilterExpr & Me.KontaktSort, Bcminst.viewKontakti)
                DefReporta(Me.NeobavljeniKontakti)
                Stranica(Me.NeobavljeniKontakti)

            Case 4

                Me.ImenikKontaktOsobaReport.Load()
                Me.ImenikKontaktOsobaReport.SetDataSource(Bcminst)

                Me.CrystalReportViewer1.ReportSource = Me.ImenikKontaktOsobaReport
                Me.UcitajBlok("SELECT  * FROM viewImenikKontaktOsoba " & Me.FilterExpr.ToString, Bcminst.viewImenikKontaktOsoba)

                DefReporta(Me.ImenikKontaktOsobaReport)
                Stranica(Me.ImenikKontaktOsobaReport)

            Case 5
                Me.UcitajBlok("SELECT * FROM viewKontakti " & Me.FilterExpr & Me.KontaktSort, Bcminst.viewKontakti)
                ' The contact persons and notes queries use the IDs of the block just loaded into
                ' viewKontakti, so this call must follow UcitajBlok.
                Me.LoadOsobeKontakte()
                Me.PopisKontakataReport.Load()
                Me.PopisKontakataReport.SetDataSource(Bcminst)
                Me.CrystalReportViewer1.ReportSource = Me.PopisKontakataReport

                Stranica(Me.PopisKontakataReport)
                DefReporta(Me.PopisKontakataReport)

        End Select
        ' TotalAll runs after RefreshReport because it reads the page count of the report the
        ' viewer now holds. Index 5 maps to Zoom(1) in Zoom_SelectedIndexChanged.
        Me.CrystalReportViewer1.RefreshReport()

        TotalAll()
        Position(CrystalReportViewer1.GetCurrentPageNumber())
        Me.cbxZoom.SelectedIndex = 5
    End Sub
    ''' <summary>
    ''' Reloads the rows of the block CurrentPage points at and updates the page-number formula and
    ''' section suppression. Callers change CurrentPage first, then call RefreshReport, TotalAll and
    ''' Position.
    ''' </summary>
    Private Sub NoviBlok()

        Select Case m_rep
            Case 1
                Me.UcitajBlok("SELECT  * FROM viewAdresarPartnera1 " & Me.FilterExpr.ToString & "ORDER BY NazivFirme", Bcminst.viewAdresarPartnera1)
                Stranica(Me.AdresarPartnera)
            Case 2
                Me.UcitajBlok("SELECT * FROM viewKontakti " & Me.FilterExpr & Me.KontaktSort, Bcminst.viewKontakti)
                Stranica(Me.KontaktiZaPeriod)
            Case 3
                Me.UcitajBlok("SELECT * FROM viewKontakti " & Me.FilterExpr & Me.KontaktSort, Bcminst.viewKontakti)
                Stranica(Me.NeobavljeniKontakti)
            Case 4
                Me.UcitajBlok("SELECT  * FROM viewImenikKontaktOsoba " & Me.FilterExpr.ToString, Bcminst.viewImenikKontaktOsoba)
                Stranica(Me.ImenikKontaktOsobaReport)
            Case 5
                Me.UcitajBlok("SELECT * FROM viewKontakti " & Me.FilterExpr & Me.KontaktSort, Bcminst.viewKontakti)
                Me.LoadOsobeKontakte()
                Stranica(Me.PopisKontakataReport)
        End Select

    End Sub
    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        CrystalReportViewer1.ExportReport()
    End Sub

    Private Sub Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        CrystalReportViewer1.PrintReport()
    End Sub

    Private Sub Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Re-renders the loaded block without querying the database again.
        CrystalReportViewer1.RefreshReport()
        Position(CrystalReportViewer1.GetCurrentPageNumber())
    End Sub

    Private Sub CrystalReportViewer1_Navigate(ByVal source As System.Object, ByVal e As CrystalDecisions.Windows.Forms.NavigateEventArgs) Handles CrystalReportViewer1.Navigate

    End Sub

    ''' <summary>
    ''' From a later block, this returns to block 1 and reloads it. Otherwise it only moves to the
    ''' first viewer page. txtPosition.Text is a string that VB converts to a number for these
    ''' comparisons.
    ''' </summary>
    Private Sub First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        Me.btnFirst.Enabled = False
        Me.btnPrevious.Enabled = False
        If Me.CurrentPage > 1 Then
            Me.CurrentPage = 1
            Me.NoviBlok()
            Me.CrystalReportViewer1.RefreshReport()
            TotalAll()
            Position(CrystalReportViewer1.GetCurrentPageNumber())
        Else
            Me.CrystalReportViewer1.ShowFirstPage()
            Position(CrystalReportViewer1.GetCurrentPageNumber())
        End If
        If txtPosition.Text < _totalAll Then
            Me.btnNext.Enabled = True
            Me.btnLast.Enabled = True
        End If
    End Sub

    Private Sub Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' At the first viewer page, a global position above 1 means an earlier block exists. That
        ' block is loaded and shown from its last page, so stepping back stays continuous.
        If Me.CrystalReportViewer1.GetCurrentPageNumber = 1 And txtPosition.Text > 1 Then
            Me.CurrentPage -= 1
            Me.NoviBlok()
            Me.CrystalReportViewer1.RefreshReport()
            Me.CrystalReportViewer1.ShowLastPage()
            TotalAll()
            Position(CrystalReportViewer1.GetCurrentPageNumber())
        Else
            Me.CrystalReportViewer1.ShowPreviousPage()
        End If
        Position(CrystalReportViewer1.GetCurrentPageNumber())
        If Me.CrystalReportViewer1.GetCurrentPageNumber And txtPosition.Text = 1 Then
            Me.btnFirst.Enabled = False
            Me.btnPrevious.Enabled = False
        End If
        If txtPosition.Text < _totalAll Then
            Me.btnNext.Enabled = True
            Me.btnLast.Enabled = True
        End If
    End Sub

    Private Sub Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' At the block's last viewer page, with more blocks left, this loads the next block and
        ' shows its first page. Next and Last are disabled only on the last page of the last
        ' block.
        If Me.CrystalReportViewer1.GetCurrentPageNumber = Me.TotalInBlok And Me.CurrentPage < Me.Pages Then
            Me.CurrentPage += 1
            Me.NoviBlok()
            Me.CrystalReportViewer1.RefreshReport()
            TotalAll()
            Position(CrystalReportViewer1.GetCurrentPageNumber())
        Else
            Me.CrystalReportViewer1.ShowNextPage()
        End If
        Position(CrystalReportViewer1.GetCurrentPageNumber())
        If Me.txtPosition.Text > 1 Then
            Me.btnFirst.Enabled = True
            Me.btnPrevious.Enabled = True
            If Me.CurrentPage = Me.Pages And txtPosition.Text = _totalAll Then
                Me.btnNext.Enabled = False
                Me.btnLast.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Page count of each block visited, in block order: entry i belongs to block i + 1. Entries
    ''' are only appended when CurrentPage goes past the count, so each block is counted once.
    ''' </summary>
    Dim _total As New ArrayList

    Private _totalAll As Integer
    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        If Me.CurrentPage < Me.Pages Then
            If _total.Count < Me.Pages Then
                ' This advances only to the first block not yet counted, so _total stays in block
                ' order. With 5 blocks, 2 counted and CurrentPage 1, CurrentPage becomes 3, and
                ' repeated clicks walk one block further each time.
                Me.CurrentPage = _total.Count + 1
            Else
                Me.CurrentPage = Me.Pages
            End If
            Me.NoviBlok()
            Me.CrystalReportViewer1.RefreshReport()
            TotalAll()
            Position(CrystalReportViewer1.GetCurrentPageNumber())
        End If
        Me.CrystalReportViewer1.ShowLastPage()
        Position(CrystalReportViewer1.GetCurrentPageNumber())
        If Me.txtPosition.Text > 1 Then
            Me.btnFirst.Enabled = True
            Me.btnPrevious.Enabled = True
            If Me.CurrentPage = Me.Pages And txtPosition.Text = _totalAll Then
                Me.btnNext.Enabled = False
                Me.btnLast.Enabled = False
            End If
        End If
        Me.CrystalReportViewer1.ShowLastPage()
        Position(CrystalReportViewer1.GetCurrentPageNumber())
        If Me.txtPosition.Text > 1 Then
            Me.btnFirst.Enabled = True
            Me.btnPrevious.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Shows the global page number: the viewer's page within the block plus the pages of earlier
    ''' blocks. With earlier blocks of 4 and 3 pages, viewer page 2 of block 3 shows 9.
    ''' </summary>
    Private Sub Position(ByVal CurrentPageNumber As Integer)
        Me.txtPosition.Text = CurrentPageNumber + Dodaj(CurrentPageNumber)
    End Sub

    ''' <summary>
    ''' Opens the next block at its first page. On the last block it does nothing.
    ''' </summary>
    Private Sub btnNextBlok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextBlok.Click
        If Me.CurrentPage < Me.Pages Then
            Me.CurrentPage += 1
            Me.NoviBlok()
            Me.CrystalReportViewer1.RefreshReport()
            TotalAll()
            Position(CrystalReportViewer1.GetCurrentPageNumber())
        End If
    End Sub

    ''' <summary>
    ''' Moves to the previous block and shows its last page. In block 1 it does nothing.
    ''' </summary>
    Private Sub btnPreviousBlok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreviousBlok.Click
        If Me.CurrentPage < 2 Then
            Exit Sub
        End If
        Me.CurrentPage -= 1

        Me.NoviBlok()
        Me.CrystalReportViewer1.RefreshReport()
        TotalAll()
        Me.CrystalReportViewer1.ShowLastPage()
        Position(CrystalReportViewer1.GetCurrentPageNumber())
    End Sub
    ''' <summary>
    ''' Runs on the button and when the search box loses focus. The search covers only the loaded
    ''' block, since that is all the viewer holds.
    ''' </summary>
    Private Sub Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click, txtSearch.Leave
        If txtSearch.Text <> "" Then
            Me.CrystalReportViewer1.SearchForText(Me.txtSearch.Text)
            Position(CrystalReportViewer1.GetCurrentPageNumber())
        End If
    End Sub


    Private Sub ToolStripTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPosition.KeyPress, cbxZoom.KeyPress
        ' Only digits and Backspace get through, in both the position box and the zoom box. A "%"
        ' typed by the user is refused, and Zoom_Leave adds it itself.
        If (CStr(e.KeyChar) < "0" Or CStr(e.KeyChar) > "9") And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub ToolStripTextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPosition.Leave
        If Me.txtPosition.Text <> "" Then
            ' The typed number goes straight to the viewer, which numbers pages within the loaded
            ' block. Position then rewrites the box with the global number.
            Me.CrystalReportViewer1.ShowNthPage(CInt(Me.txtPosition.Text))
        End If
        Position(CrystalReportViewer1.GetCurrentPageNumber())
    End Sub

    Private Sub Zoom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxZoom.Leave
        ' Applies a typed zoom value that is not in the list. The appended "%" marks it as
        ' applied, so leaving the box again does nothing. For example, "150" zooms to 150 and
        ' becomes "150%".
        If Me.cbxZoom.SelectedIndex = -1 Then
            If Not Me.cbxZoom.Text.EndsWith("%") AndAlso Me.cbxZoom.Text <> "" Then
                Me.CrystalReportViewer1.Zoom(CInt(Me.cbxZoom.Text))
                Me.cbxZoom.Text &= "%"
            End If
        End If
    End Sub
    Private Sub Zoom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxZoom.SelectedIndexChanged
        With Me.CrystalReportViewer1
            ' List positions map to zoom arguments. Index 5, chosen after loading, passes 1 to the
            ' viewer.
            Select Case Me.cbxZoom.SelectedIndex
                Case 0
                    .Zoom(400)
                Case 1
                    .Zoom(200)
                Case 2
                    .Zoom(100)
                Case 3
                    .Zoom(50)
                Case 4
                    .Zoom(25)
                Case 5
                    .Zoom(1)
            End Select
        End With
    End Sub

    ''' <summary>
    ''' The viewer's first child control is taken as its PageView. Its last page number is the page
    ''' count of the loaded block.
    ''' </summary>
    Private ReadOnly Property TotalInBlok As Integer
        Get
            Dim cv As CrystalDecisions.Windows.Forms.PageView = Me.CrystalReportViewer1.Controls(0)
            Return cv.GetLastPageNumber
        End Get
    End Property
    ''' <summary>
    ''' The first time a block is reached, its page count is appended and the grand total is
    ''' re-summed. With _total {4, 3}, reaching block 3 of 5 with 5 pages gives 12. Otherwise the
    ''' stored total is returned unchanged.
    ''' </summary>
    Private Function TotalAll() As Integer
        Dim i As Integer

        If _total.Count < Me.CurrentPage Then
            _total.Add(TotalInBlok)
            _totalAll = 0
            For i = 0 To _total.Count - 1
                _totalAll += _total(i)
            Next
            TotalAprox()
        End If
        Return _totalAll
    End Function

    ''' <summary>
    ''' Until every block has been counted, the label shows an estimate prefixed with "~": Pages *
    ''' 3, or Pages * 100 for report 5. With 4 blocks of report 1 it reads "/~12". After that it
    ''' shows the exact sum.
    ''' </summary>
    Private Sub TotalAprox()
        Dim answer As Integer = 0

        If _total.Count < Me.Pages Then
            Select Case Me.m_rep
                Case 1 'Report - Adresar partnera
                    answer = Me.Pages * 3
                Case 2 'Report - Kontakti u periodu
                    answer = Me.Pages * 3
                Case 3 'Report - Neobavljeni kontakti
                    answer = Me.Pages * 3
                Case 4 'Report - Imenik kontaktnih osoba
                    answer = Me.Pages * 3
                Case 5 'Report - Popis kontakata
                    answer = Me.Pages * 100
            End Select
            Me.lblCount.Text = "/~" & answer
            Me.lblCount.ToolTipText = My.Resources.Jezik.ToolTipPribliznoStranica
        Else
            Me.lblCount.Text = "/" & _totalAll.ToString
            Me.lblCount.ToolTipText = My.Resources.Jezik.ToolTipBrojStranica
        End If
    End Sub

    ''' <summary>
    ''' Sums the page counts of all blocks before CurrentPage. CurrentPage 3 with _total {4, 3}
    ''' gives 7, and block 1 gives 0. If _total has fewer entries than needed, the index error is
    ''' swallowed and the partial sum is returned.
    ''' </summary>
    Private Function Dodaj(ByVal CurrentPageNumber As Integer) As Integer
        Dim brojac As Integer = 0
        If Me.CurrentPage > 1 Then
            Try
                For i As Integer = 0 To Me.CurrentPage - 2
                    brojac += _total(i)
                Next
            Catch
            End Try
        End If
        Return brojac
    End Function

    Private Sub Reports_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The splash and the installer preload a hidden report before the main window exists; the
        ' default instance would build the main window there, before the login and the database.
        If My.Forms.m_frmPocetna IsNot Nothing Then frmPocetna.Cursor = Cursors.Default
    End Sub
End Class
