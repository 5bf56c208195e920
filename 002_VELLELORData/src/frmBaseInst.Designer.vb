<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaseInst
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaseInst))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.btnCancel = New Kontrole.ButtonFilter
        Me.BorderGroup1 = New Kontrole.BorderGroup
        Me.pnlSerCli = New System.Windows.Forms.Panel
        Me.btnOk = New Kontrole.ButtonFilter
        Me.pnlSerCli2 = New System.Windows.Forms.Panel
        Me.rbClient = New System.Windows.Forms.RadioButton
        Me.rbServer = New System.Windows.Forms.RadioButton
        Me.pnlCreate = New System.Windows.Forms.Panel
        Me.btnCreate = New Kontrole.ButtonFilter
        Me.btnAttach = New Kontrole.ButtonFilter
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlServer = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.cbServers = New System.Windows.Forms.ComboBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.VelleLor_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet
        Me.TblDrzavaTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDrzavaTableAdapter
        Me.TblKategorijaKontaktiTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
        Me.TblDjelatnostTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDjelatnostTableAdapter
        Me.TblOsobeKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblOsobeKontaktiTableAdapter
        Me.TblPartnerTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerTableAdapter
        Me.TblAppUsersTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
        Me.TblKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKontaktiTableAdapter
        Me.TblPartnerKontaktOsobaTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerKontaktOsobaTableAdapter
        Me.TblProgramiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter
        Me.TblVELLELOROsnovnoTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
        Me.TblGradTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblGradTableAdapter
        Me.TbkBiljeskeKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tbkBiljeskeKontaktiTableAdapter
        Me.TblKategorijaKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
        Me.TblUserGroupsTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
        Me.ViewKontaktPartnerListTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerListTableAdapter
        Me.TblLicTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblLicTableAdapter
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3.SuspendLayout()
        Me.BorderGroup1.SuspendLayout()
        Me.pnlSerCli.SuspendLayout()
        Me.pnlSerCli2.SuspendLayout()
        Me.pnlCreate.SuspendLayout()
        Me.pnlServer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.VelleLor_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 2
        '
        'Timer2
        '
        Me.Timer2.Interval = 2
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(484, 81)
        Me.Panel2.TabIndex = 26
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.btnCancel)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 250)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(484, 41)
        Me.Panel3.TabIndex = 27
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(6, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(364, 35)
        Me.TextBox1.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Arrow = Kontrole.ButtonFilter.e_arrow.DOWN
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.CheckButton = False
        Me.btnCancel.Checked = False
        Me.btnCancel.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancel.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCancel.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnCancel.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCancel.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnCancel.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCancel.ColorOn = System.Drawing.Color.Red
        Me.btnCancel.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancel.FadingSpeed = 35
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCancel.GroupPos = Kontrole.ButtonFilter.e_groupPos.FullRounded
        Me.btnCancel.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.CODE_RIGHT
        Me.btnCancel.ImageOffset = 0
        Me.btnCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCancel.IsPressed = False
        Me.btnCancel.KeepPress = False
        Me.btnCancel.Location = New System.Drawing.Point(384, 9)
        Me.btnCancel.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnCancel.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Radius = 6
        Me.btnCancel.ShowBase = Kontrole.ButtonFilter.e_showbase.ALWAYS
        Me.btnCancel.Size = New System.Drawing.Size(94, 23)
        Me.btnCancel.SplitButton = Kontrole.ButtonFilter.e_splitbutton.NONE_BUTTON
        Me.btnCancel.SplitDistance = 0
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnCancel.Title = ""
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.zcx = 0
        '
        'BorderGroup1
        '
        Me.BorderGroup1.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup1.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup1.Controls.Add(Me.pnlSerCli)
        Me.BorderGroup1.Controls.Add(Me.pnlSerCli2)
        Me.BorderGroup1.Controls.Add(Me.pnlCreate)
        Me.BorderGroup1.Controls.Add(Me.Label1)
        Me.BorderGroup1.Controls.Add(Me.pnlServer)
        Me.BorderGroup1.Controls.Add(Me.RadioButton2)
        Me.BorderGroup1.Controls.Add(Me.RadioButton1)
        Me.BorderGroup1.Controls.Add(Me.cbServers)
        Me.BorderGroup1.Flash = False
        Me.BorderGroup1.Location = New System.Drawing.Point(6, 92)
        Me.BorderGroup1.Name = "BorderGroup1"
        Me.BorderGroup1.Size = New System.Drawing.Size(472, 153)
        Me.BorderGroup1.TabIndex = 24
        Me.BorderGroup1.Text = "Postavljanje baze podataka "
        '
        'pnlSerCli
        '
        Me.pnlSerCli.Controls.Add(Me.btnOk)
        Me.pnlSerCli.Location = New System.Drawing.Point(5, 118)
        Me.pnlSerCli.Name = "pnlSerCli"
        Me.pnlSerCli.Size = New System.Drawing.Size(210, 32)
        Me.pnlSerCli.TabIndex = 28
        '
        'btnOk
        '
        Me.btnOk.Arrow = Kontrole.ButtonFilter.e_arrow.DOWN
        Me.btnOk.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.CheckButton = False
        Me.btnOk.Checked = False
        Me.btnOk.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOk.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOk.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnOk.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOk.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnOk.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOk.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOk.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOk.ColorPress = System.Drawing.Color.Blue
        Me.btnOk.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOk.FadingSpeed = 10
        Me.btnOk.FlatAppearance.BorderSize = 0
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnOk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOk.GroupPos = Kontrole.ButtonFilter.e_groupPos.FullRounded
        Me.btnOk.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.CODE_RIGHT
        Me.btnOk.ImageOffset = 0
        Me.btnOk.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOk.IsPressed = False
        Me.btnOk.KeepPress = False
        Me.btnOk.Location = New System.Drawing.Point(113, 3)
        Me.btnOk.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnOk.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Radius = 6
        Me.btnOk.ShowBase = Kontrole.ButtonFilter.e_showbase.ALWAYS
        Me.btnOk.Size = New System.Drawing.Size(94, 23)
        Me.btnOk.SplitButton = Kontrole.ButtonFilter.e_splitbutton.NONE_BUTTON
        Me.btnOk.SplitDistance = 0
        Me.btnOk.TabIndex = 7
        Me.btnOk.Text = "OK"
        Me.btnOk.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnOk.Title = ""
        Me.btnOk.UseVisualStyleBackColor = True
        Me.btnOk.zcx = 0
        '
        'pnlSerCli2
        '
        Me.pnlSerCli2.Controls.Add(Me.rbClient)
        Me.pnlSerCli2.Controls.Add(Me.rbServer)
        Me.pnlSerCli2.Location = New System.Drawing.Point(4, 24)
        Me.pnlSerCli2.Name = "pnlSerCli2"
        Me.pnlSerCli2.Size = New System.Drawing.Size(209, 25)
        Me.pnlSerCli2.TabIndex = 28
        '
        'rbClient
        '
        Me.rbClient.AutoSize = True
        Me.rbClient.Location = New System.Drawing.Point(113, 3)
        Me.rbClient.Name = "rbClient"
        Me.rbClient.Size = New System.Drawing.Size(51, 17)
        Me.rbClient.TabIndex = 0
        Me.rbClient.Text = "Client"
        Me.rbClient.UseVisualStyleBackColor = True
        '
        'rbServer
        '
        Me.rbServer.AutoSize = True
        Me.rbServer.Checked = True
        Me.rbServer.Location = New System.Drawing.Point(24, 3)
        Me.rbServer.Name = "rbServer"
        Me.rbServer.Size = New System.Drawing.Size(56, 17)
        Me.rbServer.TabIndex = 0
        Me.rbServer.TabStop = True
        Me.rbServer.Text = "Server"
        Me.rbServer.UseVisualStyleBackColor = True
        '
        'pnlCreate
        '
        Me.pnlCreate.Controls.Add(Me.btnCreate)
        Me.pnlCreate.Controls.Add(Me.btnAttach)
        Me.pnlCreate.Location = New System.Drawing.Point(5, 120)
        Me.pnlCreate.Name = "pnlCreate"
        Me.pnlCreate.Size = New System.Drawing.Size(210, 30)
        Me.pnlCreate.TabIndex = 28
        '
        'btnCreate
        '
        Me.btnCreate.Arrow = Kontrole.ButtonFilter.e_arrow.DOWN
        Me.btnCreate.BackColor = System.Drawing.Color.Transparent
        Me.btnCreate.CheckButton = False
        Me.btnCreate.Checked = False
        Me.btnCreate.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCreate.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCreate.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnCreate.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCreate.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnCreate.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCreate.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCreate.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCreate.ColorPress = System.Drawing.Color.Blue
        Me.btnCreate.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCreate.FadingSpeed = 10
        Me.btnCreate.FlatAppearance.BorderSize = 0
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnCreate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCreate.GroupPos = Kontrole.ButtonFilter.e_groupPos.FullRounded
        Me.btnCreate.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.CODE_RIGHT
        Me.btnCreate.ImageOffset = 0
        Me.btnCreate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCreate.IsPressed = False
        Me.btnCreate.KeepPress = False
        Me.btnCreate.Location = New System.Drawing.Point(0, 3)
        Me.btnCreate.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnCreate.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Radius = 6
        Me.btnCreate.ShowBase = Kontrole.ButtonFilter.e_showbase.ALWAYS
        Me.btnCreate.Size = New System.Drawing.Size(94, 23)
        Me.btnCreate.SplitButton = Kontrole.ButtonFilter.e_splitbutton.NONE_BUTTON
        Me.btnCreate.SplitDistance = 0
        Me.btnCreate.TabIndex = 7
        Me.btnCreate.Text = "Create"
        Me.btnCreate.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnCreate.Title = ""
        Me.btnCreate.UseVisualStyleBackColor = True
        Me.btnCreate.zcx = 0
        '
        'btnAttach
        '
        Me.btnAttach.Arrow = Kontrole.ButtonFilter.e_arrow.DOWN
        Me.btnAttach.BackColor = System.Drawing.Color.Transparent
        Me.btnAttach.CheckButton = False
        Me.btnAttach.Checked = False
        Me.btnAttach.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAttach.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnAttach.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnAttach.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnAttach.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnAttach.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnAttach.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAttach.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAttach.ColorPress = System.Drawing.Color.Blue
        Me.btnAttach.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnAttach.FadingSpeed = 10
        Me.btnAttach.FlatAppearance.BorderSize = 0
        Me.btnAttach.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAttach.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnAttach.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAttach.GroupPos = Kontrole.ButtonFilter.e_groupPos.FullRounded
        Me.btnAttach.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.CODE_RIGHT
        Me.btnAttach.ImageOffset = 0
        Me.btnAttach.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAttach.IsPressed = False
        Me.btnAttach.KeepPress = False
        Me.btnAttach.Location = New System.Drawing.Point(115, 2)
        Me.btnAttach.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnAttach.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnAttach.Name = "btnAttach"
        Me.btnAttach.Radius = 6
        Me.btnAttach.ShowBase = Kontrole.ButtonFilter.e_showbase.ALWAYS
        Me.btnAttach.Size = New System.Drawing.Size(94, 23)
        Me.btnAttach.SplitButton = Kontrole.ButtonFilter.e_splitbutton.NONE_BUTTON
        Me.btnAttach.SplitDistance = 0
        Me.btnAttach.TabIndex = 8
        Me.btnAttach.Text = "Attach"
        Me.btnAttach.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnAttach.Title = ""
        Me.btnAttach.UseVisualStyleBackColor = True
        Me.btnAttach.zcx = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "User name"
        '
        'pnlServer
        '
        Me.pnlServer.Controls.Add(Me.Label4)
        Me.pnlServer.Controls.Add(Me.Label5)
        Me.pnlServer.Controls.Add(Me.TextBox3)
        Me.pnlServer.Controls.Add(Me.TextBox4)
        Me.pnlServer.Enabled = False
        Me.pnlServer.Location = New System.Drawing.Point(235, 61)
        Me.pnlServer.Name = "pnlServer"
        Me.pnlServer.Size = New System.Drawing.Size(229, 83)
        Me.pnlServer.TabIndex = 35
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "User name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Password"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(20, 18)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(197, 20)
        Me.TextBox3.TabIndex = 30
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(20, 58)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox4.Size = New System.Drawing.Size(197, 20)
        Me.TextBox4.TabIndex = 30
        Me.TextBox4.UseSystemPasswordChar = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(235, 38)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(173, 17)
        Me.RadioButton2.TabIndex = 34
        Me.RadioButton2.Text = "Use SQL Server Authentication"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(235, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(162, 17)
        Me.RadioButton1.TabIndex = 33
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Use Windows Authentication"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'cbServers
        '
        Me.cbServers.FormattingEnabled = True
        Me.cbServers.Location = New System.Drawing.Point(5, 78)
        Me.cbServers.Name = "cbServers"
        Me.cbServers.Size = New System.Drawing.Size(209, 21)
        Me.cbServers.TabIndex = 2
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.BorderGroup1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(486, 293)
        Me.Panel1.TabIndex = 30
        '
        'VelleLor_DatabaseDataSet
        '
        Me.VelleLor_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VelleLor_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblDrzavaTableAdapter
        '
        Me.TblDrzavaTableAdapter.ClearBeforeFill = True
        '
        'TblKategorijaKontaktiTableAdapter1
        '
        Me.TblKategorijaKontaktiTableAdapter1.ClearBeforeFill = True
        '
        'TblDjelatnostTableAdapter
        '
        Me.TblDjelatnostTableAdapter.ClearBeforeFill = True
        '
        'TblOsobeKontaktiTableAdapter
        '
        Me.TblOsobeKontaktiTableAdapter.ClearBeforeFill = True
        '
        'TblPartnerTableAdapter
        '
        Me.TblPartnerTableAdapter.ClearBeforeFill = True
        '
        'TblAppUsersTableAdapter
        '
        Me.TblAppUsersTableAdapter.ClearBeforeFill = True
        '
        'TblKontaktiTableAdapter
        '
        Me.TblKontaktiTableAdapter.ClearBeforeFill = True
        '
        'TblPartnerKontaktOsobaTableAdapter
        '
        Me.TblPartnerKontaktOsobaTableAdapter.ClearBeforeFill = True
        '
        'TblProgramiTableAdapter
        '
        Me.TblProgramiTableAdapter.ClearBeforeFill = True
        '
        'TblVELLELOROsnovnoTableAdapter
        '
        Me.TblVELLELOROsnovnoTableAdapter.ClearBeforeFill = True
        '
        'TblGradTableAdapter
        '
        Me.TblGradTableAdapter.ClearBeforeFill = True
        '
        'TbkBiljeskeKontaktiTableAdapter
        '
        Me.TbkBiljeskeKontaktiTableAdapter.ClearBeforeFill = True
        '
        'TblKategorijaKontaktiTableAdapter
        '
        Me.TblKategorijaKontaktiTableAdapter.ClearBeforeFill = True
        '
        'TblUserGroupsTableAdapter1
        '
        Me.TblUserGroupsTableAdapter1.ClearBeforeFill = True
        '
        'ViewKontaktPartnerListTableAdapter1
        '
        Me.ViewKontaktPartnerListTableAdapter1.ClearBeforeFill = True
        '
        'TblLicTableAdapter1
        '
        Me.TblLicTableAdapter1.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "tblLic"
        Me.BindingSource1.DataSource = Me.VelleLor_DatabaseDataSet
        '
        'frmBaseInst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(486, 293)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBaseInst"
        Me.Opacity = 0
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.BorderGroup1.ResumeLayout(False)
        Me.BorderGroup1.PerformLayout()
        Me.pnlSerCli.ResumeLayout(False)
        Me.pnlSerCli2.ResumeLayout(False)
        Me.pnlSerCli2.PerformLayout()
        Me.pnlCreate.ResumeLayout(False)
        Me.pnlServer.ResumeLayout(False)
        Me.pnlServer.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.VelleLor_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents VelleLor_DatabaseDataSet As VELLELOR.Data.VELLELOR_DatabaseDataSet
    Friend WithEvents TblDrzavaTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDrzavaTableAdapter
    Friend WithEvents TblKategorijaKontaktiTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
    Friend WithEvents TblDjelatnostTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDjelatnostTableAdapter
    Friend WithEvents TblOsobeKontaktiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblOsobeKontaktiTableAdapter
    Friend WithEvents TblPartnerTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerTableAdapter
    Friend WithEvents TblAppUsersTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
    Friend WithEvents TblKontaktiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKontaktiTableAdapter
    Friend WithEvents TblPartnerKontaktOsobaTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerKontaktOsobaTableAdapter
    Friend WithEvents TblProgramiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter
    Friend WithEvents TblVELLELOROsnovnoTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
    Friend WithEvents TblGradTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblGradTableAdapter
    Friend WithEvents TbkBiljeskeKontaktiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tbkBiljeskeKontaktiTableAdapter
    Friend WithEvents TblKategorijaKontaktiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TblUserGroupsTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
    Friend WithEvents ViewKontaktPartnerListTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerListTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BorderGroup1 As Kontrole.BorderGroup
    Friend WithEvents cbServers As System.Windows.Forms.ComboBox
    Friend WithEvents btnAttach As Kontrole.ButtonFilter
    Friend WithEvents btnCreate As Kontrole.ButtonFilter
    Friend WithEvents btnCancel As Kontrole.ButtonFilter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TblLicTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblLicTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents pnlServer As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbClient As System.Windows.Forms.RadioButton
    Friend WithEvents rbServer As System.Windows.Forms.RadioButton
    Friend WithEvents pnlSerCli2 As System.Windows.Forms.Panel
    Friend WithEvents pnlCreate As System.Windows.Forms.Panel
    Friend WithEvents pnlSerCli As System.Windows.Forms.Panel
    Friend WithEvents btnOk As Kontrole.ButtonFilter
End Class
