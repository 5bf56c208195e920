Partial Class frmPocetna
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPocetna))
        Me.txtPartnerPostBroj.Location = New System.Drawing.Point(10, 64)
        Me.txtPartnerPostBroj.Name = "txtPartnerPostBroj"
        Me.txtPartnerPostBroj.ReadOnly = True
        Me.txtPartnerPostBroj.Size = New System.Drawing.Size(45, 13)
        Me.txtPartnerPostBroj.TabIndex = 58
        Me.txtPartnerPostBroj.Text = "Label5"
        '
        'txtPartnerGrad
        '
        Me.txtPartnerGrad.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPartnerGrad.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPartnerGrad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "NazivGrada", True))
        Me.txtPartnerGrad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPartnerGrad.Location = New System.Drawing.Point(61, 64)
        Me.txtPartnerGrad.Name = "txtPartnerGrad"
        Me.txtPartnerGrad.ReadOnly = True
        Me.txtPartnerGrad.Size = New System.Drawing.Size(233, 13)
        Me.txtPartnerGrad.TabIndex = 59
        Me.txtPartnerGrad.Text = "Label6"
        '
        'txtPartnerDrzava
        '
        Me.txtPartnerDrzava.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPartnerDrzava.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPartnerDrzava.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "Drzava", True))
        Me.txtPartnerDrzava.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPartnerDrzava.Location = New System.Drawing.Point(61, 85)
        Me.txtPartnerDrzava.Name = "txtPartnerDrzava"
        Me.txtPartnerDrzava.ReadOnly = True
        Me.txtPartnerDrzava.Size = New System.Drawing.Size(233, 13)
        Me.txtPartnerDrzava.TabIndex = 60
        Me.txtPartnerDrzava.Text = "Label7"
        '
        'gbxNazivProjekta
        '
        Me.gbxNazivProjekta.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbxNazivProjekta.BorderColor = System.Drawing.Color.Navy
        Me.gbxNazivProjekta.BorderColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TableLayoutPanel3.SetColumnSpan(Me.gbxNazivProjekta, 3)
        Me.gbxNazivProjekta.Controls.Add(Me.txtIDkontakta)
        Me.gbxNazivProjekta.Controls.Add(Me.txtNazivProjekta)
        Me.gbxNazivProjekta.Curvature = 3
        Me.gbxNazivProjekta.CurveMode = Kontrole.CornerCurveMode.Rectangular
        Me.gbxNazivProjekta.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxNazivProjekta.Flash = False
        Me.gbxNazivProjekta.ForeColor = System.Drawing.Color.Navy
        Me.gbxNazivProjekta.Location = New System.Drawing.Point(3, 3)
        Me.gbxNazivProjekta.Name = "gbxNazivProjekta"
        Me.gbxNazivProjekta.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxNazivProjekta.Size = New System.Drawing.Size(732, 42)
        Me.gbxNazivProjekta.TabIndex = 75
        Me.gbxNazivProjekta.Text = "NazivProjekta"
        '
        'txtIDkontakta
        '
        Me.txtIDkontakta.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtIDkontakta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIDkontakta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "IDkontakta", True))
        Me.txtIDkontakta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtIDkontakta.Location = New System.Drawing.Point(6, 19)
        Me.txtIDkontakta.Name = "txtIDkontakta"
        Me.txtIDkontakta.ReadOnly = True
        Me.txtIDkontakta.Size = New System.Drawing.Size(54, 13)
        Me.txtIDkontakta.TabIndex = 54
        Me.txtIDkontakta.Text = "Label1"
        '
        'txtNazivProjekta
        '
        Me.txtNazivProjekta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNazivProjekta.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtNazivProjekta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNazivProjekta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "NazivProjekta", True))
        Me.txtNazivProjekta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNazivProjekta.Location = New System.Drawing.Point(64, 19)
        Me.txtNazivProjekta.Name = "txtNazivProjekta"
        Me.txtNazivProjekta.ReadOnly = True
        Me.txtNazivProjekta.Size = New System.Drawing.Size(652, 14)
        Me.txtNazivProjekta.TabIndex = 55
        Me.txtNazivProjekta.Text = "Label2"
        '
        'PanelDrugi1
        '
        Me.PanelDrugi1.Arrow = Kontrole.PanelDrugi.e_arrow.None
        Me.PanelDrugi1.BackColor = System.Drawing.Color.Transparent
        Me.PanelDrugi1.CheckButton = False
        Me.PanelDrugi1.Checked = False
        Me.PanelDrugi1.ColorBase = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelDrugi1.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.PanelDrugi1.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.PanelDrugi1.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.PanelDrugi1.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.PanelDrugi1.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.PanelDrugi1.ColorOn = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.PanelDrugi1.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.PanelDrugi1.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelDrugi1.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelDrugi1.Controls.Add(Me.navKontakti)
        Me.PanelDrugi1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelDrugi1.FadingSpeed = 35
        Me.PanelDrugi1.GroupPos = Kontrole.PanelDrugi.e_groupPos.None
        Me.PanelDrugi1.ImageLocation = Kontrole.PanelDrugi.e_imagelocation.TopLeft
        Me.PanelDrugi1.ImageOffset = 0
        Me.PanelDrugi1.IsPressed = False
        Me.PanelDrugi1.KeepPress = False
        Me.PanelDrugi1.Location = New System.Drawing.Point(3, 3)
        Me.PanelDrugi1.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.PanelDrugi1.MenuPos = New System.Drawing.Point(0, 0)
        Me.PanelDrugi1.Name = "PanelDrugi1"
        Me.PanelDrugi1.Radius = 6
        Me.PanelDrugi1.ShowBase = Kontrole.PanelDrugi.e_showbase.None
        Me.PanelDrugi1.Size = New System.Drawing.Size(746, 37)
        Me.PanelDrugi1.SplitButton = Kontrole.PanelDrugi.e_splitbutton.Regular
        Me.PanelDrugi1.SplitDistance = 0
        Me.PanelDrugi1.TabIndex = 50
        Me.PanelDrugi1.Text = Nothing
        Me.PanelDrugi1.Title = ""
        '
        'navKontakti
        '
        Me.navKontakti.AddNewItem = Nothing
        Me.navKontakti.BackColor = System.Drawing.Color.Transparent
        Me.navKontakti.BindingSource = Me.bsKontaktiNavigator
        Me.navKontakti.CountItem = Me.navKontakti_lblCount
        Me.navKontakti.CountItemFormat = "/ {0}"
        Me.navKontakti.DeleteItem = Nothing
        Me.navKontakti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.navKontakti.GripMargin = New System.Windows.Forms.Padding(0)
        Me.navKontakti.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navKontakti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navKontakti_btnMoveFirst, Me.navKontakti_btnMovePrevious, Me.navKontakti_Separator, Me.navKontakti_txtPosition, Me.navKontakti_lblCount, Me.navKontakti_Separator1, Me.navKontakti_btnMoveNext, Me.navKontakti_btnMoveLast, Me.navKontakti_Separator2, Me.navKontaktiEdit, Me.navKontaktiDodaj, Me.navKontaktiDelete, Me.navKontakti_Separator3, Me.navKontakti_Reports, Me.navKontakti_btnDatumKontakta, Me.navKontakti_txtTrazilica, Me.navKontakti_btnSearch, Me.navKontaktiMaticni, Me.navKontaktiSort, Me.ToolStripButton1})
        Me.navKontakti.Location = New System.Drawing.Point(0, 0)
        Me.navKontakti.MoveFirstItem = Me.navKontakti_btnMoveFirst
        Me.navKontakti.MoveLastItem = Me.navKontakti_btnMoveLast
        Me.navKontakti.MoveNextItem = Me.navKontakti_btnMoveNext
        Me.navKontakti.MovePreviousItem = Me.navKontakti_btnMovePrevious
        Me.navKontakti.Name = "navKontakti"
        Me.navKontakti.Padding = New System.Windows.Forms.Padding(3)
        Me.navKontakti.PositionItem = Me.navKontakti_txtPosition
        Me.navKontakti.Size = New System.Drawing.Size(746, 37)
        Me.navKontakti.TabIndex = 0
        Me.navKontakti.Text = "BindingNavigator1"
        '
        'navKontakti_lblCount
        '
        Me.navKontakti_lblCount.Name = "navKontakti_lblCount"
        Me.navKontakti_lblCount.Size = New System.Drawing.Size(29, 28)
        Me.navKontakti_lblCount.Text = "/ {0}"
        Me.navKontakti_lblCount.ToolTipText = "Total number of items"
        '
        'navKontakti_btnMoveFirst
        '
        Me.navKontakti_btnMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontakti_btnMoveFirst.Image = My.Resources.Resources.MoveFirst
        Me.navKontakti_btnMoveFirst.Name = "navKontakti_btnMoveFirst"
        Me.navKontakti_btnMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navKontakti_btnMoveFirst.Size = New System.Drawing.Size(23, 28)
        Me.navKontakti_btnMoveFirst.Text = "Move first"
        '
        'navKontakti_btnMovePrevious
        '
        Me.navKontakti_btnMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontakti_btnMovePrevious.Image = My.Resources.Resources.MovePrevious
        Me.navKontakti_btnMovePrevious.Name = "navKontakti_btnMovePrevious"
        Me.navKontakti_btnMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navKontakti_btnMovePrevious.Size = New System.Drawing.Size(23, 28)
        Me.navKontakti_btnMovePrevious.Text = "Move previous"
        '
        'navKontakti_Separator
        '
        Me.navKontakti_Separator.Name = "navKontakti_Separator"
        Me.navKontakti_Separator.Size = New System.Drawing.Size(6, 31)
        '
        'navKontakti_txtPosition
        '
        Me.navKontakti_txtPosition.AccessibleName = "Position"
        Me.navKontakti_txtPosition.AutoSize = False
        Me.navKontakti_txtPosition.Name = "navKontakti_txtPosition"
        Me.navKontakti_txtPosition.Size = New System.Drawing.Size(50, 21)
        Me.navKontakti_txtPosition.Text = "0"
        Me.navKontakti_txtPosition.ToolTipText = "Current position"
        '
        'navKontakti_Separator1
        '
        Me.navKontakti_Separator1.Name = "navKontakti_Separator1"
        Me.navKontakti_Separator1.Size = New System.Drawing.Size(6, 31)
        '
        'navKontakti_btnMoveNext
        '
        Me.navKontakti_btnMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontakti_btnMoveNext.Image = CType(resources.GetObject("navKontakti_btnMoveNext.Image"), System.Drawing.Image)
        Me.navKontakti_btnMoveNext.Name = "navKontakti_btnMoveNext"
        Me.navKontakti_btnMoveNext.RightToLeftAutoMirrorImage = True
        Me.navKontakti_btnMoveNext.Size = New System.Drawing.Size(23, 28)
        Me.navKontakti_btnMoveNext.Text = "Move next"
        '
        'navKontakti_btnMoveLast
        '
        Me.navKontakti_btnMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontakti_btnMoveLast.Image = CType(resources.GetObject("navKontakti_btnMoveLast.Image"), System.Drawing.Image)
        Me.navKontakti_btnMoveLast.Name = "navKontakti_btnMoveLast"
        Me.navKontakti_btnMoveLast.RightToLeftAutoMirrorImage = True
        Me.navKontakti_btnMoveLast.Size = New System.Drawing.Size(23, 28)
        Me.navKontakti_btnMoveLast.Text = "Move last"
        '
        'navKontakti_Separator2
        '
        Me.navKontakti_Separator2.Name = "navKontakti_Separator2"
        Me.navKontakti_Separator2.Size = New System.Drawing.Size(6, 31)
        '
        'navKontaktiEdit
        '
        Me.navKontaktiEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiEdit.Image = My.Resources.Resources.edit2_16
        Me.navKontaktiEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navKontaktiEdit.Name = "navKontaktiEdit"
        Me.navKontaktiEdit.Size = New System.Drawing.Size(23, 28)
        Me.navKontaktiEdit.Text = "ToolStripButton11"
        '
        'navKontaktiDodaj
        '
        Me.navKontaktiDodaj.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiDodaj.Image = My.Resources.Resources.add3
        Me.navKontaktiDodaj.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navKontaktiDodaj.Name = "navKontaktiDodaj"
        Me.navKontaktiDodaj.Size = New System.Drawing.Size(23, 28)
        Me.navKontaktiDodaj.Text = "ToolStripButton12"
        '
        'navKontaktiDelete
        '
        Me.navKontaktiDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiDelete.Image = CType(resources.GetObject("navKontaktiDelete.Image"), System.Drawing.Image)
        Me.navKontaktiDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navKontaktiDelete.Name = "navKontaktiDelete"
        Me.navKontaktiDelete.Size = New System.Drawing.Size(23, 28)
        Me.navKontaktiDelete.Text = "ToolStripButton3"
        '
        'navKontakti_Separator3
        '
        Me.navKontakti_Separator3.Name = "navKontakti_Separator3"
        Me.navKontakti_Separator3.Size = New System.Drawing.Size(6, 31)
        '
        'navKontakti_Reports
        '
        Me.navKontakti_Reports.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontakti_Reports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navKontaktiReportKontaktizaPeriod, Me.navKontaktiRReportNeobavljeniKontakti, Me.navKontaktiReportPopisKontakata})
        Me.navKontakti_Reports.Image = My.Resources.Resources.documentsviše_16
        Me.navKontakti_Reports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navKontakti_Reports.Name = "navKontakti_Reports"
        Me.navKontakti_Reports.Size = New System.Drawing.Size(32, 28)
        Me.navKontakti_Reports.Text = "ToolStripButton1"
        '
        'navKontaktiReportKontaktizaPeriod
        '
        Me.navKontaktiReportKontaktizaPeriod.Name = "navKontaktiReportKontaktizaPeriod"
        Me.navKontaktiReportKontaktizaPeriod.Size = New System.Drawing.Size(181, 22)
        Me.navKontaktiReportKontaktizaPeriod.Text = "KontaktiZaPeriod"
        '
        'navKontaktiRReportNeobavljeniKontakti
        '
        Me.navKontaktiRReportNeobavljeniKontakti.Name = "navKontaktiRReportNeobavljeniKontakti"
        Me.navKontaktiRReportNeobavljeniKontakti.Size = New System.Drawing.Size(181, 22)
        Me.navKontaktiRReportNeobavljeniKontakti.Text = "NeobavljeniKontakti"
        '
        'navKontaktiReportPopisKontakata
        '
        Me.navKontaktiReportPopisKontakata.Name = "navKontaktiReportPopisKontakata"
        Me.navKontaktiReportPopisKontakata.Size = New System.Drawing.Size(181, 22)
        Me.navKontaktiReportPopisKontakata.Text = "KontaktiReport"
        '
        'navKontakti_btnDatumKontakta
        '
        Me.navKontakti_btnDatumKontakta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontakti_btnDatumKontakta.Image = CType(resources.GetObject("navKontakti_btnDatumKontakta.Image"), System.Drawing.Image)
        Me.navKontakti_btnDatumKontakta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navKontakti_btnDatumKontakta.Name = "navKontakti_btnDatumKontakta"
        Me.navKontakti_btnDatumKontakta.Size = New System.Drawing.Size(23, 28)
        Me.navKontakti_btnDatumKontakta.Text = "ToolStripButton3"
        Me.navKontakti_btnDatumKontakta.Visible = False
        '
        'navKontakti_txtTrazilica
        '
        Me.navKontakti_txtTrazilica.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.navKontakti_txtTrazilica.Name = "navKontakti_txtTrazilica"
        Me.navKontakti_txtTrazilica.Size = New System.Drawing.Size(121, 31)
        '
        'navKontakti_btnSearch
        '
        Me.navKontakti_btnSearch.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.navKontakti_btnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontakti_btnSearch.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IToolStripMenuItem, Me.ProjToolStripMenuItem})
        Me.navKontakti_btnSearch.Image = CType(resources.GetObject("navKontakti_btnSearch.Image"), System.Drawing.Image)
        Me.navKontakti_btnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navKontakti_btnSearch.Name = "navKontakti_btnSearch"
        Me.navKontakti_btnSearch.Size = New System.Drawing.Size(32, 28)
        Me.navKontakti_btnSearch.Text = "ToolStripButton4"
        '
        'IToolStripMenuItem
        '
        Me.IToolStripMenuItem.CheckOnClick = True
        Me.IToolStripMenuItem.Name = "IToolStripMenuItem"
        Me.IToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.IToolStripMenuItem.Text = "I"
        '
        'ProjToolStripMenuItem
        '
        Me.ProjToolStripMenuItem.CheckOnClick = True
        Me.ProjToolStripMenuItem.Name = "ProjToolStripMenuItem"
        Me.ProjToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.ProjToolStripMenuItem.Text = "Proj"
        '
        'navKontaktiMaticni
        '
        Me.navKontaktiMaticni.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.navKontaktiMaticni.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navKontaktiKategorije, Me.navKontaktiProgram})
        Me.navKontaktiMaticni.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navKontaktiMaticni.Name = "navKontaktiMaticni"
        Me.navKontaktiMaticni.Size = New System.Drawing.Size(76, 28)
        Me.navKontaktiMaticni.Text = "Kateg/Prg"
        '
        'navKontaktiKategorije
        '
        Me.navKontaktiKategorije.Name = "navKontaktiKategorije"
        Me.navKontaktiKategorije.Size = New System.Drawing.Size(127, 22)
        Me.navKontaktiKategorije.Text = "Kategorije"
        '
        'navKontaktiProgram
        '
        Me.navKontaktiProgram.Name = "navKontaktiProgram"
        Me.navKontaktiProgram.Size = New System.Drawing.Size(127, 22)
        Me.navKontaktiProgram.Text = "Program"
        '
        'navKontaktiSort
        '
        Me.navKontaktiSort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKontaktiSort.Image = CType(resources.GetObject("navKontaktiSort.Image"), System.Drawing.Image)
        Me.navKontaktiSort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navKontaktiSort.Name = "navKontaktiSort"
        Me.navKontaktiSort.Size = New System.Drawing.Size(23, 28)
        Me.navKontaktiSort.Text = "ToolStripButton3"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 28)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Refresh"
        '
        'PartneriTabPage
        '
        Me.PartneriTabPage.AutoScroll = True
        Me.PartneriTabPage.AutoScrollMinSize = New System.Drawing.Size(752, 0)
        Me.PartneriTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PartneriTabPage.Controls.Add(Me.TableLayoutPanel5)
        Me.PartneriTabPage.Controls.Add(Me.TableLayoutPanel4)
        Me.PartneriTabPage.Location = New System.Drawing.Point(4, 29)
        Me.PartneriTabPage.Name = "PartneriTabPage"
        Me.PartneriTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.PartneriTabPage.Size = New System.Drawing.Size(752, 648)
        Me.PartneriTabPage.TabIndex = 2
        Me.PartneriTabPage.Text = "Partneri"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.3!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 216.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.7!))
        Me.TableLayoutPanel5.Controls.Add(Me.navPartnerKontaktOsobe, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.BorderGroup19, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.BorderGroup1, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.BorderGroup6, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.BorderGroup2, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.BorderGroup5, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.BorderGroup4, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.BorderGroup3, 1, 3)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 382)
        Me.TableLayoutPanel5.MinimumSize = New System.Drawing.Size(746, 211)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 5
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(746, 211)
        Me.TableLayoutPanel5.TabIndex = 58
        '
        'navPartnerKontaktOsobe
        '
        Me.navPartnerKontaktOsobe.AddNewItem = Nothing
        Me.navPartnerKontaktOsobe.BindingSource = Me.bsPartnerKontaktOsoba
        Me.TableLayoutPanel5.SetColumnSpan(Me.navPartnerKontaktOsobe, 3)
        Me.navPartnerKontaktOsobe.CountItem = Me.navPartnerKontaktOsobeCount
        Me.navPartnerKontaktOsobe.CountItemFormat = "/ {0}"
        Me.navPartnerKontaktOsobe.DeleteItem = Nothing
        Me.navPartnerKontaktOsobe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.navPartnerKontaktOsobe.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navPartnerKontaktOsobeLabel, Me.navPartnerKontaktOsobeSeparator1, Me.navPartnerKontaktOsobeMoveFirst, Me.navPartnerKontaktOsobeMovePrevious, Me.navPartnerKontaktOsobeSeparator2, Me.navPartnerKontaktOsobePosition, Me.navPartnerKontaktOsobeCount, Me.navPartnerKontaktOsobeSeparator3, Me.navPartnerKontaktOsobeMoveNext, Me.navPartnerKontaktOsobeMoveLast, Me.navPartnerKontaktOsobeSeparator4, Me.navPartnerKontaktOsobeEdit, Me.navPartnerKontaktOsobeAddNew, Me.navPartnerKontaktOsobeDelete})
        Me.navPartnerKontaktOsobe.Location = New System.Drawing.Point(0, 0)
        Me.navPartnerKontaktOsobe.MoveFirstItem = Me.navPartnerKontaktOsobeMoveFirst
        Me.navPartnerKontaktOsobe.MoveLastItem = Me.navPartnerKontaktOsobeMoveLast
        Me.navPartnerKontaktOsobe.MoveNextItem = Me.navPartnerKontaktOsobeMoveNext
        Me.navPartnerKontaktOsobe.MovePreviousItem = Me.navPartnerKontaktOsobeMovePrevious
        Me.navPartnerKontaktOsobe.Name = "navPartnerKontaktOsobe"
        Me.navPartnerKontaktOsobe.PositionItem = Me.navPartnerKontaktOsobePosition
        Me.navPartnerKontaktOsobe.Size = New System.Drawing.Size(746, 35)
        Me.navPartnerKontaktOsobe.TabIndex = 0
        Me.navPartnerKontaktOsobe.Text = "PartnerKontaktOsobeBindingNavigator"
        '
        'bsPartnerKontaktOsoba
        '
        Me.bsPartnerKontaktOsoba.DataSource = Me.bsPartner
        '
        'navPartnerKontaktOsobeCount
        '
        Me.navPartnerKontaktOsobeCount.Name = "navPartnerKontaktOsobeCount"
        Me.navPartnerKontaktOsobeCount.Size = New System.Drawing.Size(29, 32)
        Me.navPartnerKontaktOsobeCount.Text = "/ {0}"
        Me.navPartnerKontaktOsobeCount.ToolTipText = "Total number of items"
        '
        'navPartnerKontaktOsobeLabel
        '
        Me.navPartnerKontaktOsobeLabel.Name = "navPartnerKontaktOsobeLabel"
        Me.navPartnerKontaktOsobeLabel.Size = New System.Drawing.Size(146, 32)
        Me.navPartnerKontaktOsobeLabel.Text = "PartnerKontaktosobaLabel"
        '
        'navPartnerKontaktOsobeSeparator1
        '
        Me.navPartnerKontaktOsobeSeparator1.Name = "navPartnerKontaktOsobeSeparator1"
        Me.navPartnerKontaktOsobeSeparator1.Size = New System.Drawing.Size(6, 35)
        '
        'navPartnerKontaktOsobeMoveFirst
        '
        Me.navPartnerKontaktOsobeMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobeMoveFirst.Image = CType(resources.GetObject("navPartnerKontaktOsobeMoveFirst.Image"), System.Drawing.Image)
        Me.navPartnerKontaktOsobeMoveFirst.Name = "navPartnerKontaktOsobeMoveFirst"
        Me.navPartnerKontaktOsobeMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobeMoveFirst.Size = New System.Drawing.Size(23, 32)
        Me.navPartnerKontaktOsobeMoveFirst.Text = "Move first"
        '
        'navPartnerKontaktOsobeMovePrevious
        '
        Me.navPartnerKontaktOsobeMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobeMovePrevious.Image = CType(resources.GetObject("navPartnerKontaktOsobeMovePrevious.Image"), System.Drawing.Image)
        Me.navPartnerKontaktOsobeMovePrevious.Name = "navPartnerKontaktOsobeMovePrevious"
        Me.navPartnerKontaktOsobeMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobeMovePrevious.Size = New System.Drawing.Size(23, 32)
        Me.navPartnerKontaktOsobeMovePrevious.Text = "Move previous"
        '
        'navPartnerKontaktOsobeSeparator2
        '
        Me.navPartnerKontaktOsobeSeparator2.Name = "navPartnerKontaktOsobeSeparator2"
        Me.navPartnerKontaktOsobeSeparator2.Size = New System.Drawing.Size(6, 35)
        '
        'navPartnerKontaktOsobePosition
        '
        Me.navPartnerKontaktOsobePosition.AccessibleName = "Position"
        Me.navPartnerKontaktOsobePosition.AutoSize = False
        Me.navPartnerKontaktOsobePosition.Name = "navPartnerKontaktOsobePosition"
        Me.navPartnerKontaktOsobePosition.Size = New System.Drawing.Size(50, 21)
        Me.navPartnerKontaktOsobePosition.Text = "0"
        Me.navPartnerKontaktOsobePosition.ToolTipText = "Current position"
        '
        'navPartnerKontaktOsobeSeparator3
        '
        Me.navPartnerKontaktOsobeSeparator3.Name = "navPartnerKontaktOsobeSeparator3"
        Me.navPartnerKontaktOsobeSeparator3.Size = New System.Drawing.Size(6, 35)
        '
        'navPartnerKontaktOsobeMoveNext
        '
        Me.navPartnerKontaktOsobeMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobeMoveNext.Image = CType(resources.GetObject("navPartnerKontaktOsobeMoveNext.Image"), System.Drawing.Image)
        Me.navPartnerKontaktOsobeMoveNext.Name = "navPartnerKontaktOsobeMoveNext"
        Me.navPartnerKontaktOsobeMoveNext.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobeMoveNext.Size = New System.Drawing.Size(23, 32)
        Me.navPartnerKontaktOsobeMoveNext.Text = "Move next"
        '
        'navPartnerKontaktOsobeMoveLast
        '
        Me.navPartnerKontaktOsobeMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobeMoveLast.Image = CType(resources.GetObject("navPartnerKontaktOsobeMoveLast.Image"), System.Drawing.Image)
        Me.navPartnerKontaktOsobeMoveLast.Name = "navPartnerKontaktOsobeMoveLast"
        Me.navPartnerKontaktOsobeMoveLast.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobeMoveLast.Size = New System.Drawing.Size(23, 32)
        Me.navPartnerKontaktOsobeMoveLast.Text = "Move last"
        '
        'navPartnerKontaktOsobeSeparator4
        '
        Me.navPartnerKontaktOsobeSeparator4.Name = "navPartnerKontaktOsobeSeparator4"
        Me.navPartnerKontaktOsobeSeparator4.Size = New System.Drawing.Size(6, 35)
        '
        'navPartnerKontaktOsobeEdit
        '
        Me.navPartnerKontaktOsobeEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobeEdit.Image = My.Resources.Resources.edit2_16
        Me.navPartnerKontaktOsobeEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navPartnerKontaktOsobeEdit.Name = "navPartnerKontaktOsobeEdit"
        Me.navPartnerKontaktOsobeEdit.Size = New System.Drawing.Size(23, 32)
        Me.navPartnerKontaktOsobeEdit.Text = "ToolStripButton1"
        '
        'navPartnerKontaktOsobeAddNew
        '
        Me.navPartnerKontaktOsobeAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobeAddNew.Image = My.Resources.Resources.add3
        Me.navPartnerKontaktOsobeAddNew.Name = "navPartnerKontaktOsobeAddNew"
        Me.navPartnerKontaktOsobeAddNew.RightToLeftAutoMirrorImage = True
        Me.navPartnerKontaktOsobeAddNew.Size = New System.Drawing.Size(23, 32)
        Me.navPartnerKontaktOsobeAddNew.Text = "Add new"
        '
        'navPartnerKontaktOsobeDelete
        '
        Me.navPartnerKontaktOsobeDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerKontaktOsobeDelete.Image = CType(resources.GetObject("navPartnerKontaktOsobeDelete.Image"), System.Drawing.Image)
        Me.navPartnerKontaktOsobeDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navPartnerKontaktOsobeDelete.Name = "navPartnerKontaktOsobeDelete"
        Me.navPartnerKontaktOsobeDelete.Size = New System.Drawing.Size(23, 32)
        Me.navPartnerKontaktOsobeDelete.Text = "ToolStripButton2"
        '
        'BorderGroup19
        '
        Me.BorderGroup19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup19.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup19.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup19.Controls.Add(Me.lbxPartnerKontaktOsoba)
        Me.BorderGroup19.Curvature = 2
        Me.BorderGroup19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup19.Flash = False
        Me.BorderGroup19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BorderGroup19.Location = New System.Drawing.Point(3, 38)
        Me.BorderGroup19.Name = "BorderGroup19"
        Me.BorderGroup19.Padding = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel5.SetRowSpan(Me.BorderGroup19, 4)
        Me.BorderGroup19.Size = New System.Drawing.Size(175, 170)
        Me.BorderGroup19.TabIndex = 57
        Me.BorderGroup19.Text = Nothing
        '
        'lbxPartnerKontaktOsoba
        '
        Me.lbxPartnerKontaktOsoba.Aligment = System.Drawing.StringAlignment.Near
        Me.lbxPartnerKontaktOsoba.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbxPartnerKontaktOsoba.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbxPartnerKontaktOsoba.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsPartnerKontaktOsoba, "ID_PartnerKontaktOsoba", True))
        Me.lbxPartnerKontaktOsoba.DataSource = Me.bsPartnerKontaktOsoba
        Me.lbxPartnerKontaktOsoba.DisplayMember = "PrezimeIme"
        Me.lbxPartnerKontaktOsoba.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxPartnerKontaktOsoba.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbxPartnerKontaktOsoba.DrugiRed = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbxPartnerKontaktOsoba.FormattingEnabled = True
        Me.lbxPartnerKontaktOsoba.GroupPos = Kontrole.List.e_groupPos.None
        Me.lbxPartnerKontaktOsoba.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbxPartnerKontaktOsoba.HighlightFont = System.Drawing.Color.White
        Me.lbxPartnerKontaktOsoba.ItemHeight = 15
        Me.lbxPartnerKontaktOsoba.Location = New System.Drawing.Point(2, 2)
        Me.lbxPartnerKontaktOsoba.Name = "lbxPartnerKontaktOsoba"
        Me.lbxPartnerKontaktOsoba.PrviRed = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbxPartnerKontaktOsoba.Size = New System.Drawing.Size(171, 165)
        Me.lbxPartnerKontaktOsoba.TabIndex = 24
        Me.lbxPartnerKontaktOsoba.TabStop = False
        Me.lbxPartnerKontaktOsoba.ValueMember = "ID_PartnerKontaktOsoba"
        '
        'BorderGroup1
        '
        Me.BorderGroup1.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup1.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.TableLayoutPanel5.SetColumnSpan(Me.BorderGroup1, 2)
        Me.BorderGroup1.Controls.Add(Me.TextBox9)
        Me.BorderGroup1.Curvature = 4
        Me.BorderGroup1.CurveMode = Kontrole.CornerCurveMode.Rectangular
        Me.BorderGroup1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BorderGroup1.Flash = False
        Me.BorderGroup1.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup1.Location = New System.Drawing.Point(184, 38)
        Me.BorderGroup1.Name = "BorderGroup1"
        Me.BorderGroup1.Padding = New System.Windows.Forms.Padding(6, 3, 3, 5)
        Me.BorderGroup1.Size = New System.Drawing.Size(559, 40)
        Me.BorderGroup1.TabIndex = 50
        Me.BorderGroup1.Text = "BorderGroup1"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "All", True))
        Me.TextBox9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(6, 15)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(550, 20)
        Me.TextBox9.TabIndex = 5
        Me.TextBox9.Text = "FFFFFFF"
        '
        'BorderGroup6
        '
        Me.BorderGroup6.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup6.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.BorderGroup6.Controls.Add(Me.txtPKNapomena)
        Me.BorderGroup6.Curvature = 3
        Me.BorderGroup6.CurveMode = Kontrole.CornerCurveMode.Rectangular
        Me.BorderGroup6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup6.Flash = False
        Me.BorderGroup6.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup6.Location = New System.Drawing.Point(400, 126)
        Me.BorderGroup6.Name = "BorderGroup6"
        Me.BorderGroup6.Padding = New System.Windows.Forms.Padding(6, 3, 3, 5)
        Me.TableLayoutPanel5.SetRowSpan(Me.BorderGroup6, 2)
        Me.BorderGroup6.Size = New System.Drawing.Size(343, 82)
        Me.BorderGroup6.TabIndex = 53
        Me.BorderGroup6.Text = "BorderGroup6"
        '
        'txtPKNapomena
        '
        Me.txtPKNapomena.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPKNapomena.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPKNapomena.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Napomena", True))
        Me.txtPKNapomena.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPKNapomena.Location = New System.Drawing.Point(6, 18)
        Me.txtPKNapomena.MaxLength = 150
        Me.txtPKNapomena.Multiline = True
        Me.txtPKNapomena.Name = "txtPKNapomena"
        Me.txtPKNapomena.ReadOnly = True
        Me.txtPKNapomena.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPKNapomena.Size = New System.Drawing.Size(334, 59)
        Me.txtPKNapomena.TabIndex = 21
        '
        'BorderGroup2
        '
        Me.BorderGroup2.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup2.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.BorderGroup2.Controls.Add(Me.txtPKTelBr)
        Me.BorderGroup2.Curvature = 3
        Me.BorderGroup2.CurveMode = Kontrole.CornerCurveMode.Rectangular
        Me.BorderGroup2.Dock = System.Windows.Forms.DockStyle.Top
        Me.BorderGroup2.Flash = False
        Me.BorderGroup2.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup2.Location = New System.Drawing.Point(184, 84)
        Me.BorderGroup2.Name = "BorderGroup2"
        Me.BorderGroup2.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup2.Size = New System.Drawing.Size(210, 36)
        Me.BorderGroup2.TabIndex = 51
        Me.BorderGroup2.Text = "BorderGroup2"
        '
        'txtPKTelBr
        '
        Me.txtPKTelBr.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPKTelBr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPKTelBr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Telefon", True))
        Me.txtPKTelBr.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPKTelBr.Location = New System.Drawing.Point(6, 17)
        Me.txtPKTelBr.MaxLength = 50
        Me.txtPKTelBr.Name = "txtPKTelBr"
        Me.txtPKTelBr.ReadOnly = True
        Me.txtPKTelBr.Size = New System.Drawing.Size(201, 13)
        Me.txtPKTelBr.TabIndex = 13
        '
        'BorderGroup5
        '
        Me.BorderGroup5.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup5.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.BorderGroup5.Controls.Add(Me.txtPKEmail)
        Me.BorderGroup5.Curvature = 3
        Me.BorderGroup5.CurveMode = Kontrole.CornerCurveMode.Rectangular
        Me.BorderGroup5.Dock = System.Windows.Forms.DockStyle.Top
        Me.BorderGroup5.Flash = False
        Me.BorderGroup5.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup5.Location = New System.Drawing.Point(400, 84)
        Me.BorderGroup5.Name = "BorderGroup5"
        Me.BorderGroup5.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup5.Size = New System.Drawing.Size(343, 36)
        Me.BorderGroup5.TabIndex = 52
        Me.BorderGroup5.Text = "BorderGroup5"
        '
        'txtPKEmail
        '
        Me.txtPKEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPKEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPKEmail.ContextMenuStrip = Me.OpenEmailContextMenuStrip
        Me.txtPKEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Email", True))
        Me.txtPKEmail.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPKEmail.Location = New System.Drawing.Point(6, 17)
        Me.txtPKEmail.MaxLength = 100
        Me.txtPKEmail.Name = "txtPKEmail"
        Me.txtPKEmail.ReadOnly = True
        Me.txtPKEmail.Size = New System.Drawing.Size(334, 13)
        Me.txtPKEmail.TabIndex = 19
        Me.txtPKEmail.Text = "FFFFFFFFFFxxxxxxxxxxx"
        '
        'BorderGroup4
        '
        Me.BorderGroup4.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup4.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.BorderGroup4.Controls.Add(Me.txtPKFax)
        Me.BorderGroup4.Curvature = 3
        Me.BorderGroup4.CurveMode = Kontrole.CornerCurveMode.Rectangular
        Me.BorderGroup4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BorderGroup4.Flash = False
        Me.BorderGroup4.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup4.Location = New System.Drawing.Point(184, 172)
        Me.BorderGroup4.Name = "BorderGroup4"
        Me.BorderGroup4.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup4.Size = New System.Drawing.Size(210, 36)
        Me.BorderGroup4.TabIndex = 52
        Me.BorderGroup4.Text = "BorderGroup4"
        '
        'txtPKFax
        '
        Me.txtPKFax.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPKFax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPKFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "FaxEx", True))
        Me.txtPKFax.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPKFax.Location = New System.Drawing.Point(6, 17)
        Me.txtPKFax.MaxLength = 50
        Me.txtPKFax.Name = "txtPKFax"
        Me.txtPKFax.ReadOnly = True
        Me.txtPKFax.Size = New System.Drawing.Size(201, 13)
        Me.txtPKFax.TabIndex = 17
        '
        'BorderGroup3
        '
        Me.BorderGroup3.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup3.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.BorderGroup3.Controls.Add(Me.txtPKGSMBr)
        Me.BorderGroup3.Curvature = 3
        Me.BorderGroup3.CurveMode = Kontrole.CornerCurveMode.Rectangular
        Me.BorderGroup3.Dock = System.Windows.Forms.DockStyle.Top
        Me.BorderGroup3.Flash = False
        Me.BorderGroup3.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup3.Location = New System.Drawing.Point(184, 126)
        Me.BorderGroup3.Name = "BorderGroup3"
        Me.BorderGroup3.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup3.Size = New System.Drawing.Size(210, 36)
        Me.BorderGroup3.TabIndex = 52
        Me.BorderGroup3.Text = "BorderGroup3"
        '
        'txtPKGSMBr
        '
        Me.txtPKGSMBr.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPKGSMBr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPKGSMBr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartnerKontaktOsoba, "Mobitel", True))
        Me.txtPKGSMBr.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPKGSMBr.Location = New System.Drawing.Point(6, 17)
        Me.txtPKGSMBr.MaxLength = 50
        Me.txtPKGSMBr.Name = "txtPKGSMBr"
        Me.txtPKGSMBr.ReadOnly = True
        Me.txtPKGSMBr.Size = New System.Drawing.Size(201, 13)
        Me.txtPKGSMBr.TabIndex = 15
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.4!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 274.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.6!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 182.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.navPartner, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.BorderGroup7, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxWeb, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxNazivFirme, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxFaxPartnera, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxEmailPartnera, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxKupDob, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxVlasnikObrta, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxTelPartnera, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxPorezniBroj, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxDjelatnost, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxNapomenaPartnera, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxAdresa, 2, 4)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.MinimumSize = New System.Drawing.Size(746, 379)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 8
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(746, 379)
        Me.TableLayoutPanel4.TabIndex = 57
        '
        'navPartner
        '
        Me.navPartner.AddNewItem = Nothing
        Me.navPartner.BindingSource = Me.bsPartnerList
        Me.TableLayoutPanel4.SetColumnSpan(Me.navPartner, 4)
        Me.navPartner.CountItem = Me.navPartner_lblCount
        Me.navPartner.CountItemFormat = "/ {0}"
        Me.navPartner.DeleteItem = Nothing
        Me.navPartner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.navPartner.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navPartner.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navPartnerLabel, Me.navPartner_btnMoveFirst, Me.navPartner_btnMovePrevius, Me.navPartner_Separator, Me.navPartner_txtPosition, Me.navPartner_lblCount, Me.navPartner_Separator2, Me.navPartner_btnMoveNext, Me.navPartner_btnMoveLast, Me.navPartner_Separator3, Me.navPartnerEdit, Me.navPartnerAddNew, Me.navPartnerDelete, Me.navPartner_Separator4, Me.ToolStripSeparator1, Me.navPartner_txtTrazilica, Me.navPartner_btnSearch, Me.navPartner_cbxReport, Me.navPartnerSort, Me.ToolStripButton2})
        Me.navPartner.Location = New System.Drawing.Point(0, 0)
        Me.navPartner.MoveFirstItem = Me.navPartner_btnMoveFirst
        Me.navPartner.MoveLastItem = Me.navPartner_btnMoveLast
        Me.navPartner.MoveNextItem = Me.navPartner_btnMoveNext
        Me.navPartner.MovePreviousItem = Me.navPartner_btnMovePrevius
        Me.navPartner.Name = "navPartner"
        Me.navPartner.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.navPartner.PositionItem = Me.navPartner_txtPosition
    End Sub

End Class
