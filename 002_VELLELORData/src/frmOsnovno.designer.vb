<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOsnovno
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOsnovno))
        Me.KratkiNazivFirmeLabel = New System.Windows.Forms.Label
        Me.PuniNazivFirmeLabel = New System.Windows.Forms.Label
        Me.TitulaLabel = New System.Windows.Forms.Label
        Me.ImeLabel = New System.Windows.Forms.Label
        Me.PrezimeLabel = New System.Windows.Forms.Label
        Me.PorezniBrojLabel = New System.Windows.Forms.Label
        Me.UlicaKbrLabel = New System.Windows.Forms.Label
        Me.PostanskiBrojLabel = New System.Windows.Forms.Label
        Me.ID_DrzavaLabel = New System.Windows.Forms.Label
        Me.ID_GradLabel = New System.Windows.Forms.Label
        Me.DatumOsnivanjaLabel = New System.Windows.Forms.Label
        Me.TelBr1Label = New System.Windows.Forms.Label
        Me.FaxBr1Label = New System.Windows.Forms.Label
        Me.WebLabel = New System.Windows.Forms.Label
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.VELLELOR_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet
        Me.VELLELOROsnovnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VELLELOROsnovnoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bnLabel = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.KratkiNazivFirmeTextBox = New System.Windows.Forms.TextBox
        Me.PuniNazivFirmeTextBox = New System.Windows.Forms.TextBox
        Me.ObrtCheckBox = New System.Windows.Forms.CheckBox
        Me.TitulaTextBox = New System.Windows.Forms.TextBox
        Me.ImeTextBox = New System.Windows.Forms.TextBox
        Me.PrezimeTextBox = New System.Windows.Forms.TextBox
        Me.PorezniBrojTextBox = New System.Windows.Forms.TextBox
        Me.UlicaKbrTextBox = New System.Windows.Forms.TextBox
        Me.PostanskiBrojTextBox = New System.Windows.Forms.TextBox
        Me.DrzavaContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DrzavaEditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.DrzavaDodajMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.GradContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GradEditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.GradDodajMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.TelBr1TextBox = New System.Windows.Forms.TextBox
        Me.FaxBr1TextBox = New System.Windows.Forms.TextBox
        Me.WebTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.VELLELOROsnovnoTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
        Me.LogotipFirmePictureBox = New System.Windows.Forms.PictureBox
        Me.LogoContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NoviLogoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BezLogaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogoOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.txtGrad = New System.Windows.Forms.TextBox
        Me.txtDrzava = New System.Windows.Forms.TextBox
        Me.bgOsnovnipodaci = New Kontrole.BorderGroup
        Me.dtpDatumOsnivanja = New Kontrole.Date1TimePickerEx
        Me.bgKontakt = New Kontrole.BorderGroup
        Me.bgVlasnikTvrtke = New Kontrole.BorderGroup
        Me.bgAdresa = New Kontrole.BorderGroup
        Me.bgLogotip = New Kontrole.BorderGroup
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VELLELOROsnovnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VELLELOROsnovnoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VELLELOROsnovnoBindingNavigator.SuspendLayout()
        Me.DrzavaContextMenu.SuspendLayout()
        Me.GradContextMenu.SuspendLayout()
        CType(Me.LogotipFirmePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogoContextMenu.SuspendLayout()
        Me.bgOsnovnipodaci.SuspendLayout()
        Me.bgKontakt.SuspendLayout()
        Me.bgVlasnikTvrtke.SuspendLayout()
        Me.bgAdresa.SuspendLayout()
        Me.bgLogotip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KratkiNazivFirmeLabel
        '
        Me.KratkiNazivFirmeLabel.AutoSize = True
        Me.KratkiNazivFirmeLabel.Location = New System.Drawing.Point(7, 21)
        Me.KratkiNazivFirmeLabel.Name = "KratkiNazivFirmeLabel"
        Me.KratkiNazivFirmeLabel.Size = New System.Drawing.Size(92, 13)
        Me.KratkiNazivFirmeLabel.TabIndex = 1
        Me.KratkiNazivFirmeLabel.Text = "Kratki naziv tvrtke"
        '
        'PuniNazivFirmeLabel
        '
        Me.PuniNazivFirmeLabel.AutoSize = True
        Me.PuniNazivFirmeLabel.Location = New System.Drawing.Point(7, 63)
        Me.PuniNazivFirmeLabel.Name = "PuniNazivFirmeLabel"
        Me.PuniNazivFirmeLabel.Size = New System.Drawing.Size(86, 13)
        Me.PuniNazivFirmeLabel.TabIndex = 2
        Me.PuniNazivFirmeLabel.Text = "Puni naziv tvrtke"
        '
        'TitulaLabel
        '
        Me.TitulaLabel.AutoSize = True
        Me.TitulaLabel.Location = New System.Drawing.Point(14, 22)
        Me.TitulaLabel.Name = "TitulaLabel"
        Me.TitulaLabel.Size = New System.Drawing.Size(33, 13)
        Me.TitulaLabel.TabIndex = 9
        Me.TitulaLabel.Text = "Titula"
        '
        'ImeLabel
        '
        Me.ImeLabel.AutoSize = True
        Me.ImeLabel.Location = New System.Drawing.Point(15, 64)
        Me.ImeLabel.Name = "ImeLabel"
        Me.ImeLabel.Size = New System.Drawing.Size(27, 13)
        Me.ImeLabel.TabIndex = 11
        Me.ImeLabel.Text = "Ime:"
        '
        'PrezimeLabel
        '
        Me.PrezimeLabel.AutoSize = True
        Me.PrezimeLabel.Location = New System.Drawing.Point(191, 64)
        Me.PrezimeLabel.Name = "PrezimeLabel"
        Me.PrezimeLabel.Size = New System.Drawing.Size(44, 13)
        Me.PrezimeLabel.TabIndex = 13
        Me.PrezimeLabel.Text = "Prezime"
        '
        'PorezniBrojLabel
        '
        Me.PorezniBrojLabel.AutoSize = True
        Me.PorezniBrojLabel.Location = New System.Drawing.Point(7, 185)
        Me.PorezniBrojLabel.Name = "PorezniBrojLabel"
        Me.PorezniBrojLabel.Size = New System.Drawing.Size(62, 13)
        Me.PorezniBrojLabel.TabIndex = 4
        Me.PorezniBrojLabel.Text = "Porezni broj"
        '
        'UlicaKbrLabel
        '
        Me.UlicaKbrLabel.AutoSize = True
        Me.UlicaKbrLabel.Location = New System.Drawing.Point(10, 24)
        Me.UlicaKbrLabel.Name = "UlicaKbrLabel"
        Me.UlicaKbrLabel.Size = New System.Drawing.Size(85, 13)
        Me.UlicaKbrLabel.TabIndex = 15
        Me.UlicaKbrLabel.Text = "Ulica i kućni broj"
        '
        'PostanskiBrojLabel
        '
        Me.PostanskiBrojLabel.AutoSize = True
        Me.PostanskiBrojLabel.Location = New System.Drawing.Point(10, 67)
        Me.PostanskiBrojLabel.Name = "PostanskiBrojLabel"
        Me.PostanskiBrojLabel.Size = New System.Drawing.Size(73, 13)
        Me.PostanskiBrojLabel.TabIndex = 17
        Me.PostanskiBrojLabel.Text = "Poštanski broj"
        '
        'ID_DrzavaLabel
        '
        Me.ID_DrzavaLabel.AutoSize = True
        Me.ID_DrzavaLabel.Location = New System.Drawing.Point(10, 110)
        Me.ID_DrzavaLabel.Name = "ID_DrzavaLabel"
        Me.ID_DrzavaLabel.Size = New System.Drawing.Size(41, 13)
        Me.ID_DrzavaLabel.TabIndex = 21
        Me.ID_DrzavaLabel.Text = "Država"
        '
        'ID_GradLabel
        '
        Me.ID_GradLabel.AutoSize = True
        Me.ID_GradLabel.Location = New System.Drawing.Point(105, 67)
        Me.ID_GradLabel.Name = "ID_GradLabel"
        Me.ID_GradLabel.Size = New System.Drawing.Size(30, 13)
        Me.ID_GradLabel.TabIndex = 19
        Me.ID_GradLabel.Text = "Grad"
        '
        'DatumOsnivanjaLabel
        '
        Me.DatumOsnivanjaLabel.AutoSize = True
        Me.DatumOsnivanjaLabel.Location = New System.Drawing.Point(7, 228)
        Me.DatumOsnivanjaLabel.Name = "DatumOsnivanjaLabel"
        Me.DatumOsnivanjaLabel.Size = New System.Drawing.Size(86, 13)
        Me.DatumOsnivanjaLabel.TabIndex = 7
        Me.DatumOsnivanjaLabel.Text = "Datum osnivanja"
        '
        'TelBr1Label
        '
        Me.TelBr1Label.AutoSize = True
        Me.TelBr1Label.Location = New System.Drawing.Point(12, 22)
        Me.TelBr1Label.Name = "TelBr1Label"
        Me.TelBr1Label.Size = New System.Drawing.Size(43, 13)
        Me.TelBr1Label.TabIndex = 23
        Me.TelBr1Label.Text = "Telefon"
        '
        'FaxBr1Label
        '
        Me.FaxBr1Label.AutoSize = True
        Me.FaxBr1Label.Location = New System.Drawing.Point(189, 22)
        Me.FaxBr1Label.Name = "FaxBr1Label"
        Me.FaxBr1Label.Size = New System.Drawing.Size(24, 13)
        Me.FaxBr1Label.TabIndex = 25
        Me.FaxBr1Label.Text = "Fax"
        '
        'WebLabel
        '
        Me.WebLabel.AutoSize = True
        Me.WebLabel.Location = New System.Drawing.Point(12, 62)
        Me.WebLabel.Name = "WebLabel"
        Me.WebLabel.Size = New System.Drawing.Size(30, 13)
        Me.WebLabel.TabIndex = 27
        Me.WebLabel.Text = "Web"
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(14, 103)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(34, 13)
        Me.EmailLabel.TabIndex = 29
        Me.EmailLabel.Text = "e-mail"
        '
        'VELLELOR_DatabaseDataSet
        '
        Me.VELLELOR_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VELLELOR_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VELLELOROsnovnoBindingSource
        '
        Me.VELLELOROsnovnoBindingSource.DataMember = "tblVELLELOROsnovno"
        Me.VELLELOROsnovnoBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'VELLELOROsnovnoBindingNavigator
        '
        Me.VELLELOROsnovnoBindingNavigator.AddNewItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.BindingSource = Me.VELLELOROsnovnoBindingSource
        Me.VELLELOROsnovnoBindingNavigator.CountItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.DeleteItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VELLELOROsnovnoBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.VELLELOROsnovnoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bnLabel, Me.ToolStripButton2, Me.ToolStripButton1})
        Me.VELLELOROsnovnoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VELLELOROsnovnoBindingNavigator.MoveFirstItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.MoveLastItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.MoveNextItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.MovePreviousItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.Name = "VELLELOROsnovnoBindingNavigator"
        Me.VELLELOROsnovnoBindingNavigator.Padding = New System.Windows.Forms.Padding(4, 0, 1, 0)
        Me.VELLELOROsnovnoBindingNavigator.PositionItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.Size = New System.Drawing.Size(695, 35)
        Me.VELLELOROsnovnoBindingNavigator.TabIndex = 31
        Me.VELLELOROsnovnoBindingNavigator.Tag = "top"
        Me.VELLELOROsnovnoBindingNavigator.Text = "BindingNavigator1"
        '
        'bnLabel
        '
        Me.bnLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.bnLabel.ForeColor = System.Drawing.Color.White
        Me.bnLabel.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.bnLabel.Name = "bnLabel"
        Me.bnLabel.Size = New System.Drawing.Size(103, 31)
        Me.bnLabel.Tag = "s"
        Me.bnLabel.Text = "ToolStripLabel1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 32)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Margin = New System.Windows.Forms.Padding(15, 1, 0, 2)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 32)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'KratkiNazivFirmeTextBox
        '
        Me.KratkiNazivFirmeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "KratkiNazivFirme", True))
        Me.KratkiNazivFirmeTextBox.Location = New System.Drawing.Point(10, 37)
        Me.KratkiNazivFirmeTextBox.MaxLength = 100
        Me.KratkiNazivFirmeTextBox.Name = "KratkiNazivFirmeTextBox"
        Me.KratkiNazivFirmeTextBox.Size = New System.Drawing.Size(256, 20)
        Me.KratkiNazivFirmeTextBox.TabIndex = 0
        '
        'PuniNazivFirmeTextBox
        '
        Me.PuniNazivFirmeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "PuniNazivFirme", True))
        Me.PuniNazivFirmeTextBox.Location = New System.Drawing.Point(10, 79)
        Me.PuniNazivFirmeTextBox.MaxLength = 200
        Me.PuniNazivFirmeTextBox.Multiline = True
        Me.PuniNazivFirmeTextBox.Name = "PuniNazivFirmeTextBox"
        Me.PuniNazivFirmeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PuniNazivFirmeTextBox.Size = New System.Drawing.Size(256, 97)
        Me.PuniNazivFirmeTextBox.TabIndex = 3
        '
        'ObrtCheckBox
        '
        Me.ObrtCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.VELLELOROsnovnoBindingSource, "Obrt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.ObrtCheckBox.Location = New System.Drawing.Point(170, 201)
        Me.ObrtCheckBox.Name = "ObrtCheckBox"
        Me.ObrtCheckBox.Size = New System.Drawing.Size(84, 24)
        Me.ObrtCheckBox.TabIndex = 6
        Me.ObrtCheckBox.Text = "Obrt"
        '
        'TitulaTextBox
        '
        Me.TitulaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "Titula", True))
        Me.TitulaTextBox.Location = New System.Drawing.Point(17, 38)
        Me.TitulaTextBox.MaxLength = 50
        Me.TitulaTextBox.Name = "TitulaTextBox"
        Me.TitulaTextBox.Size = New System.Drawing.Size(171, 20)
        Me.TitulaTextBox.TabIndex = 50
        '
        'ImeTextBox
        '
        Me.ImeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "Ime", True))
        Me.ImeTextBox.Location = New System.Drawing.Point(18, 80)
        Me.ImeTextBox.MaxLength = 100
        Me.ImeTextBox.Name = "ImeTextBox"
        Me.ImeTextBox.Size = New System.Drawing.Size(170, 20)
        Me.ImeTextBox.TabIndex = 12
        '
        'PrezimeTextBox
        '
        Me.PrezimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "Prezime", True))
        Me.PrezimeTextBox.Location = New System.Drawing.Point(194, 80)
        Me.PrezimeTextBox.MaxLength = 100
        Me.PrezimeTextBox.Name = "PrezimeTextBox"
        Me.PrezimeTextBox.Size = New System.Drawing.Size(170, 20)
        Me.PrezimeTextBox.TabIndex = 14
        '
        'PorezniBrojTextBox
        '
        Me.PorezniBrojTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "PorezniBroj", True))
        Me.PorezniBrojTextBox.Location = New System.Drawing.Point(10, 201)
        Me.PorezniBrojTextBox.MaxLength = 50
        Me.PorezniBrojTextBox.Name = "PorezniBrojTextBox"
        Me.PorezniBrojTextBox.Size = New System.Drawing.Size(144, 20)
        Me.PorezniBrojTextBox.TabIndex = 5
        '
        'UlicaKbrTextBox
        '
        Me.UlicaKbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "UlicaKbr", True))
        Me.UlicaKbrTextBox.Location = New System.Drawing.Point(13, 40)
        Me.UlicaKbrTextBox.MaxLength = 150
        Me.UlicaKbrTextBox.Name = "UlicaKbrTextBox"
        Me.UlicaKbrTextBox.Size = New System.Drawing.Size(256, 20)
        Me.UlicaKbrTextBox.TabIndex = 16
        '
        'PostanskiBrojTextBox
        '
        Me.PostanskiBrojTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "PostanskiBroj", True))
        Me.PostanskiBrojTextBox.Location = New System.Drawing.Point(13, 83)
        Me.PostanskiBrojTextBox.MaxLength = 10
        Me.PostanskiBrojTextBox.Name = "PostanskiBrojTextBox"
        Me.PostanskiBrojTextBox.Size = New System.Drawing.Size(89, 20)
        Me.PostanskiBrojTextBox.TabIndex = 18
        '
        'DrzavaContextMenu
        '
        Me.DrzavaContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrzavaEditMenu, Me.DrzavaDodajMenu})
        Me.DrzavaContextMenu.Name = "DjelatnostContext"
        Me.DrzavaContextMenu.Size = New System.Drawing.Size(114, 48)
        '
        'DrzavaEditMenu
        '
        Me.DrzavaEditMenu.Image = CType(resources.GetObject("DrzavaEditMenu.Image"), System.Drawing.Image)
        Me.DrzavaEditMenu.Name = "DrzavaEditMenu"
        Me.DrzavaEditMenu.Size = New System.Drawing.Size(113, 22)
        Me.DrzavaEditMenu.Text = "Edit"
        '
        'DrzavaDodajMenu
        '
        Me.DrzavaDodajMenu.Image = CType(resources.GetObject("DrzavaDodajMenu.Image"), System.Drawing.Image)
        Me.DrzavaDodajMenu.Name = "DrzavaDodajMenu"
        Me.DrzavaDodajMenu.Size = New System.Drawing.Size(113, 22)
        Me.DrzavaDodajMenu.Text = "Dodaj"
        '
        'GradContextMenu
        '
        Me.GradContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GradEditMenu, Me.GradDodajMenu})
        Me.GradContextMenu.Name = "DjelatnostContext"
        Me.GradContextMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.GradContextMenu.Size = New System.Drawing.Size(114, 48)
        '
        'GradEditMenu
        '
        Me.GradEditMenu.Image = CType(resources.GetObject("GradEditMenu.Image"), System.Drawing.Image)
        Me.GradEditMenu.Name = "GradEditMenu"
        Me.GradEditMenu.Size = New System.Drawing.Size(113, 22)
        Me.GradEditMenu.Text = "Edit"
        '
        'GradDodajMenu
        '
        Me.GradDodajMenu.Image = CType(resources.GetObject("GradDodajMenu.Image"), System.Drawing.Image)
        Me.GradDodajMenu.Name = "GradDodajMenu"
        Me.GradDodajMenu.Size = New System.Drawing.Size(113, 22)
        Me.GradDodajMenu.Text = "Dodaj"
        '
        'TelBr1TextBox
        '
        Me.TelBr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "TelBr1", True))
        Me.TelBr1TextBox.Location = New System.Drawing.Point(15, 38)
        Me.TelBr1TextBox.MaxLength = 50
        Me.TelBr1TextBox.Name = "TelBr1TextBox"
        Me.TelBr1TextBox.Size = New System.Drawing.Size(171, 20)
        Me.TelBr1TextBox.TabIndex = 24
        '
        'FaxBr1TextBox
        '
        Me.FaxBr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "FaxBr1", True))
        Me.FaxBr1TextBox.Location = New System.Drawing.Point(192, 38)
        Me.FaxBr1TextBox.MaxLength = 50
        Me.FaxBr1TextBox.Name = "FaxBr1TextBox"
        Me.FaxBr1TextBox.Size = New System.Drawing.Size(170, 20)
        Me.FaxBr1TextBox.TabIndex = 26
        '
        'WebTextBox
        '
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "Web", True))
        Me.WebTextBox.Location = New System.Drawing.Point(15, 78)
        Me.WebTextBox.MaxLength = 200
        Me.WebTextBox.Name = "WebTextBox"
        Me.WebTextBox.Size = New System.Drawing.Size(347, 20)
        Me.WebTextBox.TabIndex = 28
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(17, 119)
        Me.EmailTextBox.MaxLength = 100
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(345, 20)
        Me.EmailTextBox.TabIndex = 30
        '
        'VELLELOROsnovnoTableAdapter
        '
        Me.VELLELOROsnovnoTableAdapter.ClearBeforeFill = True
        '
        'LogotipFirmePictureBox
        '
        Me.LogotipFirmePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogotipFirmePictureBox.ContextMenuStrip = Me.LogoContextMenu
        Me.LogotipFirmePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.VELLELOROsnovnoBindingSource, "LogotipFirme", True))
        Me.LogotipFirmePictureBox.Location = New System.Drawing.Point(13, 17)
        Me.LogotipFirmePictureBox.Name = "LogotipFirmePictureBox"
        Me.LogotipFirmePictureBox.Size = New System.Drawing.Size(347, 127)
        Me.LogotipFirmePictureBox.TabIndex = 36
        Me.LogotipFirmePictureBox.TabStop = False
        '
        'LogoContextMenu
        '
        Me.LogoContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoviLogoToolStripMenuItem, Me.BezLogaToolStripMenuItem})
        Me.LogoContextMenu.Name = "LogoContextMenu"
        Me.LogoContextMenu.Size = New System.Drawing.Size(130, 48)
        '
        'NoviLogoToolStripMenuItem
        '
        Me.NoviLogoToolStripMenuItem.Image = CType(resources.GetObject("NoviLogoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NoviLogoToolStripMenuItem.Name = "NoviLogoToolStripMenuItem"
        Me.NoviLogoToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.NoviLogoToolStripMenuItem.Text = "Novi logo"
        '
        'BezLogaToolStripMenuItem
        '
        Me.BezLogaToolStripMenuItem.Image = CType(resources.GetObject("BezLogaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BezLogaToolStripMenuItem.Name = "BezLogaToolStripMenuItem"
        Me.BezLogaToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.BezLogaToolStripMenuItem.Text = "Bez loga"
        '
        'LogoOpenFileDialog
        '
        Me.LogoOpenFileDialog.FileName = "LogoOpenFileDialog"
        Me.LogoOpenFileDialog.Filter = "Slike|*.jpg;*.bmp;*.tif;*.gif|Sve datoteke|*.*"
        Me.LogoOpenFileDialog.Title = "Logo tvrtke"
        '
        'txtGrad
        '
        Me.txtGrad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "Grad", True))
        Me.txtGrad.Location = New System.Drawing.Point(108, 83)
        Me.txtGrad.MaxLength = 50
        Me.txtGrad.Name = "txtGrad"
        Me.txtGrad.Size = New System.Drawing.Size(161, 20)
        Me.txtGrad.TabIndex = 43
        '
        'txtDrzava
        '
        Me.txtDrzava.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VELLELOROsnovnoBindingSource, "Drzava", True))
        Me.txtDrzava.Location = New System.Drawing.Point(13, 126)
        Me.txtDrzava.MaxLength = 100
        Me.txtDrzava.Name = "txtDrzava"
        Me.txtDrzava.Size = New System.Drawing.Size(256, 20)
        Me.txtDrzava.TabIndex = 44
        '
        'bgOsnovnipodaci
        '
        Me.bgOsnovnipodaci.BorderColor = System.Drawing.Color.Navy
        Me.bgOsnovnipodaci.BorderColorDisabled = System.Drawing.Color.Empty
        Me.bgOsnovnipodaci.Controls.Add(Me.dtpDatumOsnivanja)
        Me.bgOsnovnipodaci.Controls.Add(Me.KratkiNazivFirmeTextBox)
        Me.bgOsnovnipodaci.Controls.Add(Me.DatumOsnivanjaLabel)
        Me.bgOsnovnipodaci.Controls.Add(Me.PorezniBrojTextBox)
        Me.bgOsnovnipodaci.Controls.Add(Me.PorezniBrojLabel)
        Me.bgOsnovnipodaci.Controls.Add(Me.ObrtCheckBox)
        Me.bgOsnovnipodaci.Controls.Add(Me.PuniNazivFirmeTextBox)
        Me.bgOsnovnipodaci.Controls.Add(Me.KratkiNazivFirmeLabel)
        Me.bgOsnovnipodaci.Controls.Add(Me.PuniNazivFirmeLabel)
        Me.bgOsnovnipodaci.Flash = False
        Me.bgOsnovnipodaci.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bgOsnovnipodaci.Location = New System.Drawing.Point(12, 39)
        Me.bgOsnovnipodaci.Name = "bgOsnovnipodaci"
        Me.bgOsnovnipodaci.Size = New System.Drawing.Size(286, 284)
        Me.bgOsnovnipodaci.TabIndex = 45
        Me.bgOsnovnipodaci.Text = "Osnovnipodaci"
        '
        'dtpDatumOsnivanja
        '
        Me.dtpDatumOsnivanja.BojaSelektiranogDana = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtpDatumOsnivanja.BojaSlova2Kalendara = System.Drawing.Color.Gray
        Me.dtpDatumOsnivanja.BojaSlovaDana = System.Drawing.Color.Black
        Me.dtpDatumOsnivanja.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.dtpDatumOsnivanja.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.dtpDatumOsnivanja.CitajSamo = False
        Me.dtpDatumOsnivanja.DataMember = "DatumOsnivanja"
        Me.dtpDatumOsnivanja.DataSourcee = Me.VELLELOROsnovnoBindingSource
        Me.dtpDatumOsnivanja.Datum = New Date(2009, 1, 24, 0, 0, 0, 0)
        Me.dtpDatumOsnivanja.Gdje = 15
        Me.dtpDatumOsnivanja.KojiMj = 0
        Me.dtpDatumOsnivanja.Location = New System.Drawing.Point(10, 244)
        Me.dtpDatumOsnivanja.Name = "dtpDatumOsnivanja"
        Me.dtpDatumOsnivanja.NullVrijednost = False
        Me.dtpDatumOsnivanja.PozadinaDana = System.Drawing.Color.DarkGray
        Me.dtpDatumOsnivanja.PozadinaKalendara = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dtpDatumOsnivanja.PozadinaMjeseca = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dtpDatumOsnivanja.PozadinaTextBox = System.Drawing.Color.White
        Me.dtpDatumOsnivanja.SelectDatum = New Date(2009, 1, 24, 0, 0, 0, 0)
        Me.dtpDatumOsnivanja.Size = New System.Drawing.Size(144, 22)
        Me.dtpDatumOsnivanja.TabIndex = 9
        Me.dtpDatumOsnivanja.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.dtpDatumOsnivanja.ToolTip = Nothing
        Me.dtpDatumOsnivanja.Value = "24.1.2009"
        '
        'bgKontakt
        '
        Me.bgKontakt.BorderColor = System.Drawing.Color.Navy
        Me.bgKontakt.BorderColorDisabled = System.Drawing.Color.Empty
        Me.bgKontakt.Controls.Add(Me.TelBr1Label)
        Me.bgKontakt.Controls.Add(Me.TelBr1TextBox)
        Me.bgKontakt.Controls.Add(Me.FaxBr1Label)
        Me.bgKontakt.Controls.Add(Me.FaxBr1TextBox)
        Me.bgKontakt.Controls.Add(Me.WebLabel)
        Me.bgKontakt.Controls.Add(Me.WebTextBox)
        Me.bgKontakt.Controls.Add(Me.EmailLabel)
        Me.bgKontakt.Controls.Add(Me.EmailTextBox)
        Me.bgKontakt.Flash = False
        Me.bgKontakt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bgKontakt.Location = New System.Drawing.Point(308, 167)
        Me.bgKontakt.Name = "bgKontakt"
        Me.bgKontakt.Size = New System.Drawing.Size(377, 156)
        Me.bgKontakt.TabIndex = 46
        Me.bgKontakt.Text = "kontakT"
        '
        'bgVlasnikTvrtke
        '
        Me.bgVlasnikTvrtke.BorderColor = System.Drawing.Color.Navy
        Me.bgVlasnikTvrtke.BorderColorDisabled = System.Drawing.Color.Empty
        Me.bgVlasnikTvrtke.Controls.Add(Me.TitulaLabel)
        Me.bgVlasnikTvrtke.Controls.Add(Me.TitulaTextBox)
        Me.bgVlasnikTvrtke.Controls.Add(Me.ImeLabel)
        Me.bgVlasnikTvrtke.Controls.Add(Me.ImeTextBox)
        Me.bgVlasnikTvrtke.Controls.Add(Me.PrezimeLabel)
        Me.bgVlasnikTvrtke.Controls.Add(Me.PrezimeTextBox)
        Me.bgVlasnikTvrtke.Flash = False
        Me.bgVlasnikTvrtke.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bgVlasnikTvrtke.Location = New System.Drawing.Point(308, 39)
        Me.bgVlasnikTvrtke.Name = "bgVlasnikTvrtke"
        Me.bgVlasnikTvrtke.Size = New System.Drawing.Size(377, 117)
        Me.bgVlasnikTvrtke.TabIndex = 47
        Me.bgVlasnikTvrtke.Text = "VlasnikTvretke"
        '
        'bgAdresa
        '
        Me.bgAdresa.BorderColor = System.Drawing.Color.Navy
        Me.bgAdresa.BorderColorDisabled = System.Drawing.Color.Empty
        Me.bgAdresa.Controls.Add(Me.txtDrzava)
        Me.bgAdresa.Controls.Add(Me.txtGrad)
        Me.bgAdresa.Controls.Add(Me.UlicaKbrLabel)
        Me.bgAdresa.Controls.Add(Me.UlicaKbrTextBox)
        Me.bgAdresa.Controls.Add(Me.PostanskiBrojLabel)
        Me.bgAdresa.Controls.Add(Me.PostanskiBrojTextBox)
        Me.bgAdresa.Controls.Add(Me.ID_DrzavaLabel)
        Me.bgAdresa.Controls.Add(Me.ID_GradLabel)
        Me.bgAdresa.Flash = False
        Me.bgAdresa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bgAdresa.Location = New System.Drawing.Point(12, 329)
        Me.bgAdresa.Name = "bgAdresa"
        Me.bgAdresa.Size = New System.Drawing.Size(286, 157)
        Me.bgAdresa.TabIndex = 48
        Me.bgAdresa.Text = "adresA"
        '
        'bgLogotip
        '
        Me.bgLogotip.BorderColor = System.Drawing.Color.Navy
        Me.bgLogotip.BorderColorDisabled = System.Drawing.Color.Empty
        Me.bgLogotip.Controls.Add(Me.LogotipFirmePictureBox)
        Me.bgLogotip.Flash = False
        Me.bgLogotip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bgLogotip.Location = New System.Drawing.Point(308, 329)
        Me.bgLogotip.Name = "bgLogotip"
        Me.bgLogotip.Size = New System.Drawing.Size(377, 157)
        Me.bgLogotip.TabIndex = 49
        Me.bgLogotip.Text = "BorderGroup1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.VELLELOROsnovnoBindingNavigator)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(695, 35)
        Me.Panel1.TabIndex = 50
        '
        'frmOsnovno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(697, 496)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.bgLogotip)
        Me.Controls.Add(Me.bgVlasnikTvrtke)
        Me.Controls.Add(Me.bgKontakt)
        Me.Controls.Add(Me.bgOsnovnipodaci)
        Me.Controls.Add(Me.bgAdresa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOsnovno"
        Me.Padding = New System.Windows.Forms.Padding(1, 1, 1, 2)
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Osnovni podatci o tvrtci"
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VELLELOROsnovnoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VELLELOROsnovnoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VELLELOROsnovnoBindingNavigator.ResumeLayout(False)
        Me.VELLELOROsnovnoBindingNavigator.PerformLayout()
        Me.DrzavaContextMenu.ResumeLayout(False)
        Me.GradContextMenu.ResumeLayout(False)
        CType(Me.LogotipFirmePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogoContextMenu.ResumeLayout(False)
        Me.bgOsnovnipodaci.ResumeLayout(False)
        Me.bgOsnovnipodaci.PerformLayout()
        Me.bgKontakt.ResumeLayout(False)
        Me.bgKontakt.PerformLayout()
        Me.bgVlasnikTvrtke.ResumeLayout(False)
        Me.bgVlasnikTvrtke.PerformLayout()
        Me.bgAdresa.ResumeLayout(False)
        Me.bgAdresa.PerformLayout()
        Me.bgLogotip.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VELLELOR_DatabaseDataSet As VELLELOR.Data.VELLELOR_DatabaseDataSet
    Friend WithEvents VELLELOROsnovnoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VELLELOROsnovnoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents KratkiNazivFirmeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PuniNazivFirmeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ObrtCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TitulaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrezimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PorezniBrojTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UlicaKbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostanskiBrojTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelBr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxBr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VELLELOROsnovnoTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
    Friend WithEvents LogotipFirmePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GradContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GradEditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GradDodajMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrzavaContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DrzavaEditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrzavaDodajMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LogoContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NoviLogoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BezLogaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtGrad As System.Windows.Forms.TextBox
    Friend WithEvents txtDrzava As System.Windows.Forms.TextBox
    Friend WithEvents KratkiNazivFirmeLabel As System.Windows.Forms.Label
    Friend WithEvents PuniNazivFirmeLabel As System.Windows.Forms.Label
    Friend WithEvents TitulaLabel As System.Windows.Forms.Label
    Friend WithEvents ImeLabel As System.Windows.Forms.Label
    Friend WithEvents PrezimeLabel As System.Windows.Forms.Label
    Friend WithEvents PorezniBrojLabel As System.Windows.Forms.Label
    Friend WithEvents UlicaKbrLabel As System.Windows.Forms.Label
    Friend WithEvents DatumOsnivanjaLabel As System.Windows.Forms.Label
    Friend WithEvents TelBr1Label As System.Windows.Forms.Label
    Friend WithEvents FaxBr1Label As System.Windows.Forms.Label
    Friend WithEvents WebLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents PostanskiBrojLabel As System.Windows.Forms.Label
    Friend WithEvents ID_DrzavaLabel As System.Windows.Forms.Label
    Friend WithEvents ID_GradLabel As System.Windows.Forms.Label
    Friend WithEvents bgOsnovnipodaci As Kontrole.BorderGroup
    Friend WithEvents bgKontakt As Kontrole.BorderGroup
    Friend WithEvents bgVlasnikTvrtke As Kontrole.BorderGroup
    Friend WithEvents bgAdresa As Kontrole.BorderGroup
    Friend WithEvents bgLogotip As Kontrole.BorderGroup
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bnLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dtpDatumOsnivanja As Kontrole.Date1TimePickerEx
End Class
