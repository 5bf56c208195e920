' Sets up the main form's startup state and shared data. The constructor builds the controls,
' makes the form fully transparent, then runs KojiJezik, UcitajPodatke and Postavke in that order,
' so data is loaded before Postavke selects filter values and runs the first contact filtering.
' Postavke styles the tool strips, fills the status labels, restores the filter buttons from
' My.Settings and enables menus by the user's rights and multi-user mode. StartAnimatedCursor and
' RestoreLastCursor work as a pair that swaps the system-wide arrow cursor and later puts the
' saved copy back. Many fields are Shared, so every instance of the form sees the same ID lists,
' sort clauses and binding source.
Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

    Private ToolTipovi As New ToolTipovi

    ''' <summary>
    ''' Both branches load the cursor with the same call, whether or not the path contains a
    ''' backslash. The current cursor is copied with CopyIcon before the switch, so a separate
    ''' handle to it remains for RestoreLastCursor after SetSystemCursor takes over the new one.
    ''' </summary>
    Public Sub StartAnimatedCursor(ByVal AniFilePath As String)

        '' Sprema hCur postojećeg miša
        lngOldCursor = CopyIcon(GetCursor())

        '' Vraća hCur novog miša
        If InStr(1, AniFilePath, "\") <> 0 Then
            ' Donosi cjelovitu datoteku kursora ili
            ' povratak na početni
            lngNewCursor = LoadCursorFromFile(AniFilePath)
        Else
            ' Traži kursor u navedenom direktoriju
            lngNewCursor = LoadCursorFromFile(AniFilePath)
        End If

        '' Uključuje novi kursor kao kursor cijelog sustava
        ' 32512 is the Win32 id of the standard arrow cursor, and the change affects every
        ' application. The system takes ownership of the handle passed here.
        SetSystemCursor(lngNewCursor, 32512)
    End Sub

    ''' <summary>
    ''' Relies on lngOldCursor having been filled by StartAnimatedCursor. Called first, it passes
    ''' whatever that field already holds to SetSystemCursor.
    ''' </summary>
    Public Sub RestoreLastCursor()
        ' Vraća kursor u postojeće stanje
        SetSystemCursor(lngOldCursor, 32512)
    End Sub

    Public Shared anycursor As AniCursor = Nothing

#Region "SnimitBaze"

    Private SnimitblGrad As Boolean = False
    Private SnimitblDrzava As Boolean = False
    Private SnimitblDjelatnost As Boolean = False

    Private SnimitblProgram As Boolean = False
    Private SnimitblKategorije As Boolean = False

    Private SnimitblBiljeske As Boolean = False

    Private SnimitblAppUser As Boolean = False


    Private SnimitblKontakti As Boolean = False
    Private SnimitblOsobeKontakti As Boolean = False
    Private SnimitblPartneri As Boolean = False
    Private SnimitblPartnerKontaktOsoba As Boolean = False


#End Region

#Region "Prilagodba View-a"

    Public FirstTimeKontakti As Boolean = True
    Public FirstTimePartneri As Boolean = True
    Public FirstTimeKombinacija As Boolean = True

    ''' <summary>
    ''' Each BitArray holds four flags, and the second constructor argument sets all of them. So
    ''' m_MoguTabove, m_KontaktTabovi and m_PartnerTabovi start with every flag True, and the other
    ''' two start with every flag False.
    ''' </summary>
    Private m_MoguTabove As New BitArray(4, True)
    Private m_KojiTabovi As New BitArray(4, False)
    Private m_KontaktTabovi As New BitArray(4, True)
    Private m_PartnerTabovi As New BitArray(4, True)
    Private m_OstaloTabovi As New BitArray(4, False)

    Private m_BeginUpdate As Boolean = False
    Private m_MoguLiVan As Boolean = True


    Private m_storno As Boolean = False

    Public dsChanges As New VELLELOR_DatabaseDataSet

#End Region

    Private Shared _FullVersion As Boolean = True
    Private Shared _MultiUser As Boolean = True
    Private Shared _DrugaVerzija As Boolean = True

