<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKonekcija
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKonekcija))
        Me.cbxServerName = New System.Windows.Forms.ComboBox
        Me.chkLocal = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.cbxLocalName = New System.Windows.Forms.ComboBox
        Me.btnSaveLocal = New Kontrole.ButtonFilter
        Me.btnTestLocal = New Kontrole.ButtonFilter
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlServer = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.btnSaveServer = New Kontrole.ButtonFilter
        Me.btnTestServer = New Kontrole.ButtonFilter
        Me.chkServer = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.lblKonekcija = New System.Windows.Forms.ToolStripLabel
        Me.Cancel = New System.Windows.Forms.ToolStripButton
        Me.btnFind = New Kontrole.ButtonFilter
        Me.ButtonFilter3 = New Kontrole.ButtonFilter
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TabExt1 = New Kontrole.TabExt
        Me.tbpServer = New System.Windows.Forms.TabPage
        Me.tbpLocal = New System.Windows.Forms.TabPage
        Me.Panel2.SuspendLayout()
        Me.pnlServer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabExt1.SuspendLayout()
        Me.tbpServer.SuspendLayout()
        Me.tbpLocal.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbxServerName
        '
        Me.cbxServerName.FormattingEnabled = True
        Me.cbxServerName.Location = New System.Drawing.Point(15, 41)
        Me.cbxServerName.Name = "cbxServerName"
        Me.cbxServerName.Size = New System.Drawing.Size(256, 21)
        Me.cbxServerName.TabIndex = 19
        '
        'chkLocal
        '
        Me.chkLocal.AutoSize = True
        Me.chkLocal.Location = New System.Drawing.Point(162, 15)
        Me.chkLocal.Name = "chkLocal"
        Me.chkLocal.Size = New System.Drawing.Size(97, 17)
        Me.chkLocal.TabIndex = 23
        Me.chkLocal.Text = "SQLEXPRESS"
        Me.chkLocal.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(7, 117)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(255, 60)
        Me.Panel2.TabIndex = 35
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "User name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Password"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(73, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(175, 20)
        Me.TextBox1.TabIndex = 30
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(73, 32)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(175, 20)
        Me.TextBox2.TabIndex = 30
        Me.TextBox2.UseSystemPasswordChar = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(3, 100)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(173, 17)
        Me.RadioButton3.TabIndex = 34
        Me.RadioButton3.Text = "Use SQL Server Authentication"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(3, 77)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(162, 17)
        Me.RadioButton4.TabIndex = 33
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Use Windows Authentication"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'cbxLocalName
        '
        Me.cbxLocalName.FormattingEnabled = True
        Me.cbxLocalName.Location = New System.Drawing.Point(3, 38)
        Me.cbxLocalName.Name = "cbxLocalName"
        Me.cbxLocalName.Size = New System.Drawing.Size(256, 21)
        Me.cbxLocalName.TabIndex = 19
        '
        'btnSaveLocal
        '
        Me.btnSaveLocal.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnSaveLocal.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveLocal.CheckButton = False
        Me.btnSaveLocal.Checked = False
        Me.btnSaveLocal.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSaveLocal.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnSaveLocal.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSaveLocal.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnSaveLocal.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnSaveLocal.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnSaveLocal.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveLocal.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveLocal.ColorPress = System.Drawing.Color.Blue
        Me.btnSaveLocal.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnSaveLocal.FadingSpeed = 10
        Me.btnSaveLocal.FlatAppearance.BorderSize = 0
        Me.btnSaveLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveLocal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveLocal.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnSaveLocal.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.btnSaveLocal.ImageOffset = 0
        Me.btnSaveLocal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSaveLocal.IsPressed = False
        Me.btnSaveLocal.KeepPress = False
        Me.btnSaveLocal.Location = New System.Drawing.Point(0, 188)
        Me.btnSaveLocal.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnSaveLocal.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnSaveLocal.Name = "btnSaveLocal"
        Me.btnSaveLocal.Radius = 6
        Me.btnSaveLocal.ShowBase = Kontrole.ButtonFilter.e_showbase.No
        Me.btnSaveLocal.Size = New System.Drawing.Size(94, 23)
        Me.btnSaveLocal.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnSaveLocal.SplitDistance = 0
        Me.btnSaveLocal.TabIndex = 27
        Me.btnSaveLocal.Text = "Savve"
        Me.btnSaveLocal.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnSaveLocal.Title = ""
        Me.btnSaveLocal.UseVisualStyleBackColor = True
        Me.btnSaveLocal.zcx = 0
        '
        'btnTestLocal
        '
        Me.btnTestLocal.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnTestLocal.BackColor = System.Drawing.Color.Transparent
        Me.btnTestLocal.CheckButton = False
        Me.btnTestLocal.Checked = False
        Me.btnTestLocal.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTestLocal.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnTestLocal.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnTestLocal.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnTestLocal.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnTestLocal.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnTestLocal.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestLocal.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestLocal.ColorPress = System.Drawing.Color.Blue
        Me.btnTestLocal.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnTestLocal.FadingSpeed = 10
        Me.btnTestLocal.FlatAppearance.BorderSize = 0
        Me.btnTestLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTestLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnTestLocal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestLocal.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnTestLocal.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.btnTestLocal.ImageOffset = 0
        Me.btnTestLocal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnTestLocal.IsPressed = False
        Me.btnTestLocal.KeepPress = False
        Me.btnTestLocal.Location = New System.Drawing.Point(172, 188)
        Me.btnTestLocal.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnTestLocal.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnTestLocal.Name = "btnTestLocal"
        Me.btnTestLocal.Radius = 6
        Me.btnTestLocal.ShowBase = Kontrole.ButtonFilter.e_showbase.No
        Me.btnTestLocal.Size = New System.Drawing.Size(94, 23)
        Me.btnTestLocal.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnTestLocal.SplitDistance = 0
        Me.btnTestLocal.TabIndex = 27
        Me.btnTestLocal.Text = "Test"
        Me.btnTestLocal.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnTestLocal.Title = ""
        Me.btnTestLocal.UseVisualStyleBackColor = True
        Me.btnTestLocal.zcx = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(82, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = " "
        '
        'pnlServer
        '
        Me.pnlServer.Controls.Add(Me.Label4)
        Me.pnlServer.Controls.Add(Me.Label5)
        Me.pnlServer.Controls.Add(Me.TextBox3)
        Me.pnlServer.Controls.Add(Me.TextBox4)
        Me.pnlServer.Enabled = False
        Me.pnlServer.Location = New System.Drawing.Point(19, 120)
        Me.pnlServer.Name = "pnlServer"
        Me.pnlServer.Size = New System.Drawing.Size(252, 60)
        Me.pnlServer.TabIndex = 32
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "User name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Password"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(73, 6)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(176, 20)
        Me.TextBox3.TabIndex = 30
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(73, 32)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox4.Size = New System.Drawing.Size(176, 20)
        Me.TextBox4.TabIndex = 30
        Me.TextBox4.UseSystemPasswordChar = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(15, 103)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(173, 17)
        Me.RadioButton2.TabIndex = 29
        Me.RadioButton2.Text = "Use SQL Server Authentication"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(15, 80)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(162, 17)
        Me.RadioButton1.TabIndex = 28
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Use Windows Authentication"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'btnSaveServer
        '
        Me.btnSaveServer.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnSaveServer.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveServer.CheckButton = False
        Me.btnSaveServer.Checked = False
        Me.btnSaveServer.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSaveServer.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnSaveServer.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSaveServer.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnSaveServer.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnSaveServer.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnSaveServer.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveServer.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveServer.ColorPress = System.Drawing.Color.Blue
        Me.btnSaveServer.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnSaveServer.FadingSpeed = 10
        Me.btnSaveServer.FlatAppearance.BorderSize = 0
        Me.btnSaveServer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveServer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveServer.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnSaveServer.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.btnSaveServer.ImageOffset = 0
        Me.btnSaveServer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSaveServer.IsPressed = False
        Me.btnSaveServer.KeepPress = False
        Me.btnSaveServer.Location = New System.Drawing.Point(12, 191)
        Me.btnSaveServer.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnSaveServer.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnSaveServer.Name = "btnSaveServer"
        Me.btnSaveServer.Radius = 6
        Me.btnSaveServer.ShowBase = Kontrole.ButtonFilter.e_showbase.No
        Me.btnSaveServer.Size = New System.Drawing.Size(94, 23)
        Me.btnSaveServer.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnSaveServer.SplitDistance = 0
        Me.btnSaveServer.TabIndex = 27
        Me.btnSaveServer.Text = "Savve"
        Me.btnSaveServer.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnSaveServer.Title = ""
        Me.btnSaveServer.UseVisualStyleBackColor = True
        Me.btnSaveServer.zcx = 0
        '
        'btnTestServer
        '
        Me.btnTestServer.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnTestServer.BackColor = System.Drawing.Color.Transparent
        Me.btnTestServer.CheckButton = False
        Me.btnTestServer.Checked = False
        Me.btnTestServer.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTestServer.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnTestServer.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnTestServer.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnTestServer.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnTestServer.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnTestServer.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestServer.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestServer.ColorPress = System.Drawing.Color.Blue
        Me.btnTestServer.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnTestServer.FadingSpeed = 10
        Me.btnTestServer.FlatAppearance.BorderSize = 0
        Me.btnTestServer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTestServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnTestServer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestServer.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnTestServer.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.btnTestServer.ImageOffset = 0
        Me.btnTestServer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnTestServer.IsPressed = False
        Me.btnTestServer.KeepPress = False
        Me.btnTestServer.Location = New System.Drawing.Point(184, 191)
        Me.btnTestServer.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnTestServer.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnTestServer.Name = "btnTestServer"
        Me.btnTestServer.Radius = 6
        Me.btnTestServer.ShowBase = Kontrole.ButtonFilter.e_showbase.No
        Me.btnTestServer.Size = New System.Drawing.Size(94, 23)
        Me.btnTestServer.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnTestServer.SplitDistance = 0
        Me.btnTestServer.TabIndex = 27
        Me.btnTestServer.Text = "Test"
        Me.btnTestServer.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnTestServer.Title = ""
        Me.btnTestServer.UseVisualStyleBackColor = True
        Me.btnTestServer.zcx = 0
        '
        'chkServer
        '
        Me.chkServer.AutoSize = True
        Me.chkServer.Location = New System.Drawing.Point(174, 18)
        Me.chkServer.Name = "chkServer"
        Me.chkServer.Size = New System.Drawing.Size(97, 17)
        Me.chkServer.TabIndex = 23
        Me.chkServer.Text = "SQLEXPRESS"
        Me.chkServer.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Navigator)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(342, 35)
        Me.Panel1.TabIndex = 25
        '
        'Navigator
        '
        Me.Navigator.AddNewItem = Nothing
        Me.Navigator.AutoSize = False
        Me.Navigator.CountItem = Nothing
        Me.Navigator.CountItemFormat = "/ {0}"
        Me.Navigator.DeleteItem = Nothing
        Me.Navigator.GripMargin = New System.Windows.Forms.Padding(6)
        Me.Navigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblKonekcija, Me.Cancel})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Nothing
        Me.Navigator.MoveLastItem = Nothing
        Me.Navigator.MoveNextItem = Nothing
        Me.Navigator.MovePreviousItem = Nothing
        Me.Navigator.Name = "Navigator"
        Me.Navigator.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Navigator.PositionItem = Nothing
        Me.Navigator.Size = New System.Drawing.Size(342, 37)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'lblKonekcija
        '
        Me.lblKonekcija.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblKonekcija.ForeColor = System.Drawing.Color.White
        Me.lblKonekcija.LinkColor = System.Drawing.Color.OrangeRed
        Me.lblKonekcija.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKonekcija.Name = "lblKonekcija"
        Me.lblKonekcija.Size = New System.Drawing.Size(103, 31)
        Me.lblKonekcija.Tag = "s"
        Me.lblKonekcija.Text = "ToolStripLabel1"
        '
        'Cancel
        '
        Me.Cancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Cancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Cancel.Image = CType(resources.GetObject("Cancel.Image"), System.Drawing.Image)
        Me.Cancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(23, 28)
        Me.Cancel.Text = "ToolStripButton1"
        '
        'btnFind
        '
        Me.btnFind.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnFind.BackColor = System.Drawing.Color.Transparent
        Me.btnFind.CheckButton = False
        Me.btnFind.Checked = False
        Me.btnFind.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFind.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFind.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnFind.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFind.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnFind.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFind.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFind.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFind.ColorPress = System.Drawing.Color.Blue
        Me.btnFind.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFind.FadingSpeed = 10
        Me.btnFind.FlatAppearance.BorderSize = 0
        Me.btnFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnFind.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFind.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnFind.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.btnFind.ImageOffset = 0
        Me.btnFind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnFind.IsPressed = False
        Me.btnFind.KeepPress = False
        Me.btnFind.Location = New System.Drawing.Point(15, 46)
        Me.btnFind.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.btnFind.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Radius = 6
        Me.btnFind.ShowBase = Kontrole.ButtonFilter.e_showbase.No
        Me.btnFind.Size = New System.Drawing.Size(315, 32)
        Me.btnFind.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFind.SplitDistance = 0
        Me.btnFind.TabIndex = 27
        Me.btnFind.Text = "Find server"
        Me.btnFind.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnFind.Title = ""
        Me.btnFind.UseVisualStyleBackColor = True
        Me.btnFind.zcx = 0
        '
        'ButtonFilter3
        '
        Me.ButtonFilter3.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.ButtonFilter3.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFilter3.CheckButton = False
        Me.ButtonFilter3.Checked = False
        Me.ButtonFilter3.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonFilter3.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter3.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ButtonFilter3.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter3.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ButtonFilter3.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter3.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonFilter3.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonFilter3.ColorPress = System.Drawing.Color.Blue
        Me.ButtonFilter3.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter3.FadingSpeed = 10
        Me.ButtonFilter3.FlatAppearance.BorderSize = 0
        Me.ButtonFilter3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFilter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonFilter3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonFilter3.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.ButtonFilter3.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.ButtonFilter3.ImageOffset = 0
        Me.ButtonFilter3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonFilter3.IsPressed = False
        Me.ButtonFilter3.KeepPress = False
        Me.ButtonFilter3.Location = New System.Drawing.Point(15, 467)
        Me.ButtonFilter3.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.ButtonFilter3.MenuPos = New System.Drawing.Point(0, 0)
        Me.ButtonFilter3.Name = "ButtonFilter3"
        Me.ButtonFilter3.Radius = 6
        Me.ButtonFilter3.ShowBase = Kontrole.ButtonFilter.e_showbase.No
        Me.ButtonFilter3.Size = New System.Drawing.Size(94, 23)
        Me.ButtonFilter3.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.ButtonFilter3.SplitDistance = 0
        Me.ButtonFilter3.TabIndex = 27
        Me.ButtonFilter3.Text = "Copy to local"
        Me.ButtonFilter3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ButtonFilter3.Title = ""
        Me.ButtonFilter3.UseVisualStyleBackColor = True
        Me.ButtonFilter3.zcx = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cbxLocalName)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.btnSaveLocal)
        Me.Panel3.Controls.Add(Me.btnTestLocal)
        Me.Panel3.Controls.Add(Me.RadioButton3)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.chkLocal)
        Me.Panel3.Controls.Add(Me.RadioButton4)
        Me.Panel3.Enabled = False
        Me.Panel3.Location = New System.Drawing.Point(12, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(279, 225)
        Me.Panel3.TabIndex = 36
        '
        'TabExt1
        '
        Me.TabExt1.Arrow = Kontrole.TabExt.e_arrow.None
        Me.TabExt1.CheckButton = False
        Me.TabExt1.Checked = False
        Me.TabExt1.colorDeselected = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabExt1.colorDeselectedOkvir = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.TabExt1.colorHoover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabExt1.colorSelected = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabExt1.colorSelectedOkvir = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabExt1.Controls.Add(Me.tbpServer)
        Me.TabExt1.Controls.Add(Me.tbpLocal)
        Me.TabExt1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabExt1.FadingSpeed = 35
        Me.TabExt1.GroupPos = Kontrole.TabExt.e_groupPos.Left
        Me.TabExt1.HeaderAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabExt1.HeaderBackColor = System.Drawing.Color.DarkGray
        Me.TabExt1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabExt1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabExt1.HeaderHeight = 100
        Me.TabExt1.HeaderSelectedBackColor = System.Drawing.Color.LightGray
        Me.TabExt1.HeaderWidth = 24
        Me.TabExt1.Image = Nothing
        Me.TabExt1.ImageLocation = Kontrole.TabExt.e_imagelocation.MiddleLeft
        Me.TabExt1.ImageOffset = 0
        Me.TabExt1.IsPressed = False
        Me.TabExt1.ItemSize = New System.Drawing.Size(100, 24)
        Me.TabExt1.KeepPress = False
        Me.TabExt1.Location = New System.Drawing.Point(15, 84)
        Me.TabExt1.Margin = New System.Windows.Forms.Padding(14, 3, 3, 3)
        Me.TabExt1.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.TabExt1.MaximumSize = New System.Drawing.Size(315, 272)
        Me.TabExt1.MenuPos = New System.Drawing.Point(0, 0)
        Me.TabExt1.Name = "TabExt1"
        Me.TabExt1.Radius = 12
        Me.TabExt1.SelectedIndex = 0
        Me.TabExt1.ShowBase = Kontrole.TabExt.e_showbase.No
        Me.TabExt1.Size = New System.Drawing.Size(315, 272)
        Me.TabExt1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabExt1.SplitButton = Kontrole.TabExt.e_splitbutton.None
        Me.TabExt1.SplitDistance = 0
        Me.TabExt1.TabIndex = 49
        Me.TabExt1.Title = ""
        '
        'tbpServer
        '
        Me.tbpServer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbpServer.Controls.Add(Me.pnlServer)
        Me.tbpServer.Controls.Add(Me.cbxServerName)
        Me.tbpServer.Controls.Add(Me.btnSaveServer)
        Me.tbpServer.Controls.Add(Me.RadioButton2)
        Me.tbpServer.Controls.Add(Me.btnTestServer)
        Me.tbpServer.Controls.Add(Me.chkServer)
        Me.tbpServer.Controls.Add(Me.RadioButton1)
        Me.tbpServer.Location = New System.Drawing.Point(4, 28)
        Me.tbpServer.Name = "tbpServer"
        Me.tbpServer.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpServer.Size = New System.Drawing.Size(307, 240)
        Me.tbpServer.TabIndex = 0
        Me.tbpServer.Text = "Server"
        '
        'tbpLocal
        '
        Me.tbpLocal.AutoScroll = True
        Me.tbpLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbpLocal.Controls.Add(Me.Panel3)
        Me.tbpLocal.Location = New System.Drawing.Point(4, 28)
        Me.tbpLocal.Name = "tbpLocal"
        Me.tbpLocal.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpLocal.Size = New System.Drawing.Size(307, 240)
        Me.tbpLocal.TabIndex = 1
        Me.tbpLocal.Text = "Local"
        '
        'frmKonekcija
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(344, 368)
        Me.Controls.Add(Me.TabExt1)
        Me.Controls.Add(Me.ButtonFilter3)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmKonekcija"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nazv"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlServer.ResumeLayout(False)
        Me.pnlServer.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabExt1.ResumeLayout(False)
        Me.tbpServer.ResumeLayout(False)
        Me.tbpServer.PerformLayout()
        Me.tbpLocal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbxServerName As System.Windows.Forms.ComboBox
    Friend WithEvents chkLocal As System.Windows.Forms.CheckBox
    Friend WithEvents chkServer As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnFind As Kontrole.ButtonFilter
    Friend WithEvents btnTestLocal As Kontrole.ButtonFilter
    Friend WithEvents ButtonFilter3 As Kontrole.ButtonFilter
    Friend WithEvents btnTestServer As Kontrole.ButtonFilter
    Friend WithEvents btnSaveLocal As Kontrole.ButtonFilter
    Friend WithEvents btnSaveServer As Kontrole.ButtonFilter
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents cbxLocalName As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlServer As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents lblKonekcija As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Cancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabExt1 As Kontrole.TabExt
    Friend WithEvents tbpServer As System.Windows.Forms.TabPage
    Friend WithEvents tbpLocal As System.Windows.Forms.TabPage
End Class
