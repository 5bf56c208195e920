Partial Class frmPocetna
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPocetna))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.DatotekaMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OdjavaMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KrajMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdministracijaMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdministracijaKorisnikaMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KonekcijaNaServerMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsnovniPodaciOTvrtciMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PodesavanjaMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KorisnickaPostavkeMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientKodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaticniPodaciMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InternoOsobljeMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DjelatnostiMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DrzavePartneraMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KategorijeMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramiiMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IzvjestajiMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdresarPartneraMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImenikKontaktosobaMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.KontaktiZaPeriodMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeobavljeniKontaktiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PopisKontakataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PomocMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Pomoc1MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OProgramuMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BuyProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IalredyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.UserNameLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.PorukaStripLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.DeleteStripLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.EditStripLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.AddStripLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.IzvjestajLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ServerLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.VELLELOR_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet
        Me.bsPartner = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.Edit_DodajContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NoviMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenEmailContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenEmailMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.bsPartnerList = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPartnerDjelatnost = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPartnerDrzava = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPartnerGrad = New System.Windows.Forms.BindingSource(Me.components)
        Me.fGradPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fDrzavaPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fDjelatnostiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fGradBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fDrzavaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fDjelatnikKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fKategorijeKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fProgramiKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsKontakti = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.VELLELOROsnovnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KratkiNazivLabel = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Popuppok1 = New Kontrole.popuppok
        Me.BorderGroup23 = New Kontrole.BorderGroup
        Me.DonjilijeviPanel = New System.Windows.Forms.Panel
        Me.FilteriKontakataPanel = New System.Windows.Forms.Panel
        Me.fltNeobavljeniKButton = New Kontrole.ButtonFilter
        Me.fltNeupisaniKButton = New Kontrole.ButtonFilter
        Me.fltBiljeskaPanel = New System.Windows.Forms.Panel
        Me.rbtExactBilj = New System.Windows.Forms.RadioButton
        Me.rbtLikeBilj = New System.Windows.Forms.RadioButton
        Me.FilterBiljeskaTextBox = New System.Windows.Forms.TextBox
        Me.fltBiljeskaButton = New Kontrole.ButtonFilter
        Me.fltDatumBiljPanel = New System.Windows.Forms.Panel
        Me.lblKrajnjiBilj = New System.Windows.Forms.Label
        Me.lblDanaBilj = New System.Windows.Forms.Label
        Me.lblKrozPeriodBilj = New System.Windows.Forms.Label
        Me.lblPocevsiBilj = New System.Windows.Forms.Label
        Me.BKPocetniDateTimePickerEx = New Kontrole.Date1TimePickerEx
        Me.BKDanaComboBox = New System.Windows.Forms.ComboBox
        Me.BKKrajnjiDateTimePickerEx = New Kontrole.Date1TimePickerEx
        Me.fltDatumBiljButton = New Kontrole.ButtonFilter
        Me.fltPostBrojPanel = New System.Windows.Forms.Panel
        Me.rbtExactKontPost = New System.Windows.Forms.RadioButton
        Me.rbtLikeKontPost = New System.Windows.Forms.RadioButton
        Me.FilterPostanskiBrojTextBox = New System.Windows.Forms.TextBox
        Me.fltPostBrojButton = New Kontrole.ButtonFilter
        Me.fltGradPanel = New System.Windows.Forms.Panel
        Me.FilterGradComboBox = New System.Windows.Forms.ComboBox
        Me.fltGradButton = New Kontrole.ButtonFilter
        Me.fltDrzavaPanel = New System.Windows.Forms.Panel
        Me.FilterDrzavaComboBox = New System.Windows.Forms.ComboBox
        Me.fltDrzavaButton = New Kontrole.ButtonFilter
        Me.fltPartnerPanel = New System.Windows.Forms.Panel
        Me.FilterPartnerComboBox = New System.Windows.Forms.ComboBox
        Me.fltPartnerButton = New Kontrole.ButtonFilter
        Me.fltPratiDjelatnikPanel = New System.Windows.Forms.Panel
        Me.FilterDjelatnikComboBox = New System.Windows.Forms.ComboBox
        Me.fltPratiDjelatnikButton = New Kontrole.ButtonFilter
        Me.fltDSKPanel = New System.Windows.Forms.Panel
        Me.lblDanaDSK = New System.Windows.Forms.Label
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx = New Kontrole.Date1TimePickerEx
        Me.lblKrozPeriodDSK = New System.Windows.Forms.Label
        Me.DanaSComboBox = New System.Windows.Forms.ComboBox
        Me.lblPocevsiDSK = New System.Windows.Forms.Label
        Me.fltDSKButton = New Kontrole.ButtonFilter
        Me.fltDZKPanel = New System.Windows.Forms.Panel
        Me.lblDanaDZK = New System.Windows.Forms.Label
        Me.lblKrozPeriodDZK = New System.Windows.Forms.Label
        Me.lblPocevsiDZK = New System.Windows.Forms.Label
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx = New Kontrole.Date1TimePickerEx
        Me.DanaZComboBox = New System.Windows.Forms.ComboBox
        Me.fltDZKButton = New Kontrole.ButtonFilter
        Me.fltKategorijaPanel = New System.Windows.Forms.Panel
        Me.FilterKategorijaComboBox = New System.Windows.Forms.ComboBox
        Me.fltKategorijaButton = New Kontrole.ButtonFilter
        Me.fltProgramPanel = New System.Windows.Forms.Panel
        Me.FilterProgramComboBox = New System.Windows.Forms.ComboBox
        Me.fltProgramButton = New Kontrole.ButtonFilter
        Me.fltNazivProjektaPanel = New System.Windows.Forms.Panel
        Me.FilterNazivProjektaComboBox = New System.Windows.Forms.ComboBox
        Me.fltNazivProjektaButton = New Kontrole.ButtonFilter
        Me.fltIDKontaktaPanel = New System.Windows.Forms.Panel
        Me.fltIDkontaktaTextBox = New System.Windows.Forms.TextBox
        Me.fltIDKontaktaButton = New Kontrole.ButtonFilter
        Me.pnlFilteriPartnera = New System.Windows.Forms.Panel
        Me.pnlFltKupac = New System.Windows.Forms.Panel
        Me.FilterKupacCheckBox = New System.Windows.Forms.CheckBox
        Me.btnFilterKupac = New Kontrole.ButtonFilter
        Me.pnlFltDobavljac = New System.Windows.Forms.Panel
        Me.FilterDobavljacCheckBox = New System.Windows.Forms.CheckBox
        Me.btnFilterDobavljac = New Kontrole.ButtonFilter
        Me.pnlFltObrt = New System.Windows.Forms.Panel
        Me.FilterObrtCheckBox = New System.Windows.Forms.CheckBox
        Me.btnFilterObrt = New Kontrole.ButtonFilter
        Me.pnlFltPostBroj = New System.Windows.Forms.Panel
        Me.rbtExactPartPost = New System.Windows.Forms.RadioButton
        Me.rbtLikePartPost = New System.Windows.Forms.RadioButton
        Me.FilterPostanskiBrojPTextBox = New System.Windows.Forms.TextBox
        Me.btnFilterPostBroj = New Kontrole.ButtonFilter
        Me.pnlFltIDGrad = New System.Windows.Forms.Panel
        Me.FilterGradPComboBox = New System.Windows.Forms.ComboBox
        Me.btnFilterGrad = New Kontrole.ButtonFilter
        Me.pnlFltIDDrzava = New System.Windows.Forms.Panel
        Me.FilterDrzavaPComboBox = New System.Windows.Forms.ComboBox
        Me.btnFilterDrzava = New Kontrole.ButtonFilter
        Me.pnlFltIDDjelatnost = New System.Windows.Forms.Panel
        Me.FilterDjelatnostPComboBox = New System.Windows.Forms.ComboBox
        Me.btnFilterDjelatnost = New Kontrole.ButtonFilter
        Me.pnlFltIDPartnera = New System.Windows.Forms.Panel
        Me.txtFltIDPartnera = New System.Windows.Forms.TextBox
        Me.btnFilterIDPartnera = New Kontrole.ButtonFilter
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.FilteriOstaloPanel = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.FIlteriNazivLabel = New System.Windows.Forms.ToolStripLabel
        Me.UgasiSveFiltereButton = New System.Windows.Forms.ToolStripButton
        Me.FiltrirajButtonn = New System.Windows.Forms.ToolStripButton
        Me.BorderGroup22 = New Kontrole.BorderGroup
        Me.TabControl = New Kontrole.TabExt
        Me.SlijedeKontaktiTabPage = New System.Windows.Forms.TabPage
        Me.TabControl1 = New Kontrole.TabExt
        Me.tbpSlijedeKontakti = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ButtonFilter2 = New Kontrole.ButtonFilter
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ButtonFilter3 = New Kontrole.ButtonFilter
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonFilter1 = New Kontrole.ButtonFilter
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblSKSviNepl = New System.Windows.Forms.Label
        Me.lblSKDjelKont = New System.Windows.Forms.Label
        Me.lblSKSviNeob = New System.Windows.Forms.Label
        Me.lblSKNeobavljeni = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblSKNeplanirani = New System.Windows.Forms.Label
        Me.lblSKPeriod = New System.Windows.Forms.Label
        Me.lblSKSviDjelatnici = New System.Windows.Forms.Label
        Me.lblSKDjelNepl = New System.Windows.Forms.Label
        Me.lblSKDjelatnik = New System.Windows.Forms.Label
        Me.lblSKSviKont = New System.Windows.Forms.Label
        Me.lblSKDjelNeob = New System.Windows.Forms.Label
        Me.lblSKPratiKontakt = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.dgvKontakti = New System.Windows.Forms.DataGridView
        Me.dgvID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvNazivProjekta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvPartner = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ViewKontaktPartnerListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvDSK = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dvgDanaDo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbpKontakti = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.navBiljeske = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bsBiljeske = New System.Windows.Forms.BindingSource(Me.components)
        Me.navBiljeske_lblCount = New System.Windows.Forms.ToolStripLabel
        Me.navBiljeske_lblBiljeske = New System.Windows.Forms.ToolStripLabel
        Me.navBiljeske_btnMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.navBiljeske_btnMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.navBiljeske_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.navBiljeske_txtPosition = New System.Windows.Forms.ToolStripTextBox
        Me.navBiljeske_Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.navBiljeske_btnMoveNext = New System.Windows.Forms.ToolStripButton
        Me.navBiljeske_btnMoveLast = New System.Windows.Forms.ToolStripButton
        Me.navBiljeske_Separator3 = New System.Windows.Forms.ToolStripSeparator
        Me.navBiljeskeEdit = New System.Windows.Forms.ToolStripButton
        Me.navBiljeske_btnAddNew = New System.Windows.Forms.ToolStripButton
        Me.navBiljeskeDelete = New System.Windows.Forms.ToolStripButton
        Me.navBiljeskeSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.navBiljeske_cbxFilter = New System.Windows.Forms.ToolStripSplitButton
        Me.navBiljeskeDatumBiljeskeKontaktaFilter = New System.Windows.Forms.ToolStripMenuItem
        Me.BorderGroup16 = New Kontrole.BorderGroup
        Me.txtBiljeskaKontakta = New System.Windows.Forms.TextBox
        Me.FilterBiljeskePanel = New System.Windows.Forms.Panel
        Me.KrajnjiDateTimePickerEx = New Kontrole.Date1TimePickerEx
        Me.PocetniDateTimePickerEx = New Kontrole.Date1TimePickerEx
        Me.DanaKComboBox = New System.Windows.Forms.ComboBox
        Me.BorderGroup17 = New Kontrole.BorderGroup
        Me.txtBiljeskaDatum = New System.Windows.Forms.TextBox
        Me.BorderGroup18 = New Kontrole.BorderGroup
        Me.lbxBiljeske = New Kontrole.List
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.BorderGroup13 = New Kontrole.BorderGroup
        Me.txtOsobaEmail = New System.Windows.Forms.TextBox
        Me.bsOsobeKontakti = New System.Windows.Forms.BindingSource(Me.components)
        Me.navOsobeKontakti = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.navOsobeKontakti_lblCount = New System.Windows.Forms.ToolStripLabel
        Me.navOsobeKontakti_lblOsobeKontakti = New System.Windows.Forms.ToolStripLabel
        Me.navOsobeKontakti_btnMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.navOsobeKontakti_btnMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.navOsobeKontakti_Separator = New System.Windows.Forms.ToolStripSeparator
        Me.navOsobeKontakti_txtPosition = New System.Windows.Forms.ToolStripTextBox
        Me.navOsobeKontakti_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.navOsobeKontakti_btnMoveNext = New System.Windows.Forms.ToolStripButton
        Me.navOsobeKontakti_btnMoveLast = New System.Windows.Forms.ToolStripButton
        Me.navOsobeKontakti_Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.navOsobeKontaktiEdit = New System.Windows.Forms.ToolStripButton
        Me.navOsobeKontakti_btnAddNew = New System.Windows.Forms.ToolStripButton
        Me.navOsobeKontaktiDelete = New System.Windows.Forms.ToolStripButton
        Me.BorderGroup15 = New Kontrole.BorderGroup
        Me.lbxOsobeKontakti = New Kontrole.List
        Me.BorderGroup9 = New Kontrole.BorderGroup
        Me.txtOsobaKontakt = New System.Windows.Forms.TextBox
        Me.BorderGroup11 = New Kontrole.BorderGroup
        Me.txtOsobaFax = New System.Windows.Forms.TextBox
        Me.BorderGroup14 = New Kontrole.BorderGroup
        Me.txtOKNapomena = New System.Windows.Forms.TextBox
        Me.BorderGroup10 = New Kontrole.BorderGroup
        Me.txtOsobaTel = New System.Windows.Forms.TextBox
        Me.BorderGroup12 = New Kontrole.BorderGroup
        Me.txtOsobaMob = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.gbxDanado = New Kontrole.BorderGroup
        Me.txtDanaDo = New System.Windows.Forms.TextBox
        Me.gbxDZK = New Kontrole.BorderGroup
        Me.txtDZK = New System.Windows.Forms.TextBox
        Me.gbxDSK = New Kontrole.BorderGroup
        Me.txtDSK = New System.Windows.Forms.TextBox
        Me.gbxPratiDjelatnik = New Kontrole.BorderGroup
        Me.txtPratiDjelatnik = New System.Windows.Forms.TextBox
        Me.gbxProgram = New Kontrole.BorderGroup
        Me.txtProgram = New System.Windows.Forms.TextBox
        Me.gbxKategorija = New Kontrole.BorderGroup
        Me.txtKategorija = New System.Windows.Forms.TextBox
        Me.gbxPartner = New Kontrole.BorderGroup
        Me.txtPartner = New System.Windows.Forms.TextBox
        Me.txtPartnerUlica = New System.Windows.Forms.TextBox
        Me.txtPartnerPostBroj = New System.Windows.Forms.TextBox
        Me.txtPartnerGrad = New System.Windows.Forms.TextBox
        Me.txtPartnerDrzava = New System.Windows.Forms.TextBox
        Me.gbxNazivProjekta = New Kontrole.BorderGroup
        Me.txtIDkontakta = New System.Windows.Forms.TextBox
        Me.txtNazivProjekta = New System.Windows.Forms.TextBox
        Me.PanelDrugi1 = New Kontrole.PanelDrugi
        Me.navKontakti = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bsKontaktiNavigator = New System.Windows.Forms.BindingSource(Me.components)
        Me.navKontakti_lblCount = New System.Windows.Forms.ToolStripLabel
        Me.navKontakti_btnMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.navKontakti_btnMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.navKontakti_Separator = New System.Windows.Forms.ToolStripSeparator
        Me.navKontakti_txtPosition = New System.Windows.Forms.ToolStripTextBox
        Me.navKontakti_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.navKontakti_btnMoveNext = New System.Windows.Forms.ToolStripButton
        Me.navKontakti_btnMoveLast = New System.Windows.Forms.ToolStripButton
        Me.navKontakti_Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.navKontaktiEdit = New System.Windows.Forms.ToolStripButton
        Me.navKontaktiDodaj = New System.Windows.Forms.ToolStripButton
        Me.navKontaktiDelete = New System.Windows.Forms.ToolStripButton
        Me.navKontakti_Separator3 = New System.Windows.Forms.ToolStripSeparator
        Me.navKontakti_Reports = New System.Windows.Forms.ToolStripSplitButton
        Me.navKontaktiReportKontaktizaPeriod = New System.Windows.Forms.ToolStripMenuItem
        Me.navKontaktiRReportNeobavljeniKontakti = New System.Windows.Forms.ToolStripMenuItem
        Me.navKontaktiReportPopisKontakata = New System.Windows.Forms.ToolStripMenuItem
        Me.navKontakti_btnDatumKontakta = New System.Windows.Forms.ToolStripButton
        Me.navKontakti_txtTrazilica = New System.Windows.Forms.ToolStripTextBox
        Me.navKontakti_btnSearch = New System.Windows.Forms.ToolStripSplitButton
        Me.IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProjToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.navKontaktiMaticni = New System.Windows.Forms.ToolStripSplitButton
        Me.navKontaktiKategorije = New System.Windows.Forms.ToolStripMenuItem
        Me.navKontaktiProgram = New System.Windows.Forms.ToolStripMenuItem
        Me.navKontaktiSort = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.PartneriTabPage = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.navPartnerKontaktOsobe = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bsPartnerKontaktOsoba = New System.Windows.Forms.BindingSource(Me.components)
        Me.navPartnerKontaktOsobeCount = New System.Windows.Forms.ToolStripLabel
        Me.navPartnerKontaktOsobeLabel = New System.Windows.Forms.ToolStripLabel
        Me.navPartnerKontaktOsobeSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.navPartnerKontaktOsobeMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.navPartnerKontaktOsobeMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.navPartnerKontaktOsobeSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.navPartnerKontaktOsobePosition = New System.Windows.Forms.ToolStripTextBox
        Me.navPartnerKontaktOsobeSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.navPartnerKontaktOsobeMoveNext = New System.Windows.Forms.ToolStripButton
        Me.navPartnerKontaktOsobeMoveLast = New System.Windows.Forms.ToolStripButton
        Me.navPartnerKontaktOsobeSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.navPartnerKontaktOsobeEdit = New System.Windows.Forms.ToolStripButton
        Me.navPartnerKontaktOsobeAddNew = New System.Windows.Forms.ToolStripButton
        Me.navPartnerKontaktOsobeDelete = New System.Windows.Forms.ToolStripButton
        Me.BorderGroup19 = New Kontrole.BorderGroup
        Me.lbxPartnerKontaktOsoba = New Kontrole.List
        Me.BorderGroup1 = New Kontrole.BorderGroup
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.BorderGroup6 = New Kontrole.BorderGroup
        Me.txtPKNapomena = New System.Windows.Forms.TextBox
        Me.BorderGroup2 = New Kontrole.BorderGroup
        Me.txtPKTelBr = New System.Windows.Forms.TextBox
        Me.BorderGroup5 = New Kontrole.BorderGroup
        Me.txtPKEmail = New System.Windows.Forms.TextBox
        Me.BorderGroup4 = New Kontrole.BorderGroup
        Me.txtPKFax = New System.Windows.Forms.TextBox
        Me.BorderGroup3 = New Kontrole.BorderGroup
        Me.txtPKGSMBr = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.navPartner = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.navPartner_lblCount = New System.Windows.Forms.ToolStripLabel
        Me.navPartnerLabel = New System.Windows.Forms.ToolStripLabel
        Me.navPartner_btnMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.navPartner_btnMovePrevius = New System.Windows.Forms.ToolStripButton
        Me.navPartner_Separator = New System.Windows.Forms.ToolStripSeparator
        Me.navPartner_txtPosition = New System.Windows.Forms.ToolStripTextBox
        Me.navPartner_Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.navPartner_btnMoveNext = New System.Windows.Forms.ToolStripButton
        Me.navPartner_btnMoveLast = New System.Windows.Forms.ToolStripButton
        Me.navPartner_Separator3 = New System.Windows.Forms.ToolStripSeparator
        Me.navPartnerEdit = New System.Windows.Forms.ToolStripButton
        Me.navPartnerAddNew = New System.Windows.Forms.ToolStripButton
        Me.navPartnerDelete = New System.Windows.Forms.ToolStripButton
        Me.navPartner_Separator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.navPartner_txtTrazilica = New System.Windows.Forms.ToolStripTextBox
        Me.navPartner_btnSearch = New System.Windows.Forms.ToolStripSplitButton
        Me.navPartner_SearchPrezime = New System.Windows.Forms.ToolStripMenuItem
        Me.navPartner_PrezimeStartswith = New System.Windows.Forms.ToolStripMenuItem
        Me.navPartner_PrezimeKonteins = New System.Windows.Forms.ToolStripMenuItem
        Me.navPartner_SearchTvrtka = New System.Windows.Forms.ToolStripMenuItem
        Me.navPartner_TvrtkaStartsWith = New System.Windows.Forms.ToolStripMenuItem
        Me.navPartner_TvrtkaKonteins = New System.Windows.Forms.ToolStripMenuItem
        Me.navPartner_cbxReport = New System.Windows.Forms.ToolStripDropDownButton
        Me.AdresarPartneraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImenikKontaktOsobaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.navPartnerSort = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.BorderGroup7 = New Kontrole.BorderGroup
        Me.ListBox2 = New Kontrole.List
        Me.gbxWeb = New Kontrole.BorderGroup
        Me.txtWeb = New System.Windows.Forms.TextBox
        Me.gbxNazivFirme = New Kontrole.BorderGroup
        Me.txtNazivFirme = New System.Windows.Forms.TextBox
        Me.txtIDPartnera = New System.Windows.Forms.TextBox
        Me.gbxFaxPartnera = New Kontrole.BorderGroup
        Me.txtFaxBr1 = New System.Windows.Forms.TextBox
        Me.gbxEmailPartnera = New Kontrole.BorderGroup
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.gbxKupDob = New Kontrole.BorderGroup
        Me.txtDobavljac = New System.Windows.Forms.TextBox
        Me.txtKupac = New System.Windows.Forms.TextBox
        Me.gbxVlasnikObrta = New Kontrole.BorderGroup
        Me.txtVlasnikObrta = New System.Windows.Forms.TextBox
        Me.gbxTelPartnera = New Kontrole.BorderGroup
        Me.txtTelBr1 = New System.Windows.Forms.TextBox
        Me.gbxPorezniBroj = New Kontrole.BorderGroup
        Me.txtPorezniBroj = New System.Windows.Forms.TextBox
        Me.gbxDjelatnost = New Kontrole.BorderGroup
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.txtDjelatnostDodOpis = New System.Windows.Forms.TextBox
        Me.gbxNapomenaPartnera = New Kontrole.BorderGroup
        Me.txtPartnerNapomena = New System.Windows.Forms.TextBox
        Me.gbxAdresa = New Kontrole.BorderGroup
        Me.txtUlicaKbr = New System.Windows.Forms.TextBox
        Me.txtPostanskiBroj = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.BorderGroup20 = New Kontrole.BorderGroup
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.KategorijeKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewKontaktPartnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProgramiKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatnikKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewKontaktOsobaPartnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PratiDjelatnikSKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Listbox3Pozadina = New System.ComponentModel.BackgroundWorker
        Me.ViewKontaktPartnerListTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerListTableAdapter
        Me.ViewKontaktPartnerTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerTableAdapter
        Me.ViewKontaktOsobaPartnerTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktOsobaPartnerTableAdapter
        Me.TblVELLELOROsnovnoTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
        Me.fBiljeskeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblOsobeKontaktiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataTable1 = New System.Data.DataTable
        Me.PartnerKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKPartnerKontaktOsoba_PartnerKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New System.Data.DataSet
        Me.VievOsobeKontaktiListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPartnerListCopy = New System.Windows.Forms.BindingSource(Me.components)
        Me.BiljeskeKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tbkBiljeskeKontaktiTableAdapter
        Me.fPartnerKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AppUsersTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GradKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatnostTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDjelatnostTableAdapter
        Me.DrzavaKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrzavaTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDrzavaTableAdapter
        Me.PartnerTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerTableAdapter
        Me.GradTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblGradTableAdapter
        Me.PartnerKontaktOsobaTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerKontaktOsobaTableAdapter
        Me.ProgramiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter
        Me.KategorijaKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
        Me.OsobeKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblOsobeKontaktiTableAdapter
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKontaktiTableAdapter
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.fKontaktiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListaKontakataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PorukeToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.VievOsobeKontaktiListTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.vievOsobeKontaktiListTableAdapter
        Me.TblUserGroupsTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
        Me.TblUserGroupsTableAdapter2 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
        Me.ViewKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktiTableAdapter
        Me.adpOsobeKontaktiKontakti = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.vievOsobeKontaktiKontaktiTableAdapter
        Me.ViewBiljeskeTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.ViewBiljeskeTableAdapter
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewKontaktitblOsobeKontaktiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewAdresarPartnera1TableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewAdresarPartnera1TableAdapter
        Me.adpViewKontaktOsobaPartner = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktOsobaPartnerTableAdapter
        Me.ReadOnlyComboProvider1 = New ReadOnlyComboProvider
        Me.ViewNeobavljeniKontakti1TableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewNeobavljeniKontakti1TableAdapter
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OpenContextMenuStrip.SuspendLayout()
        Me.Edit_DodajContextMenuStrip.SuspendLayout()
        Me.OpenEmailContextMenuStrip.SuspendLayout()
        CType(Me.bsPartnerList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPartnerDjelatnost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPartnerDrzava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPartnerGrad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fGradPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fDrzavaPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fDjelatnostiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fGradBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fDrzavaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fDjelatnikKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fKategorijeKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fProgramiKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VELLELOROsnovnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.BorderGroup23.SuspendLayout()
        Me.DonjilijeviPanel.SuspendLayout()
        Me.FilteriKontakataPanel.SuspendLayout()
        Me.fltBiljeskaPanel.SuspendLayout()
        Me.fltDatumBiljPanel.SuspendLayout()
        Me.fltPostBrojPanel.SuspendLayout()
        Me.fltGradPanel.SuspendLayout()
        Me.fltDrzavaPanel.SuspendLayout()
        Me.fltPartnerPanel.SuspendLayout()
        Me.fltPratiDjelatnikPanel.SuspendLayout()
        Me.fltDSKPanel.SuspendLayout()
        Me.fltDZKPanel.SuspendLayout()
        Me.fltKategorijaPanel.SuspendLayout()
        Me.fltProgramPanel.SuspendLayout()
        Me.fltNazivProjektaPanel.SuspendLayout()
        Me.fltIDKontaktaPanel.SuspendLayout()
        Me.pnlFilteriPartnera.SuspendLayout()
        Me.pnlFltKupac.SuspendLayout()
        Me.pnlFltDobavljac.SuspendLayout()
        Me.pnlFltObrt.SuspendLayout()
        Me.pnlFltPostBroj.SuspendLayout()
        Me.pnlFltIDGrad.SuspendLayout()
        Me.pnlFltIDDrzava.SuspendLayout()
        Me.pnlFltIDDjelatnost.SuspendLayout()
        Me.pnlFltIDPartnera.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.BorderGroup22.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.SlijedeKontaktiTabPage.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tbpSlijedeKontakti.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewKontaktPartnerListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpKontakti.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.navBiljeske, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navBiljeske.SuspendLayout()
        CType(Me.bsBiljeske, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BorderGroup16.SuspendLayout()
        Me.FilterBiljeskePanel.SuspendLayout()
        Me.BorderGroup17.SuspendLayout()
        Me.BorderGroup18.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.BorderGroup13.SuspendLayout()
        CType(Me.bsOsobeKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navOsobeKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navOsobeKontakti.SuspendLayout()
        Me.BorderGroup15.SuspendLayout()
        Me.BorderGroup9.SuspendLayout()
        Me.BorderGroup11.SuspendLayout()
        Me.BorderGroup14.SuspendLayout()
        Me.BorderGroup10.SuspendLayout()
        Me.BorderGroup12.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.gbxDanado.SuspendLayout()
        Me.gbxDZK.SuspendLayout()
        Me.gbxDSK.SuspendLayout()
        Me.gbxPratiDjelatnik.SuspendLayout()
        Me.gbxProgram.SuspendLayout()
        Me.gbxKategorija.SuspendLayout()
        Me.gbxPartner.SuspendLayout()
        Me.gbxNazivProjekta.SuspendLayout()
        Me.PanelDrugi1.SuspendLayout()
        CType(Me.navKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navKontakti.SuspendLayout()
        CType(Me.bsKontaktiNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartneriTabPage.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.navPartnerKontaktOsobe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navPartnerKontaktOsobe.SuspendLayout()
        CType(Me.bsPartnerKontaktOsoba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BorderGroup19.SuspendLayout()
        Me.BorderGroup1.SuspendLayout()
        Me.BorderGroup6.SuspendLayout()
        Me.BorderGroup2.SuspendLayout()
        Me.BorderGroup5.SuspendLayout()
        Me.BorderGroup4.SuspendLayout()
        Me.BorderGroup3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.navPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navPartner.SuspendLayout()
        Me.BorderGroup7.SuspendLayout()
        Me.gbxWeb.SuspendLayout()
        Me.gbxNazivFirme.SuspendLayout()
        Me.gbxFaxPartnera.SuspendLayout()
        Me.gbxEmailPartnera.SuspendLayout()
        Me.gbxKupDob.SuspendLayout()
        Me.gbxVlasnikObrta.SuspendLayout()
        Me.gbxTelPartnera.SuspendLayout()
        Me.gbxPorezniBroj.SuspendLayout()
        Me.gbxDjelatnost.SuspendLayout()
        Me.gbxNapomenaPartnera.SuspendLayout()
        Me.gbxAdresa.SuspendLayout()
        Me.BorderGroup20.SuspendLayout()
        CType(Me.KategorijeKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewKontaktPartnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramiKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatnikKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewKontaktOsobaPartnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PratiDjelatnikSKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fBiljeskeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOsobeKontaktiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartnerKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKPartnerKontaktOsoba_PartnerKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VievOsobeKontaktiListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPartnerListCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fPartnerKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrzavaKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fKontaktiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaKontakataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewKontaktitblOsobeKontaktiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatotekaMenuItem, Me.AdministracijaMenuItem, Me.MaticniPodaciMenuItem, Me.IzvjestajiMenuItem, Me.PomocMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(993, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip2"
        '
        'DatotekaMenuItem
        '
        Me.DatotekaMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OdjavaMenuItem, Me.KrajMenuItem})
        Me.DatotekaMenuItem.ForeColor = System.Drawing.Color.Black
        Me.DatotekaMenuItem.Name = "DatotekaMenuItem"
        Me.DatotekaMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.DatotekaMenuItem.Text = "DatotekA"
        '
        'OdjavaMenuItem
        '
        Me.OdjavaMenuItem.Name = "OdjavaMenuItem"
        Me.OdjavaMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.OdjavaMenuItem.Text = "OdjavA"
        '
        'KrajMenuItem
        '
        Me.KrajMenuItem.Name = "KrajMenuItem"
        Me.KrajMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.KrajMenuItem.Text = "KraJ"
        '
        'AdministracijaMenuItem
        '
        Me.AdministracijaMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdministracijaKorisnikaMenuItem, Me.KonekcijaNaServerMenuItem, Me.OsnovniPodaciOTvrtciMenuItem, Me.PodesavanjaMenuItem, Me.KorisnickaPostavkeMenuItem, Me.ClientKodToolStripMenuItem})
        Me.AdministracijaMenuItem.Name = "AdministracijaMenuItem"
        Me.AdministracijaMenuItem.Size = New System.Drawing.Size(97, 20)
        Me.AdministracijaMenuItem.Text = "AdministracijA"
        '
        'AdministracijaKorisnikaMenuItem
        '
        Me.AdministracijaKorisnikaMenuItem.Name = "AdministracijaKorisnikaMenuItem"
        Me.AdministracijaKorisnikaMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AdministracijaKorisnikaMenuItem.Text = "UnosNovogKorisnika"
        '
        'KonekcijaNaServerMenuItem
        '
        Me.KonekcijaNaServerMenuItem.Name = "KonekcijaNaServerMenuItem"
        Me.KonekcijaNaServerMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.KonekcijaNaServerMenuItem.Text = "KonekcijaNaServer"
        '
        'OsnovniPodaciOTvrtciMenuItem
        '
        Me.OsnovniPodaciOTvrtciMenuItem.Name = "OsnovniPodaciOTvrtciMenuItem"
        Me.OsnovniPodaciOTvrtciMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.OsnovniPodaciOTvrtciMenuItem.Text = "OsnovniPodaciOTvrtci"
        '
        'PodesavanjaMenuItem
        '
        Me.PodesavanjaMenuItem.Name = "PodesavanjaMenuItem"
        Me.PodesavanjaMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.PodesavanjaMenuItem.Text = "Podešavanja"
        '
        'KorisnickaPostavkeMenuItem
        '
        Me.KorisnickaPostavkeMenuItem.Name = "KorisnickaPostavkeMenuItem"
        Me.KorisnickaPostavkeMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.KorisnickaPostavkeMenuItem.Text = "KorisničkaPostavke"
        '
        'ClientKodToolStripMenuItem
        '
        Me.ClientKodToolStripMenuItem.Name = "ClientKodToolStripMenuItem"
        Me.ClientKodToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ClientKodToolStripMenuItem.Text = "ClientKod"
        '
        'MaticniPodaciMenuItem
        '
        Me.MaticniPodaciMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InternoOsobljeMenuItem, Me.DjelatnostiMenuItem, Me.DrzavePartneraMenuItem, Me.KategorijeMenuItem, Me.ProgramiiMenuItem})
        Me.MaticniPodaciMenuItem.Name = "MaticniPodaciMenuItem"
        Me.MaticniPodaciMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.MaticniPodaciMenuItem.Text = "MatičniPodaci"
        '
        'InternoOsobljeMenuItem
        '
        Me.InternoOsobljeMenuItem.Name = "InternoOsobljeMenuItem"
        Me.InternoOsobljeMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.InternoOsobljeMenuItem.Text = "InternoOsoblje"
        '
        'DjelatnostiMenuItem
        '
        Me.DjelatnostiMenuItem.Name = "DjelatnostiMenuItem"
        Me.DjelatnostiMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.DjelatnostiMenuItem.Text = "Djelatnosti"
        '
        'DrzavePartneraMenuItem
        '
        Me.DrzavePartneraMenuItem.Name = "DrzavePartneraMenuItem"
        Me.DrzavePartneraMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.DrzavePartneraMenuItem.Text = "DrzavePartnera"
        '
        'KategorijeMenuItem
        '
        Me.KategorijeMenuItem.Name = "KategorijeMenuItem"
        Me.KategorijeMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.KategorijeMenuItem.Text = "Kategorijee"
        '
        'ProgramiiMenuItem
        '
        Me.ProgramiiMenuItem.Name = "ProgramiiMenuItem"
        Me.ProgramiiMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ProgramiiMenuItem.Text = "Programii"
        '
        'IzvjestajiMenuItem
        '
        Me.IzvjestajiMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdresarPartneraMenuItem, Me.ImenikKontaktosobaMenuItem1, Me.KontaktiZaPeriodMenuItem, Me.NeobavljeniKontaktiToolStripMenuItem, Me.PopisKontakataToolStripMenuItem})
        Me.IzvjestajiMenuItem.Name = "IzvjestajiMenuItem"
        Me.IzvjestajiMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.IzvjestajiMenuItem.Text = "IzvještajI"
        '
        'AdresarPartneraMenuItem
        '
        Me.AdresarPartneraMenuItem.Name = "AdresarPartneraMenuItem"
        Me.AdresarPartneraMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.AdresarPartneraMenuItem.Text = "AdresarPartnera"
        '
        'ImenikKontaktosobaMenuItem1
        '
        Me.ImenikKontaktosobaMenuItem1.Name = "ImenikKontaktosobaMenuItem1"
        Me.ImenikKontaktosobaMenuItem1.Size = New System.Drawing.Size(183, 22)
        Me.ImenikKontaktosobaMenuItem1.Text = "ImenikKontaktosoba"
        '
        'KontaktiZaPeriodMenuItem
        '
        Me.KontaktiZaPeriodMenuItem.Name = "KontaktiZaPeriodMenuItem"
        Me.KontaktiZaPeriodMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.KontaktiZaPeriodMenuItem.Text = "KontaktiZaPeriod"
        '
        'NeobavljeniKontaktiToolStripMenuItem
        '
        Me.NeobavljeniKontaktiToolStripMenuItem.Name = "NeobavljeniKontaktiToolStripMenuItem"
        Me.NeobavljeniKontaktiToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NeobavljeniKontaktiToolStripMenuItem.Text = "NeobavljeniKontakti"
        '
        'PopisKontakataToolStripMenuItem
        '
        Me.PopisKontakataToolStripMenuItem.Name = "PopisKontakataToolStripMenuItem"
        Me.PopisKontakataToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.PopisKontakataToolStripMenuItem.Text = "PopisKontakata"
        '
        'PomocMenuItem
        '
        Me.PomocMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Pomoc1MenuItem, Me.OProgramuMenuItem, Me.ToolStripSeparator2, Me.BuyProgramToolStripMenuItem, Me.IalredyToolStripMenuItem})
        Me.PomocMenuItem.Name = "PomocMenuItem"
        Me.PomocMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.PomocMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.PomocMenuItem.Text = "PomoC"
        '
        'Pomoc1MenuItem
        '
        Me.Pomoc1MenuItem.Name = "Pomoc1MenuItem"
        Me.Pomoc1MenuItem.Size = New System.Drawing.Size(140, 22)
        Me.Pomoc1MenuItem.Text = "Pomoc"
        '
        'OProgramuMenuItem
        '
        Me.OProgramuMenuItem.Name = "OProgramuMenuItem"
        Me.OProgramuMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.OProgramuMenuItem.Text = "OProgramu"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(137, 6)
        '
        'BuyProgramToolStripMenuItem
        '
        Me.BuyProgramToolStripMenuItem.Name = "BuyProgramToolStripMenuItem"
        Me.BuyProgramToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.BuyProgramToolStripMenuItem.Text = "BuyProgram"
        '
        'IalredyToolStripMenuItem
        '
        Me.IalredyToolStripMenuItem.Name = "IalredyToolStripMenuItem"
        Me.IalredyToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.IalredyToolStripMenuItem.Text = "Ialredy"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserNameLabel1, Me.ToolStripStatusLabel1, Me.PorukaStripLabel, Me.DeleteStripLabel, Me.EditStripLabel, Me.AddStripLabel, Me.IzvjestajLabel, Me.ServerLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 721)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(993, 25)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'UserNameLabel1
        '
        Me.UserNameLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.UserNameLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.UserNameLabel1.Name = "UserNameLabel1"
        Me.UserNameLabel1.Size = New System.Drawing.Size(34, 20)
        Me.UserNameLabel1.Text = "User"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Left) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(4, 20)
        '
        'PorukaStripLabel
        '
        Me.PorukaStripLabel.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.PorukaStripLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.PorukaStripLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PorukaStripLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PorukaStripLabel.Name = "PorukaStripLabel"
        Me.PorukaStripLabel.Size = New System.Drawing.Size(789, 20)
        Me.PorukaStripLabel.Spring = True
        Me.PorukaStripLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeleteStripLabel
        '
        Me.DeleteStripLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.DeleteStripLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.DeleteStripLabel.Image = CType(resources.GetObject("DeleteStripLabel.Image"), System.Drawing.Image)
        Me.DeleteStripLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteStripLabel.Name = "DeleteStripLabel"
        Me.DeleteStripLabel.Size = New System.Drawing.Size(20, 20)
        '
        'EditStripLabel
        '
        Me.EditStripLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.EditStripLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.EditStripLabel.Image = My.Resources.Resources.edit2_16
        Me.EditStripLabel.Name = "EditStripLabel"
        Me.EditStripLabel.Size = New System.Drawing.Size(20, 20)
        '
        'AddStripLabel
        '
        Me.AddStripLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.AddStripLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.AddStripLabel.Image = My.Resources.Resources.add3
        Me.AddStripLabel.Name = "AddStripLabel"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()

    End Sub

End Class
