<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDjelatnici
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDjelatnici))
        Me.ID_DjelatnikLabel = New System.Windows.Forms.Label
        Me.ImeLabel = New System.Windows.Forms.Label
        Me.PrezimeLabel = New System.Windows.Forms.Label
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.EmailBuisnessLabel = New System.Windows.Forms.Label
        Me.ID_UserGroupLabel = New System.Windows.Forms.Label
        Me.JezikLabel = New System.Windows.Forms.Label
        Me.navKorisnici = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bsAppUsers = New System.Windows.Forms.BindingSource(Me.components)
        Me.VELLELOR_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet
        Me.navKorisniciCount = New System.Windows.Forms.ToolStripLabel
        Me.navKorisniciMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.navKorisniciMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.navKontakti_Separator = New System.Windows.Forms.ToolStripSeparator
        Me.navKorisniciPosition = New System.Windows.Forms.ToolStripTextBox
        Me.navKontakti_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.navKorisniciMoveNext = New System.Windows.Forms.ToolStripButton
        Me.navKorisniciMoveLast = New System.Windows.Forms.ToolStripButton
        Me.navKontakti_Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.navKorisniciAddNew = New System.Windows.Forms.ToolStripButton
        Me.navKorisniciDelete = New System.Windows.Forms.ToolStripButton
        Me.ID_DjelatnikTextBox = New System.Windows.Forms.TextBox
        Me.ImeTextBox = New System.Windows.Forms.TextBox
        Me.PrezimeTextBox = New System.Windows.Forms.TextBox
        Me.UsernameTextBox = New System.Windows.Forms.TextBox
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.EmailBuisnessTextBox = New System.Windows.Forms.TextBox
        Me.AktivanCheckBox = New System.Windows.Forms.CheckBox
        Me.PotvrdaPassTextBox = New System.Windows.Forms.TextBox
        Me.PotvrdaPassLabel = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TelefonTextBox = New System.Windows.Forms.TextBox
        Me.GSMTextBox = New System.Windows.Forms.TextBox
        Me.TelefonLabel = New System.Windows.Forms.Label
        Me.GSMLabel = New System.Windows.Forms.Label
        Me.PorukaToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.adpAppUsers = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
        Me.bsUserGroups = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpUserGroups = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
        Me.adpKontakti = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKontaktiTableAdapter
        Me.bsKontakti = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserGroupComboBox = New System.Windows.Forms.ComboBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbxIme = New Kontrole.BorderGroup
        Me.gbxPass = New Kontrole.BorderGroup
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.Panel3 = New System.Windows.Forms.Panel
        CType(Me.navKorisnici, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navKorisnici.SuspendLayout()
        CType(Me.bsAppUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUserGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxIme.SuspendLayout()
        Me.gbxPass.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ID_DjelatnikLabel
        '
        Me.ID_DjelatnikLabel.AutoSize = True
        Me.ID_DjelatnikLabel.Location = New System.Drawing.Point(6, 26)
        Me.ID_DjelatnikLabel.Name = "ID_DjelatnikLabel"
        Me.ID_DjelatnikLabel.Size = New System.Drawing.Size(18, 13)
        Me.ID_DjelatnikLabel.TabIndex = 1
        Me.ID_DjelatnikLabel.Text = "ID"
        '
        'ImeLabel
        '
        Me.ImeLabel.AutoSize = True
        Me.ImeLabel.Location = New System.Drawing.Point(6, 48)
        Me.ImeLabel.Name = "ImeLabel"
        Me.ImeLabel.Size = New System.Drawing.Size(24, 13)
        Me.ImeLabel.TabIndex = 3
        Me.ImeLabel.Text = "Ime"
        '
        'PrezimeLabel
        '
        Me.PrezimeLabel.AutoSize = True
        Me.PrezimeLabel.Location = New System.Drawing.Point(3, 96)
        Me.PrezimeLabel.Name = "PrezimeLabel"
        Me.PrezimeLabel.Size = New System.Drawing.Size(44, 13)
        Me.PrezimeLabel.TabIndex = 5
        Me.PrezimeLabel.Text = "Prezime"
        '
        'UsernameLabel
        '
        Me.UsernameLabel.AutoSize = True
        Me.UsernameLabel.Location = New System.Drawing.Point(3, 48)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(75, 13)
        Me.UsernameLabel.TabIndex = 13
        Me.UsernameLabel.Text = "Korisničko ime"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Location = New System.Drawing.Point(3, 96)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(47, 13)
        Me.PasswordLabel.TabIndex = 15
        Me.PasswordLabel.Text = "Zaporka"
        '
        'EmailBuisnessLabel
        '
        Me.EmailBuisnessLabel.AutoSize = True
        Me.EmailBuisnessLabel.Location = New System.Drawing.Point(3, 144)
        Me.EmailBuisnessLabel.Name = "EmailBuisnessLabel"
        Me.EmailBuisnessLabel.Size = New System.Drawing.Size(34, 13)
        Me.EmailBuisnessLabel.TabIndex = 7
        Me.EmailBuisnessLabel.Text = "e-mail"
        '
        'ID_UserGroupLabel
        '
        Me.ID_UserGroupLabel.AutoSize = True
        Me.ID_UserGroupLabel.Location = New System.Drawing.Point(3, 194)
        Me.ID_UserGroupLabel.Name = "ID_UserGroupLabel"
        Me.ID_UserGroupLabel.Size = New System.Drawing.Size(86, 13)
        Me.ID_UserGroupLabel.TabIndex = 15
        Me.ID_UserGroupLabel.Text = "Korisnička grupa"
        '
        'JezikLabel
        '
        Me.JezikLabel.AutoSize = True
        Me.JezikLabel.Location = New System.Drawing.Point(3, 239)
        Me.JezikLabel.Name = "JezikLabel"
        Me.JezikLabel.Size = New System.Drawing.Size(31, 13)
        Me.JezikLabel.TabIndex = 17
        Me.JezikLabel.Text = "Jezik"
        '
        'navKorisnici
        '
        Me.navKorisnici.AddNewItem = Nothing
        Me.navKorisnici.AutoSize = False
        Me.navKorisnici.BindingSource = Me.bsAppUsers
        Me.navKorisnici.CountItem = Me.navKorisniciCount
        Me.navKorisnici.CountItemFormat = "/ {0}"
        Me.navKorisnici.DeleteItem = Nothing
        Me.navKorisnici.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navKorisnici.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navKorisniciMoveFirst, Me.navKorisniciMovePrevious, Me.navKontakti_Separator, Me.navKorisniciPosition, Me.navKorisniciCount, Me.navKontakti_Separator1, Me.navKorisniciMoveNext, Me.navKorisniciMoveLast, Me.navKontakti_Separator2, Me.navKorisniciAddNew, Me.navKorisniciDelete})
        Me.navKorisnici.Location = New System.Drawing.Point(5, 5)
        Me.navKorisnici.MoveFirstItem = Nothing
        Me.navKorisnici.MoveLastItem = Nothing
        Me.navKorisnici.MoveNextItem = Nothing
        Me.navKorisnici.MovePreviousItem = Nothing
        Me.navKorisnici.Name = "navKorisnici"
        Me.navKorisnici.PositionItem = Me.navKorisniciPosition
        Me.navKorisnici.Size = New System.Drawing.Size(623, 30)
        Me.navKorisnici.TabIndex = 0
        '
        'bsAppUsers
        '
        Me.bsAppUsers.DataMember = "tblAppUsers"
        Me.bsAppUsers.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'VELLELOR_DatabaseDataSet
        '
        Me.VELLELOR_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VELLELOR_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'navKorisniciCount
        '
        Me.navKorisniciCount.ForeColor = System.Drawing.Color.Navy
        Me.navKorisniciCount.Name = "navKorisniciCount"
        Me.navKorisniciCount.Size = New System.Drawing.Size(29, 27)
        Me.navKorisniciCount.Text = "/ {0}"
        '
        'navKorisniciMoveFirst
        '
        Me.navKorisniciMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKorisniciMoveFirst.Image = CType(resources.GetObject("navKorisniciMoveFirst.Image"), System.Drawing.Image)
        Me.navKorisniciMoveFirst.Name = "navKorisniciMoveFirst"
        Me.navKorisniciMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navKorisniciMoveFirst.Size = New System.Drawing.Size(23, 27)
        '
        'navKorisniciMovePrevious
        '
        Me.navKorisniciMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKorisniciMovePrevious.Image = CType(resources.GetObject("navKorisniciMovePrevious.Image"), System.Drawing.Image)
        Me.navKorisniciMovePrevious.Name = "navKorisniciMovePrevious"
        Me.navKorisniciMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navKorisniciMovePrevious.Size = New System.Drawing.Size(23, 27)
        '
        'navKontakti_Separator
        '
        Me.navKontakti_Separator.Name = "navKontakti_Separator"
        Me.navKontakti_Separator.Size = New System.Drawing.Size(6, 30)
        '
        'navKorisniciPosition
        '
        Me.navKorisniciPosition.AccessibleName = "Position"
        Me.navKorisniciPosition.AutoSize = False
        Me.navKorisniciPosition.Name = "navKorisniciPosition"
        Me.navKorisniciPosition.Size = New System.Drawing.Size(50, 21)
        Me.navKorisniciPosition.Text = "0"
        '
        'navKontakti_Separator1
        '
        Me.navKontakti_Separator1.Name = "navKontakti_Separator1"
        Me.navKontakti_Separator1.Size = New System.Drawing.Size(6, 30)
        '
        'navKorisniciMoveNext
        '
        Me.navKorisniciMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKorisniciMoveNext.Image = CType(resources.GetObject("navKorisniciMoveNext.Image"), System.Drawing.Image)
        Me.navKorisniciMoveNext.Name = "navKorisniciMoveNext"
        Me.navKorisniciMoveNext.RightToLeftAutoMirrorImage = True
        Me.navKorisniciMoveNext.Size = New System.Drawing.Size(23, 27)
        '
        'navKorisniciMoveLast
        '
        Me.navKorisniciMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKorisniciMoveLast.Image = CType(resources.GetObject("navKorisniciMoveLast.Image"), System.Drawing.Image)
        Me.navKorisniciMoveLast.Name = "navKorisniciMoveLast"
        Me.navKorisniciMoveLast.RightToLeftAutoMirrorImage = True
        Me.navKorisniciMoveLast.Size = New System.Drawing.Size(23, 27)
        '
        'navKontakti_Separator2
        '
        Me.navKontakti_Separator2.Name = "navKontakti_Separator2"
        Me.navKontakti_Separator2.Size = New System.Drawing.Size(6, 30)
        '
        'navKorisniciAddNew
        '
        Me.navKorisniciAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKorisniciAddNew.Image = My.Resources.Resources.add3
        Me.navKorisniciAddNew.Name = "navKorisniciAddNew"
        Me.navKorisniciAddNew.RightToLeftAutoMirrorImage = True
        Me.navKorisniciAddNew.Size = New System.Drawing.Size(23, 27)
        '
        'navKorisniciDelete
        '
        Me.navKorisniciDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navKorisniciDelete.Image = My.Resources.Resources.Delete
        Me.navKorisniciDelete.Name = "navKorisniciDelete"
        Me.navKorisniciDelete.RightToLeftAutoMirrorImage = True
        Me.navKorisniciDelete.Size = New System.Drawing.Size(23, 27)
        '
        'ID_DjelatnikTextBox
        '
        Me.ID_DjelatnikTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ID_DjelatnikTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ID_DjelatnikTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "ID_Djelatnik", True))
        Me.ID_DjelatnikTextBox.Location = New System.Drawing.Point(21, 26)
        Me.ID_DjelatnikTextBox.Name = "ID_DjelatnikTextBox"
        Me.ID_DjelatnikTextBox.ReadOnly = True
        Me.ID_DjelatnikTextBox.Size = New System.Drawing.Size(62, 13)
        Me.ID_DjelatnikTextBox.TabIndex = 2
        Me.ID_DjelatnikTextBox.TabStop = False
        '
        'ImeTextBox
        '
        Me.ImeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "Ime", True))
        Me.ImeTextBox.Location = New System.Drawing.Point(6, 64)
        Me.ImeTextBox.Name = "ImeTextBox"
        Me.ImeTextBox.Size = New System.Drawing.Size(176, 20)
        Me.ImeTextBox.TabIndex = 4
        '
        'PrezimeTextBox
        '
        Me.PrezimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "Prezime", True))
        Me.PrezimeTextBox.Location = New System.Drawing.Point(6, 112)
        Me.PrezimeTextBox.Name = "PrezimeTextBox"
        Me.PrezimeTextBox.Size = New System.Drawing.Size(176, 20)
        Me.PrezimeTextBox.TabIndex = 6
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "username", True))
        Me.UsernameTextBox.Location = New System.Drawing.Point(6, 64)
        Me.UsernameTextBox.MaxLength = 12
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(171, 20)
        Me.UsernameTextBox.TabIndex = 14
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(6, 112)
        Me.PasswordTextBox.MaxLength = 12
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(164)
        Me.PasswordTextBox.Size = New System.Drawing.Size(171, 20)
        Me.PasswordTextBox.TabIndex = 20
        Me.PasswordTextBox.TabStop = False
        Me.PasswordTextBox.UseSystemPasswordChar = True
        '
        'EmailBuisnessTextBox
        '
        Me.EmailBuisnessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "EmailBuisness", True))
        Me.EmailBuisnessTextBox.Location = New System.Drawing.Point(6, 160)
        Me.EmailBuisnessTextBox.Name = "EmailBuisnessTextBox"
        Me.EmailBuisnessTextBox.Size = New System.Drawing.Size(176, 20)
        Me.EmailBuisnessTextBox.TabIndex = 8
        '
        'AktivanCheckBox
        '
        Me.AktivanCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsAppUsers, "Aktivan", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.AktivanCheckBox.Location = New System.Drawing.Point(105, 21)
        Me.AktivanCheckBox.Name = "AktivanCheckBox"
        Me.AktivanCheckBox.Size = New System.Drawing.Size(77, 24)
        Me.AktivanCheckBox.TabIndex = 16
        Me.AktivanCheckBox.TabStop = False
        '
        'PotvrdaPassTextBox
        '
        Me.PotvrdaPassTextBox.Location = New System.Drawing.Point(6, 160)
        Me.PotvrdaPassTextBox.MaxLength = 12
        Me.PotvrdaPassTextBox.Name = "PotvrdaPassTextBox"
        Me.PotvrdaPassTextBox.Size = New System.Drawing.Size(171, 20)
        Me.PotvrdaPassTextBox.TabIndex = 22
        Me.PotvrdaPassTextBox.TabStop = False
        Me.PotvrdaPassTextBox.UseSystemPasswordChar = True
        '
        'PotvrdaPassLabel
        '
        Me.PotvrdaPassLabel.AutoSize = True
        Me.PotvrdaPassLabel.Location = New System.Drawing.Point(3, 144)
        Me.PotvrdaPassLabel.Name = "PotvrdaPassLabel"
        Me.PotvrdaPassLabel.Size = New System.Drawing.Size(85, 13)
        Me.PotvrdaPassLabel.TabIndex = 21
        Me.PotvrdaPassLabel.Text = "Potvrda zaporke"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.bsAppUsers, "Jezik", True))
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "Jezik", True))
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsAppUsers, "Jezik", True))
        Me.ComboBox1.DataSource = Me.bsAppUsers
        Me.ComboBox1.DisplayMember = "Jezik"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 255)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(171, 21)
        Me.ComboBox1.TabIndex = 18
        Me.ComboBox1.ValueMember = "Jezik"
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "Telefon", True))
        Me.TelefonTextBox.Location = New System.Drawing.Point(6, 208)
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(176, 20)
        Me.TelefonTextBox.TabIndex = 10
        '
        'GSMTextBox
        '
        Me.GSMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "GSM", True))
        Me.GSMTextBox.Location = New System.Drawing.Point(6, 256)
        Me.GSMTextBox.Name = "GSMTextBox"
        Me.GSMTextBox.Size = New System.Drawing.Size(176, 20)
        Me.GSMTextBox.TabIndex = 12
        '
        'TelefonLabel
        '
        Me.TelefonLabel.AutoSize = True
        Me.TelefonLabel.Location = New System.Drawing.Point(3, 192)
        Me.TelefonLabel.Name = "TelefonLabel"
        Me.TelefonLabel.Size = New System.Drawing.Size(43, 13)
        Me.TelefonLabel.TabIndex = 9
        Me.TelefonLabel.Text = "Telefon"
        '
        'GSMLabel
        '
        Me.GSMLabel.AutoSize = True
        Me.GSMLabel.Location = New System.Drawing.Point(6, 240)
        Me.GSMLabel.Name = "GSMLabel"
        Me.GSMLabel.Size = New System.Drawing.Size(41, 13)
        Me.GSMLabel.TabIndex = 11
        Me.GSMLabel.Text = "Mobitel"
        '
        'PorukaToolTip
        '
        Me.PorukaToolTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(6, 96)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(171, 84)
        Me.Button1.TabIndex = 19
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = False
        '
        'adpAppUsers
        '
        Me.adpAppUsers.ClearBeforeFill = True
        '
        'bsUserGroups
        '
        Me.bsUserGroups.DataMember = "tblUserGroups"
        Me.bsUserGroups.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'adpUserGroups
        '
        Me.adpUserGroups.ClearBeforeFill = True
        '
        'adpKontakti
        '
        Me.adpKontakti.ClearBeforeFill = True
        '
        'bsKontakti
        '
        Me.bsKontakti.DataMember = "tblKontakti"
        Me.bsKontakti.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'UserGroupComboBox
        '
        Me.UserGroupComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsAppUsers, "ID_UserGroup", True))
        Me.UserGroupComboBox.DataSource = Me.bsUserGroups
        Me.UserGroupComboBox.DisplayMember = "UserGroup"
        Me.UserGroupComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserGroupComboBox.FormattingEnabled = True
        Me.UserGroupComboBox.Location = New System.Drawing.Point(6, 210)
        Me.UserGroupComboBox.Name = "UserGroupComboBox"
        Me.UserGroupComboBox.Size = New System.Drawing.Size(171, 21)
        Me.UserGroupComboBox.TabIndex = 16
        Me.UserGroupComboBox.ValueMember = "ID_UserGroup"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Location = New System.Drawing.Point(125, 10)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(41, 15)
        Me.TitleLabel.TabIndex = 29
        Me.TitleLabel.Text = "Label1"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'gbxIme
        '
        Me.gbxIme.BorderColor = System.Drawing.Color.Navy
        Me.gbxIme.BorderColorDisabled = System.Drawing.Color.Empty
        Me.gbxIme.Controls.Add(Me.ImeTextBox)
        Me.gbxIme.Controls.Add(Me.AktivanCheckBox)
        Me.gbxIme.Controls.Add(Me.EmailBuisnessTextBox)
        Me.gbxIme.Controls.Add(Me.EmailBuisnessLabel)
        Me.gbxIme.Controls.Add(Me.PrezimeTextBox)
        Me.gbxIme.Controls.Add(Me.GSMLabel)
        Me.gbxIme.Controls.Add(Me.PrezimeLabel)
        Me.gbxIme.Controls.Add(Me.GSMTextBox)
        Me.gbxIme.Controls.Add(Me.ImeLabel)
        Me.gbxIme.Controls.Add(Me.TelefonLabel)
        Me.gbxIme.Controls.Add(Me.ID_DjelatnikTextBox)
        Me.gbxIme.Controls.Add(Me.TelefonTextBox)
        Me.gbxIme.Controls.Add(Me.ID_DjelatnikLabel)
        Me.gbxIme.Flash = False
        Me.gbxIme.ForeColor = System.Drawing.Color.Navy
        Me.gbxIme.Location = New System.Drawing.Point(6, 10)
        Me.gbxIme.Name = "gbxIme"
        Me.gbxIme.Size = New System.Drawing.Size(221, 291)
        Me.gbxIme.TabIndex = 30
        Me.gbxIme.Text = "GroupBox1"
        '
        'gbxPass
        '
        Me.gbxPass.BorderColor = System.Drawing.Color.Navy
        Me.gbxPass.BorderColorDisabled = System.Drawing.Color.Empty
        Me.gbxPass.Controls.Add(Me.Button1)
        Me.gbxPass.Controls.Add(Me.UsernameTextBox)
        Me.gbxPass.Controls.Add(Me.ID_UserGroupLabel)
        Me.gbxPass.Controls.Add(Me.JezikLabel)
        Me.gbxPass.Controls.Add(Me.UserGroupComboBox)
        Me.gbxPass.Controls.Add(Me.PasswordTextBox)
        Me.gbxPass.Controls.Add(Me.PasswordLabel)
        Me.gbxPass.Controls.Add(Me.ComboBox1)
        Me.gbxPass.Controls.Add(Me.UsernameLabel)
        Me.gbxPass.Controls.Add(Me.PotvrdaPassLabel)
        Me.gbxPass.Controls.Add(Me.PotvrdaPassTextBox)
        Me.gbxPass.Flash = False
        Me.gbxPass.ForeColor = System.Drawing.Color.Navy
        Me.gbxPass.Location = New System.Drawing.Point(235, 10)
        Me.gbxPass.Name = "gbxPass"
        Me.gbxPass.Size = New System.Drawing.Size(203, 291)
        Me.gbxPass.TabIndex = 31
        Me.gbxPass.Text = "GroupBox2"
        '
        'ListBox1
        '
        Me.ListBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsAppUsers, "ID_Djelatnik", True))
        Me.ListBox1.DataSource = Me.bsAppUsers
        Me.ListBox1.DisplayMember = "ImePrezime"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(4, 6)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(171, 290)
        Me.ListBox1.TabIndex = 32
        Me.ListBox1.ValueMember = "ID_Djelatnik"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.TitleLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(5, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(181, 313)
        Me.Panel1.TabIndex = 33
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.gbxIme)
        Me.Panel2.Controls.Add(Me.gbxPass)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(186, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(444, 313)
        Me.Panel2.TabIndex = 34
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripLabel1, Me.ToolStripSplitButton1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(1, 1)
        Me.ToolStrip1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ToolStrip1.Size = New System.Drawing.Size(633, 35)
        Me.ToolStrip1.TabIndex = 32
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 26)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(103, 26)
        Me.ToolStripLabel1.Tag = "s"
        Me.ToolStripLabel1.Text = "ToolStripLabel1"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(6, 29)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 26)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Controls.Add(Me.navKorisnici)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.Panel3.Size = New System.Drawing.Size(633, 348)
        Me.Panel3.TabIndex = 32
        '
        'frmDjelatnici
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(635, 385)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.ForeColor = System.Drawing.Color.Coral
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(627, 380)
        Me.Name = "frmDjelatnici"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Administracija korisnika"
        Me.TopMost = True
        CType(Me.navKorisnici, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navKorisnici.ResumeLayout(False)
        Me.navKorisnici.PerformLayout()
        CType(Me.bsAppUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUserGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKontakti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxIme.ResumeLayout(False)
        Me.gbxIme.PerformLayout()
        Me.gbxPass.ResumeLayout(False)
        Me.gbxPass.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VELLELOR_DatabaseDataSet As VELLELOR.Data.VELLELOR_DatabaseDataSet
    Friend WithEvents bsAppUsers As System.Windows.Forms.BindingSource
    Friend WithEvents navKorisnici As System.Windows.Forms.BindingNavigator
    Friend WithEvents navKorisniciAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKorisniciCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navKorisniciDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKorisniciMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKorisniciMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKontakti_Separator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navKorisniciPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents navKontakti_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navKorisniciMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKorisniciMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKontakti_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ID_DjelatnikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrezimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBuisnessTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AktivanCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents adpAppUsers As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
    Friend WithEvents bsUserGroups As System.Windows.Forms.BindingSource
    Friend WithEvents adpUserGroups As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
    Friend WithEvents ID_DjelatnikLabel As System.Windows.Forms.Label
    Friend WithEvents ImeLabel As System.Windows.Forms.Label
    Friend WithEvents PrezimeLabel As System.Windows.Forms.Label
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents EmailBuisnessLabel As System.Windows.Forms.Label
    Friend WithEvents ID_UserGroupLabel As System.Windows.Forms.Label
    Friend WithEvents JezikLabel As System.Windows.Forms.Label
    Friend WithEvents PotvrdaPassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PotvrdaPassLabel As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GSMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonLabel As System.Windows.Forms.Label
    Friend WithEvents GSMLabel As System.Windows.Forms.Label
    Friend WithEvents PorukaToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents adpKontakti As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKontaktiTableAdapter
    Friend WithEvents bsKontakti As System.Windows.Forms.BindingSource
    Friend WithEvents UserGroupComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbxPass As Kontrole.BorderGroup
    Friend WithEvents gbxIme As Kontrole.BorderGroup
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
End Class
