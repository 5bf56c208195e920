<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEditWS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEditWS))
        Me.lbl_Country = New System.Windows.Forms.Label
        Me.cbo_Country = New System.Windows.Forms.ComboBox
        Me.lbl_Player = New System.Windows.Forms.Label
        Me.lst_Player = New System.Windows.Forms.ListBox
        Me.gbx_Picture = New System.Windows.Forms.GroupBox
        Me.Pic_Player = New System.Windows.Forms.PictureBox
        Me.Pnl_SelectPlayer = New System.Windows.Forms.Panel
        Me.lst_EventsEntered = New System.Windows.Forms.DataGridView
        Me.EventEnter = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Partner = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbl_EventsEntered = New System.Windows.Forms.Label
        Me.but_Close = New System.Windows.Forms.Button
        Me.but_next = New System.Windows.Forms.Button
        Me.tbi_MS = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnl_SetSkills = New System.Windows.Forms.Panel
        Me.gbx_Control = New System.Windows.Forms.GroupBox
        Me.rbx_System = New System.Windows.Forms.RadioButton
        Me.rbx_User = New System.Windows.Forms.RadioButton
        Me.lbl_Country2 = New System.Windows.Forms.Label
        Me.Pic_Country = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName = New System.Windows.Forms.Label
        Me.gbx_Skills = New System.Windows.Forms.GroupBox
        Me.bar_Warmup = New GradientControls.ColorTrackBar
        Me.lbl_Warmup = New System.Windows.Forms.Label
        Me.bar_NetShot = New GradientControls.ColorTrackBar
        Me.lbl_Netshot = New System.Windows.Forms.Label
        Me.bar_Consistency = New GradientControls.ColorTrackBar
        Me.lbl_Consistency = New System.Windows.Forms.Label
        Me.bar_Stamina = New GradientControls.ColorTrackBar
        Me.lbl_Stamina = New System.Windows.Forms.Label
        Me.bar_Serve = New GradientControls.ColorTrackBar
        Me.lbl_Serve = New System.Windows.Forms.Label
        Me.bar_Speed = New GradientControls.ColorTrackBar
        Me.lbl_Speed = New System.Windows.Forms.Label
        Me.lbl_Attacking = New System.Windows.Forms.Label
        Me.lbl_defensive = New System.Windows.Forms.Label
        Me.lbl_Type = New System.Windows.Forms.Label
        Me.bar_Type = New GradientControls.ColorTrackBar
        Me.but_Save = New System.Windows.Forms.Button
        Me.but_Back = New System.Windows.Forms.Button
        Me.gbx_Picture2 = New System.Windows.Forms.GroupBox
        Me.Pic_Player2 = New System.Windows.Forms.PictureBox
        Me.gbx_Picture.SuspendLayout()
        CType(Me.Pic_Player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_SelectPlayer.SuspendLayout()
        CType(Me.lst_EventsEntered, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_SetSkills.SuspendLayout()
        Me.gbx_Control.SuspendLayout()
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Skills.SuspendLayout()
        Me.gbx_Picture2.SuspendLayout()
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Country
        '
        Me.lbl_Country.AutoSize = True
        Me.lbl_Country.Location = New System.Drawing.Point(12, 15)
        Me.lbl_Country.Name = "lbl_Country"
        Me.lbl_Country.Size = New System.Drawing.Size(76, 13)
        Me.lbl_Country.TabIndex = 0
        Me.lbl_Country.Text = "Select Country"
        '
        'cbo_Country
        '
        Me.cbo_Country.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Country.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Country.FormattingEnabled = True
        Me.cbo_Country.Location = New System.Drawing.Point(94, 12)
        Me.cbo_Country.Name = "cbo_Country"
        Me.cbo_Country.Size = New System.Drawing.Size(270, 21)
        Me.cbo_Country.TabIndex = 1
        '
        'lbl_Player
        '
        Me.lbl_Player.AutoSize = True
        Me.lbl_Player.Location = New System.Drawing.Point(12, 45)
        Me.lbl_Player.Name = "lbl_Player"
        Me.lbl_Player.Size = New System.Drawing.Size(69, 13)
        Me.lbl_Player.TabIndex = 2
        Me.lbl_Player.Text = "Select Player"
        '
        'lst_Player
        '
        Me.lst_Player.FormattingEnabled = True
        Me.lst_Player.Location = New System.Drawing.Point(94, 45)
        Me.lst_Player.Name = "lst_Player"
        Me.lst_Player.ScrollAlwaysVisible = True
        Me.lst_Player.Size = New System.Drawing.Size(270, 121)
        Me.lst_Player.TabIndex = 2
        '
        'gbx_Picture
        '
        Me.gbx_Picture.Controls.Add(Me.Pic_Player)
        Me.gbx_Picture.Location = New System.Drawing.Point(378, 7)
        Me.gbx_Picture.Name = "gbx_Picture"
        Me.gbx_Picture.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture.TabIndex = 4
        Me.gbx_Picture.TabStop = False
        '
        'Pic_Player
        '
        Me.Pic_Player.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player.Name = "Pic_Player"
        Me.Pic_Player.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player.TabIndex = 1
        Me.Pic_Player.TabStop = False
        '
        'Pnl_SelectPlayer
        '
        Me.Pnl_SelectPlayer.Controls.Add(Me.lst_EventsEntered)
        Me.Pnl_SelectPlayer.Controls.Add(Me.lbl_EventsEntered)
        Me.Pnl_SelectPlayer.Controls.Add(Me.but_Close)
        Me.Pnl_SelectPlayer.Controls.Add(Me.but_next)
        Me.Pnl_SelectPlayer.Controls.Add(Me.gbx_Picture)
        Me.Pnl_SelectPlayer.Controls.Add(Me.lst_Player)
        Me.Pnl_SelectPlayer.Controls.Add(Me.lbl_Player)
        Me.Pnl_SelectPlayer.Controls.Add(Me.cbo_Country)
        Me.Pnl_SelectPlayer.Controls.Add(Me.lbl_Country)
        Me.Pnl_SelectPlayer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_SelectPlayer.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_SelectPlayer.Name = "Pnl_SelectPlayer"
        Me.Pnl_SelectPlayer.Size = New System.Drawing.Size(550, 347)
        Me.Pnl_SelectPlayer.TabIndex = 0
        '
        'lst_EventsEntered
        '
        Me.lst_EventsEntered.AllowUserToAddRows = False
        Me.lst_EventsEntered.AllowUserToDeleteRows = False
        Me.lst_EventsEntered.AllowUserToResizeColumns = False
        Me.lst_EventsEntered.AllowUserToResizeRows = False
        Me.lst_EventsEntered.BackgroundColor = System.Drawing.Color.White
        Me.lst_EventsEntered.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_EventsEntered.ColumnHeadersVisible = False
        Me.lst_EventsEntered.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EventEnter, Me.Partner})
        Me.lst_EventsEntered.Location = New System.Drawing.Point(92, 179)
        Me.lst_EventsEntered.Name = "lst_EventsEntered"
        Me.lst_EventsEntered.RowHeadersWidth = 4
        Me.lst_EventsEntered.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_EventsEntered.Size = New System.Drawing.Size(429, 121)
        Me.lst_EventsEntered.TabIndex = 12
        '
        'EventEnter
        '
        Me.EventEnter.HeaderText = "Events"
        Me.EventEnter.Name = "EventEnter"
        Me.EventEnter.Width = 60
        '
        'Partner
        '
        Me.Partner.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Partner.FillWeight = 200.0!
        Me.Partner.HeaderText = "Partner"
        Me.Partner.Name = "Partner"
        '
        'lbl_EventsEntered
        '
        Me.lbl_EventsEntered.AutoSize = True
        Me.lbl_EventsEntered.Location = New System.Drawing.Point(12, 179)
        Me.lbl_EventsEntered.Name = "lbl_EventsEntered"
        Me.lbl_EventsEntered.Size = New System.Drawing.Size(80, 13)
        Me.lbl_EventsEntered.TabIndex = 9
        Me.lbl_EventsEntered.Text = "Events Entered"
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(448, 312)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(75, 23)
        Me.but_Close.TabIndex = 4
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_next
        '
        Me.but_next.Location = New System.Drawing.Point(367, 312)
        Me.but_next.Name = "but_next"
        Me.but_next.Size = New System.Drawing.Size(75, 23)
        Me.but_next.TabIndex = 3
        Me.but_next.Text = "Next >"
        Me.but_next.UseVisualStyleBackColor = True
        '
        'tbi_MS
        '
        Me.tbi_MS.Name = "tbi_MS"
        Me.tbi_MS.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.tbi_MS.Text = "Men Single"
        '
        'pnl_SetSkills
        '
        Me.pnl_SetSkills.Controls.Add(Me.gbx_Control)
        Me.pnl_SetSkills.Controls.Add(Me.lbl_Country2)
        Me.pnl_SetSkills.Controls.Add(Me.Pic_Country)
        Me.pnl_SetSkills.Controls.Add(Me.lbl_PlayerName)
        Me.pnl_SetSkills.Controls.Add(Me.gbx_Skills)
        Me.pnl_SetSkills.Controls.Add(Me.but_Save)
        Me.pnl_SetSkills.Controls.Add(Me.but_Back)
        Me.pnl_SetSkills.Controls.Add(Me.gbx_Picture2)
        Me.pnl_SetSkills.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_SetSkills.Location = New System.Drawing.Point(0, 0)
        Me.pnl_SetSkills.Name = "pnl_SetSkills"
        Me.pnl_SetSkills.Size = New System.Drawing.Size(550, 347)
        Me.pnl_SetSkills.TabIndex = 1
        '
        'gbx_Control
        '
        Me.gbx_Control.Controls.Add(Me.rbx_System)
        Me.gbx_Control.Controls.Add(Me.rbx_User)
        Me.gbx_Control.Location = New System.Drawing.Point(367, 257)
        Me.gbx_Control.Name = "gbx_Control"
        Me.gbx_Control.Size = New System.Drawing.Size(159, 49)
        Me.gbx_Control.TabIndex = 12
        Me.gbx_Control.TabStop = False
        Me.gbx_Control.Text = "Control"
        '
        'rbx_System
        '
        Me.rbx_System.AutoSize = True
        Me.rbx_System.Checked = True
        Me.rbx_System.Location = New System.Drawing.Point(87, 19)
        Me.rbx_System.Name = "rbx_System"
        Me.rbx_System.Size = New System.Drawing.Size(59, 17)
        Me.rbx_System.TabIndex = 18
        Me.rbx_System.TabStop = True
        Me.rbx_System.Text = "System"
        Me.rbx_System.UseVisualStyleBackColor = True
        '
        'rbx_User
        '
        Me.rbx_User.AutoSize = True
        Me.rbx_User.Location = New System.Drawing.Point(20, 19)
        Me.rbx_User.Name = "rbx_User"
        Me.rbx_User.Size = New System.Drawing.Size(47, 17)
        Me.rbx_User.TabIndex = 17
        Me.rbx_User.Text = "User"
        Me.rbx_User.UseVisualStyleBackColor = True
        '
        'lbl_Country2
        '
        Me.lbl_Country2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country2.Location = New System.Drawing.Point(345, 196)
        Me.lbl_Country2.Name = "lbl_Country2"
        Me.lbl_Country2.Size = New System.Drawing.Size(181, 23)
        Me.lbl_Country2.TabIndex = 11
        Me.lbl_Country2.Text = "Country Name"
        Me.lbl_Country2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_Country
        '
        Me.Pic_Country.Location = New System.Drawing.Point(476, 223)
        Me.Pic_Country.Name = "Pic_Country"
        Me.Pic_Country.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country.TabIndex = 10
        Me.Pic_Country.TabStop = False
        '
        'lbl_PlayerName
        '
        Me.lbl_PlayerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName.Location = New System.Drawing.Point(321, 175)
        Me.lbl_PlayerName.Name = "lbl_PlayerName"
        Me.lbl_PlayerName.Size = New System.Drawing.Size(205, 23)
        Me.lbl_PlayerName.TabIndex = 9
        Me.lbl_PlayerName.Text = "Player Name"
        Me.lbl_PlayerName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbx_Skills
        '
        Me.gbx_Skills.Controls.Add(Me.bar_Warmup)
        Me.gbx_Skills.Controls.Add(Me.lbl_Warmup)
        Me.gbx_Skills.Controls.Add(Me.bar_NetShot)
        Me.gbx_Skills.Controls.Add(Me.lbl_Netshot)
        Me.gbx_Skills.Controls.Add(Me.bar_Consistency)
        Me.gbx_Skills.Controls.Add(Me.lbl_Consistency)
        Me.gbx_Skills.Controls.Add(Me.bar_Stamina)
        Me.gbx_Skills.Controls.Add(Me.lbl_Stamina)
        Me.gbx_Skills.Controls.Add(Me.bar_Serve)
        Me.gbx_Skills.Controls.Add(Me.lbl_Serve)
        Me.gbx_Skills.Controls.Add(Me.bar_Speed)
        Me.gbx_Skills.Controls.Add(Me.lbl_Speed)
        Me.gbx_Skills.Controls.Add(Me.lbl_Attacking)
        Me.gbx_Skills.Controls.Add(Me.lbl_defensive)
        Me.gbx_Skills.Controls.Add(Me.lbl_Type)
        Me.gbx_Skills.Controls.Add(Me.bar_Type)
        Me.gbx_Skills.Location = New System.Drawing.Point(24, 7)
        Me.gbx_Skills.Name = "gbx_Skills"
        Me.gbx_Skills.Size = New System.Drawing.Size(288, 302)
        Me.gbx_Skills.TabIndex = 8
        Me.gbx_Skills.TabStop = False
        Me.gbx_Skills.Text = "Set Skills"
        '
        'bar_Warmup
        '
        Me.bar_Warmup.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Warmup.BarColor = System.Drawing.Color.White
        Me.bar_Warmup.BarOrientation = GradientControls.Orientations.Horizontal
        Me.bar_Warmup.ControlCornerStyle = GradientControls.CornerStyles.Straight
        Me.bar_Warmup.Location = New System.Drawing.Point(17, 277)
        Me.bar_Warmup.Maximum = 100
        Me.bar_Warmup.MaximumValueSide = GradientControls.Poles.Left
        Me.bar_Warmup.Minimum = 0
        Me.bar_Warmup.Name = "bar_Warmup"
        Me.bar_Warmup.Size = New System.Drawing.Size(247, 10)
        Me.bar_Warmup.TabIndex = 16
        Me.bar_Warmup.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Warmup.TrackerColor = System.Drawing.Color.Pink
        Me.bar_Warmup.TrackerSize = 15
        Me.bar_Warmup.Value = 25
        '
        'lbl_Warmup
        '
        Me.lbl_Warmup.AutoSize = True
        Me.lbl_Warmup.Location = New System.Drawing.Point(18, 261)
        Me.lbl_Warmup.Name = "lbl_Warmup"
        Me.lbl_Warmup.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Warmup.TabIndex = 14
        Me.lbl_Warmup.Text = "Warm Up (Fast / Slow Start)"
        '
        'bar_NetShot
        '
        Me.bar_NetShot.BarBorderColor = System.Drawing.Color.Black
        Me.bar_NetShot.BarColor = System.Drawing.Color.White
        Me.bar_NetShot.BarOrientation = GradientControls.Orientations.Horizontal
        Me.bar_NetShot.ControlCornerStyle = GradientControls.CornerStyles.Straight
        Me.bar_NetShot.Location = New System.Drawing.Point(17, 238)
        Me.bar_NetShot.Maximum = 100
        Me.bar_NetShot.MaximumValueSide = GradientControls.Poles.Left
        Me.bar_NetShot.Minimum = 0
        Me.bar_NetShot.Name = "bar_NetShot"
        Me.bar_NetShot.Size = New System.Drawing.Size(247, 10)
        Me.bar_NetShot.TabIndex = 15
        Me.bar_NetShot.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_NetShot.TrackerColor = System.Drawing.Color.Yellow
        Me.bar_NetShot.TrackerSize = 15
        Me.bar_NetShot.Value = 25
        '
        'lbl_Netshot
        '
        Me.lbl_Netshot.AutoSize = True
        Me.lbl_Netshot.Location = New System.Drawing.Point(18, 222)
        Me.lbl_Netshot.Name = "lbl_Netshot"
        Me.lbl_Netshot.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Netshot.TabIndex = 12
        Me.lbl_Netshot.Text = "Netshot"
        '
        'bar_Consistency
        '
        Me.bar_Consistency.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Consistency.BarColor = System.Drawing.Color.White
        Me.bar_Consistency.BarOrientation = GradientControls.Orientations.Horizontal
        Me.bar_Consistency.ControlCornerStyle = GradientControls.CornerStyles.Straight
        Me.bar_Consistency.Location = New System.Drawing.Point(17, 198)
        Me.bar_Consistency.Maximum = 100
        Me.bar_Consistency.MaximumValueSide = GradientControls.Poles.Left
        Me.bar_Consistency.Minimum = 0
        Me.bar_Consistency.Name = "bar_Consistency"
        Me.bar_Consistency.Size = New System.Drawing.Size(247, 10)
        Me.bar_Consistency.TabIndex = 14
        Me.bar_Consistency.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Consistency.TrackerColor = System.Drawing.Color.MediumOrchid
        Me.bar_Consistency.TrackerSize = 15
        Me.bar_Consistency.Value = 25
        '
        'lbl_Consistency
        '
        Me.lbl_Consistency.AutoSize = True
        Me.lbl_Consistency.Location = New System.Drawing.Point(18, 182)
        Me.lbl_Consistency.Name = "lbl_Consistency"
        Me.lbl_Consistency.Size = New System.Drawing.Size(64, 13)
        Me.lbl_Consistency.TabIndex = 10
        Me.lbl_Consistency.Text = "Consistency"
        '
        'bar_Stamina
        '
        Me.bar_Stamina.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Stamina.BarColor = System.Drawing.Color.White
        Me.bar_Stamina.BarOrientation = GradientControls.Orientations.Horizontal
        Me.bar_Stamina.ControlCornerStyle = GradientControls.CornerStyles.Straight
        Me.bar_Stamina.Location = New System.Drawing.Point(17, 159)
        Me.bar_Stamina.Maximum = 100
        Me.bar_Stamina.MaximumValueSide = GradientControls.Poles.Left
        Me.bar_Stamina.Minimum = 0
        Me.bar_Stamina.Name = "bar_Stamina"
        Me.bar_Stamina.Size = New System.Drawing.Size(247, 10)
        Me.bar_Stamina.TabIndex = 13
        Me.bar_Stamina.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Stamina.TrackerColor = System.Drawing.Color.SandyBrown
        Me.bar_Stamina.TrackerSize = 15
        Me.bar_Stamina.Value = 25
        '
        'lbl_Stamina
        '
        Me.lbl_Stamina.AutoSize = True
        Me.lbl_Stamina.Location = New System.Drawing.Point(17, 144)
        Me.lbl_Stamina.Name = "lbl_Stamina"
        Me.lbl_Stamina.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Stamina.TabIndex = 8
        Me.lbl_Stamina.Text = "Stamina"
        '
        'bar_Serve
        '
        Me.bar_Serve.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Serve.BarColor = System.Drawing.Color.White
        Me.bar_Serve.BarOrientation = GradientControls.Orientations.Horizontal
        Me.bar_Serve.ControlCornerStyle = GradientControls.CornerStyles.Straight
        Me.bar_Serve.Location = New System.Drawing.Point(17, 120)
        Me.bar_Serve.Maximum = 100
        Me.bar_Serve.MaximumValueSide = GradientControls.Poles.Left
        Me.bar_Serve.Minimum = 0
        Me.bar_Serve.Name = "bar_Serve"
        Me.bar_Serve.Size = New System.Drawing.Size(247, 10)
        Me.bar_Serve.TabIndex = 12
        Me.bar_Serve.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Serve.TrackerColor = System.Drawing.Color.DeepSkyBlue
        Me.bar_Serve.TrackerSize = 15
        Me.bar_Serve.Value = 25
        '
        'lbl_Serve
        '
        Me.lbl_Serve.AutoSize = True
        Me.lbl_Serve.Location = New System.Drawing.Point(18, 104)
        Me.lbl_Serve.Name = "lbl_Serve"
        Me.lbl_Serve.Size = New System.Drawing.Size(35, 13)
        Me.lbl_Serve.TabIndex = 6
        Me.lbl_Serve.Text = "Serve"
        '
        'bar_Speed
        '
        Me.bar_Speed.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Speed.BarColor = System.Drawing.Color.White
        Me.bar_Speed.BarOrientation = GradientControls.Orientations.Horizontal
        Me.bar_Speed.ControlCornerStyle = GradientControls.CornerStyles.Straight
        Me.bar_Speed.Location = New System.Drawing.Point(17, 82)
        Me.bar_Speed.Maximum = 100
        Me.bar_Speed.MaximumValueSide = GradientControls.Poles.Left
        Me.bar_Speed.Minimum = 0
        Me.bar_Speed.Name = "bar_Speed"
        Me.bar_Speed.Size = New System.Drawing.Size(247, 10)
        Me.bar_Speed.TabIndex = 11
        Me.bar_Speed.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Speed.TrackerColor = System.Drawing.Color.Chartreuse
        Me.bar_Speed.TrackerSize = 15
        Me.bar_Speed.Value = 25
        '
        'lbl_Speed
        '
        Me.lbl_Speed.AutoSize = True
        Me.lbl_Speed.Location = New System.Drawing.Point(18, 66)
        Me.lbl_Speed.Name = "lbl_Speed"
        Me.lbl_Speed.Size = New System.Drawing.Size(38, 13)
        Me.lbl_Speed.TabIndex = 4
        Me.lbl_Speed.Text = "Speed"
        '
        'lbl_Attacking
        '
        Me.lbl_Attacking.AutoSize = True
        Me.lbl_Attacking.Location = New System.Drawing.Point(214, 42)
        Me.lbl_Attacking.Name = "lbl_Attacking"
        Me.lbl_Attacking.Size = New System.Drawing.Size(52, 13)
        Me.lbl_Attacking.TabIndex = 3
        Me.lbl_Attacking.Text = "Attacking"
        '
        'lbl_defensive
        '
        Me.lbl_defensive.AutoSize = True
        Me.lbl_defensive.Location = New System.Drawing.Point(14, 42)
        Me.lbl_defensive.Name = "lbl_defensive"
        Me.lbl_defensive.Size = New System.Drawing.Size(55, 13)
        Me.lbl_defensive.TabIndex = 2
        Me.lbl_defensive.Text = "Defensive"
        '
        'lbl_Type
        '
        Me.lbl_Type.AutoSize = True
        Me.lbl_Type.Location = New System.Drawing.Point(18, 16)
        Me.lbl_Type.Name = "lbl_Type"
        Me.lbl_Type.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Type.TabIndex = 1
        Me.lbl_Type.Text = "Type"
        '
        'bar_Type
        '
        Me.bar_Type.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Type.BarColor = System.Drawing.Color.White
        Me.bar_Type.BarOrientation = GradientControls.Orientations.Horizontal
        Me.bar_Type.ControlCornerStyle = GradientControls.CornerStyles.Straight
        Me.bar_Type.Location = New System.Drawing.Point(17, 32)
        Me.bar_Type.Maximum = 100
        Me.bar_Type.MaximumValueSide = GradientControls.Poles.Left
        Me.bar_Type.Minimum = 0
        Me.bar_Type.Name = "bar_Type"
        Me.bar_Type.Size = New System.Drawing.Size(247, 10)
        Me.bar_Type.TabIndex = 10
        Me.bar_Type.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Type.TrackerColor = System.Drawing.Color.Red
        Me.bar_Type.TrackerSize = 15
        Me.bar_Type.Value = 25
        '
        'but_Save
        '
        Me.but_Save.Location = New System.Drawing.Point(448, 312)
        Me.but_Save.Name = "but_Save"
        Me.but_Save.Size = New System.Drawing.Size(75, 23)
        Me.but_Save.TabIndex = 20
        Me.but_Save.Text = "Save"
        Me.but_Save.UseVisualStyleBackColor = True
        '
        'but_Back
        '
        Me.but_Back.Location = New System.Drawing.Point(367, 312)
        Me.but_Back.Name = "but_Back"
        Me.but_Back.Size = New System.Drawing.Size(75, 23)
        Me.but_Back.TabIndex = 19
        Me.but_Back.Text = "< Back"
        Me.but_Back.UseVisualStyleBackColor = True
        '
        'gbx_Picture2
        '
        Me.gbx_Picture2.Controls.Add(Me.Pic_Player2)
        Me.gbx_Picture2.Location = New System.Drawing.Point(378, 7)
        Me.gbx_Picture2.Name = "gbx_Picture2"
        Me.gbx_Picture2.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture2.TabIndex = 5
        Me.gbx_Picture2.TabStop = False
        '
        'Pic_Player2
        '
        Me.Pic_Player2.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player2.Name = "Pic_Player2"
        Me.Pic_Player2.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player2.TabIndex = 1
        Me.Pic_Player2.TabStop = False
        '
        'frmAddEditWS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 347)
        Me.Controls.Add(Me.Pnl_SelectPlayer)
        Me.Controls.Add(Me.pnl_SetSkills)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddEditWS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add / Edit Women Single"
        Me.gbx_Picture.ResumeLayout(False)
        CType(Me.Pic_Player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_SelectPlayer.ResumeLayout(False)
        Me.Pnl_SelectPlayer.PerformLayout()
        CType(Me.lst_EventsEntered, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_SetSkills.ResumeLayout(False)
        Me.gbx_Control.ResumeLayout(False)
        Me.gbx_Control.PerformLayout()
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Skills.ResumeLayout(False)
        Me.gbx_Skills.PerformLayout()
        Me.gbx_Picture2.ResumeLayout(False)
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Country As System.Windows.Forms.Label
    Friend WithEvents cbo_Country As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Player As System.Windows.Forms.Label
    Friend WithEvents lst_Player As System.Windows.Forms.ListBox
    Friend WithEvents gbx_Picture As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player As System.Windows.Forms.PictureBox
    Friend WithEvents Pnl_SelectPlayer As System.Windows.Forms.Panel
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_next As System.Windows.Forms.Button
    Friend WithEvents lbl_EventsEntered As System.Windows.Forms.Label
    Friend WithEvents tbi_MS As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnl_SetSkills As System.Windows.Forms.Panel
    Friend WithEvents but_Save As System.Windows.Forms.Button
    Friend WithEvents but_Back As System.Windows.Forms.Button
    Friend WithEvents gbx_Picture2 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName As System.Windows.Forms.Label
    Friend WithEvents gbx_Skills As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Country As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Type As System.Windows.Forms.Label
    Friend WithEvents bar_Type As GradientControls.ColorTrackBar
    Friend WithEvents lbl_defensive As System.Windows.Forms.Label
    Friend WithEvents lbl_Attacking As System.Windows.Forms.Label
    Friend WithEvents bar_Speed As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Speed As System.Windows.Forms.Label
    Friend WithEvents bar_Serve As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Serve As System.Windows.Forms.Label
    Friend WithEvents bar_Stamina As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Stamina As System.Windows.Forms.Label
    Friend WithEvents lbl_Country2 As System.Windows.Forms.Label
    Friend WithEvents bar_NetShot As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Netshot As System.Windows.Forms.Label
    Friend WithEvents bar_Consistency As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Consistency As System.Windows.Forms.Label
    Friend WithEvents bar_Warmup As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Warmup As System.Windows.Forms.Label
    Friend WithEvents gbx_Control As System.Windows.Forms.GroupBox
    Friend WithEvents rbx_System As System.Windows.Forms.RadioButton
    Friend WithEvents rbx_User As System.Windows.Forms.RadioButton
    Friend WithEvents lst_EventsEntered As System.Windows.Forms.DataGridView
    Friend WithEvents EventEnter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Partner As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
