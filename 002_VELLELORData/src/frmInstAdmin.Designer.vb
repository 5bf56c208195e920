<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstAdmin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInstAdmin))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.bsAppUsers = New System.Windows.Forms.BindingSource(Me.components)
        Me.VelleLor_Database2DataSet1 = New VELLELOR.Data.VELLELOR_DatabaseDataSet
        Me.bsUserGroups = New System.Windows.Forms.BindingSource(Me.components)
        Me.PorukaToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TblUserGroupsTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
        Me.TblAppUsersTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
        Me.gbxIme = New Kontrole.BorderGroup
        Me.ImeTextBox = New System.Windows.Forms.TextBox
        Me.AktivanCheckBox = New System.Windows.Forms.CheckBox
        Me.EmailBuisnessTextBox = New System.Windows.Forms.TextBox
        Me.EmailBuisnessLabel = New System.Windows.Forms.Label
        Me.PrezimeTextBox = New System.Windows.Forms.TextBox
        Me.GSMLabel = New System.Windows.Forms.Label
        Me.PrezimeLabel = New System.Windows.Forms.Label
        Me.GSMTextBox = New System.Windows.Forms.TextBox
        Me.ImeLabel = New System.Windows.Forms.Label
        Me.TelefonLabel = New System.Windows.Forms.Label
        Me.ID_DjelatnikTextBox = New System.Windows.Forms.TextBox
        Me.TelefonTextBox = New System.Windows.Forms.TextBox
        Me.ID_DjelatnikLabel = New System.Windows.Forms.Label
        Me.gbxPass = New Kontrole.BorderGroup
        Me.UsernameTextBox = New System.Windows.Forms.TextBox
        Me.ID_UserGroupLabel = New System.Windows.Forms.Label
        Me.JezikLabel = New System.Windows.Forms.Label
        Me.UserGroupComboBox = New System.Windows.Forms.ComboBox
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.PotvrdaPassLabel = New System.Windows.Forms.Label
        Me.PotvrdaPassTextBox = New System.Windows.Forms.TextBox
        Me.ToolStrip1.SuspendLayout()
        CType(Me.bsAppUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelleLor_Database2DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUserGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxIme.SuspendLayout()
        Me.gbxPass.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ToolStrip1.Size = New System.Drawing.Size(458, 35)
        Me.ToolStrip1.TabIndex = 34
        Me.ToolStrip1.Text = "ToolStrip1"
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
        'bsAppUsers
        '
        Me.bsAppUsers.DataMember = "tblAppUsers"
        Me.bsAppUsers.DataSource = Me.VelleLor_Database2DataSet1
        '
        'VelleLor_Database2DataSet1
        '
        Me.VelleLor_Database2DataSet1.DataSetName = "VELLELOR_Database2DataSet"
        Me.VelleLor_Database2DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsUserGroups
        '
        Me.bsUserGroups.DataMember = "tblUserGroups"
        Me.bsUserGroups.DataSource = Me.VelleLor_Database2DataSet1
        '
        'PorukaToolTip
        '
        Me.PorukaToolTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'TblUserGroupsTableAdapter1
        '
        Me.TblUserGroupsTableAdapter1.ClearBeforeFill = True
        '
        'TblAppUsersTableAdapter1
        '
        Me.TblAppUsersTableAdapter1.ClearBeforeFill = True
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
        Me.gbxIme.Location = New System.Drawing.Point(12, 48)
        Me.gbxIme.Name = "gbxIme"
        Me.gbxIme.Size = New System.Drawing.Size(221, 291)
        Me.gbxIme.TabIndex = 35
        Me.gbxIme.Text = "GroupBox1"
        '
        'ImeTextBox
        '
        Me.ImeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "Ime", True))
        Me.ImeTextBox.Location = New System.Drawing.Point(6, 64)
        Me.ImeTextBox.Name = "ImeTextBox"
        Me.ImeTextBox.Size = New System.Drawing.Size(176, 20)
        Me.ImeTextBox.TabIndex = 4
        '
        'AktivanCheckBox
        '
        Me.AktivanCheckBox.Checked = True
        Me.AktivanCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AktivanCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsAppUsers, "Aktivan", True))
        Me.AktivanCheckBox.Location = New System.Drawing.Point(105, 21)
        Me.AktivanCheckBox.Name = "AktivanCheckBox"
        Me.AktivanCheckBox.Size = New System.Drawing.Size(77, 24)
        Me.AktivanCheckBox.TabIndex = 16
        Me.AktivanCheckBox.TabStop = False
        '
        'EmailBuisnessTextBox
        '
        Me.EmailBuisnessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "EmailBuisness", True))
        Me.EmailBuisnessTextBox.Location = New System.Drawing.Point(6, 160)
        Me.EmailBuisnessTextBox.Name = "EmailBuisnessTextBox"
        Me.EmailBuisnessTextBox.Size = New System.Drawing.Size(176, 20)
        Me.EmailBuisnessTextBox.TabIndex = 8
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
        'PrezimeTextBox
        '
        Me.PrezimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "Prezime", True))
        Me.PrezimeTextBox.Location = New System.Drawing.Point(6, 112)
        Me.PrezimeTextBox.Name = "PrezimeTextBox"
        Me.PrezimeTextBox.Size = New System.Drawing.Size(176, 20)
        Me.PrezimeTextBox.TabIndex = 6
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
        'PrezimeLabel
        '
        Me.PrezimeLabel.AutoSize = True
        Me.PrezimeLabel.Location = New System.Drawing.Point(3, 96)
        Me.PrezimeLabel.Name = "PrezimeLabel"
        Me.PrezimeLabel.Size = New System.Drawing.Size(44, 13)
        Me.PrezimeLabel.TabIndex = 5
        Me.PrezimeLabel.Text = "Prezime"
        '
        'GSMTextBox
        '
        Me.GSMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "GSM", True))
        Me.GSMTextBox.Location = New System.Drawing.Point(6, 256)
        Me.GSMTextBox.Name = "GSMTextBox"
        Me.GSMTextBox.Size = New System.Drawing.Size(176, 20)
        Me.GSMTextBox.TabIndex = 12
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
        'TelefonLabel
        '
        Me.TelefonLabel.AutoSize = True
        Me.TelefonLabel.Location = New System.Drawing.Point(3, 192)
        Me.TelefonLabel.Name = "TelefonLabel"
        Me.TelefonLabel.Size = New System.Drawing.Size(43, 13)
        Me.TelefonLabel.TabIndex = 9
        Me.TelefonLabel.Text = "Telefon"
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
        'TelefonTextBox
        '
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAppUsers, "Telefon", True))
        Me.TelefonTextBox.Location = New System.Drawing.Point(6, 208)
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(176, 20)
        Me.TelefonTextBox.TabIndex = 10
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
        'gbxPass
        '
        Me.gbxPass.BorderColor = System.Drawing.Color.Navy
        Me.gbxPass.BorderColorDisabled = System.Drawing.Color.Empty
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
        Me.gbxPass.Location = New System.Drawing.Point(241, 48)
        Me.gbxPass.Name = "gbxPass"
        Me.gbxPass.Size = New System.Drawing.Size(203, 291)
        Me.gbxPass.TabIndex = 36
        Me.gbxPass.Text = "GroupBox2"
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
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Location = New System.Drawing.Point(3, 96)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(47, 13)
        Me.PasswordLabel.TabIndex = 15
        Me.PasswordLabel.Text = "Zaporka"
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
        'UsernameLabel
        '
        Me.UsernameLabel.AutoSize = True
        Me.UsernameLabel.Location = New System.Drawing.Point(3, 48)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(75, 13)
        Me.UsernameLabel.TabIndex = 13
        Me.UsernameLabel.Text = "Korisničko ime"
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
        'PotvrdaPassTextBox
        '
        Me.PotvrdaPassTextBox.Location = New System.Drawing.Point(6, 160)
        Me.PotvrdaPassTextBox.MaxLength = 12
        Me.PotvrdaPassTextBox.Name = "PotvrdaPassTextBox"
        Me.PotvrdaPassTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(164)
        Me.PotvrdaPassTextBox.Size = New System.Drawing.Size(171, 20)
        Me.PotvrdaPassTextBox.TabIndex = 22
        Me.PotvrdaPassTextBox.TabStop = False
        Me.PotvrdaPassTextBox.UseSystemPasswordChar = True
        '
        'frmInstAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 361)
        Me.Controls.Add(Me.gbxIme)
        Me.Controls.Add(Me.gbxPass)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmAdmin"
        Me.Text = "frmAdmin"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.bsAppUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelleLor_Database2DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUserGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxIme.ResumeLayout(False)
        Me.gbxIme.PerformLayout()
        Me.gbxPass.ResumeLayout(False)
        Me.gbxPass.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents bsAppUsers As System.Windows.Forms.BindingSource
    Friend WithEvents bsUserGroups As System.Windows.Forms.BindingSource
    Friend WithEvents PorukaToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents VelleLor_Database2DataSet1 As VELLELOR.Data.VELLELOR_DatabaseDataSet
    Friend WithEvents TblUserGroupsTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
    Friend WithEvents TblAppUsersTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
    Friend WithEvents gbxIme As Kontrole.BorderGroup
    Friend WithEvents ImeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AktivanCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EmailBuisnessTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBuisnessLabel As System.Windows.Forms.Label
    Friend WithEvents PrezimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GSMLabel As System.Windows.Forms.Label
    Friend WithEvents PrezimeLabel As System.Windows.Forms.Label
    Friend WithEvents GSMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImeLabel As System.Windows.Forms.Label
    Friend WithEvents TelefonLabel As System.Windows.Forms.Label
    Friend WithEvents ID_DjelatnikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ID_DjelatnikLabel As System.Windows.Forms.Label
    Friend WithEvents gbxPass As Kontrole.BorderGroup
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ID_UserGroupLabel As System.Windows.Forms.Label
    Friend WithEvents JezikLabel As System.Windows.Forms.Label
    Friend WithEvents UserGroupComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PotvrdaPassLabel As System.Windows.Forms.Label
    Friend WithEvents PotvrdaPassTextBox As System.Windows.Forms.TextBox



End Class