#Region "Varijable modula"

    Public PageSizeKontakti As Integer = 100

    Public KontaktiLists As New ArrayList()

    Public m_KontaktiList As New ArrayList()

    Public m_KontaktiListCopyNP As New ArrayList()
    Public m_KontaktiListCopy As New ArrayList()

    ''' <summary>
    ''' Declared with upper bound 1, so it has two slots, indexes 0 and 1, both Nothing until
    ''' assigned.
    ''' </summary>
    Public m_KontaktiLists(1) As ArrayList

    Private m_DrzavaKFilter As Boolean = False
    Private m_GradKFilter As Boolean = False
    Private m_PostanskiBrojKFilter As Boolean = False

    ''' <summary>
    ''' The number is only the starting capacity, and the builder still grows past a million
    ''' characters if a filter needs it.
    ''' </summary>
    Private FilterExpr As New System.Text.StringBuilder(1000000)

    Public PageSizePartner As Integer = 100

    Public m_PartnerListCopy As New ArrayList()
    Public m_PartnerListNFCopy As New ArrayList()

    Public FilterReport As New System.Text.StringBuilder(100000)

    Public FilterBiljeskeReport As New System.Text.StringBuilder(100)

    Public FilterReportString As New System.Text.StringBuilder(1000)


    Public FilterPartnerReportString As New System.Text.StringBuilder(1000)

    Private FilterPartner As New System.Text.StringBuilder(10000)

    Private VecUpaljeno As Boolean = True
    Private Partner_BeginUpdate As Boolean = False

    Private ss As New ArrayList
    Private sss As New ArrayList
    Private przme As String = ""


    Public m_KontaktiListaDistinct As New ArrayList

    ''' <summary>
    ''' Shared, so one binding source serves every frmPocetna instance rather than one per form.
    ''' </summary>
    Public Shared bsKontaktiListDistinct As New BindingSource
    Public ggg As New ArrayList


#End Region

#Region "Liste i binding sourceovi"

    Public Shared _ID_Djelatnost As New ArrayList()
    Public Shared _ID_Drzava As New ArrayList()
    Public Shared _ID_Grad As New ArrayList()

    Public Shared _IDprogram As New ArrayList()
    Public Shared _IDkategorijaKontakti As New ArrayList()
    Public Shared _ID_BiljeskaKontakata As New ArrayList()

    Public Shared _IDkontakta As New ArrayList()
    Public Shared _IDpodatka As New ArrayList()

    Public Shared _ID_Partner As New ArrayList()
    Public Shared _ID_PartnerKontaktOsoba As New ArrayList()
#End Region

#Region "Stringovi za filterisanje"

    ''' <summary>
    ''' Both clauses begin with a space so they can be appended directly to the end of a query text
    ''' without running words together.
    ''' </summary>
    Public Shared KontaktSort As String = " ORDER BY DatumSljedecegKontakta, IDkontakta"
    Public Shared PartnerSort As String = " ORDER BY NazivFirme, ID_Partner, Drzava, NazivGrada, NazivDjelatnosti, Obrt DESC, Kupac DESC, Dobavljac DESC"

#End Region

#Region "Konstruktor"

    Sub New()


        InitializeComponent()
        Me.Opacity = 0
        KojiJezik()
        ' Postavke must come after InitializeComponent and UcitajPodatke, since it writes to
        ' controls and selects filter values from the loaded lists.
        UcitajPodatke()
        Postavke()

    End Sub

#End Region

#Region "Postavke"

    Private Sub Postavke()
        Dim c As New MyColorTable()
        ToolStrip1.Renderer = New ToolStripProfessionalRenderer(c)
        ToolStripManager.Renderer = New MyRender()
        ToolStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
        ToolStripManager.Renderer = New MyRender()

        UserNameLabel1.Text = m_UserFullName & ", " & UserGroup

        If My.Settings.Server Then
            ServerLabel.Text = "Server = ON"
        Else
            ServerLabel.Text = "Server = OFF"
        End If

        ToolTipoviStatusStrip()

        ' Mono's text boxes show their own Undo/Cut/Copy/Paste menu ahead of a ContextMenuStrip.
        For Each t As TextBox In {txtEmail, txtOsobaEmail, txtPKEmail, txtWeb}
            t.ContextMenu = Nothing
        Next

        ' The filter lists follow their binding source's position, not their own ID binding: Mono set
        ' that before the box held its list again, and the box threw (the City filter first shown
        ' after a new installation's first country; the filters restored after Refresh's fills).
        For Each kombo As ComboBox In {FilterGradComboBox, FilterDrzavaComboBox, FilterDjelatnikComboBox, FilterKategorijaComboBox,
                                       FilterProgramComboBox, FilterGradPComboBox, FilterDrzavaPComboBox, FilterDjelatnostPComboBox}
            kombo.DataBindings("SelectedValue").ControlUpdateMode = ControlUpdateMode.Never
        Next

        ' A single-user installation forces the button on: with fltDjelatnik False and MultiUser
        ' False, the result is False Or True, which is True.
        fltPratiDjelatnikButton.Checked = My.Settings.fltDjelatnik Or Not MultiUser
        If Not MultiUser Then
            ' The handler is removed after Checked is set, so that assignment can still raise it,
            ' but no later change reaches it. The button is then disabled.
            RemoveHandler fltPratiDjelatnikButton.CheckedChange, AddressOf fltPratiDjelatnikButton_CheckedChange
            fltPratiDjelatnikButton.Enabled = False
        End If

        FilterDjelatnikComboBox.SelectedValue = My.Settings.UserID
        fltDSKButton.Checked = My.Settings.fltDSK
        FilterDatumSljedecegKontaktaDateTimePickerEx.Datum = Now.Date
        ' The saved day count is shown as text, so a stored 7 becomes "7".
        DanaSComboBox.Text = CStr(My.Settings.fltBrojDana)
        fltNeobavljeniKButton.Checked = My.Settings.fltNeobavljeno
        fltNeupisaniKButton.Checked = My.Settings.fltNeplanirano

        ' The flag is cleared before the explicit filter run, so that call sees all the filter
        ' controls already restored above.
        FirstTimeKontakti = False
        FiltriranjeKontakti(Me, EventArgs.Empty)

        navKontakti_Reports.Enabled = _Izvjestaji
        navPartner_cbxReport.Enabled = _Izvjestaji
        IzvjestajiMenuItem.Enabled = _Izvjestaji

        InternoOsobljeMenuItem.Enabled = MultiUser
        OdjavaMenuItem.Enabled = MultiUser
        ' Settings and client code need both administrator rights and multi-user mode, and either
        ' one being False disables them.
        PodesavanjaMenuItem.Enabled = Administracija And MultiUser
        ClientKodToolStripMenuItem.Enabled = Administracija And MultiUser
        KonekcijaNaServerMenuItem.Enabled = MultiUser

        navPartner_SearchPrezime.Checked = False
        navPartner_SearchTvrtka.Checked = True
        navPartner_TvrtkaStartsWith.Checked = True
        navPartner_TvrtkaKonteins.Checked = False
        navPartner_PrezimeStartswith.Checked = True
        navPartner_PrezimeKonteins.Checked = False
    End Sub

#End Region


End Class
