Partial Class frmPocetna
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'AddStripLabel
        '
        Me.AddStripLabel.Size = New System.Drawing.Size(20, 20)
        '
        'IzvjestajLabel
        '
        Me.IzvjestajLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.IzvjestajLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.IzvjestajLabel.Image = Global.VELLELOR.Data.My.Resources.Resources.documents_16
        Me.IzvjestajLabel.Name = "IzvjestajLabel"
        Me.IzvjestajLabel.Size = New System.Drawing.Size(20, 20)
        '
        'ServerLabel
        '
        Me.ServerLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ServerLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ServerLabel.Name = "ServerLabel"
        Me.ServerLabel.Size = New System.Drawing.Size(71, 20)
        Me.ServerLabel.Text = "ServerLabel"
        '
        'VELLELOR_DatabaseDataSet
        '
        Me.VELLELOR_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VELLELOR_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsPartner
        '
        Me.bsPartner.DataMember = "viewAdresarPartnera1"
        Me.bsPartner.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'OpenContextMenuStrip
        '
        Me.OpenContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenMenu})
        Me.OpenContextMenuStrip.Name = "ContextMenuStrip1"
        Me.OpenContextMenuStrip.Size = New System.Drawing.Size(170, 26)
        '
        'OpenMenu
        '
        Me.OpenMenu.Name = "OpenMenu"
        Me.OpenMenu.Size = New System.Drawing.Size(169, 22)
        Me.OpenMenu.Text = "OpenWebBrowser"
        '
        'Edit_DodajContextMenuStrip
        '
        Me.Edit_DodajContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditMenu, Me.NoviMenu})
        Me.Edit_DodajContextMenuStrip.Name = "ContextMenuStrip1"
        Me.Edit_DodajContextMenuStrip.Size = New System.Drawing.Size(100, 48)
        '
        'EditMenu
        '
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(99, 22)
        Me.EditMenu.Text = "Edit"
        '
        'NoviMenu
        '
        Me.NoviMenu.Name = "NoviMenu"
        Me.NoviMenu.Size = New System.Drawing.Size(99, 22)
        Me.NoviMenu.Text = "Novi"
        '
        'OpenEmailContextMenuStrip
        '
        Me.OpenEmailContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenEmailMenu})
        Me.OpenEmailContextMenuStrip.Name = "ContextMenuStrip1"
        Me.OpenEmailContextMenuStrip.Size = New System.Drawing.Size(133, 26)
        '
        'OpenEmailMenu
        '
        Me.OpenEmailMenu.Name = "OpenEmailMenu"
        Me.OpenEmailMenu.Size = New System.Drawing.Size(132, 22)
        Me.OpenEmailMenu.Text = "OpenEmail"
        '
        'bsPartnerDjelatnost
        '
        Me.bsPartnerDjelatnost.DataSource = Me.bsPartner
        '
        'bsPartnerDrzava
        '
        Me.bsPartnerDrzava.DataSource = Me.bsPartner
        '
        'bsPartnerGrad
        '
        Me.bsPartnerGrad.DataSource = Me.bsPartner
        '
        'fGradPBindingSource
        '
        Me.fGradPBindingSource.DataSource = Me.fDrzavaPBindingSource
        '
        'fDrzavaPBindingSource
        '
        Me.fDrzavaPBindingSource.DataMember = "tblDrzava"
        Me.fDrzavaPBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'fDjelatnostiBindingSource
        '
        Me.fDjelatnostiBindingSource.DataMember = "tblDjelatnost"
        Me.fDjelatnostiBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'fGradBindingSource
        '
        Me.fGradBindingSource.DataSource = Me.fDrzavaBindingSource
        '
        'fDrzavaBindingSource
        '
        Me.fDrzavaBindingSource.DataMember = "tblDrzava"
        Me.fDrzavaBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'fDjelatnikKBindingSource
        '
        Me.fDjelatnikKBindingSource.DataMember = "tblAppUsers"
        Me.fDjelatnikKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'fKategorijeKBindingSource
        '
        Me.fKategorijeKBindingSource.DataMember = "tblKategorijaKontakti"
        Me.fKategorijeKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'fProgramiKBindingSource
        '
        Me.fProgramiKBindingSource.DataMember = "tblProgrami"
        Me.fProgramiKBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'bsKontakti
        '
        Me.bsKontakti.DataMember = "viewKontakti"
        Me.bsKontakti.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.bsKontakti.Sort = ""
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackColor = System.Drawing.Color.Transparent
        ' A blank image stands for a missing logo: Mono's binding cannot turn DBNull into an Image.
        Me.LogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.VELLELOROsnovnoBindingSource, "LogotipFirme", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.LogoPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(87, 56)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 30
        Me.LogoPictureBox.TabStop = False
        '
        'VELLELOROsnovnoBindingSource
        '
        Me.VELLELOROsnovnoBindingSource.DataMember = "tblVELLELOROsnovno"
        Me.VELLELOROsnovnoBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'KratkiNazivLabel
        '
        Me.KratkiNazivLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KratkiNazivLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KratkiNazivLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "KratkiNazivFirme", True))
        Me.KratkiNazivLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KratkiNazivLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KratkiNazivLabel.Location = New System.Drawing.Point(96, 3)
        Me.KratkiNazivLabel.Name = "KratkiNazivLabel"
        Me.KratkiNazivLabel.Size = New System.Drawing.Size(112, 53)
        Me.KratkiNazivLabel.TabIndex = 30
        Me.KratkiNazivLabel.Text = "Label4"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoScroll = True
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 78.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Popuppok1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BorderGroup23, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BorderGroup22, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BorderGroup20, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 24)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 272.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(993, 697)
        Me.TableLayoutPanel1.TabIndex = 53
        '
        'Popuppok1
        '
        Me.Popuppok1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Popuppok1.Border = True
        Me.Popuppok1.BorderColor = System.Drawing.Color.Navy
        Me.Popuppok1.ColorButton = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Popuppok1.ColorButtonOver = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Popuppok1.ColorButtonPress = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Popuppok1.ColorDani = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Popuppok1.ColorFontDani = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Popuppok1.ColorFontDaniIzvan = System.Drawing.Color.Silver
        Me.Popuppok1.ColorFontDaniNedjelja = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Popuppok1.ColorFontMjesec = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Popuppok1.ColorFontTjedan = System.Drawing.Color.Black
        Me.Popuppok1.ColorMjesec = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Popuppok1.ColorTjedan = System.Drawing.Color.Silver
        Me.Popuppok1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Popuppok1.fntNaslov = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Popuppok1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.041779!)
        Me.Popuppok1.Location = New System.Drawing.Point(6, 84)
        Me.Popuppok1.Name = "Popuppok1"
        Me.Popuppok1.Size = New System.Drawing.Size(211, 237)
        Me.Popuppok1.TabIndex = 55
        Me.Popuppok1.VisinaDana = CType(1, Short)
        Me.Popuppok1.VisinaNaslova = CType(8, Short)
        Me.Popuppok1.VisinaTjedna = CType(4, Short)
        '
        'BorderGroup23
        '
        Me.BorderGroup23.BorderColor = System.Drawing.Color.Blue
        Me.BorderGroup23.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup23.Controls.Add(Me.DonjilijeviPanel)
        Me.BorderGroup23.Controls.Add(Me.Panel3)
        Me.BorderGroup23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup23.Flash = False
        Me.BorderGroup23.Location = New System.Drawing.Point(6, 356)
        Me.BorderGroup23.Name = "BorderGroup23"
        Me.BorderGroup23.Padding = New System.Windows.Forms.Padding(2)
        Me.BorderGroup23.Size = New System.Drawing.Size(211, 335)
        Me.BorderGroup23.TabIndex = 49
        Me.BorderGroup23.Text = Nothing
        '
        'DonjilijeviPanel
        '
        Me.DonjilijeviPanel.Controls.Add(Me.FilteriKontakataPanel)
        Me.DonjilijeviPanel.Controls.Add(Me.pnlFilteriPartnera)
        Me.DonjilijeviPanel.Controls.Add(Me.FilteriOstaloPanel)
        Me.DonjilijeviPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DonjilijeviPanel.Location = New System.Drawing.Point(2, 33)
        Me.DonjilijeviPanel.Name = "DonjilijeviPanel"
        Me.DonjilijeviPanel.Size = New System.Drawing.Size(207, 300)
        Me.DonjilijeviPanel.TabIndex = 52
        '
        'FilteriKontakataPanel
        '
        Me.FilteriKontakataPanel.AutoScroll = True
        Me.FilteriKontakataPanel.Controls.Add(Me.fltNeobavljeniKButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltNeupisaniKButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltBiljeskaPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltBiljeskaButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltDatumBiljPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltDatumBiljButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltPostBrojPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltPostBrojButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltGradPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltGradButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltDrzavaPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltDrzavaButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltPartnerPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltPartnerButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltPratiDjelatnikPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltPratiDjelatnikButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltDSKPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltDSKButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltDZKPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltDZKButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltKategorijaPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltKategorijaButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltProgramPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltProgramButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltNazivProjektaPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltNazivProjektaButton)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltIDKontaktaPanel)
        Me.FilteriKontakataPanel.Controls.Add(Me.fltIDKontaktaButton)
        Me.FilteriKontakataPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilteriKontakataPanel.Location = New System.Drawing.Point(0, 0)
        Me.FilteriKontakataPanel.Name = "FilteriKontakataPanel"
        Me.FilteriKontakataPanel.Size = New System.Drawing.Size(207, 300)
        Me.FilteriKontakataPanel.TabIndex = 54
        '
        'fltNeobavljeniKButton
        '
        Me.fltNeobavljeniKButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltNeobavljeniKButton.BackColor = System.Drawing.Color.Transparent
        Me.fltNeobavljeniKButton.CheckButton = True
        Me.fltNeobavljeniKButton.Checked = False
        Me.fltNeobavljeniKButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltNeobavljeniKButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltNeobavljeniKButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltNeobavljeniKButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltNeobavljeniKButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltNeobavljeniKButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltNeobavljeniKButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltNeobavljeniKButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltNeobavljeniKButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltNeobavljeniKButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltNeobavljeniKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltNeobavljeniKButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltNeobavljeniKButton.FadingSpeed = 35
        Me.fltNeobavljeniKButton.FlatAppearance.BorderSize = 0
        Me.fltNeobavljeniKButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltNeobavljeniKButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltNeobavljeniKButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltNeobavljeniKButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltNeobavljeniKButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltNeobavljeniKButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.All
        Me.fltNeobavljeniKButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Right
        Me.fltNeobavljeniKButton.ImageOffset = 0
        Me.fltNeobavljeniKButton.IsPressed = False
        Me.fltNeobavljeniKButton.KeepPress = False
        Me.fltNeobavljeniKButton.Location = New System.Drawing.Point(0, 961)
        Me.fltNeobavljeniKButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltNeobavljeniKButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltNeobavljeniKButton.Name = "fltNeobavljeniKButton"
        Me.fltNeobavljeniKButton.Radius = 6
        Me.fltNeobavljeniKButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltNeobavljeniKButton.Size = New System.Drawing.Size(190, 30)
        Me.fltNeobavljeniKButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.fltNeobavljeniKButton.SplitDistance = 0
        Me.fltNeobavljeniKButton.TabIndex = 68
        Me.fltNeobavljeniKButton.TabStop = False
        Me.fltNeobavljeniKButton.Text = "sdfs"
        Me.fltNeobavljeniKButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltNeobavljeniKButton.Title = ""
        Me.fltNeobavljeniKButton.UseVisualStyleBackColor = False
        Me.fltNeobavljeniKButton.zcx = 0.0!
        '
        'fltNeupisaniKButton
        '
        Me.fltNeupisaniKButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltNeupisaniKButton.BackColor = System.Drawing.Color.Transparent
        Me.fltNeupisaniKButton.CheckButton = True
        Me.fltNeupisaniKButton.Checked = False
        Me.fltNeupisaniKButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltNeupisaniKButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltNeupisaniKButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltNeupisaniKButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltNeupisaniKButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltNeupisaniKButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltNeupisaniKButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltNeupisaniKButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltNeupisaniKButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltNeupisaniKButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltNeupisaniKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltNeupisaniKButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltNeupisaniKButton.FadingSpeed = 35
        Me.fltNeupisaniKButton.FlatAppearance.BorderSize = 0
        Me.fltNeupisaniKButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltNeupisaniKButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltNeupisaniKButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltNeupisaniKButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltNeupisaniKButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltNeupisaniKButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.All
        Me.fltNeupisaniKButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Right
        Me.fltNeupisaniKButton.ImageOffset = 0
        Me.fltNeupisaniKButton.IsPressed = False
        Me.fltNeupisaniKButton.KeepPress = False
        Me.fltNeupisaniKButton.Location = New System.Drawing.Point(0, 931)
        Me.fltNeupisaniKButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltNeupisaniKButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltNeupisaniKButton.Name = "fltNeupisaniKButton"
        Me.fltNeupisaniKButton.Radius = 6
        Me.fltNeupisaniKButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltNeupisaniKButton.Size = New System.Drawing.Size(190, 30)
        Me.fltNeupisaniKButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.fltNeupisaniKButton.SplitDistance = 0
        Me.fltNeupisaniKButton.TabIndex = 67
        Me.fltNeupisaniKButton.TabStop = False
        Me.fltNeupisaniKButton.Text = "NeupisaniK"
        Me.fltNeupisaniKButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltNeupisaniKButton.Title = ""
        Me.fltNeupisaniKButton.UseVisualStyleBackColor = False
        Me.fltNeupisaniKButton.zcx = 0.0!
        '
        'fltBiljeskaPanel
        '
        Me.fltBiljeskaPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltBiljeskaPanel.Controls.Add(Me.rbtExactBilj)
        Me.fltBiljeskaPanel.Controls.Add(Me.rbtLikeBilj)
        Me.fltBiljeskaPanel.Controls.Add(Me.FilterBiljeskaTextBox)
        Me.fltBiljeskaPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltBiljeskaPanel.Location = New System.Drawing.Point(0, 873)
        Me.fltBiljeskaPanel.Name = "fltBiljeskaPanel"
        Me.fltBiljeskaPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltBiljeskaPanel.Size = New System.Drawing.Size(190, 58)
        Me.fltBiljeskaPanel.TabIndex = 32
        Me.fltBiljeskaPanel.Visible = False
        '
        'rbtExactBilj
        '
        Me.rbtExactBilj.AutoSize = True
        Me.rbtExactBilj.Checked = True
        Me.rbtExactBilj.Location = New System.Drawing.Point(126, 36)
        Me.rbtExactBilj.Name = "rbtExactBilj"
        Me.rbtExactBilj.Size = New System.Drawing.Size(52, 17)
        Me.rbtExactBilj.TabIndex = 39
        Me.rbtExactBilj.TabStop = True
        Me.rbtExactBilj.Text = "Exact"
        Me.rbtExactBilj.UseVisualStyleBackColor = True
        '
        'rbtLikeBilj
        '
        Me.rbtLikeBilj.AutoSize = True
        Me.rbtLikeBilj.Location = New System.Drawing.Point(10, 36)
        Me.rbtLikeBilj.Name = "rbtLikeBilj"
        Me.rbtLikeBilj.Size = New System.Drawing.Size(48, 17)
        Me.rbtLikeBilj.TabIndex = 38
        Me.rbtLikeBilj.Text = "LIKE"
        Me.rbtLikeBilj.UseVisualStyleBackColor = True
        '
        'FilterBiljeskaTextBox
        '
        Me.FilterBiljeskaTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterBiljeskaTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterBiljeskaTextBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterBiljeskaTextBox.Name = "FilterBiljeskaTextBox"
        Me.FilterBiljeskaTextBox.Size = New System.Drawing.Size(186, 20)
        Me.FilterBiljeskaTextBox.TabIndex = 36
        '
        'fltBiljeskaButton
        '
        Me.fltBiljeskaButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltBiljeskaButton.BackColor = System.Drawing.Color.Transparent
        Me.fltBiljeskaButton.CheckButton = True
        Me.fltBiljeskaButton.Checked = False
        Me.fltBiljeskaButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltBiljeskaButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltBiljeskaButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltBiljeskaButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltBiljeskaButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltBiljeskaButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltBiljeskaButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltBiljeskaButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltBiljeskaButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltBiljeskaButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltBiljeskaButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltBiljeskaButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltBiljeskaButton.FadingSpeed = 35
        Me.fltBiljeskaButton.FlatAppearance.BorderSize = 0
        Me.fltBiljeskaButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltBiljeskaButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltBiljeskaButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltBiljeskaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltBiljeskaButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltBiljeskaButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.All
        Me.fltBiljeskaButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Right
        Me.fltBiljeskaButton.ImageOffset = 0
        Me.fltBiljeskaButton.IsPressed = False
        Me.fltBiljeskaButton.KeepPress = False
        Me.fltBiljeskaButton.Location = New System.Drawing.Point(0, 843)
        Me.fltBiljeskaButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltBiljeskaButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltBiljeskaButton.Name = "fltBiljeskaButton"
        Me.fltBiljeskaButton.Radius = 6
        Me.fltBiljeskaButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltBiljeskaButton.Size = New System.Drawing.Size(190, 30)
        Me.fltBiljeskaButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.fltBiljeskaButton.SplitDistance = 0
        Me.fltBiljeskaButton.TabIndex = 66
        Me.fltBiljeskaButton.TabStop = False
        Me.fltBiljeskaButton.Text = "Biljeska"
        Me.fltBiljeskaButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltBiljeskaButton.Title = ""
        Me.fltBiljeskaButton.UseVisualStyleBackColor = False
        Me.fltBiljeskaButton.zcx = 0.0!
        '
        'fltDatumBiljPanel
        '
        Me.fltDatumBiljPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltDatumBiljPanel.Controls.Add(Me.lblKrajnjiBilj)
        Me.fltDatumBiljPanel.Controls.Add(Me.lblDanaBilj)
        Me.fltDatumBiljPanel.Controls.Add(Me.lblKrozPeriodBilj)
        Me.fltDatumBiljPanel.Controls.Add(Me.lblPocevsiBilj)
        Me.fltDatumBiljPanel.Controls.Add(Me.BKPocetniDateTimePickerEx)
        Me.fltDatumBiljPanel.Controls.Add(Me.BKDanaComboBox)
        Me.fltDatumBiljPanel.Controls.Add(Me.BKKrajnjiDateTimePickerEx)
        Me.fltDatumBiljPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltDatumBiljPanel.Location = New System.Drawing.Point(0, 748)
        Me.fltDatumBiljPanel.Name = "fltDatumBiljPanel"
        Me.fltDatumBiljPanel.Size = New System.Drawing.Size(190, 95)
        Me.fltDatumBiljPanel.TabIndex = 31
        Me.fltDatumBiljPanel.Visible = False
        '
        'lblKrajnjiBilj
        '
        Me.lblKrajnjiBilj.AutoSize = True
        Me.lblKrajnjiBilj.Location = New System.Drawing.Point(3, 39)
        Me.lblKrajnjiBilj.Name = "lblKrajnjiBilj"
        Me.lblKrajnjiBilj.Size = New System.Drawing.Size(57, 13)
        Me.lblKrajnjiBilj.TabIndex = 58
        Me.lblKrajnjiBilj.Text = "Počevšiod"
        '
        'lblDanaBilj
        '
        Me.lblDanaBilj.AutoSize = True
        Me.lblDanaBilj.Location = New System.Drawing.Point(150, 70)
        Me.lblDanaBilj.Name = "lblDanaBilj"
        Me.lblDanaBilj.Size = New System.Drawing.Size(31, 13)
        Me.lblDanaBilj.TabIndex = 57
        Me.lblDanaBilj.Text = "dana"
        '
        'lblKrozPeriodBilj
        '
        Me.lblKrozPeriodBilj.AutoSize = True
        Me.lblKrozPeriodBilj.Location = New System.Drawing.Point(3, 70)
        Me.lblKrozPeriodBilj.Name = "lblKrozPeriodBilj"
        Me.lblKrozPeriodBilj.Size = New System.Drawing.Size(72, 13)
        Me.lblKrozPeriodBilj.TabIndex = 56
        Me.lblKrozPeriodBilj.Text = "Krozperiod od"
        '
        'lblPocevsiBilj
        '
        Me.lblPocevsiBilj.AutoSize = True
        Me.lblPocevsiBilj.Location = New System.Drawing.Point(3, 11)
        Me.lblPocevsiBilj.Name = "lblPocevsiBilj"
        Me.lblPocevsiBilj.Size = New System.Drawing.Size(57, 13)
        Me.lblPocevsiBilj.TabIndex = 55
        Me.lblPocevsiBilj.Text = "Počevšiod"
        '
        'BKPocetniDateTimePickerEx
        '
        Me.BKPocetniDateTimePickerEx.BojaSelektiranogDana = System.Drawing.Color.Aqua
        Me.BKPocetniDateTimePickerEx.BojaSlova2Kalendara = System.Drawing.Color.LightGray
        Me.BKPocetniDateTimePickerEx.BojaSlovaDana = System.Drawing.Color.Black
        Me.BKPocetniDateTimePickerEx.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.BKPocetniDateTimePickerEx.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.BKPocetniDateTimePickerEx.CitajSamo = False
        Me.BKPocetniDateTimePickerEx.DataMember = Nothing
        Me.BKPocetniDateTimePickerEx.DataSourcee = Nothing
        Me.BKPocetniDateTimePickerEx.Datum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.BKPocetniDateTimePickerEx.Gdje = CType(10, Short)
        Me.BKPocetniDateTimePickerEx.KojiMj = 0
        Me.BKPocetniDateTimePickerEx.Location = New System.Drawing.Point(66, 6)
        Me.BKPocetniDateTimePickerEx.Name = "BKPocetniDateTimePickerEx"
        Me.BKPocetniDateTimePickerEx.NullVrijednost = False
        Me.BKPocetniDateTimePickerEx.PozadinaDana = System.Drawing.Color.DarkGray
        Me.BKPocetniDateTimePickerEx.PozadinaKalendara = System.Drawing.Color.Gray
        Me.BKPocetniDateTimePickerEx.PozadinaMjeseca = System.Drawing.Color.Gray
        Me.BKPocetniDateTimePickerEx.PozadinaTextBox = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BKPocetniDateTimePickerEx.SelectDatum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.BKPocetniDateTimePickerEx.Size = New System.Drawing.Size(99, 22)
        Me.BKPocetniDateTimePickerEx.TabIndex = 6
        Me.BKPocetniDateTimePickerEx.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.BKPocetniDateTimePickerEx.ToolTip = Nothing
        Me.BKPocetniDateTimePickerEx.Value = "29.7.2010."
        '
        'BKDanaComboBox
        '
        Me.BKDanaComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BKDanaComboBox.FormattingEnabled = True
        Me.BKDanaComboBox.Items.AddRange(New Object() {"0", "7", "14", "21", "30", "90", "180", "365"})
        Me.BKDanaComboBox.Location = New System.Drawing.Point(80, 67)
        Me.BKDanaComboBox.Name = "BKDanaComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.BKDanaComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.BKDanaComboBox, False)
        Me.BKDanaComboBox.Size = New System.Drawing.Size(62, 21)
        Me.BKDanaComboBox.TabIndex = 7
        '
        'BKKrajnjiDateTimePickerEx
        '
        Me.BKKrajnjiDateTimePickerEx.BojaSelektiranogDana = System.Drawing.Color.Aqua
        Me.BKKrajnjiDateTimePickerEx.BojaSlova2Kalendara = System.Drawing.Color.LightGray
        Me.BKKrajnjiDateTimePickerEx.BojaSlovaDana = System.Drawing.Color.Black
        Me.BKKrajnjiDateTimePickerEx.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.BKKrajnjiDateTimePickerEx.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.BKKrajnjiDateTimePickerEx.CitajSamo = False
        Me.BKKrajnjiDateTimePickerEx.DataMember = Nothing
        Me.BKKrajnjiDateTimePickerEx.DataSourcee = Nothing
        Me.BKKrajnjiDateTimePickerEx.Datum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.BKKrajnjiDateTimePickerEx.Gdje = CType(10, Short)
        Me.BKKrajnjiDateTimePickerEx.KojiMj = 0
        Me.BKKrajnjiDateTimePickerEx.Location = New System.Drawing.Point(66, 34)
        Me.BKKrajnjiDateTimePickerEx.Name = "BKKrajnjiDateTimePickerEx"
        Me.BKKrajnjiDateTimePickerEx.NullVrijednost = False
        Me.BKKrajnjiDateTimePickerEx.PozadinaDana = System.Drawing.Color.DarkGray
        Me.BKKrajnjiDateTimePickerEx.PozadinaKalendara = System.Drawing.Color.Gray
        Me.BKKrajnjiDateTimePickerEx.PozadinaMjeseca = System.Drawing.Color.Gray
        Me.BKKrajnjiDateTimePickerEx.PozadinaTextBox = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BKKrajnjiDateTimePickerEx.SelectDatum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.BKKrajnjiDateTimePickerEx.Size = New System.Drawing.Size(99, 22)
        Me.BKKrajnjiDateTimePickerEx.TabIndex = 8
        Me.BKKrajnjiDateTimePickerEx.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.BKKrajnjiDateTimePickerEx.ToolTip = Nothing
        Me.BKKrajnjiDateTimePickerEx.Value = "29.7.2010."
        '
        'fltDatumBiljButton
        '
        Me.fltDatumBiljButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltDatumBiljButton.BackColor = System.Drawing.Color.Transparent
        Me.fltDatumBiljButton.CheckButton = True
        Me.fltDatumBiljButton.Checked = False
        Me.fltDatumBiljButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDatumBiljButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDatumBiljButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltDatumBiljButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltDatumBiljButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDatumBiljButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltDatumBiljButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDatumBiljButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDatumBiljButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDatumBiljButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDatumBiljButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltDatumBiljButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltDatumBiljButton.FadingSpeed = 35
        Me.fltDatumBiljButton.FlatAppearance.BorderSize = 0
        Me.fltDatumBiljButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDatumBiljButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDatumBiljButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltDatumBiljButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltDatumBiljButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltDatumBiljButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.All
        Me.fltDatumBiljButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Right
        Me.fltDatumBiljButton.ImageOffset = 0
        Me.fltDatumBiljButton.IsPressed = False
        Me.fltDatumBiljButton.KeepPress = False
        Me.fltDatumBiljButton.Location = New System.Drawing.Point(0, 718)
        Me.fltDatumBiljButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltDatumBiljButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltDatumBiljButton.Name = "fltDatumBiljButton"
        Me.fltDatumBiljButton.Radius = 6
        Me.fltDatumBiljButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltDatumBiljButton.Size = New System.Drawing.Size(190, 30)
        Me.fltDatumBiljButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.fltDatumBiljButton.SplitDistance = 0
        Me.fltDatumBiljButton.TabIndex = 65
        Me.fltDatumBiljButton.TabStop = False
        Me.fltDatumBiljButton.Text = "DatumBilj"
        Me.fltDatumBiljButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltDatumBiljButton.Title = ""
        Me.fltDatumBiljButton.UseVisualStyleBackColor = False
        Me.fltDatumBiljButton.zcx = 0.0!
        '
        'fltPostBrojPanel
        '
        Me.fltPostBrojPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltPostBrojPanel.Controls.Add(Me.rbtExactKontPost)
        Me.fltPostBrojPanel.Controls.Add(Me.rbtLikeKontPost)
        Me.fltPostBrojPanel.Controls.Add(Me.FilterPostanskiBrojTextBox)
        Me.fltPostBrojPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltPostBrojPanel.Location = New System.Drawing.Point(0, 662)
        Me.fltPostBrojPanel.Name = "fltPostBrojPanel"
        Me.fltPostBrojPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltPostBrojPanel.Size = New System.Drawing.Size(190, 56)
        Me.fltPostBrojPanel.TabIndex = 30
        Me.fltPostBrojPanel.Visible = False
        '
        'rbtExactKontPost
        '
        Me.rbtExactKontPost.AutoSize = True
        Me.rbtExactKontPost.Location = New System.Drawing.Point(115, 35)
        Me.rbtExactKontPost.Name = "rbtExactKontPost"
        Me.rbtExactKontPost.Size = New System.Drawing.Size(52, 17)
        Me.rbtExactKontPost.TabIndex = 37
        Me.rbtExactKontPost.Text = "Exact"
        Me.rbtExactKontPost.UseVisualStyleBackColor = True
        '
        'rbtLikeKontPost
        '
        Me.rbtLikeKontPost.AutoSize = True
        Me.rbtLikeKontPost.Checked = True
        Me.rbtLikeKontPost.Location = New System.Drawing.Point(8, 34)
        Me.rbtLikeKontPost.Name = "rbtLikeKontPost"
        Me.rbtLikeKontPost.Size = New System.Drawing.Size(45, 17)
        Me.rbtLikeKontPost.TabIndex = 36
        Me.rbtLikeKontPost.TabStop = True
        Me.rbtLikeKontPost.Text = "Like"
        Me.rbtLikeKontPost.UseVisualStyleBackColor = True
        '
        'FilterPostanskiBrojTextBox
        '
        Me.FilterPostanskiBrojTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterPostanskiBrojTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterPostanskiBrojTextBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterPostanskiBrojTextBox.Name = "FilterPostanskiBrojTextBox"
        Me.FilterPostanskiBrojTextBox.Size = New System.Drawing.Size(186, 20)
        Me.FilterPostanskiBrojTextBox.TabIndex = 35
        '
        'fltPostBrojButton
        '
        Me.fltPostBrojButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltPostBrojButton.BackColor = System.Drawing.Color.Transparent
        Me.fltPostBrojButton.CheckButton = True
        Me.fltPostBrojButton.Checked = False
        Me.fltPostBrojButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltPostBrojButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltPostBrojButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltPostBrojButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltPostBrojButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltPostBrojButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltPostBrojButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltPostBrojButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltPostBrojButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltPostBrojButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltPostBrojButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltPostBrojButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltPostBrojButton.FadingSpeed = 35
        Me.fltPostBrojButton.FlatAppearance.BorderSize = 0
        Me.fltPostBrojButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltPostBrojButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltPostBrojButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltPostBrojButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltPostBrojButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltPostBrojButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.All
        Me.fltPostBrojButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Right
        Me.fltPostBrojButton.ImageOffset = 0
        Me.fltPostBrojButton.IsPressed = False
        Me.fltPostBrojButton.KeepPress = False
        Me.fltPostBrojButton.Location = New System.Drawing.Point(0, 632)
        Me.fltPostBrojButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltPostBrojButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltPostBrojButton.Name = "fltPostBrojButton"
        Me.fltPostBrojButton.Radius = 6
        Me.fltPostBrojButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltPostBrojButton.Size = New System.Drawing.Size(190, 30)
        Me.fltPostBrojButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.fltPostBrojButton.SplitDistance = 0
        Me.fltPostBrojButton.TabIndex = 64
        Me.fltPostBrojButton.TabStop = False
        Me.fltPostBrojButton.Text = "PostBroj"
        Me.fltPostBrojButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltPostBrojButton.Title = ""
        Me.fltPostBrojButton.UseVisualStyleBackColor = False
        Me.fltPostBrojButton.zcx = 0.0!
        '
        'fltGradPanel
        '
        Me.fltGradPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltGradPanel.Controls.Add(Me.FilterGradComboBox)
        Me.fltGradPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltGradPanel.Location = New System.Drawing.Point(0, 606)
        Me.fltGradPanel.Name = "fltGradPanel"
        Me.fltGradPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltGradPanel.Size = New System.Drawing.Size(190, 26)
        Me.fltGradPanel.TabIndex = 29
        Me.fltGradPanel.Visible = False
        '
        'FilterGradComboBox
        '
        Me.FilterGradComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterGradComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.fGradBindingSource, "ID_Grad", True))
        Me.FilterGradComboBox.DataSource = Me.fGradBindingSource
        Me.FilterGradComboBox.DisplayMember = "NazivGrada"
        Me.FilterGradComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterGradComboBox.FormattingEnabled = True
        Me.FilterGradComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterGradComboBox.Name = "FilterGradComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterGradComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterGradComboBox, False)
        Me.FilterGradComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterGradComboBox.TabIndex = 33
        Me.FilterGradComboBox.ValueMember = "ID_Grad"
        '
        'fltGradButton
        '
        Me.fltGradButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltGradButton.BackColor = System.Drawing.Color.Transparent
        Me.fltGradButton.CheckButton = True
        Me.fltGradButton.Checked = False
        Me.fltGradButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltGradButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltGradButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltGradButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltGradButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltGradButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltGradButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltGradButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltGradButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltGradButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltGradButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltGradButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltGradButton.FadingSpeed = 35
        Me.fltGradButton.FlatAppearance.BorderSize = 0
        Me.fltGradButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltGradButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltGradButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltGradButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltGradButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltGradButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.All
        Me.fltGradButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Right
        Me.fltGradButton.ImageOffset = 0
        Me.fltGradButton.IsPressed = False
        Me.fltGradButton.KeepPress = False
        Me.fltGradButton.Location = New System.Drawing.Point(0, 576)
        Me.fltGradButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltGradButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltGradButton.Name = "fltGradButton"
        Me.fltGradButton.Radius = 6
        Me.fltGradButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltGradButton.Size = New System.Drawing.Size(190, 30)
        Me.fltGradButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.fltGradButton.SplitDistance = 0
        Me.fltGradButton.TabIndex = 63
        Me.fltGradButton.TabStop = False
        Me.fltGradButton.Text = "Grad"
        Me.fltGradButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltGradButton.Title = ""
        Me.fltGradButton.UseVisualStyleBackColor = False
        Me.fltGradButton.zcx = 0.0!
        '
        'fltDrzavaPanel
        '
        Me.fltDrzavaPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltDrzavaPanel.Controls.Add(Me.FilterDrzavaComboBox)
        Me.fltDrzavaPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltDrzavaPanel.Location = New System.Drawing.Point(0, 550)
        Me.fltDrzavaPanel.Name = "fltDrzavaPanel"
        Me.fltDrzavaPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltDrzavaPanel.Size = New System.Drawing.Size(190, 26)
        Me.fltDrzavaPanel.TabIndex = 28
        Me.fltDrzavaPanel.Visible = False
        '
        'FilterDrzavaComboBox
        '
        Me.FilterDrzavaComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterDrzavaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.fDrzavaBindingSource, "ID_Drzava", True))
        Me.FilterDrzavaComboBox.DataSource = Me.fDrzavaBindingSource
        Me.FilterDrzavaComboBox.DisplayMember = "Drzava"
        Me.FilterDrzavaComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterDrzavaComboBox.FormattingEnabled = True
        Me.FilterDrzavaComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterDrzavaComboBox.Name = "FilterDrzavaComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterDrzavaComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterDrzavaComboBox, False)
        Me.FilterDrzavaComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterDrzavaComboBox.TabIndex = 34
        Me.FilterDrzavaComboBox.ValueMember = "ID_Drzava"
        '
        'fltDrzavaButton
        '
        Me.fltDrzavaButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltDrzavaButton.BackColor = System.Drawing.Color.Transparent
        Me.fltDrzavaButton.CheckButton = True
        Me.fltDrzavaButton.Checked = False
        Me.fltDrzavaButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDrzavaButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDrzavaButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltDrzavaButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltDrzavaButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub
End Class
