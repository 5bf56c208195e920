Partial Class frmKontakti
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKontakti))
        Me.VELLELOR_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet()
        Me.bsKontakti = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpKontakti = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKontaktiTableAdapter()
        Me.navKontakti = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.navKontaktiCount = New System.Windows.Forms.ToolStripLabel()
        Me.navKontaktiLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.navKontaktiMoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.navKontaktiMovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.navKontaktiPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.navKontaktiMoveNext = New System.Windows.Forms.ToolStripButton()
        Me.navKontaktiMoveLast = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.navKontaktiAddNew = New System.Windows.Forms.ToolStripButton()
        Me.navKontaktiDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.navKontaktiDatum = New System.Windows.Forms.ToolStripButton()
        Me.lblIDkontakta = New System.Windows.Forms.Label()
        Me.txtIDkontakta = New System.Windows.Forms.TextBox()
        Me.lblNazivProjekta = New System.Windows.Forms.Label()
        Me.cbxNazivProjekta = New System.Windows.Forms.ComboBox()
        Me.lblPartner = New System.Windows.Forms.Label()
        Me.cbxPartner = New System.Windows.Forms.ComboBox()
        Me.Edit_DodajContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoviMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsPartner = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblPratiDjelatnik = New System.Windows.Forms.Label()
        Me.cbxPratiDjelatnik = New System.Windows.Forms.ComboBox()
        Me.bsPratiDjelatnik = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblKategorija = New System.Windows.Forms.Label()
        Me.cbxKategorija = New System.Windows.Forms.ComboBox()
        Me.bsKategorija = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblProgram = New System.Windows.Forms.Label()
        Me.cbxProgram = New System.Windows.Forms.ComboBox()
        Me.bsProgram = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblDatumZadnjegKontakta = New System.Windows.Forms.Label()
        Me.dtpDatumZadnjegKontakta = New Kontrole.Date1TimePickerEx()
        Me.lblDatumSljedecegKontakta = New System.Windows.Forms.Label()
        Me.dtpDatumSljedecegKontakta = New Kontrole.Date1TimePickerEx()
        Me.bsOsobeKontakti = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpOsobeKontakti = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblOsobeKontaktiTableAdapter()
        Me.lblIDpodatka = New System.Windows.Forms.Label()
        Me.txtIDpodatka = New System.Windows.Forms.TextBox()
        Me.lblPartnerKontaktOsoba = New System.Windows.Forms.Label()
        Me.cbxPartnerKontaktOsoba = New System.Windows.Forms.ComboBox()
        Me.bsPartnerOsobe = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblNapomena = New System.Windows.Forms.Label()
        Me.txtNapomena = New System.Windows.Forms.TextBox()
        Me.bsBiljeskeKontakti = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpBiljeskeKontakti = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tbkBiljeskeKontaktiTableAdapter()
        Me.lblID_BiljeskaKontakta = New System.Windows.Forms.Label()
        Me.txtID_BiljeskaKontakta = New System.Windows.Forms.TextBox()
        Me.lblDatumBiljeske = New System.Windows.Forms.Label()
        Me.dtpDatumBiljeske = New Kontrole.Date1TimePickerEx()
        Me.lblBiljeskaKontakta = New System.Windows.Forms.Label()
        Me.txtBiljeskaKontakta = New System.Windows.Forms.TextBox()
        Me.adpAppUsers = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter()
        Me.adpProgrami = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter()
        Me.adpKategorija = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter()
        Me.adpPartner = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerTableAdapter()
        Me.KontaktErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.navBiljeske = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.navBiljeskeCount = New System.Windows.Forms.ToolStripLabel()
        Me.navBiljeskeLabel = New System.Windows.Forms.ToolStripLabel()
        Me.navBiljeskeMoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.navBiljeskeMovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.navBiljeskeSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.navBiljeskePosition = New System.Windows.Forms.ToolStripTextBox()
        Me.navBiljeskeSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.navBiljeskeMoveNext = New System.Windows.Forms.ToolStripButton()
        Me.navBiljeskeMoveLast = New System.Windows.Forms.ToolStripButton()
        Me.navBiljeskeSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.navBiljeskeAddNew = New System.Windows.Forms.ToolStripButton()
        Me.navBiljeskeDelete = New System.Windows.Forms.ToolStripButton()
        Me.navOsobeKontakti = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.navOsobeKontaktiCount = New System.Windows.Forms.ToolStripLabel()
        Me.navOsobeKontaktiLabel = New System.Windows.Forms.ToolStripLabel()
        Me.navOsobeKontaktiMoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.navOsobeKontaktiMovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.navOsobeKontaktiSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.navOsobeKontaktiPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.navOsobeKontaktiSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.navOsobeKontaktiMoveNext = New System.Windows.Forms.ToolStripButton()
        Me.navOsobeKontaktiMoveLast = New System.Windows.Forms.ToolStripButton()
        Me.navOsobeKontaktiSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.navOsobeKontaktiAddNew = New System.Windows.Forms.ToolStripButton()
        Me.navOsobeKontaktiDelete = New System.Windows.Forms.ToolStripButton()
        Me.pnlKontakti = New System.Windows.Forms.Panel()
        Me.pnlOsobe = New System.Windows.Forms.Panel()
        Me.pnlOsobePod = New System.Windows.Forms.Panel()
        Me.ListBox2 = New Kontrole.List()
        Me.pnlBiljeske = New System.Windows.Forms.Panel()
        Me.pnlBiljeskePod = New System.Windows.Forms.Panel()
        Me.lbxBiljeske = New Kontrole.List()
        Me.adpPartnerOsoba = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerKontaktOsobaTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.PorukeToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ViewKontaktiTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktiTableAdapter()
        Me.ViewKontaktPartnerListTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerListTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ReadOnlyComboProvider = New VELLELOR.Data.ReadOnlyComboProvider()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navKontakti.SuspendLayout()
        Me.Edit_DodajContextMenuStrip.SuspendLayout()
        CType(Me.bsPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPratiDjelatnik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKategorija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOsobeKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPartnerOsobe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBiljeskeKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontaktErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navBiljeske, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navBiljeske.SuspendLayout()
        CType(Me.navOsobeKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navOsobeKontakti.SuspendLayout()
        Me.pnlKontakti.SuspendLayout()
        Me.pnlOsobe.SuspendLayout()
        Me.pnlOsobePod.SuspendLayout()
        Me.pnlBiljeske.SuspendLayout()
        Me.pnlBiljeskePod.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VELLELOR_DatabaseDataSet
        '
        Me.VELLELOR_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VELLELOR_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsKontakti
        '
        Me.bsKontakti.DataMember = "tblKontakti"
        Me.bsKontakti.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'adpKontakti
        '
        Me.adpKontakti.ClearBeforeFill = True
        '
        'navKontakti
        '
        Me.navKontakti.AddNewItem = Nothing
        Me.navKontakti.AutoSize = False
        Me.navKontakti.BindingSource = Me.bsKontakti
        Me.navKontakti.CountItem = Me.navKontaktiCount
        Me.navKontakti.CountItemFormat = "/ {0}"
        Me.navKontakti.DeleteItem = Nothing
        Me.navKontakti.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navKontakti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navKontaktiLabel, Me.ToolStripSeparator1, Me.navKontaktiMoveFirst, Me.navKontaktiMovePrevious, Me.BindingNavigatorSeparator, Me.navKontaktiPosition, Me.navKontaktiCount, Me.BindingNavigatorSeparator1, Me.navKontaktiMoveNext, Me.navKontaktiMoveLast, Me.BindingNavigatorSeparator2, Me.navKontaktiAddNew, Me.navKontaktiDelete, Me.ToolStripSeparator2, Me.navKontaktiDatum})
        Me.navKontakti.Location = New System.Drawing.Point(10, 10)
        Me.navKontakti.MoveFirstItem = Me.navKontaktiMoveFirst
        Me.navKontakti.MoveLastItem = Me.navKontaktiMoveLast
        Me.navKontakti.MoveNextItem = Me.navKontaktiMoveNext
        Me.navKontakti.MovePreviousItem = Me.navKontaktiMovePrevious
        Me.navKontakti.Name = "navKontakti"
        Me.navKontakti.PositionItem = Me.navKontaktiPosition
        Me.navKontakti.Size = New System.Drawing.Size(599, 30)
        Me.navKontakti.TabIndex = 0
        Me.navKontakti.Text = "BindingNavigator1"
        '
        'navKontaktiCount
        '
        Me.navKontaktiCount.Name = "navKontaktiCount"
        Me.navKontaktiCount.Size = New System.Drawing.Size(30, 27)
        Me.navKontaktiCount.Text = "/ {0}"
        Me.navKontaktiCount.ToolTipText = "Total number of items"
        '
        'navKontaktiLabel
        '
        Me.navKontaktiLabel.Name = "navKontaktiLabel"
        Me.navKontaktiLabel.Size = New System.Drawing.Size(80, 27)
        Me.navKontaktiLabel.Text = "ToolStripLabel1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 30)
        '
        'navKontaktiMoveFirst
        '
        Me.navKontaktiMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiMoveFirst.Image = My.Resources.Resources.MoveFirst
        Me.navKontaktiMoveFirst.Name = "navKontaktiMoveFirst"
        Me.navKontaktiMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navKontaktiMoveFirst.Size = New System.Drawing.Size(23, 27)
        Me.navKontaktiMoveFirst.Text = "Move first"
        '
        'navKontaktiMovePrevious
        '
        Me.navKontaktiMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiMovePrevious.Image = My.Resources.Resources.MovePrevious
        Me.navKontaktiMovePrevious.Name = "navKontaktiMovePrevious"
        Me.navKontaktiMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navKontaktiMovePrevious.Size = New System.Drawing.Size(23, 27)
        Me.navKontaktiMovePrevious.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 30)
        '
        'navKontaktiPosition
        '
        Me.navKontaktiPosition.AccessibleName = "Position"
        Me.navKontaktiPosition.AutoSize = False
        Me.navKontaktiPosition.Name = "navKontaktiPosition"
        Me.navKontaktiPosition.Size = New System.Drawing.Size(50, 21)
        Me.navKontaktiPosition.Text = "0"
        Me.navKontaktiPosition.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 30)
        '
        'navKontaktiMoveNext
        '
        Me.navKontaktiMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiMoveNext.Image = My.Resources.Resources.MoveNext
        Me.navKontaktiMoveNext.Name = "navKontaktiMoveNext"
        Me.navKontaktiMoveNext.RightToLeftAutoMirrorImage = True
        Me.navKontaktiMoveNext.Size = New System.Drawing.Size(23, 27)
        Me.navKontaktiMoveNext.Text = "Move next"
        '
        'navKontaktiMoveLast
        '
        Me.navKontaktiMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiMoveLast.Image = My.Resources.Resources.MoveLast
        Me.navKontaktiMoveLast.Name = "navKontaktiMoveLast"
        Me.navKontaktiMoveLast.RightToLeftAutoMirrorImage = True
        Me.navKontaktiMoveLast.Size = New System.Drawing.Size(23, 27)
        Me.navKontaktiMoveLast.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 30)
        '
        'navKontaktiAddNew
        '
        Me.navKontaktiAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiAddNew.Image = My.Resources.Resources.add3
        Me.navKontaktiAddNew.Name = "navKontaktiAddNew"
        Me.navKontaktiAddNew.RightToLeftAutoMirrorImage = True
        Me.navKontaktiAddNew.Size = New System.Drawing.Size(23, 27)
        Me.navKontaktiAddNew.Text = "Add new"
        '
        'navKontaktiDelete
        '
        Me.navKontaktiDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiDelete.Image = My.Resources.Resources.Delete
        Me.navKontaktiDelete.Name = "navKontaktiDelete"
        Me.navKontaktiDelete.RightToLeftAutoMirrorImage = True
        Me.navKontaktiDelete.Size = New System.Drawing.Size(23, 27)
        Me.navKontaktiDelete.Text = "Delete"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 30)
        '
        'navKontaktiDatum
        '
        Me.navKontaktiDatum.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiDatum.Image = CType(resources.GetObject("navKontaktiDatum.Image"), System.Drawing.Image)
        Me.navKontaktiDatum.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navKontaktiDatum.Name = "navKontaktiDatum"
        Me.navKontaktiDatum.Size = New System.Drawing.Size(23, 27)
        Me.navKontaktiDatum.Text = "navKontaktiDatum"
        '
        'lblIDkontakta
        '
        Me.lblIDkontakta.AutoSize = True
        Me.lblIDkontakta.Location = New System.Drawing.Point(10, 47)
        Me.lblIDkontakta.Name = "lblIDkontakta"
        Me.lblIDkontakta.Size = New System.Drawing.Size(63, 13)
        Me.lblIDkontakta.TabIndex = 1
        Me.lblIDkontakta.Text = "IDkontakta:"
        '
        'txtIDkontakta
        '
        Me.txtIDkontakta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "IDkontakta", True))
        Me.txtIDkontakta.Location = New System.Drawing.Point(10, 63)
        Me.txtIDkontakta.Name = "txtIDkontakta"
        Me.txtIDkontakta.ReadOnly = True
        Me.txtIDkontakta.Size = New System.Drawing.Size(74, 20)
        Me.txtIDkontakta.TabIndex = 2
        Me.txtIDkontakta.TabStop = False
        '
        'lblNazivProjekta
        '
        Me.lblNazivProjekta.AutoSize = True
        Me.lblNazivProjekta.Location = New System.Drawing.Point(90, 46)
        Me.lblNazivProjekta.Name = "lblNazivProjekta"
        Me.lblNazivProjekta.Size = New System.Drawing.Size(79, 13)
        Me.lblNazivProjekta.TabIndex = 3
        Me.lblNazivProjekta.Text = "Naziv Projekta:"
        '
        'cbxNazivProjekta
        '
        Me.cbxNazivProjekta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbxNazivProjekta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxNazivProjekta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "NazivProjekta", True))
        Me.cbxNazivProjekta.FormattingEnabled = True
        Me.cbxNazivProjekta.Location = New System.Drawing.Point(93, 62)
        Me.cbxNazivProjekta.Name = "cbxNazivProjekta"
        Me.ReadOnlyComboProvider.SetOrigDropDownStyle(Me.cbxNazivProjekta, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider.SetReadOnly(Me.cbxNazivProjekta, False)
        Me.cbxNazivProjekta.Size = New System.Drawing.Size(504, 21)
        Me.cbxNazivProjekta.TabIndex = 4
        '
        'lblPartner
        '
        Me.lblPartner.AutoSize = True
        Me.lblPartner.Location = New System.Drawing.Point(10, 94)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(58, 13)
        Me.lblPartner.TabIndex = 5
        Me.lblPartner.Text = "Partner ID:"
        '
        'cbxPartner
        '
        Me.cbxPartner.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxPartner.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxPartner.ContextMenuStrip = Me.Edit_DodajContextMenuStrip
        Me.cbxPartner.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsKontakti, "PartnerID", True))
        Me.cbxPartner.DataSource = Me.bsPartner
        Me.cbxPartner.DisplayMember = "NazivFirme"
        Me.cbxPartner.FormattingEnabled = True
        Me.KontaktErrorProvider.SetIconAlignment(Me.cbxPartner, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cbxPartner.Location = New System.Drawing.Point(10, 110)
        Me.cbxPartner.Name = "cbxPartner"
        Me.ReadOnlyComboProvider.SetOrigDropDownStyle(Me.cbxPartner, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider.SetReadOnly(Me.cbxPartner, False)
        Me.cbxPartner.Size = New System.Drawing.Size(209, 21)
        Me.cbxPartner.TabIndex = 6
        Me.cbxPartner.ValueMember = "ID_Partner"
        '
        'Edit_DodajContextMenuStrip
        '
        Me.Edit_DodajContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditMenu, Me.NoviMenu})
        Me.Edit_DodajContextMenuStrip.Name = "ContextMenuStrip1"
        Me.Edit_DodajContextMenuStrip.Size = New System.Drawing.Size(107, 48)
        '
        'EditMenu
        '
        Me.EditMenu.Image = CType(resources.GetObject("EditMenu.Image"), System.Drawing.Image)
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(106, 22)
        Me.EditMenu.Text = "Edit"
        '
        'NoviMenu
        '
        Me.NoviMenu.Image = CType(resources.GetObject("NoviMenu.Image"), System.Drawing.Image)
        Me.NoviMenu.Name = "NoviMenu"
        Me.NoviMenu.Size = New System.Drawing.Size(106, 22)
        Me.NoviMenu.Text = "Novi"
        '
        'bsPartner
        '
        Me.bsPartner.DataMember = "viewKontaktPartnerList"
        Me.bsPartner.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'lblPratiDjelatnik
        '
        Me.lblPratiDjelatnik.AutoSize = True
        Me.lblPratiDjelatnik.Location = New System.Drawing.Point(10, 134)
        Me.lblPratiDjelatnik.Name = "lblPratiDjelatnik"
        Me.lblPratiDjelatnik.Size = New System.Drawing.Size(89, 13)
        Me.lblPratiDjelatnik.TabIndex = 7
        Me.lblPratiDjelatnik.Text = "Prati Djelatnik ID:"
        '
        'cbxPratiDjelatnik
        '
        Me.cbxPratiDjelatnik.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbxPratiDjelatnik.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxPratiDjelatnik.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsKontakti, "PratiDjelatnikID", True))
        Me.cbxPratiDjelatnik.DataSource = Me.bsPratiDjelatnik
        Me.cbxPratiDjelatnik.DisplayMember = "ImePrezime"
        Me.cbxPratiDjelatnik.FormattingEnabled = True
        Me.KontaktErrorProvider.SetIconAlignment(Me.cbxPratiDjelatnik, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cbxPratiDjelatnik.Location = New System.Drawing.Point(10, 150)
        Me.cbxPratiDjelatnik.Name = "cbxPratiDjelatnik"
        Me.ReadOnlyComboProvider.SetOrigDropDownStyle(Me.cbxPratiDjelatnik, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider.SetReadOnly(Me.cbxPratiDjelatnik, False)
        Me.cbxPratiDjelatnik.Size = New System.Drawing.Size(209, 21)
        Me.cbxPratiDjelatnik.TabIndex = 8
        Me.cbxPratiDjelatnik.ValueMember = "ID_Djelatnik"
        '
        'bsPratiDjelatnik
        '
        Me.bsPratiDjelatnik.DataMember = "tblAppUsers"
        Me.bsPratiDjelatnik.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'lblKategorija
        '
        Me.lblKategorija.AutoSize = True
        Me.lblKategorija.Location = New System.Drawing.Point(238, 94)
        Me.lblKategorija.Name = "lblKategorija"
        Me.lblKategorija.Size = New System.Drawing.Size(71, 13)
        Me.lblKategorija.TabIndex = 9
        Me.lblKategorija.Text = "Kategorija ID:"
        '
        'cbxKategorija
        '
        Me.cbxKategorija.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbxKategorija.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxKategorija.ContextMenuStrip = Me.Edit_DodajContextMenuStrip
        Me.cbxKategorija.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsKontakti, "KategorijaID", True))
        Me.cbxKategorija.DataSource = Me.bsKategorija
        Me.cbxKategorija.DisplayMember = "KategorijaNaziv"
        Me.cbxKategorija.FormattingEnabled = True
        Me.KontaktErrorProvider.SetIconAlignment(Me.cbxKategorija, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cbxKategorija.Location = New System.Drawing.Point(241, 110)
        Me.cbxKategorija.Name = "cbxKategorija"
        Me.ReadOnlyComboProvider.SetOrigDropDownStyle(Me.cbxKategorija, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider.SetReadOnly(Me.cbxKategorija, False)
        Me.cbxKategorija.Size = New System.Drawing.Size(215, 21)
        Me.cbxKategorija.TabIndex = 10
        Me.cbxKategorija.ValueMember = "IDkategorijaKontakti"
        '
        'bsKategorija
        '
        Me.bsKategorija.DataMember = "tblKategorijaKontakti"
        Me.bsKategorija.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'lblProgram
        '
        Me.lblProgram.AutoSize = True
        Me.lblProgram.Location = New System.Drawing.Point(238, 134)
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Size = New System.Drawing.Size(63, 13)
        Me.lblProgram.TabIndex = 11
        Me.lblProgram.Text = "Program ID:"
        '
        'cbxProgram
        '
        Me.cbxProgram.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbxProgram.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxProgram.ContextMenuStrip = Me.Edit_DodajContextMenuStrip
        Me.cbxProgram.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsKontakti, "ProgramID", True))
        Me.cbxProgram.DataSource = Me.bsProgram
        Me.cbxProgram.DisplayMember = "ProgramNaziv"
        Me.cbxProgram.FormattingEnabled = True
        Me.KontaktErrorProvider.SetIconAlignment(Me.cbxProgram, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cbxProgram.Location = New System.Drawing.Point(241, 150)
        Me.cbxProgram.Name = "cbxProgram"
        Me.ReadOnlyComboProvider.SetOrigDropDownStyle(Me.cbxProgram, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider.SetReadOnly(Me.cbxProgram, False)
        Me.cbxProgram.Size = New System.Drawing.Size(215, 21)
        Me.cbxProgram.TabIndex = 12
        Me.cbxProgram.ValueMember = "IDprogram"
        '
        'bsProgram
        '
        Me.bsProgram.DataMember = "tblProgrami"
        Me.bsProgram.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'lblDatumZadnjegKontakta
        '
        Me.lblDatumZadnjegKontakta.AutoSize = True
        Me.lblDatumZadnjegKontakta.Location = New System.Drawing.Point(468, 94)
        Me.lblDatumZadnjegKontakta.Name = "lblDatumZadnjegKontakta"
        Me.lblDatumZadnjegKontakta.Size = New System.Drawing.Size(129, 13)
        Me.lblDatumZadnjegKontakta.TabIndex = 13
        Me.lblDatumZadnjegKontakta.Text = "Datum Zadnjeg Kontakta:"
        '
        'dtpDatumZadnjegKontakta
        '
        Me.dtpDatumZadnjegKontakta.BojaSelektiranogDana = System.Drawing.Color.Aqua
        Me.dtpDatumZadnjegKontakta.BojaSlova2Kalendara = System.Drawing.Color.LightGray
        Me.dtpDatumZadnjegKontakta.BojaSlovaDana = System.Drawing.Color.Black
        Me.dtpDatumZadnjegKontakta.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.dtpDatumZadnjegKontakta.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.dtpDatumZadnjegKontakta.CitajSamo = False
        Me.dtpDatumZadnjegKontakta.DataMember = "DatumZadnjegKontakta"
        Me.dtpDatumZadnjegKontakta.DataSourcee = Me.bsKontakti
        Me.dtpDatumZadnjegKontakta.Datum = New Date(2009, 10, 24, 0, 0, 0, 0)
        Me.dtpDatumZadnjegKontakta.Gdje = 15
        Me.KontaktErrorProvider.SetIconAlignment(Me.dtpDatumZadnjegKontakta, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.dtpDatumZadnjegKontakta.KojiMj = 0
        Me.dtpDatumZadnjegKontakta.Location = New System.Drawing.Point(471, 110)
        Me.dtpDatumZadnjegKontakta.Name = "dtpDatumZadnjegKontakta"
        Me.dtpDatumZadnjegKontakta.NullVrijednost = True
        Me.dtpDatumZadnjegKontakta.PozadinaDana = System.Drawing.Color.DarkGray
        Me.dtpDatumZadnjegKontakta.PozadinaKalendara = System.Drawing.Color.Gray
        Me.dtpDatumZadnjegKontakta.PozadinaMjeseca = System.Drawing.Color.Gray
        Me.dtpDatumZadnjegKontakta.PozadinaTextBox = System.Drawing.Color.White
        Me.dtpDatumZadnjegKontakta.SelectDatum = New Date(2009, 10, 24, 0, 0, 0, 0)
        Me.dtpDatumZadnjegKontakta.Size = New System.Drawing.Size(126, 20)
        Me.dtpDatumZadnjegKontakta.TabIndex = 14
        Me.dtpDatumZadnjegKontakta.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.dtpDatumZadnjegKontakta.ToolTip = Nothing
        Me.dtpDatumZadnjegKontakta.Value = "24.10.2009"
        '
        'lblDatumSljedecegKontakta
        '
        Me.lblDatumSljedecegKontakta.AutoSize = True
        Me.lblDatumSljedecegKontakta.Location = New System.Drawing.Point(469, 134)
        Me.lblDatumSljedecegKontakta.Name = "lblDatumSljedecegKontakta"
        Me.lblDatumSljedecegKontakta.Size = New System.Drawing.Size(137, 13)
        Me.lblDatumSljedecegKontakta.TabIndex = 15
        Me.lblDatumSljedecegKontakta.Text = "Datum Sljedeceg Kontakta:"
        '
        'dtpDatumSljedecegKontakta
        '
        Me.dtpDatumSljedecegKontakta.BojaSelektiranogDana = System.Drawing.Color.Aqua
        Me.dtpDatumSljedecegKontakta.BojaSlova2Kalendara = System.Drawing.Color.LightGray
        Me.dtpDatumSljedecegKontakta.BojaSlovaDana = System.Drawing.Color.Black
        Me.dtpDatumSljedecegKontakta.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.dtpDatumSljedecegKontakta.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.dtpDatumSljedecegKontakta.CitajSamo = False
        Me.dtpDatumSljedecegKontakta.DataMember = "DatumSljedecegKontakta"
        Me.dtpDatumSljedecegKontakta.DataSourcee = Me.bsKontakti
        Me.dtpDatumSljedecegKontakta.Datum = New Date(2009, 10, 24, 0, 0, 0, 0)
        Me.dtpDatumSljedecegKontakta.Gdje = 15
        Me.KontaktErrorProvider.SetIconAlignment(Me.dtpDatumSljedecegKontakta, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.dtpDatumSljedecegKontakta.KojiMj = 0
        Me.dtpDatumSljedecegKontakta.Location = New System.Drawing.Point(471, 150)
        Me.dtpDatumSljedecegKontakta.Name = "dtpDatumSljedecegKontakta"
        Me.dtpDatumSljedecegKontakta.NullVrijednost = True
        Me.dtpDatumSljedecegKontakta.PozadinaDana = System.Drawing.Color.DarkGray
        Me.dtpDatumSljedecegKontakta.PozadinaKalendara = System.Drawing.Color.Gray
        Me.dtpDatumSljedecegKontakta.PozadinaMjeseca = System.Drawing.Color.Gray
        Me.dtpDatumSljedecegKontakta.PozadinaTextBox = System.Drawing.Color.White
        Me.dtpDatumSljedecegKontakta.SelectDatum = New Date(2009, 10, 24, 0, 0, 0, 0)
        Me.dtpDatumSljedecegKontakta.Size = New System.Drawing.Size(126, 20)
        Me.dtpDatumSljedecegKontakta.TabIndex = 16
        Me.dtpDatumSljedecegKontakta.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.dtpDatumSljedecegKontakta.ToolTip = Nothing
        Me.dtpDatumSljedecegKontakta.Value = "24.10.2009"
        '
        'bsOsobeKontakti
        '
        Me.bsOsobeKontakti.DataSource = Me.bsKontakti
        '
        'adpOsobeKontakti
        '
        Me.adpOsobeKontakti.ClearBeforeFill = True
        '
        'lblIDpodatka
        '
        Me.lblIDpodatka.AutoSize = True
        Me.lblIDpodatka.Location = New System.Drawing.Point(145, 5)
        Me.lblIDpodatka.Name = "lblIDpodatka"
        Me.lblIDpodatka.Size = New System.Drawing.Size(60, 13)
        Me.lblIDpodatka.TabIndex = 17
        Me.lblIDpodatka.Text = "IDpodatka:"
        '
        'txtIDpodatka
        '
        Me.txtIDpodatka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOsobeKontakti, "IDpodatka", True))
        Me.txtIDpodatka.Location = New System.Drawing.Point(148, 21)
        Me.txtIDpodatka.Name = "txtIDpodatka"
        Me.txtIDpodatka.ReadOnly = True
        Me.txtIDpodatka.Size = New System.Drawing.Size(68, 20)
        Me.txtIDpodatka.TabIndex = 18
        Me.txtIDpodatka.TabStop = False
        '
        'lblPartnerKontaktOsoba
        '
        Me.lblPartnerKontaktOsoba.AutoSize = True
        Me.lblPartnerKontaktOsoba.Location = New System.Drawing.Point(241, 5)
        Me.lblPartnerKontaktOsoba.Name = "lblPartnerKontaktOsoba"
        Me.lblPartnerKontaktOsoba.Size = New System.Drawing.Size(132, 13)
        Me.lblPartnerKontaktOsoba.TabIndex = 21
        Me.lblPartnerKontaktOsoba.Text = "ID Partner Kontakt Osoba:"
        '
        'cbxPartnerKontaktOsoba
        '
        Me.cbxPartnerKontaktOsoba.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxPartnerKontaktOsoba.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxPartnerKontaktOsoba.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsOsobeKontakti, "ID_PartnerKontaktOsoba", True))
        Me.cbxPartnerKontaktOsoba.DataSource = Me.bsPartnerOsobe
        Me.cbxPartnerKontaktOsoba.DisplayMember = "ImePrezime"
        Me.cbxPartnerKontaktOsoba.FormattingEnabled = True
        Me.cbxPartnerKontaktOsoba.Location = New System.Drawing.Point(241, 21)
        Me.cbxPartnerKontaktOsoba.Name = "cbxPartnerKontaktOsoba"
        Me.ReadOnlyComboProvider.SetOrigDropDownStyle(Me.cbxPartnerKontaktOsoba, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider.SetReadOnly(Me.cbxPartnerKontaktOsoba, False)
        Me.cbxPartnerKontaktOsoba.Size = New System.Drawing.Size(356, 21)
        Me.cbxPartnerKontaktOsoba.TabIndex = 22
        Me.cbxPartnerKontaktOsoba.ValueMember = "ID_PartnerKontaktOsoba"
        '
        'bsPartnerOsobe
        '
        Me.bsPartnerOsobe.DataMember = "tblPartnerKontaktOsoba"
        Me.bsPartnerOsobe.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'lblNapomena
        '
        Me.lblNapomena.AutoSize = True
        Me.lblNapomena.Location = New System.Drawing.Point(145, 44)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(62, 13)
        Me.lblNapomena.TabIndex = 23
        Me.lblNapomena.Text = "Napomena:"
        '
        'txtNapomena
        '
        Me.txtNapomena.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOsobeKontakti, "Napomena", True))
        Me.txtNapomena.Location = New System.Drawing.Point(148, 60)
        Me.txtNapomena.MaxLength = 200
        Me.txtNapomena.Multiline = True
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNapomena.Size = New System.Drawing.Size(449, 46)
        Me.txtNapomena.TabIndex = 24
        '
        'bsBiljeskeKontakti
        '
        Me.bsBiljeskeKontakti.DataSource = Me.bsKontakti
        '
        'adpBiljeskeKontakti
        '
        Me.adpBiljeskeKontakti.ClearBeforeFill = True
        '
        'lblID_BiljeskaKontakta
        '
        Me.lblID_BiljeskaKontakta.AutoSize = True
        Me.lblID_BiljeskaKontakta.Location = New System.Drawing.Point(136, 7)
        Me.lblID_BiljeskaKontakta.Name = "lblID_BiljeskaKontakta"
        Me.lblID_BiljeskaKontakta.Size = New System.Drawing.Size(106, 13)
        Me.lblID_BiljeskaKontakta.TabIndex = 25
        Me.lblID_BiljeskaKontakta.Text = "ID Biljeska Kontakta:"
        '
        'txtID_BiljeskaKontakta
        '
        Me.txtID_BiljeskaKontakta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBiljeskeKontakti, "ID_BiljeskaKontakta", True))
        Me.txtID_BiljeskaKontakta.Location = New System.Drawing.Point(139, 23)
        Me.txtID_BiljeskaKontakta.Name = "txtID_BiljeskaKontakta"
        Me.txtID_BiljeskaKontakta.ReadOnly = True
        Me.txtID_BiljeskaKontakta.Size = New System.Drawing.Size(92, 20)
        Me.txtID_BiljeskaKontakta.TabIndex = 26
        Me.txtID_BiljeskaKontakta.TabStop = False
        '
        'lblDatumBiljeske
        '
        Me.lblDatumBiljeske.AutoSize = True
        Me.lblDatumBiljeske.Location = New System.Drawing.Point(259, 7)
        Me.lblDatumBiljeske.Name = "lblDatumBiljeske"
        Me.lblDatumBiljeske.Size = New System.Drawing.Size(41, 13)
        Me.lblDatumBiljeske.TabIndex = 29
        Me.lblDatumBiljeske.Text = "Datum:"
        '
        'dtpDatumBiljeske
        '
        Me.dtpDatumBiljeske.BojaSelektiranogDana = System.Drawing.Color.Aqua
        Me.dtpDatumBiljeske.BojaSlova2Kalendara = System.Drawing.Color.LightGray
        Me.dtpDatumBiljeske.BojaSlovaDana = System.Drawing.Color.Black
        Me.dtpDatumBiljeske.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.dtpDatumBiljeske.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.dtpDatumBiljeske.CitajSamo = False
        Me.dtpDatumBiljeske.DataMember = "Datum"
        Me.dtpDatumBiljeske.DataSourcee = Me.bsBiljeskeKontakti
        Me.dtpDatumBiljeske.Datum = New Date(2009, 10, 24, 0, 0, 0, 0)
        Me.dtpDatumBiljeske.Gdje = 15
        Me.dtpDatumBiljeske.KojiMj = 0
        Me.dtpDatumBiljeske.Location = New System.Drawing.Point(262, 23)
        Me.dtpDatumBiljeske.Name = "dtpDatumBiljeske"
        Me.dtpDatumBiljeske.NullVrijednost = True
        Me.dtpDatumBiljeske.PozadinaDana = System.Drawing.Color.DarkGray
        Me.dtpDatumBiljeske.PozadinaKalendara = System.Drawing.Color.Gray
        Me.dtpDatumBiljeske.PozadinaMjeseca = System.Drawing.Color.Gray
        Me.dtpDatumBiljeske.PozadinaTextBox = System.Drawing.Color.White
        Me.dtpDatumBiljeske.SelectDatum = New Date(2009, 10, 24, 0, 0, 0, 0)
        Me.dtpDatumBiljeske.Size = New System.Drawing.Size(140, 20)
        Me.dtpDatumBiljeske.TabIndex = 30
        Me.dtpDatumBiljeske.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.dtpDatumBiljeske.ToolTip = Nothing
        Me.dtpDatumBiljeske.Value = "24.10.2009"
        '
        'lblBiljeskaKontakta
        '
        Me.lblBiljeskaKontakta.AutoSize = True
        Me.lblBiljeskaKontakta.Location = New System.Drawing.Point(136, 46)
        Me.lblBiljeskaKontakta.Name = "lblBiljeskaKontakta"
        Me.lblBiljeskaKontakta.Size = New System.Drawing.Size(92, 13)
        Me.lblBiljeskaKontakta.TabIndex = 31
        Me.lblBiljeskaKontakta.Text = "Biljeska Kontakta:"
        '
        'txtBiljeskaKontakta
        '
        Me.txtBiljeskaKontakta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBiljeskeKontakti, "BiljeskaKontakta", True))
        Me.txtBiljeskaKontakta.Location = New System.Drawing.Point(139, 62)
        Me.txtBiljeskaKontakta.MaxLength = 2000
        Me.txtBiljeskaKontakta.Multiline = True
        Me.txtBiljeskaKontakta.Name = "txtBiljeskaKontakta"
        Me.txtBiljeskaKontakta.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBiljeskaKontakta.Size = New System.Drawing.Size(449, 47)
        Me.txtBiljeskaKontakta.TabIndex = 32
        '
        'adpAppUsers
        '
        Me.adpAppUsers.ClearBeforeFill = True
        '
        'adpProgrami
        '
        Me.adpProgrami.ClearBeforeFill = True
        '
        'adpKategorija
        '
        Me.adpKategorija.ClearBeforeFill = True
        '
        'adpPartner
        '
        Me.adpPartner.ClearBeforeFill = True
        '
        'KontaktErrorProvider
        '
        Me.KontaktErrorProvider.ContainerControl = Me
        '
        'navBiljeske
        '
        Me.navBiljeske.AddNewItem = Nothing
        Me.navBiljeske.AutoSize = False
        Me.navBiljeske.BindingSource = Me.bsBiljeskeKontakti
        Me.navBiljeske.CountItem = Me.navBiljeskeCount
        Me.navBiljeske.CountItemFormat = "/ {0}"
        Me.navBiljeske.DeleteItem = Nothing
        Me.navBiljeske.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navBiljeske.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navBiljeskeLabel, Me.navBiljeskeMoveFirst, Me.navBiljeskeMovePrevious, Me.navBiljeskeSeparator, Me.navBiljeskePosition, Me.navBiljeskeCount, Me.navBiljeskeSeparator1, Me.navBiljeskeMoveNext, Me.navBiljeskeMoveLast, Me.navBiljeskeSeparator2, Me.navBiljeskeAddNew, Me.navBiljeskeDelete})
        Me.navBiljeske.Location = New System.Drawing.Point(10, 10)
        Me.navBiljeske.MoveFirstItem = Me.navBiljeskeMoveFirst
        Me.navBiljeske.MoveLastItem = Me.navBiljeskeMoveLast
        Me.navBiljeske.MoveNextItem = Me.navBiljeskeMoveNext
        Me.navBiljeske.MovePreviousItem = Me.navBiljeskeMovePrevious
        Me.navBiljeske.Name = "navBiljeske"
        Me.navBiljeske.PositionItem = Me.navBiljeskePosition
        Me.navBiljeske.Size = New System.Drawing.Size(599, 30)
        Me.navBiljeske.TabIndex = 45
        Me.navBiljeske.Text = "BindingNavigator1"
        '
        'navBiljeskeCount
        '
        Me.navBiljeskeCount.Name = "navBiljeskeCount"
        Me.navBiljeskeCount.Size = New System.Drawing.Size(30, 27)
        Me.navBiljeskeCount.Text = "/ {0}"
        Me.navBiljeskeCount.ToolTipText = "Total number of items"
        '
        'navBiljeskeLabel
        '
        Me.navBiljeskeLabel.Name = "navBiljeskeLabel"
        Me.navBiljeskeLabel.Size = New System.Drawing.Size(80, 27)
        Me.navBiljeskeLabel.Text = "ToolStripLabel1"
        '
        'navBiljeskeMoveFirst
        '
        Me.navBiljeskeMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeskeMoveFirst.Image = CType(resources.GetObject("navBiljeskeMoveFirst.Image"), System.Drawing.Image)
        Me.navBiljeskeMoveFirst.Name = "navBiljeskeMoveFirst"
        Me.navBiljeskeMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navBiljeskeMoveFirst.Size = New System.Drawing.Size(23, 27)
        Me.navBiljeskeMoveFirst.Text = "Move first"
        '
        'navBiljeskeMovePrevious
        '
        Me.navBiljeskeMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeskeMovePrevious.Image = CType(resources.GetObject("navBiljeskeMovePrevious.Image"), System.Drawing.Image)
        Me.navBiljeskeMovePrevious.Name = "navBiljeskeMovePrevious"
        Me.navBiljeskeMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navBiljeskeMovePrevious.Size = New System.Drawing.Size(23, 27)
        Me.navBiljeskeMovePrevious.Text = "Move previous"
        '
        'navBiljeskeSeparator
        '
        Me.navBiljeskeSeparator.Name = "navBiljeskeSeparator"
        Me.navBiljeskeSeparator.Size = New System.Drawing.Size(6, 30)
        '
        'navBiljeskePosition
        '
        Me.navBiljeskePosition.AccessibleName = "Position"
        Me.navBiljeskePosition.AutoSize = False
        Me.navBiljeskePosition.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.navBiljeskePosition.Name = "navBiljeskePosition"
        Me.navBiljeskePosition.Size = New System.Drawing.Size(50, 14)
        Me.navBiljeskePosition.Text = "0"
        Me.navBiljeskePosition.ToolTipText = "Current position"
        '
        'navBiljeskeSeparator1
        '
        Me.navBiljeskeSeparator1.Name = "navBiljeskeSeparator1"
        Me.navBiljeskeSeparator1.Size = New System.Drawing.Size(6, 30)
        '
        'navBiljeskeMoveNext
        '
        Me.navBiljeskeMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeskeMoveNext.Image = CType(resources.GetObject("navBiljeskeMoveNext.Image"), System.Drawing.Image)
        Me.navBiljeskeMoveNext.Name = "navBiljeskeMoveNext"
        Me.navBiljeskeMoveNext.RightToLeftAutoMirrorImage = True
        Me.navBiljeskeMoveNext.Size = New System.Drawing.Size(23, 27)
        Me.navBiljeskeMoveNext.Text = "Move next"
        '
        'navBiljeskeMoveLast
        '
        Me.navBiljeskeMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeskeMoveLast.Image = CType(resources.GetObject("navBiljeskeMoveLast.Image"), System.Drawing.Image)
        Me.navBiljeskeMoveLast.Name = "navBiljeskeMoveLast"
        Me.navBiljeskeMoveLast.RightToLeftAutoMirrorImage = True
        Me.navBiljeskeMoveLast.Size = New System.Drawing.Size(23, 27)
        Me.navBiljeskeMoveLast.Text = "Move last"
        '
        'navBiljeskeSeparator2
        '
        Me.navBiljeskeSeparator2.Name = "navBiljeskeSeparator2"
        Me.navBiljeskeSeparator2.Size = New System.Drawing.Size(6, 30)
        '
        'navBiljeskeAddNew
        '
        Me.navBiljeskeAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeskeAddNew.Image = My.Resources.Resources.add3
        Me.navBiljeskeAddNew.Name = "navBiljeskeAddNew"
        Me.navBiljeskeAddNew.RightToLeftAutoMirrorImage = True
        Me.navBiljeskeAddNew.Size = New System.Drawing.Size(23, 27)
        Me.navBiljeskeAddNew.Text = "Add new"
        '
        'navBiljeskeDelete
        '
        Me.navBiljeskeDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeskeDelete.Image = My.Resources.Resources.Delete
        Me.navBiljeskeDelete.Name = "navBiljeskeDelete"
        Me.navBiljeskeDelete.RightToLeftAutoMirrorImage = True
        Me.navBiljeskeDelete.Size = New System.Drawing.Size(23, 27)
        Me.navBiljeskeDelete.Text = "Delete"
        '
        'navOsobeKontakti
        '
        Me.navOsobeKontakti.AddNewItem = Nothing
        Me.navOsobeKontakti.AutoSize = False
        Me.navOsobeKontakti.BindingSource = Me.bsOsobeKontakti
        Me.navOsobeKontakti.CountItem = Me.navOsobeKontaktiCount
        Me.navOsobeKontakti.CountItemFormat = "/ {0}"
        Me.navOsobeKontakti.DeleteItem = Nothing
        Me.navOsobeKontakti.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navOsobeKontakti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navOsobeKontaktiLabel, Me.navOsobeKontaktiMoveFirst, Me.navOsobeKontaktiMovePrevious, Me.navOsobeKontaktiSeparator1, Me.navOsobeKontaktiPosition, Me.navOsobeKontaktiCount, Me.navOsobeKontaktiSeparator2, Me.navOsobeKontaktiMoveNext, Me.navOsobeKontaktiMoveLast, Me.navOsobeKontaktiSeparator3, Me.navOsobeKontaktiAddNew, Me.navOsobeKontaktiDelete})
        Me.navOsobeKontakti.Location = New System.Drawing.Point(10, 10)
        Me.navOsobeKontakti.MoveFirstItem = Me.navOsobeKontaktiMoveFirst
        Me.navOsobeKontakti.MoveLastItem = Me.navOsobeKontaktiMoveLast
        Me.navOsobeKontakti.MoveNextItem = Me.navOsobeKontaktiMoveNext
        Me.navOsobeKontakti.MovePreviousItem = Me.navOsobeKontaktiMovePrevious
        Me.navOsobeKontakti.Name = "navOsobeKontakti"
        Me.navOsobeKontakti.PositionItem = Me.navOsobeKontaktiPosition
        Me.navOsobeKontakti.Size = New System.Drawing.Size(599, 30)
        Me.navOsobeKontakti.TabIndex = 44
        Me.navOsobeKontakti.Text = "BindingNavigator1"
        '
        'navOsobeKontaktiCount
        '
        Me.navOsobeKontaktiCount.Name = "navOsobeKontaktiCount"
        Me.navOsobeKontaktiCount.Size = New System.Drawing.Size(30, 27)
        Me.navOsobeKontaktiCount.Text = "/ {0}"
        Me.navOsobeKontaktiCount.ToolTipText = "Total number of items"
        '
        'navOsobeKontaktiLabel
        '
        Me.navOsobeKontaktiLabel.Name = "navOsobeKontaktiLabel"
        Me.navOsobeKontaktiLabel.Size = New System.Drawing.Size(80, 27)
        Me.navOsobeKontaktiLabel.Text = "ToolStripLabel2"
        '
        'navOsobeKontaktiMoveFirst
        '
        Me.navOsobeKontaktiMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontaktiMoveFirst.Image = CType(resources.GetObject("navOsobeKontaktiMoveFirst.Image"), System.Drawing.Image)
        Me.navOsobeKontaktiMoveFirst.Name = "navOsobeKontaktiMoveFirst"
        Me.navOsobeKontaktiMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontaktiMoveFirst.Size = New System.Drawing.Size(23, 27)
        Me.navOsobeKontaktiMoveFirst.Text = "Move first"
        '
        'navOsobeKontaktiMovePrevious
        '
        Me.navOsobeKontaktiMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontaktiMovePrevious.Image = CType(resources.GetObject("navOsobeKontaktiMovePrevious.Image"), System.Drawing.Image)
        Me.navOsobeKontaktiMovePrevious.Name = "navOsobeKontaktiMovePrevious"
        Me.navOsobeKontaktiMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontaktiMovePrevious.Size = New System.Drawing.Size(23, 27)
        Me.navOsobeKontaktiMovePrevious.Text = "Move previous"
        '
        'navOsobeKontaktiSeparator1
        '
        Me.navOsobeKontaktiSeparator1.Name = "navOsobeKontaktiSeparator1"
        Me.navOsobeKontaktiSeparator1.Size = New System.Drawing.Size(6, 30)
        '
        'navOsobeKontaktiPosition
        '
        Me.navOsobeKontaktiPosition.AccessibleName = "Position"
        Me.navOsobeKontaktiPosition.AutoSize = False
        Me.navOsobeKontaktiPosition.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.navOsobeKontaktiPosition.Name = "navOsobeKontaktiPosition"
        Me.navOsobeKontaktiPosition.Size = New System.Drawing.Size(50, 14)
        Me.navOsobeKontaktiPosition.Text = "0"
        Me.navOsobeKontaktiPosition.ToolTipText = "Current position"
        '
        'navOsobeKontaktiSeparator2
        '
        Me.navOsobeKontaktiSeparator2.Name = "navOsobeKontaktiSeparator2"
        Me.navOsobeKontaktiSeparator2.Size = New System.Drawing.Size(6, 30)
        '
        'navOsobeKontaktiMoveNext
        '
        Me.navOsobeKontaktiMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontaktiMoveNext.Image = CType(resources.GetObject("navOsobeKontaktiMoveNext.Image"), System.Drawing.Image)
        Me.navOsobeKontaktiMoveNext.Name = "navOsobeKontaktiMoveNext"
        Me.navOsobeKontaktiMoveNext.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontaktiMoveNext.Size = New System.Drawing.Size(23, 27)
        Me.navOsobeKontaktiMoveNext.Text = "Move next"
        '
        'navOsobeKontaktiMoveLast
        '
        Me.navOsobeKontaktiMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontaktiMoveLast.Image = CType(resources.GetObject("navOsobeKontaktiMoveLast.Image"), System.Drawing.Image)
        Me.navOsobeKontaktiMoveLast.Name = "navOsobeKontaktiMoveLast"
        Me.navOsobeKontaktiMoveLast.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontaktiMoveLast.Size = New System.Drawing.Size(23, 27)
        Me.navOsobeKontaktiMoveLast.Text = "Move last"
        '
        'navOsobeKontaktiSeparator3
        '
        Me.navOsobeKontaktiSeparator3.Name = "navOsobeKontaktiSeparator3"
        Me.navOsobeKontaktiSeparator3.Size = New System.Drawing.Size(6, 30)
        '
        'navOsobeKontaktiAddNew
        '
        Me.navOsobeKontaktiAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontaktiAddNew.Image = My.Resources.Resources.add3
        Me.navOsobeKontaktiAddNew.Name = "navOsobeKontaktiAddNew"
        Me.navOsobeKontaktiAddNew.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontaktiAddNew.Size = New System.Drawing.Size(23, 27)
        Me.navOsobeKontaktiAddNew.Text = "Add new"
        '
        'navOsobeKontaktiDelete
        '
        Me.navOsobeKontaktiDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontaktiDelete.Image = My.Resources.Resources.Delete
        Me.navOsobeKontaktiDelete.Name = "navOsobeKontaktiDelete"
        Me.navOsobeKontaktiDelete.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontaktiDelete.Size = New System.Drawing.Size(23, 27)
        Me.navOsobeKontaktiDelete.Text = "Delete"
        '
        'pnlKontakti
        '
        Me.pnlKontakti.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlKontakti.ContextMenuStrip = Me.Edit_DodajContextMenuStrip
        Me.pnlKontakti.Controls.Add(Me.txtIDkontakta)
        Me.pnlKontakti.Controls.Add(Me.lblIDkontakta)
        Me.pnlKontakti.Controls.Add(Me.lblNazivProjekta)
        Me.pnlKontakti.Controls.Add(Me.cbxNazivProjekta)
        Me.pnlKontakti.Controls.Add(Me.lblPartner)
        Me.pnlKontakti.Controls.Add(Me.cbxPartner)
        Me.pnlKontakti.Controls.Add(Me.dtpDatumZadnjegKontakta)
        Me.pnlKontakti.Controls.Add(Me.lblDatumZadnjegKontakta)
        Me.pnlKontakti.Controls.Add(Me.lblKategorija)
        Me.pnlKontakti.Controls.Add(Me.cbxKategorija)
        Me.pnlKontakti.Controls.Add(Me.navKontakti)
        Me.pnlKontakti.Controls.Add(Me.lblPratiDjelatnik)
        Me.pnlKontakti.Controls.Add(Me.dtpDatumSljedecegKontakta)
        Me.pnlKontakti.Controls.Add(Me.lblDatumSljedecegKontakta)
        Me.pnlKontakti.Controls.Add(Me.cbxProgram)
        Me.pnlKontakti.Controls.Add(Me.cbxPratiDjelatnik)
        Me.pnlKontakti.Controls.Add(Me.lblProgram)
        Me.pnlKontakti.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlKontakti.Location = New System.Drawing.Point(1, 40)
        Me.pnlKontakti.Name = "pnlKontakti"
        Me.pnlKontakti.Padding = New System.Windows.Forms.Padding(10, 10, 10, 0)
        Me.pnlKontakti.Size = New System.Drawing.Size(619, 173)
        Me.pnlKontakti.TabIndex = 46
        '
        'pnlOsobe
        '
        Me.pnlOsobe.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlOsobe.Controls.Add(Me.pnlOsobePod)
        Me.pnlOsobe.Controls.Add(Me.navOsobeKontakti)
        Me.pnlOsobe.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlOsobe.Location = New System.Drawing.Point(1, 213)
        Me.pnlOsobe.Name = "pnlOsobe"
        Me.pnlOsobe.Padding = New System.Windows.Forms.Padding(10, 10, 10, 0)
        Me.pnlOsobe.Size = New System.Drawing.Size(619, 150)
        Me.pnlOsobe.TabIndex = 49
        '
        'pnlOsobePod
        '
        Me.pnlOsobePod.Controls.Add(Me.ListBox2)
        Me.pnlOsobePod.Controls.Add(Me.lblNapomena)
        Me.pnlOsobePod.Controls.Add(Me.txtIDpodatka)
        Me.pnlOsobePod.Controls.Add(Me.txtNapomena)
        Me.pnlOsobePod.Controls.Add(Me.lblIDpodatka)
        Me.pnlOsobePod.Controls.Add(Me.lblPartnerKontaktOsoba)
        Me.pnlOsobePod.Controls.Add(Me.cbxPartnerKontaktOsoba)
        Me.pnlOsobePod.Location = New System.Drawing.Point(0, 41)
        Me.pnlOsobePod.Name = "pnlOsobePod"
        Me.pnlOsobePod.Size = New System.Drawing.Size(616, 109)
        Me.pnlOsobePod.TabIndex = 49
        '
        'ListBox2
        '
        Me.ListBox2.Aligment = System.Drawing.StringAlignment.Near
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListBox2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ListBox2.DrugiRed = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.GroupPos = Kontrole.List.e_groupPos.GarniIVrhAmpasSamoList
        Me.ListBox2.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ListBox2.HighlightFont = System.Drawing.Color.White
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(10, 11)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.PrviRed = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox2.Size = New System.Drawing.Size(120, 94)
        Me.ListBox2.TabIndex = 48
        Me.ListBox2.TabStop = False
        '
        'pnlBiljeske
        '
        Me.pnlBiljeske.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlBiljeske.Controls.Add(Me.pnlBiljeskePod)
        Me.pnlBiljeske.Controls.Add(Me.navBiljeske)
        Me.pnlBiljeske.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBiljeske.Location = New System.Drawing.Point(1, 363)
        Me.pnlBiljeske.Name = "pnlBiljeske"
        Me.pnlBiljeske.Padding = New System.Windows.Forms.Padding(10, 10, 10, 0)
        Me.pnlBiljeske.Size = New System.Drawing.Size(619, 160)
        Me.pnlBiljeske.TabIndex = 47
        '
        'pnlBiljeskePod
        '
        Me.pnlBiljeskePod.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlBiljeskePod.Controls.Add(Me.lbxBiljeske)
        Me.pnlBiljeskePod.Controls.Add(Me.txtID_BiljeskaKontakta)
        Me.pnlBiljeskePod.Controls.Add(Me.lblID_BiljeskaKontakta)
        Me.pnlBiljeskePod.Controls.Add(Me.lblBiljeskaKontakta)
        Me.pnlBiljeskePod.Controls.Add(Me.lblDatumBiljeske)
        Me.pnlBiljeskePod.Controls.Add(Me.txtBiljeskaKontakta)
        Me.pnlBiljeskePod.Controls.Add(Me.dtpDatumBiljeske)
        Me.pnlBiljeskePod.Location = New System.Drawing.Point(10, 43)
        Me.pnlBiljeskePod.Name = "pnlBiljeskePod"
        Me.pnlBiljeskePod.Size = New System.Drawing.Size(608, 112)
        Me.pnlBiljeskePod.TabIndex = 48
        '
        'lbxBiljeske
        '
        Me.lbxBiljeske.Aligment = System.Drawing.StringAlignment.Center
        Me.lbxBiljeske.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbxBiljeske.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsBiljeskeKontakti, "ID_BiljeskaKontakta", True))
        Me.lbxBiljeske.DataSource = Me.bsBiljeskeKontakti
        Me.lbxBiljeske.DisplayMember = "Datum"
        Me.lbxBiljeske.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbxBiljeske.DrugiRed = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbxBiljeske.FormattingEnabled = True
        Me.lbxBiljeske.GroupPos = Kontrole.List.e_groupPos.GarniIVrhAmpasSamoList
        Me.lbxBiljeske.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbxBiljeske.HighlightFont = System.Drawing.Color.White
        Me.lbxBiljeske.ItemHeight = 15
        Me.lbxBiljeske.Location = New System.Drawing.Point(3, 14)
        Me.lbxBiljeske.Name = "lbxBiljeske"
        Me.lbxBiljeske.PrviRed = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbxBiljeske.Size = New System.Drawing.Size(120, 94)
        Me.lbxBiljeske.TabIndex = 47
        Me.lbxBiljeske.ValueMember = "ID_BiljeskaKontakta"
        '
        'adpPartnerOsoba
        '
        Me.adpPartnerOsoba.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripButton3, Me.ToolStripSeparator3, Me.ToolStripButton2})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(3)
        Me.ToolStrip1.Size = New System.Drawing.Size(619, 37)
        Me.ToolStrip1.TabIndex = 52
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.Image = My.Resources.Resources.edit2_16
        Me.ToolStripLabel1.Margin = New System.Windows.Forms.Padding(4, 1, 0, 2)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(96, 28)
        Me.ToolStripLabel1.Text = "Kontakti edit"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 28)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 28)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'PorukeToolTip
        '
        Me.PorukeToolTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PorukeToolTip.IsBalloon = True
        Me.PorukeToolTip.ShowAlways = True
        '
        'ViewKontaktiTableAdapter1
        '
        Me.ViewKontaktiTableAdapter1.ClearBeforeFill = True
        '
        'ViewKontaktPartnerListTableAdapter
        '
        Me.ViewKontaktPartnerListTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(619, 39)
        Me.Panel1.TabIndex = 57
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'frmKontakti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(621, 539)
        Me.Controls.Add(Me.pnlBiljeske)
        Me.Controls.Add(Me.pnlOsobe)
        Me.Controls.Add(Me.pnlKontakti)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(621, 50)
        Me.Name = "frmKontakti"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmKontakti"
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKontakti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navKontakti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navKontakti.ResumeLayout(False)
        Me.navKontakti.PerformLayout()
        Me.Edit_DodajContextMenuStrip.ResumeLayout(False)
        CType(Me.bsPartner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPratiDjelatnik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKategorija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOsobeKontakti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPartnerOsobe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBiljeskeKontakti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontaktErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navBiljeske, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navBiljeske.ResumeLayout(False)
        Me.navBiljeske.PerformLayout()
        CType(Me.navOsobeKontakti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navOsobeKontakti.ResumeLayout(False)
        Me.navOsobeKontakti.PerformLayout()
        Me.pnlKontakti.ResumeLayout(False)
        Me.pnlKontakti.PerformLayout()
        Me.pnlOsobe.ResumeLayout(False)
        Me.pnlOsobePod.ResumeLayout(False)
        Me.pnlOsobePod.PerformLayout()
        Me.pnlBiljeske.ResumeLayout(False)
        Me.pnlBiljeskePod.ResumeLayout(False)
        Me.pnlBiljeskePod.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource makes its list only at EndInit, and a sort given before that throws.
        Me.bsPartner.Sort = "NazivFirme"
        Me.bsPratiDjelatnik.Sort = "Prezime"
        Me.bsKategorija.Sort = "KategorijaNaziv"
        Me.bsProgram.Sort = "ProgramNaziv"
        Me.ResumeLayout(False)

    End Sub


End Class
