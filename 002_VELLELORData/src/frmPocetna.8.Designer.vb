Partial Class frmPocetna
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPocetna))
        '
        'navPartner
        '
        Me.navPartner.Size = New System.Drawing.Size(746, 37)
        Me.navPartner.TabIndex = 1
        Me.navPartner.Text = "BindingNavigator1"
        '
        'navPartner_lblCount
        '
        Me.navPartner_lblCount.Name = "navPartner_lblCount"
        Me.navPartner_lblCount.Size = New System.Drawing.Size(29, 34)
        Me.navPartner_lblCount.Text = "/ {0}"
        Me.navPartner_lblCount.ToolTipText = "Total number of items"
        '
        'navPartnerLabel
        '
        Me.navPartnerLabel.Name = "navPartnerLabel"
        Me.navPartnerLabel.Size = New System.Drawing.Size(48, 34)
        Me.navPartnerLabel.Text = "partneri"
        '
        'navPartner_btnMoveFirst
        '
        Me.navPartner_btnMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartner_btnMoveFirst.Image = CType(resources.GetObject("navPartner_btnMoveFirst.Image"), System.Drawing.Image)
        Me.navPartner_btnMoveFirst.Name = "navPartner_btnMoveFirst"
        Me.navPartner_btnMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navPartner_btnMoveFirst.Size = New System.Drawing.Size(23, 34)
        Me.navPartner_btnMoveFirst.Text = "Move first"
        '
        'navPartner_btnMovePrevius
        '
        Me.navPartner_btnMovePrevius.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartner_btnMovePrevius.Image = CType(resources.GetObject("navPartner_btnMovePrevius.Image"), System.Drawing.Image)
        Me.navPartner_btnMovePrevius.Name = "navPartner_btnMovePrevius"
        Me.navPartner_btnMovePrevius.RightToLeftAutoMirrorImage = True
        Me.navPartner_btnMovePrevius.Size = New System.Drawing.Size(23, 34)
        Me.navPartner_btnMovePrevius.Text = "Move previous"
        '
        'navPartner_Separator
        '
        Me.navPartner_Separator.Name = "navPartner_Separator"
        Me.navPartner_Separator.Size = New System.Drawing.Size(6, 37)
        '
        'navPartner_txtPosition
        '
        Me.navPartner_txtPosition.AccessibleName = "Position"
        Me.navPartner_txtPosition.AutoSize = False
        Me.navPartner_txtPosition.Name = "navPartner_txtPosition"
        Me.navPartner_txtPosition.Size = New System.Drawing.Size(50, 21)
        Me.navPartner_txtPosition.Text = "0"
        Me.navPartner_txtPosition.ToolTipText = "Current position"
        '
        'navPartner_Separator2
        '
        Me.navPartner_Separator2.Name = "navPartner_Separator2"
        Me.navPartner_Separator2.Size = New System.Drawing.Size(6, 37)
        '
        'navPartner_btnMoveNext
        '
        Me.navPartner_btnMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartner_btnMoveNext.Image = My.Resources.Resources.MoveNext
        Me.navPartner_btnMoveNext.Name = "navPartner_btnMoveNext"
        Me.navPartner_btnMoveNext.RightToLeftAutoMirrorImage = True
        Me.navPartner_btnMoveNext.Size = New System.Drawing.Size(23, 34)
        Me.navPartner_btnMoveNext.Text = "Move next"
        '
        'navPartner_btnMoveLast
        '
        Me.navPartner_btnMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartner_btnMoveLast.Image = CType(resources.GetObject("navPartner_btnMoveLast.Image"), System.Drawing.Image)
        Me.navPartner_btnMoveLast.Name = "navPartner_btnMoveLast"
        Me.navPartner_btnMoveLast.RightToLeftAutoMirrorImage = True
        Me.navPartner_btnMoveLast.Size = New System.Drawing.Size(23, 34)
        Me.navPartner_btnMoveLast.Text = "Move last"
        '
        'navPartner_Separator3
        '
        Me.navPartner_Separator3.Name = "navPartner_Separator3"
        Me.navPartner_Separator3.Size = New System.Drawing.Size(6, 37)
        '
        'navPartnerEdit
        '
        Me.navPartnerEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerEdit.Image = My.Resources.Resources.edit2_16
        Me.navPartnerEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navPartnerEdit.Name = "navPartnerEdit"
        Me.navPartnerEdit.Size = New System.Drawing.Size(23, 34)
        Me.navPartnerEdit.Text = "ToolStripButton13"
        '
        'navPartnerAddNew
        '
        Me.navPartnerAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerAddNew.Image = My.Resources.Resources.add3
        Me.navPartnerAddNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navPartnerAddNew.Name = "navPartnerAddNew"
        Me.navPartnerAddNew.Size = New System.Drawing.Size(23, 34)
        Me.navPartnerAddNew.Text = "ToolStripButton14"
        '
        'navPartnerDelete
        '
        Me.navPartnerDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerDelete.Image = CType(resources.GetObject("navPartnerDelete.Image"), System.Drawing.Image)
        Me.navPartnerDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navPartnerDelete.Name = "navPartnerDelete"
        Me.navPartnerDelete.Size = New System.Drawing.Size(23, 34)
        Me.navPartnerDelete.Text = "ToolStripButton3"
        '
        'navPartner_Separator4
        '
        Me.navPartner_Separator4.Name = "navPartner_Separator4"
        Me.navPartner_Separator4.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'navPartner_txtTrazilica
        '
        Me.navPartner_txtTrazilica.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.navPartner_txtTrazilica.Name = "navPartner_txtTrazilica"
        Me.navPartner_txtTrazilica.Size = New System.Drawing.Size(121, 37)
        '
        'navPartner_btnSearch
        '
        Me.navPartner_btnSearch.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.navPartner_btnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartner_btnSearch.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navPartner_SearchPrezime, Me.navPartner_SearchTvrtka})
        Me.navPartner_btnSearch.Image = CType(resources.GetObject("navPartner_btnSearch.Image"), System.Drawing.Image)
        Me.navPartner_btnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navPartner_btnSearch.Name = "navPartner_btnSearch"
        Me.navPartner_btnSearch.Size = New System.Drawing.Size(32, 34)
        Me.navPartner_btnSearch.Text = "ToolStripButton4"
        '
        'navPartner_SearchPrezime
        '
        Me.navPartner_SearchPrezime.CheckOnClick = True
        Me.navPartner_SearchPrezime.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navPartner_PrezimeStartswith, Me.navPartner_PrezimeKonteins})
        Me.navPartner_SearchPrezime.Name = "navPartner_SearchPrezime"
        Me.navPartner_SearchPrezime.Size = New System.Drawing.Size(143, 22)
        Me.navPartner_SearchPrezime.Text = "Prezime kont"
        '
        'navPartner_PrezimeStartswith
        '
        Me.navPartner_PrezimeStartswith.CheckOnClick = True
        Me.navPartner_PrezimeStartswith.Name = "navPartner_PrezimeStartswith"
        Me.navPartner_PrezimeStartswith.Size = New System.Drawing.Size(126, 22)
        Me.navPartner_PrezimeStartswith.Text = "Startswith"
        '
        'navPartner_PrezimeKonteins
        '
        Me.navPartner_PrezimeKonteins.CheckOnClick = True
        Me.navPartner_PrezimeKonteins.Name = "navPartner_PrezimeKonteins"
        Me.navPartner_PrezimeKonteins.Size = New System.Drawing.Size(126, 22)
        Me.navPartner_PrezimeKonteins.Text = "Kontains"
        '
        'navPartner_SearchTvrtka
        '
        Me.navPartner_SearchTvrtka.CheckOnClick = True
        Me.navPartner_SearchTvrtka.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navPartner_TvrtkaStartsWith, Me.navPartner_TvrtkaKonteins})
        Me.navPartner_SearchTvrtka.Name = "navPartner_SearchTvrtka"
        Me.navPartner_SearchTvrtka.Size = New System.Drawing.Size(143, 22)
        Me.navPartner_SearchTvrtka.Text = "NazivTvrtke"
        '
        'navPartner_TvrtkaStartsWith
        '
        Me.navPartner_TvrtkaStartsWith.CheckOnClick = True
        Me.navPartner_TvrtkaStartsWith.Name = "navPartner_TvrtkaStartsWith"
        Me.navPartner_TvrtkaStartsWith.Size = New System.Drawing.Size(183, 22)
        Me.navPartner_TvrtkaStartsWith.Text = "ToolStripMenuItem1"
        '
        'navPartner_TvrtkaKonteins
        '
        Me.navPartner_TvrtkaKonteins.CheckOnClick = True
        Me.navPartner_TvrtkaKonteins.Name = "navPartner_TvrtkaKonteins"
        Me.navPartner_TvrtkaKonteins.Size = New System.Drawing.Size(183, 22)
        Me.navPartner_TvrtkaKonteins.Text = "Kontains"
        '
        'navPartner_cbxReport
        '
        Me.navPartner_cbxReport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartner_cbxReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdresarPartneraToolStripMenuItem, Me.ImenikKontaktOsobaToolStripMenuItem})
        Me.navPartner_cbxReport.Image = My.Resources.Resources.documentsviše_16
        Me.navPartner_cbxReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navPartner_cbxReport.Name = "navPartner_cbxReport"
        Me.navPartner_cbxReport.Size = New System.Drawing.Size(29, 34)
        Me.navPartner_cbxReport.Text = "ToolStripDropDownButton1"
        '
        'AdresarPartneraToolStripMenuItem
        '
        Me.AdresarPartneraToolStripMenuItem.Name = "AdresarPartneraToolStripMenuItem"
        Me.AdresarPartneraToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AdresarPartneraToolStripMenuItem.Text = "AdresarPartnera"
        '
        'ImenikKontaktOsobaToolStripMenuItem
        '
        Me.ImenikKontaktOsobaToolStripMenuItem.Name = "ImenikKontaktOsobaToolStripMenuItem"
        Me.ImenikKontaktOsobaToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ImenikKontaktOsobaToolStripMenuItem.Text = "ImenikKontaktOsoba"
        '
        'navPartnerSort
        '
        Me.navPartnerSort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navPartnerSort.Image = CType(resources.GetObject("navPartnerSort.Image"), System.Drawing.Image)
        Me.navPartnerSort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navPartnerSort.Name = "navPartnerSort"
        Me.navPartnerSort.Size = New System.Drawing.Size(23, 34)
        Me.navPartnerSort.Text = "ToolStripButton3"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 34)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Refresh"
        '
        'BorderGroup7
        '
        Me.BorderGroup7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup7.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup7.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup7.Controls.Add(Me.ListBox2)
        Me.BorderGroup7.Curvature = 2
        Me.BorderGroup7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup7.Flash = False
        Me.BorderGroup7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BorderGroup7.Location = New System.Drawing.Point(3, 40)
        Me.BorderGroup7.Name = "BorderGroup7"
        Me.BorderGroup7.Padding = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel4.SetRowSpan(Me.BorderGroup7, 6)
        Me.BorderGroup7.Size = New System.Drawing.Size(151, 312)
        Me.BorderGroup7.TabIndex = 56
        Me.BorderGroup7.Text = Nothing
        '
        'ListBox2
        '
        Me.ListBox2.Aligment = System.Drawing.StringAlignment.Near
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.DataSource = Me.bsPartnerList
        Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ListBox2.DrugiRed = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.GroupPos = CType(0, Kontrole.List.e_groupPos)
        Me.ListBox2.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ListBox2.HighlightFont = System.Drawing.Color.White
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(2, 2)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.PrviRed = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox2.Size = New System.Drawing.Size(147, 300)
        Me.ListBox2.TabIndex = 47
        '
        'gbxWeb
        '
        Me.gbxWeb.BorderColor = System.Drawing.Color.Navy
        Me.gbxWeb.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.TableLayoutPanel4.SetColumnSpan(Me.gbxWeb, 2)
        Me.gbxWeb.Controls.Add(Me.txtWeb)
        Me.gbxWeb.Curvature = 3
        Me.gbxWeb.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxWeb.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxWeb.Flash = False
        Me.gbxWeb.ForeColor = System.Drawing.Color.Navy
        Me.gbxWeb.Location = New System.Drawing.Point(434, 316)
        Me.gbxWeb.Name = "gbxWeb"
        Me.gbxWeb.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxWeb.Size = New System.Drawing.Size(309, 36)
        Me.gbxWeb.TabIndex = 55
        Me.gbxWeb.Text = "weB"
        '
        'txtWeb
        '
        Me.txtWeb.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtWeb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWeb.ContextMenuStrip = Me.OpenContextMenuStrip
        Me.txtWeb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "Web", True))
        Me.txtWeb.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtWeb.Location = New System.Drawing.Point(6, 17)
        Me.txtWeb.MaxLength = 200
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.ReadOnly = True
        Me.txtWeb.Size = New System.Drawing.Size(300, 13)
        Me.txtWeb.TabIndex = 17
        '
        'gbxNazivFirme
        '
        Me.gbxNazivFirme.BorderColor = System.Drawing.Color.Navy
        Me.gbxNazivFirme.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.TableLayoutPanel4.SetColumnSpan(Me.gbxNazivFirme, 2)
        Me.gbxNazivFirme.Controls.Add(Me.txtNazivFirme)
        Me.gbxNazivFirme.Controls.Add(Me.txtIDPartnera)
        Me.gbxNazivFirme.Curvature = 3
        Me.gbxNazivFirme.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxNazivFirme.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxNazivFirme.Flash = False
        Me.gbxNazivFirme.ForeColor = System.Drawing.Color.Navy
        Me.gbxNazivFirme.Location = New System.Drawing.Point(160, 40)
        Me.gbxNazivFirme.Name = "gbxNazivFirme"
        Me.gbxNazivFirme.Padding = New System.Windows.Forms.Padding(6, 3, 3, 5)
        Me.gbxNazivFirme.Size = New System.Drawing.Size(400, 52)
        Me.gbxNazivFirme.TabIndex = 53
        Me.gbxNazivFirme.Text = "nazivTvrtke"
        '
        'txtNazivFirme
        '
        Me.txtNazivFirme.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNazivFirme.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtNazivFirme.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNazivFirme.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "NazivFirme", True))
        Me.txtNazivFirme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNazivFirme.Location = New System.Drawing.Point(72, 21)
        Me.txtNazivFirme.Margin = New System.Windows.Forms.Padding(6)
        Me.txtNazivFirme.MaxLength = 100
        Me.txtNazivFirme.Name = "txtNazivFirme"
        Me.txtNazivFirme.ReadOnly = True
        Me.txtNazivFirme.Size = New System.Drawing.Size(323, 15)
        Me.txtNazivFirme.TabIndex = 4
        Me.txtNazivFirme.Text = "Primjer tvrtka d.o.o."
        '
        'txtIDPartnera
        '
        Me.txtIDPartnera.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtIDPartnera.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIDPartnera.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "ID_Partner", True))
        Me.txtIDPartnera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtIDPartnera.Location = New System.Drawing.Point(7, 21)
        Me.txtIDPartnera.MaxLength = 10
        Me.txtIDPartnera.Name = "txtIDPartnera"
        Me.txtIDPartnera.ReadOnly = True
        Me.txtIDPartnera.Size = New System.Drawing.Size(58, 15)
        Me.txtIDPartnera.TabIndex = 40
        Me.txtIDPartnera.Text = "1123"
        Me.txtIDPartnera.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbxFaxPartnera
        '
        Me.gbxFaxPartnera.BorderColor = System.Drawing.Color.Navy
        Me.gbxFaxPartnera.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.gbxFaxPartnera.Controls.Add(Me.txtFaxBr1)
        Me.gbxFaxPartnera.Curvature = 3
        Me.gbxFaxPartnera.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxFaxPartnera.Flash = False
        Me.gbxFaxPartnera.ForeColor = System.Drawing.Color.Navy
        Me.gbxFaxPartnera.Location = New System.Drawing.Point(160, 316)
        Me.gbxFaxPartnera.Name = "gbxFaxPartnera"
        Me.gbxFaxPartnera.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxFaxPartnera.Size = New System.Drawing.Size(268, 36)
        Me.gbxFaxPartnera.TabIndex = 53
        Me.gbxFaxPartnera.Text = "FaX"
        '
        'txtFaxBr1
        '
        Me.txtFaxBr1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtFaxBr1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFaxBr1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "Fax", True))
        Me.txtFaxBr1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtFaxBr1.Location = New System.Drawing.Point(6, 17)
        Me.txtFaxBr1.MaxLength = 50
        Me.txtFaxBr1.Name = "txtFaxBr1"
        Me.txtFaxBr1.ReadOnly = True
        Me.txtFaxBr1.Size = New System.Drawing.Size(259, 13)
        Me.txtFaxBr1.TabIndex = 15
        '
        'gbxEmailPartnera
        '
        Me.gbxEmailPartnera.BorderColor = System.Drawing.Color.Navy
        Me.gbxEmailPartnera.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.TableLayoutPanel4.SetColumnSpan(Me.gbxEmailPartnera, 2)
        Me.gbxEmailPartnera.Controls.Add(Me.txtEmail)
        Me.gbxEmailPartnera.Curvature = 3
        Me.gbxEmailPartnera.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxEmailPartnera.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxEmailPartnera.Flash = False
        Me.gbxEmailPartnera.ForeColor = System.Drawing.Color.Navy
        Me.gbxEmailPartnera.Location = New System.Drawing.Point(434, 274)
        Me.gbxEmailPartnera.Name = "gbxEmailPartnera"
        Me.gbxEmailPartnera.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxEmailPartnera.Size = New System.Drawing.Size(309, 36)
        Me.gbxEmailPartnera.TabIndex = 54
        Me.gbxEmailPartnera.Text = "emajl"
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.ContextMenuStrip = Me.OpenEmailContextMenuStrip
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "Email", True))
        Me.txtEmail.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtEmail.Location = New System.Drawing.Point(6, 17)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(300, 13)
        Me.txtEmail.TabIndex = 16
        '
        'gbxKupDob
        '
        Me.gbxKupDob.BorderColor = System.Drawing.Color.Navy
        Me.gbxKupDob.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.gbxKupDob.Controls.Add(Me.txtDobavljac)
        Me.gbxKupDob.Controls.Add(Me.txtKupac)
        Me.gbxKupDob.Curvature = 3
        Me.gbxKupDob.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxKupDob.Flash = False
        Me.gbxKupDob.ForeColor = System.Drawing.Color.Navy
        Me.gbxKupDob.Location = New System.Drawing.Point(566, 40)
        Me.gbxKupDob.Name = "gbxKupDob"
        Me.gbxKupDob.Padding = New System.Windows.Forms.Padding(6, 3, 3, 5)
        Me.gbxKupDob.Size = New System.Drawing.Size(164, 52)
        Me.gbxKupDob.TabIndex = 53
        Me.gbxKupDob.Text = "Kup/dob"
        '
        'txtDobavljac
        '
        Me.txtDobavljac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDobavljac.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtDobavljac.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDobavljac.Location = New System.Drawing.Point(9, 16)
        Me.txtDobavljac.MaxLength = 50
        Me.txtDobavljac.Name = "txtDobavljac"
        Me.txtDobavljac.ReadOnly = True
        Me.txtDobavljac.Size = New System.Drawing.Size(149, 13)
        Me.txtDobavljac.TabIndex = 45
        Me.txtDobavljac.Text = "Dobavljač"
        '
        'txtKupac
        '
        Me.txtKupac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKupac.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtKupac.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKupac.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsPartner, "Kupac", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.txtKupac.Location = New System.Drawing.Point(9, 34)
        Me.txtKupac.MaxLength = 50
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.ReadOnly = True
        Me.txtKupac.Size = New System.Drawing.Size(149, 13)
        Me.txtKupac.TabIndex = 46
        Me.txtKupac.Text = "Kupac"
        '
        'gbxVlasnikObrta
        '
        Me.gbxVlasnikObrta.BorderColor = System.Drawing.Color.Navy
        Me.gbxVlasnikObrta.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.gbxVlasnikObrta.Controls.Add(Me.txtVlasnikObrta)
        Me.gbxVlasnikObrta.Curvature = 3
        Me.gbxVlasnikObrta.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxVlasnikObrta.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsPartner, "Obrt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.gbxVlasnikObrta.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxVlasnikObrta.Flash = False
        Me.gbxVlasnikObrta.ForeColor = System.Drawing.Color.Navy
        Me.gbxVlasnikObrta.Location = New System.Drawing.Point(160, 98)
        Me.gbxVlasnikObrta.Name = "gbxVlasnikObrta"
        Me.gbxVlasnikObrta.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxVlasnikObrta.Size = New System.Drawing.Size(268, 36)
        Me.gbxVlasnikObrta.TabIndex = 53
        Me.gbxVlasnikObrta.Text = "VlasnikObrta"
        '
        'txtVlasnikObrta
        '
        Me.txtVlasnikObrta.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtVlasnikObrta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtVlasnikObrta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "VlasnikObrta", True))
        Me.txtVlasnikObrta.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtVlasnikObrta.Location = New System.Drawing.Point(6, 17)
        Me.txtVlasnikObrta.MaxLength = 50
        Me.txtVlasnikObrta.Name = "txtVlasnikObrta"
        Me.txtVlasnikObrta.ReadOnly = True
        Me.txtVlasnikObrta.Size = New System.Drawing.Size(259, 13)
        Me.txtVlasnikObrta.TabIndex = 10
        '
        'gbxTelPartnera
        '
        Me.gbxTelPartnera.BorderColor = System.Drawing.Color.Navy
        Me.gbxTelPartnera.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.gbxTelPartnera.Controls.Add(Me.txtTelBr1)
        Me.gbxTelPartnera.Curvature = 3
        Me.gbxTelPartnera.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxTelPartnera.Flash = False
        Me.gbxTelPartnera.ForeColor = System.Drawing.Color.Navy
        Me.gbxTelPartnera.Location = New System.Drawing.Point(160, 274)
        Me.gbxTelPartnera.Name = "gbxTelPartnera"
        Me.gbxTelPartnera.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxTelPartnera.Size = New System.Drawing.Size(268, 36)
        Me.gbxTelPartnera.TabIndex = 52
        Me.gbxTelPartnera.Text = "TeleFon"
        '
        'txtTelBr1
        '
        Me.txtTelBr1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtTelBr1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTelBr1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "Telefon", True))
        Me.txtTelBr1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtTelBr1.Location = New System.Drawing.Point(6, 17)
        Me.txtTelBr1.MaxLength = 50
        Me.txtTelBr1.Name = "txtTelBr1"
        Me.txtTelBr1.ReadOnly = True
        Me.txtTelBr1.Size = New System.Drawing.Size(259, 13)
        Me.txtTelBr1.TabIndex = 14
        '
        'gbxPorezniBroj
        '
        Me.gbxPorezniBroj.BorderColor = System.Drawing.Color.Navy
        Me.gbxPorezniBroj.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.gbxPorezniBroj.Controls.Add(Me.txtPorezniBroj)
        Me.gbxPorezniBroj.Curvature = 3
        Me.gbxPorezniBroj.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxPorezniBroj.Flash = False
        Me.gbxPorezniBroj.ForeColor = System.Drawing.Color.Navy
        Me.gbxPorezniBroj.Location = New System.Drawing.Point(160, 142)
        Me.gbxPorezniBroj.Name = "gbxPorezniBroj"
        Me.gbxPorezniBroj.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxPorezniBroj.Size = New System.Drawing.Size(268, 36)
        Me.gbxPorezniBroj.TabIndex = 55
        Me.gbxPorezniBroj.Text = "PorezniBroj"
        '
        'txtPorezniBroj
        '
        Me.txtPorezniBroj.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPorezniBroj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPorezniBroj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "PorezniBroj", True))
        Me.txtPorezniBroj.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPorezniBroj.Location = New System.Drawing.Point(6, 17)
        Me.txtPorezniBroj.MaxLength = 50
        Me.txtPorezniBroj.Name = "txtPorezniBroj"
        Me.txtPorezniBroj.ReadOnly = True
        Me.txtPorezniBroj.Size = New System.Drawing.Size(259, 13)
        Me.txtPorezniBroj.TabIndex = 9
        '
        'gbxDjelatnost
        '
        Me.gbxDjelatnost.BorderColor = System.Drawing.Color.Navy
        Me.gbxDjelatnost.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.TableLayoutPanel4.SetColumnSpan(Me.gbxDjelatnost, 2)
        Me.gbxDjelatnost.Controls.Add(Me.TextBox8)
        Me.gbxDjelatnost.Controls.Add(Me.txtDjelatnostDodOpis)
        Me.gbxDjelatnost.Curvature = 3
        Me.gbxDjelatnost.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxDjelatnost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxDjelatnost.Flash = False
        Me.gbxDjelatnost.ForeColor = System.Drawing.Color.Navy
        Me.gbxDjelatnost.Location = New System.Drawing.Point(434, 98)
        Me.gbxDjelatnost.Name = "gbxDjelatnost"
        Me.gbxDjelatnost.Padding = New System.Windows.Forms.Padding(6, 3, 3, 5)
        Me.TableLayoutPanel4.SetRowSpan(Me.gbxDjelatnost, 2)
        Me.gbxDjelatnost.Size = New System.Drawing.Size(309, 82)
        Me.gbxDjelatnost.TabIndex = 53
        Me.gbxDjelatnost.Text = "DJelatnost"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "NazivDjelatnosti", True))
        Me.TextBox8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBox8.Location = New System.Drawing.Point(6, 15)
        Me.TextBox8.MaxLength = 150
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(300, 13)
        Me.TextBox8.TabIndex = 43
        '
        'txtDjelatnostDodOpis
        '
        Me.txtDjelatnostDodOpis.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtDjelatnostDodOpis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDjelatnostDodOpis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "DjelatnostDodOpis", True))
        Me.txtDjelatnostDodOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtDjelatnostDodOpis.Location = New System.Drawing.Point(6, 28)
        Me.txtDjelatnostDodOpis.MaxLength = 150
        Me.txtDjelatnostDodOpis.Multiline = True
        Me.txtDjelatnostDodOpis.Name = "txtDjelatnostDodOpis"
        Me.txtDjelatnostDodOpis.ReadOnly = True
        Me.txtDjelatnostDodOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDjelatnostDodOpis.Size = New System.Drawing.Size(300, 49)
        Me.txtDjelatnostDodOpis.TabIndex = 19
        '
        'gbxNapomenaPartnera
        '
        Me.gbxNapomenaPartnera.BorderColor = System.Drawing.Color.Navy
        Me.gbxNapomenaPartnera.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.gbxNapomenaPartnera.Controls.Add(Me.txtPartnerNapomena)
        Me.gbxNapomenaPartnera.Curvature = 3
        Me.gbxNapomenaPartnera.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxNapomenaPartnera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxNapomenaPartnera.Flash = False
        Me.gbxNapomenaPartnera.ForeColor = System.Drawing.Color.Navy
        Me.gbxNapomenaPartnera.Location = New System.Drawing.Point(160, 186)
        Me.gbxNapomenaPartnera.Name = "gbxNapomenaPartnera"
        Me.gbxNapomenaPartnera.Padding = New System.Windows.Forms.Padding(6, 3, 3, 5)
        Me.gbxNapomenaPartnera.Size = New System.Drawing.Size(268, 82)
        Me.gbxNapomenaPartnera.TabIndex = 54
        Me.gbxNapomenaPartnera.Text = "NApomena"
        '
        'txtPartnerNapomena
        '
        Me.txtPartnerNapomena.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPartnerNapomena.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPartnerNapomena.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "Napomena", True))
        Me.txtPartnerNapomena.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPartnerNapomena.Location = New System.Drawing.Point(6, 21)
        Me.txtPartnerNapomena.MaxLength = 300
        Me.txtPartnerNapomena.Multiline = True
        Me.txtPartnerNapomena.Name = "txtPartnerNapomena"
        Me.txtPartnerNapomena.ReadOnly = True
        Me.txtPartnerNapomena.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPartnerNapomena.Size = New System.Drawing.Size(259, 56)
        Me.txtPartnerNapomena.TabIndex = 20
        '
        'gbxAdresa
        '
        Me.gbxAdresa.BorderColor = System.Drawing.Color.Navy
        Me.gbxAdresa.BorderColorDisabled = System.Drawing.Color.Lavender
        Me.TableLayoutPanel4.SetColumnSpan(Me.gbxAdresa, 2)
        Me.gbxAdresa.Controls.Add(Me.txtUlicaKbr)
        Me.gbxAdresa.Controls.Add(Me.txtPostanskiBroj)
        Me.gbxAdresa.Controls.Add(Me.TextBox6)
        Me.gbxAdresa.Controls.Add(Me.TextBox7)
        Me.gbxAdresa.Curvature = 3
        Me.gbxAdresa.CurveMode = Kontrole.CornerCurveMode.Constant
        Me.gbxAdresa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxAdresa.Flash = False
        Me.gbxAdresa.ForeColor = System.Drawing.Color.Navy
        Me.gbxAdresa.Location = New System.Drawing.Point(434, 186)
        Me.gbxAdresa.Name = "gbxAdresa"
        Me.gbxAdresa.Padding = New System.Windows.Forms.Padding(6, 3, 3, 5)
        Me.gbxAdresa.Size = New System.Drawing.Size(309, 82)
        Me.gbxAdresa.TabIndex = 52
        Me.gbxAdresa.Text = "ADresa"
        '
        'txtUlicaKbr
        '
        Me.txtUlicaKbr.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtUlicaKbr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUlicaKbr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "UlicaKbr", True))
        Me.txtUlicaKbr.Location = New System.Drawing.Point(7, 19)
        Me.txtUlicaKbr.MaxLength = 150
        Me.txtUlicaKbr.Name = "txtUlicaKbr"
        Me.txtUlicaKbr.ReadOnly = True
        Me.txtUlicaKbr.Size = New System.Drawing.Size(288, 13)
        Me.txtUlicaKbr.TabIndex = 11
        '
        'txtPostanskiBroj
        '
        Me.txtPostanskiBroj.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPostanskiBroj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPostanskiBroj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "PostanskiBroj", True))
        Me.txtPostanskiBroj.Location = New System.Drawing.Point(7, 38)
        Me.txtPostanskiBroj.MaxLength = 10
        Me.txtPostanskiBroj.Name = "txtPostanskiBroj"
        Me.txtPostanskiBroj.ReadOnly = True
        Me.txtPostanskiBroj.Size = New System.Drawing.Size(67, 13)
        Me.txtPostanskiBroj.TabIndex = 12
        Me.txtPostanskiBroj.Text = "123456df"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "NazivGrada", True))
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPartnerGrad, "PozivniGrad", True))
        Me.TextBox6.Location = New System.Drawing.Point(80, 38)
        Me.TextBox6.MaxLength = 150
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(212, 13)
        Me.TextBox6.TabIndex = 41
        Me.TextBox6.Text = "123456df"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPartner, "Drzava", True))
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPartner, "PozivniBroj", True))
        Me.TextBox7.Location = New System.Drawing.Point(6, 57)
        Me.TextBox7.MaxLength = 150
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(288, 13)
        Me.TextBox7.TabIndex = 42
        '
        'BorderGroup20
        '
        Me.BorderGroup20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BorderGroup20.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup20.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup20.Controls.Add(Me.KratkiNazivLabel)
        Me.BorderGroup20.Controls.Add(Me.LogoPictureBox)
        Me.BorderGroup20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup20.Flash = False
        Me.BorderGroup20.Location = New System.Drawing.Point(6, 6)
        Me.BorderGroup20.Name = "BorderGroup20"
        Me.BorderGroup20.Size = New System.Drawing.Size(211, 72)
        Me.BorderGroup20.TabIndex = 49
        Me.BorderGroup20.Text = Nothing
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'KategorijeKBindingSource
        '
        Me.KategorijeKBindingSource.DataMember = "tblKategorijaKontakti"
        Me.KategorijeKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'ViewKontaktPartnerBindingSource
        '
        Me.ViewKontaktPartnerBindingSource.DataMember = "viewKontaktPartner"
        Me.ViewKontaktPartnerBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'ProgramiKBindingSource
        '
        Me.ProgramiKBindingSource.DataMember = "tblProgrami"
        Me.ProgramiKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'DjelatnikKBindingSource
        '
        Me.DjelatnikKBindingSource.DataMember = "tblAppUsers"
        Me.DjelatnikKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'ViewKontaktOsobaPartnerBindingSource
        '
        Me.ViewKontaktOsobaPartnerBindingSource.DataMember = "viewKontaktOsobaPartner"
        Me.ViewKontaktOsobaPartnerBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'PratiDjelatnikSKBindingSource
        '
        Me.PratiDjelatnikSKBindingSource.DataMember = "tblAppUsers"
        Me.PratiDjelatnikSKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'ViewKontaktPartnerListTableAdapter
        '
        Me.ViewKontaktPartnerListTableAdapter.ClearBeforeFill = True
        '
        'ViewKontaktPartnerTableAdapter
        '
        Me.ViewKontaktPartnerTableAdapter.ClearBeforeFill = True
        '
        'ViewKontaktOsobaPartnerTableAdapter
        '
        Me.ViewKontaktOsobaPartnerTableAdapter.ClearBeforeFill = True
        '
        'TblVELLELOROsnovnoTableAdapter1
        '
        Me.TblVELLELOROsnovnoTableAdapter1.ClearBeforeFill = True
        '
        'fBiljeskeBindingSource
        '
        Me.fBiljeskeBindingSource.DataMember = "tbkBiljeskeKontakti"
        Me.fBiljeskeBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'TblOsobeKontaktiBindingSource
        '
        Me.TblOsobeKontaktiBindingSource.DataMember = "tblOsobeKontakti"
        Me.TblOsobeKontaktiBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Column2"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Column1"
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2})
        Me.DataTable1.TableName = "Table1"
        '
        'PartnerKBindingSource
        '
        Me.PartnerKBindingSource.DataMember = "tblPartner"
        Me.PartnerKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'FKPartnerKontaktOsoba_PartnerKBindingSource
        '
        Me.FKPartnerKontaktOsoba_PartnerKBindingSource.DataSource = Me.PartnerKBindingSource
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'VievOsobeKontaktiListBindingSource
        '
        Me.VievOsobeKontaktiListBindingSource.DataMember = "vievOsobeKontaktiList"
        Me.VievOsobeKontaktiListBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'bsPartnerListCopy
        '
        Me.bsPartnerListCopy.DataMember = "viewKontaktPartnerList"
        Me.bsPartnerListCopy.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'BiljeskeKontaktiTableAdapter
        '
        Me.BiljeskeKontaktiTableAdapter.ClearBeforeFill = True
        '
        'fPartnerKBindingSource
        '
        Me.fPartnerKBindingSource.DataMember = "tblPartner"
        Me.fPartnerKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'AppUsersTableAdapter
        '
        Me.AppUsersTableAdapter.ClearBeforeFill = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "tblOsobeKontakti"
        Me.BindingSource2.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'GradKBindingSource
        '
        Me.GradKBindingSource.DataMember = "tblGrad"
        Me.GradKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'DjelatnostTableAdapter
        '
        Me.DjelatnostTableAdapter.ClearBeforeFill = True
        '
        'DrzavaKBindingSource
        '
        Me.DrzavaKBindingSource.DataMember = "tblDrzava"
        Me.DrzavaKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'DrzavaTableAdapter
        '
        Me.DrzavaTableAdapter.ClearBeforeFill = True
        '
        'PartnerTableAdapter
        '
        Me.PartnerTableAdapter.ClearBeforeFill = True
        '
        'GradTableAdapter
        '
        Me.GradTableAdapter.ClearBeforeFill = True
        '
        'PartnerKontaktOsobaTableAdapter
        '
        Me.PartnerKontaktOsobaTableAdapter.ClearBeforeFill = True
        '
        'ProgramiTableAdapter
        '
        Me.ProgramiTableAdapter.ClearBeforeFill = True
        '
        'KategorijaKontaktiTableAdapter
        '
        Me.KategorijaKontaktiTableAdapter.ClearBeforeFill = True
        '
        'OsobeKontaktiTableAdapter
        '
        Me.OsobeKontaktiTableAdapter.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "tblPartnerKontaktOsoba"
        Me.BindingSource1.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'KontaktiTableAdapter
        '
        Me.KontaktiTableAdapter.ClearBeforeFill = True
        '
        'fKontaktiBindingSource
        '
        Me.fKontaktiBindingSource.DataMember = "tblKontakti"
        Me.fKontaktiBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.fKontaktiBindingSource.Sort = ""
        '
        'PorukeToolTip
        '
        Me.PorukeToolTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'VievOsobeKontaktiListTableAdapter
        '
        Me.VievOsobeKontaktiListTableAdapter.ClearBeforeFill = True
        '
        'TblUserGroupsTableAdapter1
        '
        Me.TblUserGroupsTableAdapter1.ClearBeforeFill = True
        '
        'TblUserGroupsTableAdapter2
        '
        Me.TblUserGroupsTableAdapter2.ClearBeforeFill = True
        '
        'ViewKontaktiTableAdapter
        '
        Me.ViewKontaktiTableAdapter.ClearBeforeFill = True
        '
        'adpOsobeKontaktiKontakti
        '
        Me.adpOsobeKontaktiKontakti.ClearBeforeFill = True
        '
        'ViewBiljeskeTableAdapter
        '
        Me.ViewBiljeskeTableAdapter.ClearBeforeFill = True
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "tblOsobeKontakti"
        Me.BindingSource4.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'ViewKontaktitblOsobeKontaktiBindingSource
        '
        Me.ViewKontaktitblOsobeKontaktiBindingSource.DataMember = "viewKontakti_tblOsobeKontakti"
        Me.ViewKontaktitblOsobeKontaktiBindingSource.DataSource = Me.bsKontakti
        '
        'ViewAdresarPartnera1TableAdapter
        '
        Me.ViewAdresarPartnera1TableAdapter.ClearBeforeFill = True
        '
        'adpViewKontaktOsobaPartner
        '
        Me.adpViewKontaktOsobaPartner.ClearBeforeFill = True

    End Sub

End Class
