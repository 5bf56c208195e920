Partial Class FormPartner
    Inherits System.Windows.Forms.Form
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim lblID_Partner As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPartner))
        Me.lblNazivFirme = New System.Windows.Forms.Label()
        Me.lblVlasnikObrta = New System.Windows.Forms.Label()
        Me.lblPorezniBroj = New System.Windows.Forms.Label()
        Me.lblPostanskiBroj = New System.Windows.Forms.Label()
        Me.lblDrzava = New System.Windows.Forms.Label()
        Me.lblGrad = New System.Windows.Forms.Label()
        Me.lblUlicaKbr = New System.Windows.Forms.Label()
        Me.lblDjelatnost = New System.Windows.Forms.Label()
        Me.lblDjelatnostDodOpis = New System.Windows.Forms.Label()
        Me.lblDobavljac = New System.Windows.Forms.Label()
        Me.lblKupac = New System.Windows.Forms.Label()
        Me.lblObrt = New System.Windows.Forms.Label()
        Me.lblWeb = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.lblTelBr = New System.Windows.Forms.Label()
        Me.lblFaxBr = New System.Windows.Forms.Label()
        Me.lblNapomena = New System.Windows.Forms.Label()
        Me.lblID_PartnerKontaktOsoba = New System.Windows.Forms.Label()
        Me.lblTitula = New System.Windows.Forms.Label()
        Me.lblIme = New System.Windows.Forms.Label()
        Me.lblPrezime = New System.Windows.Forms.Label()
        Me.lblPolozaj = New System.Windows.Forms.Label()
        Me.lblEmailOsobe = New System.Windows.Forms.Label()
        Me.lblTelBrOsobe = New System.Windows.Forms.Label()
        Me.lblGSMBr = New System.Windows.Forms.Label()
        Me.lblFaxOsobe = New System.Windows.Forms.Label()
        Me.lblAktivna = New System.Windows.Forms.Label()
        Me.lblNapomenaOsobe = New System.Windows.Forms.Label()
        Me.VELLELOR_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet()
        Me.bsPartner = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpPartner = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerTableAdapter()
        Me.navPartner = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.navPartnerCount = New System.Windows.Forms.ToolStripLabel()
        Me.navPartnerlabel = New System.Windows.Forms.ToolStripLabel()
        Me.navPartnerMoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.navPartnerMovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.navPartnerPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.navPartnerMoveNext = New System.Windows.Forms.ToolStripButton()
        Me.navPartnerMoveLast = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.navpartnerAddNew = New System.Windows.Forms.ToolStripButton()
        Me.navPartnerDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.DržavaGradToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DjelatnostiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtID_Partner = New System.Windows.Forms.TextBox()
        Me.txtNazivFirme = New System.Windows.Forms.TextBox()
        Me.txtVlasnikObrta = New System.Windows.Forms.TextBox()
        Me.txtPorezniBroj = New System.Windows.Forms.TextBox()
        Me.txtPostanskiBroj = New System.Windows.Forms.TextBox()
        Me.cbxDrzava = New System.Windows.Forms.ComboBox()
        Me.Edit_DodajContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoviMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsDrzava = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbxGrad = New System.Windows.Forms.ComboBox()
        Me.bsGrad = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtUlicaKbr = New System.Windows.Forms.TextBox()
        Me.txtDjelatnostDodOpis = New System.Windows.Forms.TextBox()
        Me.chkDobavljac = New System.Windows.Forms.CheckBox()
        Me.chkKupac = New System.Windows.Forms.CheckBox()
        Me.chkObrt = New System.Windows.Forms.CheckBox()
        Me.txtWeb = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtTelBr = New System.Windows.Forms.TextBox()
        Me.txtFaxBr = New System.Windows.Forms.TextBox()
        Me.txtNapomena = New System.Windows.Forms.TextBox()
        Me.bsPartnerKontaktOsoba = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKtblPartnerKontaktOsobatblPartnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpPartnerKontaktOsoba = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerKontaktOsobaTableAdapter()
        Me.txtID_PartnerKontaktOsoba = New System.Windows.Forms.TextBox()
        Me.txtTitula = New System.Windows.Forms.TextBox()
        Me.txtIme = New System.Windows.Forms.TextBox()
        Me.txtPrezime = New System.Windows.Forms.TextBox()
        Me.txtPolozaj = New System.Windows.Forms.TextBox()
        Me.txtEmailOsoba = New System.Windows.Forms.TextBox()
        Me.txtTelBrOsoba = New System.Windows.Forms.TextBox()
        Me.txtGSMBr = New System.Windows.Forms.TextBox()
        Me.txtFaxOsoba = New System.Windows.Forms.TextBox()
        Me.chkAktivna = New System.Windows.Forms.CheckBox()
        Me.txtNapomenaOsoba = New System.Windows.Forms.TextBox()
        Me.adpDrzava = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDrzavaTableAdapter()
        Me.adpGrad = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblGradTableAdapter()
        Me.cbxDjelatnost = New System.Windows.Forms.ComboBox()
        Me.bsDjelatnost = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpDjelatnost = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDjelatnostTableAdapter()
        Me.navPartnerKontaktOsoba = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.navPartnerKontaktOsobaCount = New System.Windows.Forms.ToolStripLabel()
        Me.navPartnerKontaktOsobaLabel = New System.Windows.Forms.ToolStripLabel()
        Me.navPartnerKontaktOsobaMoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.navPartnerKontaktOsobaMovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.navPartnerKontaktOsobaPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.navPartnerKontaktOsobaMoveNext = New System.Windows.Forms.ToolStripButton()
        Me.navPartnerKontaktOsobaMoveLast = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.navPartnerKontaktOsobaAddNew = New System.Windows.Forms.ToolStripButton()
        Me.navPartnerKontaktOsobaDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PorukeToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ViewKontaktPartnerListTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerListTableAdapter()
        Me.pnlOsobe = New System.Windows.Forms.Panel()
        Me.pnlPartner = New System.Windows.Forms.Panel()
        Me.ErrorProviderPartner = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ReadOnlyComboProvider1 = New VELLELOR.Data.ReadOnlyComboProvider()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.btnSave = New Kontrole.ButtonFilter()
        Me.btnCancel = New Kontrole.ButtonFilter()
        lblID_Partner = New System.Windows.Forms.Label()
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navPartner.SuspendLayout()
        Me.Edit_DodajContextMenuStrip.SuspendLayout()
        CType(Me.bsDrzava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGrad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPartnerKontaktOsoba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKtblPartnerKontaktOsobatblPartnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDjelatnost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navPartnerKontaktOsoba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navPartnerKontaktOsoba.SuspendLayout()
        Me.pnlOsobe.SuspendLayout()
        Me.pnlPartner.SuspendLayout()
        CType(Me.ErrorProviderPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblID_Partner
        '
        lblID_Partner.AutoSize = True
        lblID_Partner.Location = New System.Drawing.Point(6, 6)
        lblID_Partner.Name = "lblID_Partner"
        lblID_Partner.Size = New System.Drawing.Size(18, 13)
        lblID_Partner.TabIndex = 1
        lblID_Partner.Text = "ID"
        '
        'lblNazivFirme
        '
        Me.lblNazivFirme.AutoSize = True
        Me.ErrorProviderPartner.SetIconAlignment(Me.lblNazivFirme, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.lblNazivFirme.Location = New System.Drawing.Point(85, 6)
        Me.lblNazivFirme.Name = "lblNazivFirme"
        Me.lblNazivFirme.Size = New System.Drawing.Size(65, 13)
        Me.lblNazivFirme.TabIndex = 1
        Me.lblNazivFirme.Text = "Naziv Firme:"
        '
        'lblVlasnikObrta
        '
        Me.lblVlasnikObrta.AutoSize = True
        Me.lblVlasnikObrta.Location = New System.Drawing.Point(6, 46)
        Me.lblVlasnikObrta.Name = "lblVlasnikObrta"
        Me.lblVlasnikObrta.Size = New System.Drawing.Size(73, 13)
        Me.lblVlasnikObrta.TabIndex = 5
        Me.lblVlasnikObrta.Text = "Vlasnik Obrta:"
        '
        'lblPorezniBroj
        '
        Me.lblPorezniBroj.AutoSize = True
        Me.lblPorezniBroj.Location = New System.Drawing.Point(6, 84)
        Me.lblPorezniBroj.Name = "lblPorezniBroj"
        Me.lblPorezniBroj.Size = New System.Drawing.Size(66, 13)
        Me.lblPorezniBroj.TabIndex = 11
        Me.lblPorezniBroj.Text = "Porezni Broj:"
        '
        'lblPostanskiBroj
        '
        Me.lblPostanskiBroj.AutoSize = True
        Me.lblPostanskiBroj.Location = New System.Drawing.Point(6, 205)
        Me.lblPostanskiBroj.Name = "lblPostanskiBroj"
        Me.lblPostanskiBroj.Size = New System.Drawing.Size(77, 13)
        Me.lblPostanskiBroj.TabIndex = 17
        Me.lblPostanskiBroj.Text = "Postanski Broj:"
        '
        'lblDrzava
        '
        Me.lblDrzava.AutoSize = True
        Me.lblDrzava.Location = New System.Drawing.Point(6, 165)
        Me.lblDrzava.Name = "lblDrzava"
        Me.lblDrzava.Size = New System.Drawing.Size(58, 13)
        Me.lblDrzava.TabIndex = 15
        Me.lblDrzava.Text = "ID Drzava:"
        '
        'lblGrad
        '
        Me.lblGrad.AutoSize = True
        Me.lblGrad.Location = New System.Drawing.Point(89, 205)
        Me.lblGrad.Name = "lblGrad"
        Me.lblGrad.Size = New System.Drawing.Size(47, 13)
        Me.lblGrad.TabIndex = 19
        Me.lblGrad.Text = "ID Grad:"
        '
        'lblUlicaKbr
        '
        Me.lblUlicaKbr.AutoSize = True
        Me.lblUlicaKbr.Location = New System.Drawing.Point(6, 126)
        Me.lblUlicaKbr.Name = "lblUlicaKbr"
        Me.lblUlicaKbr.Size = New System.Drawing.Size(53, 13)
        Me.lblUlicaKbr.TabIndex = 13
        Me.lblUlicaKbr.Text = "Ulica Kbr:"
        '
        'lblDjelatnost
        '
        Me.lblDjelatnost.AutoSize = True
        Me.lblDjelatnost.Location = New System.Drawing.Point(280, 46)
        Me.lblDjelatnost.Name = "lblDjelatnost"
        Me.lblDjelatnost.Size = New System.Drawing.Size(71, 13)
        Me.lblDjelatnost.TabIndex = 21
        Me.lblDjelatnost.Text = "ID Djelatnost:"
        '
        'lblDjelatnostDodOpis
        '
        Me.lblDjelatnostDodOpis.AutoSize = True
        Me.lblDjelatnostDodOpis.Location = New System.Drawing.Point(279, 86)
        Me.lblDjelatnostDodOpis.Name = "lblDjelatnostDodOpis"
        Me.lblDjelatnostDodOpis.Size = New System.Drawing.Size(104, 13)
        Me.lblDjelatnostDodOpis.TabIndex = 23
        Me.lblDjelatnostDodOpis.Text = "Djelatnost Dod Opis:"
        '
        'lblDobavljac
        '
        Me.lblDobavljac.AutoSize = True
        Me.lblDobavljac.Location = New System.Drawing.Point(185, 84)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(58, 13)
        Me.lblDobavljac.TabIndex = 7
        Me.lblDobavljac.Text = "Dobavljac:"
        '
        'lblKupac
        '
        Me.lblKupac.AutoSize = True
        Me.lblKupac.Location = New System.Drawing.Point(185, 106)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(41, 13)
        Me.lblKupac.TabIndex = 9
        Me.lblKupac.Text = "Kupac:"
        '
        'lblObrt
        '
        Me.lblObrt.AutoSize = True
        Me.lblObrt.Location = New System.Drawing.Point(185, 62)
        Me.lblObrt.Name = "lblObrt"
        Me.lblObrt.Size = New System.Drawing.Size(30, 13)
        Me.lblObrt.TabIndex = 4
        Me.lblObrt.Text = "Obrt:"
        '
        'lblWeb
        '
        Me.lblWeb.AutoSize = True
        Me.lblWeb.Location = New System.Drawing.Point(280, 245)
        Me.lblWeb.Name = "lblWeb"
        Me.lblWeb.Size = New System.Drawing.Size(33, 13)
        Me.lblWeb.TabIndex = 31
        Me.lblWeb.Text = "Web:"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Location = New System.Drawing.Point(280, 284)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(35, 13)
        Me.lblEmail.TabIndex = 33
        Me.lblEmail.Text = "Email:"
        '
        'lblTelBr
        '
        Me.lblTelBr.AutoSize = True
        Me.lblTelBr.Location = New System.Drawing.Point(6, 245)
        Me.lblTelBr.Name = "lblTelBr"
        Me.lblTelBr.Size = New System.Drawing.Size(44, 13)
        Me.lblTelBr.TabIndex = 27
        Me.lblTelBr.Text = "Tel Br1:"
        '
        'lblFaxBr
        '
        Me.lblFaxBr.AutoSize = True
        Me.lblFaxBr.Location = New System.Drawing.Point(6, 284)
        Me.lblFaxBr.Name = "lblFaxBr"
        Me.lblFaxBr.Size = New System.Drawing.Size(46, 13)
        Me.lblFaxBr.TabIndex = 29
        Me.lblFaxBr.Text = "Fax Br1:"
        '
        'lblNapomena
        '
        Me.lblNapomena.AutoSize = True
        Me.lblNapomena.Location = New System.Drawing.Point(280, 165)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(62, 13)
        Me.lblNapomena.TabIndex = 25
        Me.lblNapomena.Text = "Napomena:"
        '
        'lblID_PartnerKontaktOsoba
        '
        Me.lblID_PartnerKontaktOsoba.AutoSize = True
        Me.lblID_PartnerKontaktOsoba.Location = New System.Drawing.Point(10, 7)
        Me.lblID_PartnerKontaktOsoba.Name = "lblID_PartnerKontaktOsoba"
        Me.lblID_PartnerKontaktOsoba.Size = New System.Drawing.Size(18, 13)
        Me.lblID_PartnerKontaktOsoba.TabIndex = 37
        Me.lblID_PartnerKontaktOsoba.Text = "ID"
        '
        'lblTitula
        '
        Me.lblTitula.AutoSize = True
        Me.lblTitula.Location = New System.Drawing.Point(6, 45)
        Me.lblTitula.Name = "lblTitula"
        Me.lblTitula.Size = New System.Drawing.Size(36, 13)
        Me.lblTitula.TabIndex = 1
        Me.lblTitula.Text = "Titula:"
        '
        'lblIme
        '
        Me.lblIme.AutoSize = True
        Me.lblIme.Location = New System.Drawing.Point(6, 86)
        Me.lblIme.Name = "lblIme"
        Me.lblIme.Size = New System.Drawing.Size(27, 13)
        Me.lblIme.TabIndex = 3
        Me.lblIme.Text = "Ime:"
        '
        'lblPrezime
        '
        Me.lblPrezime.AutoSize = True
        Me.lblPrezime.Location = New System.Drawing.Point(6, 127)
        Me.lblPrezime.Name = "lblPrezime"
        Me.lblPrezime.Size = New System.Drawing.Size(47, 13)
        Me.lblPrezime.TabIndex = 5
        Me.lblPrezime.Text = "Prezime:"
        '
        'lblPolozaj
        '
        Me.lblPolozaj.AutoSize = True
        Me.lblPolozaj.Location = New System.Drawing.Point(6, 168)
        Me.lblPolozaj.Name = "lblPolozaj"
        Me.lblPolozaj.Size = New System.Drawing.Size(44, 13)
        Me.lblPolozaj.TabIndex = 7
        Me.lblPolozaj.Text = "Polozaj:"
        '
        'lblEmailOsobe
        '
        Me.lblEmailOsobe.AutoSize = True
        Me.lblEmailOsobe.Location = New System.Drawing.Point(180, 168)
        Me.lblEmailOsobe.Name = "lblEmailOsobe"
        Me.lblEmailOsobe.Size = New System.Drawing.Size(35, 13)
        Me.lblEmailOsobe.TabIndex = 15
        Me.lblEmailOsobe.Text = "Email:"
        '
        'lblTelBrOsobe
        '
        Me.lblTelBrOsobe.AutoSize = True
        Me.lblTelBrOsobe.Location = New System.Drawing.Point(182, 45)
        Me.lblTelBrOsobe.Name = "lblTelBrOsobe"
        Me.lblTelBrOsobe.Size = New System.Drawing.Size(44, 13)
        Me.lblTelBrOsobe.TabIndex = 9
        Me.lblTelBrOsobe.Text = "Tel Br1:"
        '
        'lblGSMBr
        '
        Me.lblGSMBr.AutoSize = True
        Me.lblGSMBr.Location = New System.Drawing.Point(182, 86)
        Me.lblGSMBr.Name = "lblGSMBr"
        Me.lblGSMBr.Size = New System.Drawing.Size(50, 13)
        Me.lblGSMBr.TabIndex = 11
        Me.lblGSMBr.Text = "GSMBr1:"
        '
        'lblFaxOsobe
        '
        Me.lblFaxOsobe.AutoSize = True
        Me.lblFaxOsobe.Location = New System.Drawing.Point(182, 127)
        Me.lblFaxOsobe.Name = "lblFaxOsobe"
        Me.lblFaxOsobe.Size = New System.Drawing.Size(27, 13)
        Me.lblFaxOsobe.TabIndex = 13
        Me.lblFaxOsobe.Text = "Fax:"
        '
        'lblAktivna
        '
        Me.lblAktivna.AutoSize = True
        Me.lblAktivna.Location = New System.Drawing.Point(104, 21)
        Me.lblAktivna.Name = "lblAktivna"
        Me.lblAktivna.Size = New System.Drawing.Size(46, 13)
        Me.lblAktivna.TabIndex = 1
        Me.lblAktivna.Text = "Aktivna:"
        '
        'lblNapomenaOsobe
        '
        Me.lblNapomenaOsobe.AutoSize = True
        Me.lblNapomenaOsobe.Location = New System.Drawing.Point(358, 43)
        Me.lblNapomenaOsobe.Name = "lblNapomenaOsobe"
        Me.lblNapomenaOsobe.Size = New System.Drawing.Size(62, 13)
        Me.lblNapomenaOsobe.TabIndex = 17
        Me.lblNapomenaOsobe.Text = "Napomena:"
        '
        'VELLELOR_DatabaseDataSet
        '
        Me.VELLELOR_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VELLELOR_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsPartner
        '
        Me.bsPartner.DataMember = "tblPartner"
        Me.bsPartner.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'adpPartner
        '
        Me.adpPartner.ClearBeforeFill = True
        '
        'navPartner
        '
        Me.navPartner.AddNewItem = Nothing
        Me.navPartner.AutoSize = False
        Me.navPartner.BindingSource = Me.bsPartner
        Me.navPartner.CountItem = Me.navPartnerCount
        Me.navPartner.CountItemFormat = "/ {0}"
        Me.navPartner.DeleteItem = Nothing
        Me.navPartner.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navPartner.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navPartnerlabel, Me.navPartnerMoveFirst, Me.navPartnerMovePrevious, Me.BindingNavigatorSeparator, Me.navPartnerPosition, Me.navPartnerCount, Me.BindingNavigatorSeparator1, Me.navPartnerMoveNext, Me.navPartnerMoveLast, Me.BindingNavigatorSeparator2, Me.navpartnerAddNew, Me.navPartnerDelete, Me.ToolStripSplitButton1})
        Me.navPartner.Location = New System.Drawing.Point(10, 10)
        Me.navPartner.MoveFirstItem = Me.navPartnerMoveFirst
        Me.navPartner.MoveLastItem = Me.navPartnerMoveLast
        Me.navPartner.MoveNextItem = Me.navPartnerMoveNext
        Me.navPartner.MovePreviousItem = Me.navPartnerMovePrevious
        Me.navPartner.Name = "navPartner"
        Me.navPartner.PositionItem = Me.navPartnerPosition
        Me.navPartner.Size = New System.Drawing.Size(556, 32)
        Me.navPartner.TabIndex = 0
        Me.navPartner.Text = "BindingNavigator1"
        '
        'navPartnerCount
        '
        Me.navPartnerCount.Name = "navPartnerCount"
        Me.navPartnerCount.Size = New System.Drawing.Size(30, 29)
        Me.navPartnerCount.Text = "/ {0}"
        Me.navPartnerCount.ToolTipText = "Total number of items"
        '
        'navPartnerlabel
        '
        Me.navPartnerlabel.Name = "navPartnerlabel"
        Me.navPartnerlabel.Padding = New System.Windows.Forms.Padding(5, 0, 10, 0)
        Me.navPartnerlabel.Size = New System.Drawing.Size(95, 29)
        Me.navPartnerlabel.Text = "ToolStripLabel1"
        '
        'navPartnerMoveFirst
        '
        Me.navPartnerMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerMoveFirst.Image = CType(resources.GetObject("navPartnerMoveFirst.Image"), System.Drawing.Image)
        Me.navPartnerMoveFirst.Name = "navPartnerMoveFirst"
        Me.navPartnerMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navPartnerMoveFirst.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerMoveFirst.Text = "Move first"
        '
        'navPartnerMovePrevious
        '
        Me.navPartnerMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerMovePrevious.Image = CType(resources.GetObject("navPartnerMovePrevious.Image"), System.Drawing.Image)
        Me.navPartnerMovePrevious.Name = "navPartnerMovePrevious"
        Me.navPartnerMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navPartnerMovePrevious.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerMovePrevious.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 32)
        '
        'navPartnerPosition
        '
        Me.navPartnerPosition.AccessibleName = "Position"
        Me.navPartnerPosition.AutoSize = False
        Me.navPartnerPosition.Name = "navPartnerPosition"
        Me.navPartnerPosition.Size = New System.Drawing.Size(50, 21)
        Me.navPartnerPosition.Text = "0"
        Me.navPartnerPosition.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 32)
        '
        'navPartnerMoveNext
        '
        Me.navPartnerMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerMoveNext.Image = CType(resources.GetObject("navPartnerMoveNext.Image"), System.Drawing.Image)
        Me.navPartnerMoveNext.Name = "navPartnerMoveNext"
        Me.navPartnerMoveNext.RightToLeftAutoMirrorImage = True
        Me.navPartnerMoveNext.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerMoveNext.Text = "Move next"
        '
        'navPartnerMoveLast
        '
        Me.navPartnerMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerMoveLast.Image = CType(resources.GetObject("navPartnerMoveLast.Image"), System.Drawing.Image)
        Me.navPartnerMoveLast.Name = "navPartnerMoveLast"
        Me.navPartnerMoveLast.RightToLeftAutoMirrorImage = True
        Me.navPartnerMoveLast.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerMoveLast.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 32)
        '
        'navpartnerAddNew
        '
        Me.navpartnerAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navpartnerAddNew.Image = My.Resources.Resources.add3
        Me.navpartnerAddNew.Name = "navpartnerAddNew"
        Me.navpartnerAddNew.RightToLeftAutoMirrorImage = True
        Me.navpartnerAddNew.Size = New System.Drawing.Size(23, 29)
        Me.navpartnerAddNew.Text = "Add new"
        '
        'navPartnerDelete
        '
        Me.navPartnerDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerDelete.Image = My.Resources.Resources.Delete
        Me.navPartnerDelete.Name = "navPartnerDelete"
        Me.navPartnerDelete.RightToLeftAutoMirrorImage = True
        Me.navPartnerDelete.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerDelete.Text = "Delete"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DržavaGradToolStripMenuItem, Me.DjelatnostiToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(90, 29)
        Me.ToolStripSplitButton1.Text = "Matični podaci"
        '
        'DržavaGradToolStripMenuItem
        '
        Me.DržavaGradToolStripMenuItem.Name = "DržavaGradToolStripMenuItem"
        Me.DržavaGradToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.DržavaGradToolStripMenuItem.Text = "Država/Grad"
        '
        'DjelatnostiToolStripMenuItem
        '
        Me.DjelatnostiToolStripMenuItem.Name = "DjelatnostiToolStripMenuItem"
        Me.DjelatnostiToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.DjelatnostiToolStripMenuItem.Text = "Djelatnosti"
        '
        'txtID_Partner
        '
        Me.txtID_Partner.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "ID_Partner", True))
        Me.txtID_Partner.Location = New System.Drawing.Point(9, 20)
        Me.txtID_Partner.Name = "txtID_Partner"
        Me.txtID_Partner.ReadOnly = True
        Me.txtID_Partner.Size = New System.Drawing.Size(65, 20)
        Me.txtID_Partner.TabIndex = 2
        Me.txtID_Partner.TabStop = False
        '
        'txtNazivFirme
        '
        Me.txtNazivFirme.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtNazivFirme.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNazivFirme.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "NazivFirme", True))
        Me.txtNazivFirme.Location = New System.Drawing.Point(88, 20)
        Me.txtNazivFirme.MaxLength = 100
        Me.txtNazivFirme.Name = "txtNazivFirme"
        Me.txtNazivFirme.Size = New System.Drawing.Size(455, 20)
        Me.txtNazivFirme.TabIndex = 2
        '
        'txtVlasnikObrta
        '
        Me.txtVlasnikObrta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "VlasnikObrta", True))
        Me.txtVlasnikObrta.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsPartner, "Obrt", True))
        Me.txtVlasnikObrta.Location = New System.Drawing.Point(9, 60)
        Me.txtVlasnikObrta.MaxLength = 50
        Me.txtVlasnikObrta.Name = "txtVlasnikObrta"
        Me.txtVlasnikObrta.Size = New System.Drawing.Size(142, 20)
        Me.txtVlasnikObrta.TabIndex = 6
        '
        'txtPorezniBroj
        '
        Me.txtPorezniBroj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "PorezniBroj", True))
        Me.txtPorezniBroj.Location = New System.Drawing.Point(9, 98)
        Me.txtPorezniBroj.MaxLength = 50
        Me.txtPorezniBroj.Name = "txtPorezniBroj"
        Me.txtPorezniBroj.Size = New System.Drawing.Size(143, 20)
        Me.txtPorezniBroj.TabIndex = 12
        '
        'txtPostanskiBroj
        '
        Me.txtPostanskiBroj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "PostanskiBroj", True))
        Me.txtPostanskiBroj.Location = New System.Drawing.Point(9, 219)
        Me.txtPostanskiBroj.MaxLength = 10
        Me.txtPostanskiBroj.Name = "txtPostanskiBroj"
        Me.txtPostanskiBroj.Size = New System.Drawing.Size(74, 20)
        Me.txtPostanskiBroj.TabIndex = 18
        '
        'cbxDrzava
        '
        Me.cbxDrzava.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbxDrzava.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxDrzava.ContextMenuStrip = Me.Edit_DodajContextMenuStrip
        Me.cbxDrzava.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsPartner, "ID_Drzava", True))
        Me.cbxDrzava.DataSource = Me.bsDrzava
        Me.cbxDrzava.DisplayMember = "Drzava"
        Me.cbxDrzava.FormattingEnabled = True
        Me.cbxDrzava.Location = New System.Drawing.Point(9, 179)
        Me.cbxDrzava.Name = "cbxDrzava"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.cbxDrzava, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.cbxDrzava, False)
        Me.cbxDrzava.Size = New System.Drawing.Size(251, 21)
        Me.cbxDrzava.TabIndex = 16
        Me.cbxDrzava.ValueMember = "ID_Drzava"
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
        'bsDrzava
        '
        Me.bsDrzava.DataMember = "tblDrzava"
        Me.bsDrzava.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'cbxGrad
        '
        Me.cbxGrad.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbxGrad.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxGrad.ContextMenuStrip = Me.Edit_DodajContextMenuStrip
        Me.cbxGrad.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsPartner, "ID_Grad", True))
        Me.cbxGrad.DataSource = Me.bsGrad
        Me.cbxGrad.DisplayMember = "NazivGrada"
        Me.cbxGrad.FormattingEnabled = True
        Me.cbxGrad.Location = New System.Drawing.Point(92, 218)
        Me.cbxGrad.Name = "cbxGrad"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.cbxGrad, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.cbxGrad, False)
        Me.cbxGrad.Size = New System.Drawing.Size(168, 21)
        Me.cbxGrad.TabIndex = 20
        Me.cbxGrad.ValueMember = "ID_Grad"
        '
        'bsGrad
        '
        Me.bsGrad.DataSource = Me.bsDrzava
        '
        'txtUlicaKbr
        '
        Me.txtUlicaKbr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "UlicaKbr", True))
        Me.txtUlicaKbr.Location = New System.Drawing.Point(9, 140)
        Me.txtUlicaKbr.MaxLength = 150
        Me.txtUlicaKbr.Name = "txtUlicaKbr"
        Me.txtUlicaKbr.Size = New System.Drawing.Size(251, 20)
        Me.txtUlicaKbr.TabIndex = 14
        '
        'txtDjelatnostDodOpis
        '
        Me.txtDjelatnostDodOpis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "DjelatnostDodOpis", True))
        Me.txtDjelatnostDodOpis.Location = New System.Drawing.Point(283, 100)
        Me.txtDjelatnostDodOpis.MaxLength = 150
        Me.txtDjelatnostDodOpis.Multiline = True
        Me.txtDjelatnostDodOpis.Name = "txtDjelatnostDodOpis"
        Me.txtDjelatnostDodOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDjelatnostDodOpis.Size = New System.Drawing.Size(260, 60)
        Me.txtDjelatnostDodOpis.TabIndex = 24
        '
        'chkDobavljac
        '
        Me.chkDobavljac.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsPartner, "Dobavljac", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkDobavljac.Location = New System.Drawing.Point(169, 78)
        Me.chkDobavljac.Name = "chkDobavljac"
        Me.chkDobavljac.Size = New System.Drawing.Size(108, 24)
        Me.chkDobavljac.TabIndex = 8
        Me.chkDobavljac.UseVisualStyleBackColor = True
        '
        'chkKupac
        '
        Me.chkKupac.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsPartner, "Kupac", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkKupac.Location = New System.Drawing.Point(169, 100)
        Me.chkKupac.Name = "chkKupac"
        Me.chkKupac.Size = New System.Drawing.Size(108, 24)
        Me.chkKupac.TabIndex = 10
        Me.chkKupac.UseVisualStyleBackColor = True
        '
        'chkObrt
        '
        Me.chkObrt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsPartner, "Obrt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkObrt.Location = New System.Drawing.Point(169, 57)
        Me.chkObrt.Name = "chkObrt"
        Me.chkObrt.Size = New System.Drawing.Size(108, 24)
        Me.chkObrt.TabIndex = 3
        Me.chkObrt.UseVisualStyleBackColor = True
        '
        'txtWeb
        '
        Me.txtWeb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "Web", True))
        Me.txtWeb.Location = New System.Drawing.Point(283, 259)
        Me.txtWeb.MaxLength = 200
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.Size = New System.Drawing.Size(260, 20)
        Me.txtWeb.TabIndex = 32
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "Email", True))
        Me.txtEmail.Location = New System.Drawing.Point(283, 298)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(260, 20)
        Me.txtEmail.TabIndex = 34
        Me.txtEmail.Text = "ivo.ivic@example.com"
        '
        'txtTelBr
        '
        Me.txtTelBr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "TelBr1", True))
        Me.txtTelBr.Location = New System.Drawing.Point(9, 259)
        Me.txtTelBr.MaxLength = 50
        Me.txtTelBr.Name = "txtTelBr"
        Me.txtTelBr.Size = New System.Drawing.Size(251, 20)
        Me.txtTelBr.TabIndex = 28
        '
        'txtFaxBr
        '
        Me.txtFaxBr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "FaxBr1", True))
        Me.txtFaxBr.Location = New System.Drawing.Point(9, 298)
        Me.txtFaxBr.MaxLength = 50
        Me.txtFaxBr.Name = "txtFaxBr"
        Me.txtFaxBr.Size = New System.Drawing.Size(251, 20)
        Me.txtFaxBr.TabIndex = 30
        '
        'txtNapomena
        '
        Me.txtNapomena.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "Napomena", True))
        Me.txtNapomena.Location = New System.Drawing.Point(283, 179)
        Me.txtNapomena.MaxLength = 300
        Me.txtNapomena.Multiline = True
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNapomena.Size = New System.Drawing.Size(261, 61)
        Me.txtNapomena.TabIndex = 26
        '
        'bsPartnerKontaktOsoba
        '
        Me.bsPartnerKontaktOsoba.DataSource = Me.FKtblPartnerKontaktOsobatblPartnerBindingSource
        '
        'FKtblPartnerKontaktOsobatblPartnerBindingSource
        '
        Me.FKtblPartnerKontaktOsobatblPartnerBindingSource.DataSource = Me.bsPartner
        '
        'adpPartnerKontaktOsoba
        '
        Me.adpPartnerKontaktOsoba.ClearBeforeFill = True
        '
        'txtID_PartnerKontaktOsoba
        '
        Me.txtID_PartnerKontaktOsoba.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "ID_PartnerKontaktOsoba", True))
        Me.txtID_PartnerKontaktOsoba.Location = New System.Drawing.Point(10, 21)
        Me.txtID_PartnerKontaktOsoba.Name = "txtID_PartnerKontaktOsoba"
        Me.txtID_PartnerKontaktOsoba.ReadOnly = True
        Me.txtID_PartnerKontaktOsoba.Size = New System.Drawing.Size(57, 20)
        Me.txtID_PartnerKontaktOsoba.TabIndex = 38
        Me.txtID_PartnerKontaktOsoba.TabStop = False
        '
        'txtTitula
        '
        Me.txtTitula.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtTitula.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Titula", True))
        Me.txtTitula.Location = New System.Drawing.Point(9, 59)
        Me.txtTitula.MaxLength = 50
        Me.txtTitula.Name = "txtTitula"
        Me.txtTitula.Size = New System.Drawing.Size(147, 20)
        Me.txtTitula.TabIndex = 2
        '
        'txtIme
        '
        Me.txtIme.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Ime", True))
        Me.txtIme.Location = New System.Drawing.Point(9, 100)
        Me.txtIme.MaxLength = 50
        Me.txtIme.Name = "txtIme"
        Me.txtIme.Size = New System.Drawing.Size(147, 20)
        Me.txtIme.TabIndex = 4
        '
        'txtPrezime
        '
        Me.txtPrezime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Prezime", True))
        Me.txtPrezime.Location = New System.Drawing.Point(9, 141)
        Me.txtPrezime.MaxLength = 50
        Me.txtPrezime.Name = "txtPrezime"
        Me.txtPrezime.Size = New System.Drawing.Size(147, 20)
        Me.txtPrezime.TabIndex = 6
        '
        'txtPolozaj
        '
        Me.txtPolozaj.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtPolozaj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Polozaj", True))
        Me.txtPolozaj.Location = New System.Drawing.Point(9, 182)
        Me.txtPolozaj.MaxLength = 50
        Me.txtPolozaj.Name = "txtPolozaj"
        Me.txtPolozaj.Size = New System.Drawing.Size(147, 20)
        Me.txtPolozaj.TabIndex = 8
        '
        'txtEmailOsoba
        '
        Me.txtEmailOsoba.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Email", True))
        Me.txtEmailOsoba.Location = New System.Drawing.Point(185, 182)
        Me.txtEmailOsoba.MaxLength = 100
        Me.txtEmailOsoba.Name = "txtEmailOsoba"
        Me.txtEmailOsoba.Size = New System.Drawing.Size(166, 20)
        Me.txtEmailOsoba.TabIndex = 16
        Me.txtEmailOsoba.Text = "ivo.horvat@example.com"
        '
        'txtTelBrOsoba
        '
        Me.txtTelBrOsoba.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "TelBr1", True))
        Me.txtTelBrOsoba.Location = New System.Drawing.Point(185, 59)
        Me.txtTelBrOsoba.MaxLength = 50
        Me.txtTelBrOsoba.Name = "txtTelBrOsoba"
        Me.txtTelBrOsoba.Size = New System.Drawing.Size(166, 20)
        Me.txtTelBrOsoba.TabIndex = 10
        '
        'txtGSMBr
        '
        Me.txtGSMBr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "GSMBr1", True))
        Me.txtGSMBr.Location = New System.Drawing.Point(185, 100)
        Me.txtGSMBr.MaxLength = 50
        Me.txtGSMBr.Name = "txtGSMBr"
        Me.txtGSMBr.Size = New System.Drawing.Size(166, 20)
        Me.txtGSMBr.TabIndex = 12
        '
        'txtFaxOsoba
        '
        Me.txtFaxOsoba.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Fax", True))
        Me.txtFaxOsoba.Location = New System.Drawing.Point(185, 141)
        Me.txtFaxOsoba.MaxLength = 50
        Me.txtFaxOsoba.Name = "txtFaxOsoba"
        Me.txtFaxOsoba.Size = New System.Drawing.Size(166, 20)
        Me.txtFaxOsoba.TabIndex = 14
        '
        'chkAktivna
        '
        Me.chkAktivna.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsPartnerKontaktOsoba, "Aktivna", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkAktivna.Location = New System.Drawing.Point(90, 16)
        Me.chkAktivna.Name = "chkAktivna"
        Me.chkAktivna.Size = New System.Drawing.Size(104, 24)
        Me.chkAktivna.TabIndex = 0
        Me.chkAktivna.TabStop = False
        Me.chkAktivna.UseVisualStyleBackColor = True
        '
        'txtNapomenaOsoba
        '
        Me.txtNapomenaOsoba.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Napomena", True))
        Me.txtNapomenaOsoba.Location = New System.Drawing.Point(361, 59)
        Me.txtNapomenaOsoba.MaxLength = 150
        Me.txtNapomenaOsoba.Multiline = True
        Me.txtNapomenaOsoba.Name = "txtNapomenaOsoba"
        Me.txtNapomenaOsoba.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNapomenaOsoba.Size = New System.Drawing.Size(193, 143)
        Me.txtNapomenaOsoba.TabIndex = 18
        '
        'adpDrzava
        '
        Me.adpDrzava.ClearBeforeFill = True
        '
        'adpGrad
        '
        Me.adpGrad.ClearBeforeFill = True
        '
        'cbxDjelatnost
        '
        Me.cbxDjelatnost.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbxDjelatnost.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxDjelatnost.ContextMenuStrip = Me.Edit_DodajContextMenuStrip
        Me.cbxDjelatnost.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsPartner, "ID_Djelatnost", True))
        Me.cbxDjelatnost.DataSource = Me.bsDjelatnost
        Me.cbxDjelatnost.DisplayMember = "NazivDjelatnosti"
        Me.cbxDjelatnost.FormattingEnabled = True
        Me.ErrorProviderPartner.SetIconAlignment(Me.cbxDjelatnost, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cbxDjelatnost.Location = New System.Drawing.Point(283, 60)
        Me.cbxDjelatnost.Name = "cbxDjelatnost"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.cbxDjelatnost, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.cbxDjelatnost, False)
        Me.cbxDjelatnost.Size = New System.Drawing.Size(260, 21)
        Me.cbxDjelatnost.TabIndex = 22
        Me.cbxDjelatnost.ValueMember = "ID_Djelatnost"
        '
        'bsDjelatnost
        '
        Me.bsDjelatnost.DataMember = "tblDjelatnost"
        Me.bsDjelatnost.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'adpDjelatnost
        '
        Me.adpDjelatnost.ClearBeforeFill = True
        '
        'navPartnerKontaktOsoba
        '
        Me.navPartnerKontaktOsoba.AddNewItem = Nothing
        Me.navPartnerKontaktOsoba.AutoSize = False
        Me.navPartnerKontaktOsoba.BindingSource = Me.bsPartnerKontaktOsoba
        Me.navPartnerKontaktOsoba.CountItem = Me.navPartnerKontaktOsobaCount
        Me.navPartnerKontaktOsoba.CountItemFormat = "/ {0}"
        Me.navPartnerKontaktOsoba.DeleteItem = Nothing
        Me.navPartnerKontaktOsoba.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navPartnerKontaktOsoba.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navPartnerKontaktOsobaLabel, Me.navPartnerKontaktOsobaMoveFirst, Me.navPartnerKontaktOsobaMovePrevious, Me.BindingNavigatorSeparator3, Me.navPartnerKontaktOsobaPosition, Me.navPartnerKontaktOsobaCount, Me.BindingNavigatorSeparator4, Me.navPartnerKontaktOsobaMoveNext, Me.navPartnerKontaktOsobaMoveLast, Me.BindingNavigatorSeparator5, Me.navPartnerKontaktOsobaAddNew, Me.navPartnerKontaktOsobaDelete})
        Me.navPartnerKontaktOsoba.Location = New System.Drawing.Point(10, 10)
        Me.navPartnerKontaktOsoba.MoveFirstItem = Me.navPartnerKontaktOsobaMoveFirst
        Me.navPartnerKontaktOsoba.MoveLastItem = Me.navPartnerKontaktOsobaMoveLast
        Me.navPartnerKontaktOsoba.MoveNextItem = Me.navPartnerKontaktOsobaMoveNext
        Me.navPartnerKontaktOsoba.MovePreviousItem = Me.navPartnerKontaktOsobaMovePrevious
        Me.navPartnerKontaktOsoba.Name = "navPartnerKontaktOsoba"
        Me.navPartnerKontaktOsoba.PositionItem = Me.navPartnerKontaktOsobaPosition
        Me.navPartnerKontaktOsoba.Size = New System.Drawing.Size(556, 32)
        Me.navPartnerKontaktOsoba.TabIndex = 62
        Me.navPartnerKontaktOsoba.Text = "BindingNavigator1"
        '
        'navPartnerKontaktOsobaCount
        '
        Me.navPartnerKontaktOsobaCount.Name = "navPartnerKontaktOsobaCount"
        Me.navPartnerKontaktOsobaCount.Size = New System.Drawing.Size(30, 29)
        Me.navPartnerKontaktOsobaCount.Text = "/ {0}"
        Me.navPartnerKontaktOsobaCount.ToolTipText = "Total number of items"
        '
        'navPartnerKontaktOsobaLabel
        '
        Me.navPartnerKontaktOsobaLabel.Name = "navPartnerKontaktOsobaLabel"
        Me.navPartnerKontaktOsobaLabel.Padding = New System.Windows.Forms.Padding(5, 0, 10, 0)
        Me.navPartnerKontaktOsobaLabel.Size = New System.Drawing.Size(95, 29)
        Me.navPartnerKontaktOsobaLabel.Text = "ToolStripLabel1"
        '
        'navPartnerKontaktOsobaMoveFirst
        '
        Me.navPartnerKontaktOsobaMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobaMoveFirst.Image = CType(resources.GetObject("navPartnerKontaktOsobaMoveFirst.Image"), System.Drawing.Image)
        Me.navPartnerKontaktOsobaMoveFirst.Name = "navPartnerKontaktOsobaMoveFirst"
        Me.navPartnerKontaktOsobaMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobaMoveFirst.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerKontaktOsobaMoveFirst.Text = "Move first"
        '
        'navPartnerKontaktOsobaMovePrevious
        '
        Me.navPartnerKontaktOsobaMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobaMovePrevious.Image = CType(resources.GetObject("navPartnerKontaktOsobaMovePrevious.Image"), System.Drawing.Image)
        Me.navPartnerKontaktOsobaMovePrevious.Name = "navPartnerKontaktOsobaMovePrevious"
        Me.navPartnerKontaktOsobaMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobaMovePrevious.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerKontaktOsobaMovePrevious.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 32)
        '
        'navPartnerKontaktOsobaPosition
        '
        Me.navPartnerKontaktOsobaPosition.AccessibleName = "Position"
        Me.navPartnerKontaktOsobaPosition.AutoSize = False
        Me.navPartnerKontaktOsobaPosition.Name = "navPartnerKontaktOsobaPosition"
        Me.navPartnerKontaktOsobaPosition.Size = New System.Drawing.Size(50, 21)
        Me.navPartnerKontaktOsobaPosition.Text = "0"
        Me.navPartnerKontaktOsobaPosition.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 32)
        '
        'navPartnerKontaktOsobaMoveNext
        '
        Me.navPartnerKontaktOsobaMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobaMoveNext.Image = CType(resources.GetObject("navPartnerKontaktOsobaMoveNext.Image"), System.Drawing.Image)
        Me.navPartnerKontaktOsobaMoveNext.Name = "navPartnerKontaktOsobaMoveNext"
        Me.navPartnerKontaktOsobaMoveNext.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobaMoveNext.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerKontaktOsobaMoveNext.Text = "Move next"
        '
        'navPartnerKontaktOsobaMoveLast
        '
        Me.navPartnerKontaktOsobaMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobaMoveLast.Image = CType(resources.GetObject("navPartnerKontaktOsobaMoveLast.Image"), System.Drawing.Image)
        Me.navPartnerKontaktOsobaMoveLast.Name = "navPartnerKontaktOsobaMoveLast"
        Me.navPartnerKontaktOsobaMoveLast.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobaMoveLast.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerKontaktOsobaMoveLast.Text = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 32)
        '
        'navPartnerKontaktOsobaAddNew
        '
        Me.navPartnerKontaktOsobaAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobaAddNew.Image = My.Resources.Resources.add3
        Me.navPartnerKontaktOsobaAddNew.Name = "navPartnerKontaktOsobaAddNew"
        Me.navPartnerKontaktOsobaAddNew.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobaAddNew.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerKontaktOsobaAddNew.Text = "Add new"
        '
        'navPartnerKontaktOsobaDelete
        '
        Me.navPartnerKontaktOsobaDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobaDelete.Image = My.Resources.Resources.Delete
        Me.navPartnerKontaktOsobaDelete.Name = "navPartnerKontaktOsobaDelete"
        Me.navPartnerKontaktOsobaDelete.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobaDelete.Size = New System.Drawing.Size(23, 29)
        Me.navPartnerKontaktOsobaDelete.Text = "Delete"
        '
        'PorukeToolTip
        '
        Me.PorukeToolTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'ViewKontaktPartnerListTableAdapter1
        '
        Me.ViewKontaktPartnerListTableAdapter1.ClearBeforeFill = True
        '
        'pnlOsobe
        '
        Me.pnlOsobe.Controls.Add(Me.lblAktivna)
        Me.pnlOsobe.Controls.Add(Me.chkAktivna)
        Me.pnlOsobe.Controls.Add(Me.txtFaxOsoba)
        Me.pnlOsobe.Controls.Add(Me.lblFaxOsobe)
        Me.pnlOsobe.Controls.Add(Me.txtGSMBr)
        Me.pnlOsobe.Controls.Add(Me.lblGSMBr)
        Me.pnlOsobe.Controls.Add(Me.txtTelBrOsoba)
        Me.pnlOsobe.Controls.Add(Me.lblTelBrOsobe)
        Me.pnlOsobe.Controls.Add(Me.txtEmailOsoba)
        Me.pnlOsobe.Controls.Add(Me.lblEmailOsobe)
        Me.pnlOsobe.Controls.Add(Me.txtPolozaj)
        Me.pnlOsobe.Controls.Add(Me.lblPolozaj)
        Me.pnlOsobe.Controls.Add(Me.txtPrezime)
        Me.pnlOsobe.Controls.Add(Me.lblPrezime)
        Me.pnlOsobe.Controls.Add(Me.txtIme)
        Me.pnlOsobe.Controls.Add(Me.lblIme)
        Me.pnlOsobe.Controls.Add(Me.txtTitula)
        Me.pnlOsobe.Controls.Add(Me.lblNapomenaOsobe)
        Me.pnlOsobe.Controls.Add(Me.txtNapomenaOsoba)
        Me.pnlOsobe.Controls.Add(Me.lblTitula)
        Me.pnlOsobe.Controls.Add(Me.txtID_PartnerKontaktOsoba)
        Me.pnlOsobe.Controls.Add(Me.lblID_PartnerKontaktOsoba)
        Me.pnlOsobe.Location = New System.Drawing.Point(3, 38)
        Me.pnlOsobe.Name = "pnlOsobe"
        Me.pnlOsobe.Size = New System.Drawing.Size(557, 221)
        Me.pnlOsobe.TabIndex = 63
        '
        'pnlPartner
        '
        Me.pnlPartner.Controls.Add(Me.cbxDjelatnost)
        Me.pnlPartner.Controls.Add(lblID_Partner)
        Me.pnlPartner.Controls.Add(Me.txtID_Partner)
        Me.pnlPartner.Controls.Add(Me.lblNazivFirme)
        Me.pnlPartner.Controls.Add(Me.txtNazivFirme)
        Me.pnlPartner.Controls.Add(Me.lblVlasnikObrta)
        Me.pnlPartner.Controls.Add(Me.txtVlasnikObrta)
        Me.pnlPartner.Controls.Add(Me.lblPorezniBroj)
        Me.pnlPartner.Controls.Add(Me.txtPorezniBroj)
        Me.pnlPartner.Controls.Add(Me.txtPostanskiBroj)
        Me.pnlPartner.Controls.Add(Me.lblPostanskiBroj)
        Me.pnlPartner.Controls.Add(Me.lblGrad)
        Me.pnlPartner.Controls.Add(Me.lblDrzava)
        Me.pnlPartner.Controls.Add(Me.lblUlicaKbr)
        Me.pnlPartner.Controls.Add(Me.cbxDrzava)
        Me.pnlPartner.Controls.Add(Me.cbxGrad)
        Me.pnlPartner.Controls.Add(Me.txtUlicaKbr)
        Me.pnlPartner.Controls.Add(Me.lblDjelatnost)
        Me.pnlPartner.Controls.Add(Me.lblDjelatnostDodOpis)
        Me.pnlPartner.Controls.Add(Me.txtDjelatnostDodOpis)
        Me.pnlPartner.Controls.Add(Me.lblDobavljac)
        Me.pnlPartner.Controls.Add(Me.chkDobavljac)
        Me.pnlPartner.Controls.Add(Me.lblKupac)
        Me.pnlPartner.Controls.Add(Me.chkKupac)
        Me.pnlPartner.Controls.Add(Me.lblObrt)
        Me.pnlPartner.Controls.Add(Me.chkObrt)
        Me.pnlPartner.Controls.Add(Me.lblWeb)
        Me.pnlPartner.Controls.Add(Me.txtWeb)
        Me.pnlPartner.Controls.Add(Me.lblEmail)
        Me.pnlPartner.Controls.Add(Me.txtEmail)
        Me.pnlPartner.Controls.Add(Me.lblTelBr)
        Me.pnlPartner.Controls.Add(Me.txtTelBr)
        Me.pnlPartner.Controls.Add(Me.lblFaxBr)
        Me.pnlPartner.Controls.Add(Me.txtFaxBr)
        Me.pnlPartner.Controls.Add(Me.lblNapomena)
        Me.pnlPartner.Controls.Add(Me.txtNapomena)
        Me.pnlPartner.Location = New System.Drawing.Point(3, 38)
        Me.pnlPartner.Name = "pnlPartner"
        Me.pnlPartner.Size = New System.Drawing.Size(562, 321)
        Me.pnlPartner.TabIndex = 64
        '
        'ErrorProviderPartner
        '
        Me.ErrorProviderPartner.ContainerControl = Me
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.navPartner)
        Me.Panel1.Controls.Add(Me.pnlPartner)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(10, 10, 10, 0)
        Me.Panel1.Size = New System.Drawing.Size(576, 362)
        Me.Panel1.TabIndex = 66
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.navPartnerKontaktOsoba)
        Me.Panel2.Controls.Add(Me.pnlOsobe)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 402)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(576, 264)
        Me.Panel2.TabIndex = 67
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ToolStrip1)
        Me.Panel3.Controls.Add(Me.btnSave)
        Me.Panel3.Controls.Add(Me.btnCancel)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(576, 39)
        Me.Panel3.TabIndex = 68
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripLabel1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(3)
        Me.ToolStrip1.Size = New System.Drawing.Size(576, 37)
        Me.ToolStrip1.TabIndex = 55
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(0, 28)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 28)
        Me.ToolStripLabel1.Tag = "s"
        Me.ToolStripLabel1.Text = "Partneri"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Margin = New System.Windows.Forms.Padding(0, 1, 10, 2)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 28)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 28)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'btnSave
        '
        Me.btnSave.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.CheckButton = False
        Me.btnSave.Checked = False
        Me.btnSave.ColorBase = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.btnSave.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.btnSave.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.btnSave.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnSave.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnSave.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnSave.ColorOn = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnSave.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnSave.ColorPress = System.Drawing.Color.LightYellow
        Me.btnSave.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.btnSave.FadingSpeed = 35
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnSave.Image = My.Resources.Resources.Save
        Me.btnSave.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Left
        Me.btnSave.ImageOffset = 5
        Me.btnSave.IsPressed = False
        Me.btnSave.KeepPress = False
        Me.btnSave.Location = New System.Drawing.Point(380, 1)
        Me.btnSave.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.btnSave.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Radius = 6
        Me.btnSave.ShowBase = Kontrole.ButtonFilter.e_showbase.Always
        Me.btnSave.Size = New System.Drawing.Size(75, 36)
        Me.btnSave.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnSave.SplitDistance = 0
        Me.btnSave.TabIndex = 53
        Me.btnSave.Text = "Save&Back"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSave.Title = ""
        Me.btnSave.UseVisualStyleBackColor = True
        Me.btnSave.zcx = 0.0!
        '
        'btnCancel
        '
        Me.btnCancel.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.CheckButton = False
        Me.btnCancel.Checked = False
        Me.btnCancel.ColorBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorOn = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.FadingSpeed = 35
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnCancel.Image = My.Resources.Resources.delete_24
        Me.btnCancel.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Left
        Me.btnCancel.ImageOffset = 5
        Me.btnCancel.IsPressed = False
        Me.btnCancel.KeepPress = False
        Me.btnCancel.Location = New System.Drawing.Point(461, 1)
        Me.btnCancel.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.btnCancel.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Radius = 6
        Me.btnCancel.ShowBase = Kontrole.ButtonFilter.e_showbase.Always
        Me.btnCancel.Size = New System.Drawing.Size(75, 36)
        Me.btnCancel.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnCancel.SplitDistance = 0
        Me.btnCancel.TabIndex = 54
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCancel.Title = ""
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.zcx = 0.0!
        '
        'FormPartner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(578, 694)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(566, 694)
        Me.Name = "FormPartner"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "hiry"
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPartner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navPartner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navPartner.ResumeLayout(False)
        Me.navPartner.PerformLayout()
        Me.Edit_DodajContextMenuStrip.ResumeLayout(False)
        CType(Me.bsDrzava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGrad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPartnerKontaktOsoba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKtblPartnerKontaktOsobatblPartnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDjelatnost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navPartnerKontaktOsoba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navPartnerKontaktOsoba.ResumeLayout(False)
        Me.navPartnerKontaktOsoba.PerformLayout()
        Me.pnlOsobe.ResumeLayout(False)
        Me.pnlOsobe.PerformLayout()
        Me.pnlPartner.ResumeLayout(False)
        Me.pnlPartner.PerformLayout()
        CType(Me.ErrorProviderPartner, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource makes its list only at EndInit, and a sort given before that throws.
        Me.bsDrzava.Sort = "Drzava"
        Me.bsDjelatnost.Sort = "NazivDjelatnosti"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
