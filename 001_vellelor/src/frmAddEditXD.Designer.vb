<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEditXD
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEditXD))
        Me.pnl_SelectPlayer = New System.Windows.Forms.Panel
        Me.lst_EventsEntered2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lst_EventsEntered1 = New System.Windows.Forms.DataGridView
        Me.EventEnter = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Partner = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbx_Picture2 = New System.Windows.Forms.GroupBox
        Me.Pic_Player2 = New System.Windows.Forms.PictureBox
        Me.gbx_Picture1 = New System.Windows.Forms.GroupBox
        Me.Pic_Player1 = New System.Windows.Forms.PictureBox
        Me.lst_Player2 = New System.Windows.Forms.ListBox
        Me.cbo_Country2 = New System.Windows.Forms.ComboBox
        Me.lbl_EventsEntered = New System.Windows.Forms.Label
        Me.but_Close = New System.Windows.Forms.Button
        Me.but_next = New System.Windows.Forms.Button
        Me.lst_Player1 = New System.Windows.Forms.ListBox
        Me.lbl_Player = New System.Windows.Forms.Label
        Me.cbo_Country1 = New System.Windows.Forms.ComboBox
        Me.lbl_Country = New System.Windows.Forms.Label
        Me.pnl_SetSkills = New System.Windows.Forms.Panel
        Me.lbl_Country2 = New System.Windows.Forms.Label
        Me.Pic_Country2 = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName2 = New System.Windows.Forms.Label
        Me.gbx_Picture4 = New System.Windows.Forms.GroupBox
        Me.Pic_Player4 = New System.Windows.Forms.PictureBox
        Me.gbx_Picture3 = New System.Windows.Forms.GroupBox
        Me.Pic_Player3 = New System.Windows.Forms.PictureBox
        Me.gbx_Control = New System.Windows.Forms.GroupBox
        Me.chk_end = New System.Windows.Forms.CheckBox
        Me.rbx_System = New System.Windows.Forms.RadioButton
        Me.rbx_User = New System.Windows.Forms.RadioButton
        Me.lbl_Country1 = New System.Windows.Forms.Label
        Me.Pic_Country1 = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName1 = New System.Windows.Forms.Label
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
        Me.pnl_SelectPlayer.SuspendLayout()
        CType(Me.lst_EventsEntered2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_EventsEntered1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture2.SuspendLayout()
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture1.SuspendLayout()
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_SetSkills.SuspendLayout()
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture4.SuspendLayout()
        CType(Me.Pic_Player4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture3.SuspendLayout()
        CType(Me.Pic_Player3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Control.SuspendLayout()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Skills.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_SelectPlayer
        '
        Me.pnl_SelectPlayer.Controls.Add(Me.lst_EventsEntered2)
        Me.pnl_SelectPlayer.Controls.Add(Me.lst_EventsEntered1)
        Me.pnl_SelectPlayer.Controls.Add(Me.gbx_Picture2)
        Me.pnl_SelectPlayer.Controls.Add(Me.gbx_Picture1)
        Me.pnl_SelectPlayer.Controls.Add(Me.lst_Player2)
        Me.pnl_SelectPlayer.Controls.Add(Me.cbo_Country2)
        Me.pnl_SelectPlayer.Controls.Add(Me.lbl_EventsEntered)
        Me.pnl_SelectPlayer.Controls.Add(Me.but_Close)
        Me.pnl_SelectPlayer.Controls.Add(Me.but_next)
        Me.pnl_SelectPlayer.Controls.Add(Me.lst_Player1)
        Me.pnl_SelectPlayer.Controls.Add(Me.lbl_Player)
        Me.pnl_SelectPlayer.Controls.Add(Me.cbo_Country1)
        Me.pnl_SelectPlayer.Controls.Add(Me.lbl_Country)
        Me.pnl_SelectPlayer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_SelectPlayer.Location = New System.Drawing.Point(0, 0)
        Me.pnl_SelectPlayer.Name = "pnl_SelectPlayer"
        Me.pnl_SelectPlayer.Size = New System.Drawing.Size(775, 384)
        Me.pnl_SelectPlayer.TabIndex = 0
        '
        'lst_EventsEntered2
        '
        Me.lst_EventsEntered2.AllowUserToAddRows = False
        Me.lst_EventsEntered2.AllowUserToDeleteRows = False
        Me.lst_EventsEntered2.AllowUserToResizeColumns = False
        Me.lst_EventsEntered2.AllowUserToResizeRows = False
        Me.lst_EventsEntered2.BackgroundColor = System.Drawing.Color.White
        Me.lst_EventsEntered2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_EventsEntered2.ColumnHeadersVisible = False
        Me.lst_EventsEntered2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.lst_EventsEntered2.Location = New System.Drawing.Point(357, 182)
        Me.lst_EventsEntered2.Name = "lst_EventsEntered2"
        Me.lst_EventsEntered2.RowHeadersWidth = 4
        Me.lst_EventsEntered2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_EventsEntered2.Size = New System.Drawing.Size(249, 122)
        Me.lst_EventsEntered2.TabIndex = 30
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Events"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Partner"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'lst_EventsEntered1
        '
        Me.lst_EventsEntered1.AllowUserToAddRows = False
        Me.lst_EventsEntered1.AllowUserToDeleteRows = False
        Me.lst_EventsEntered1.AllowUserToResizeColumns = False
        Me.lst_EventsEntered1.AllowUserToResizeRows = False
        Me.lst_EventsEntered1.BackgroundColor = System.Drawing.Color.White
        Me.lst_EventsEntered1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_EventsEntered1.ColumnHeadersVisible = False
        Me.lst_EventsEntered1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EventEnter, Me.Partner})
        Me.lst_EventsEntered1.Location = New System.Drawing.Point(95, 182)
        Me.lst_EventsEntered1.Name = "lst_EventsEntered1"
        Me.lst_EventsEntered1.RowHeadersWidth = 4
        Me.lst_EventsEntered1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_EventsEntered1.Size = New System.Drawing.Size(249, 122)
        Me.lst_EventsEntered1.TabIndex = 29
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
        'gbx_Picture2
        '
        Me.gbx_Picture2.Controls.Add(Me.Pic_Player2)
        Me.gbx_Picture2.Location = New System.Drawing.Point(618, 169)
        Me.gbx_Picture2.Name = "gbx_Picture2"
        Me.gbx_Picture2.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture2.TabIndex = 24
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
        'gbx_Picture1
        '
        Me.gbx_Picture1.Controls.Add(Me.Pic_Player1)
        Me.gbx_Picture1.Location = New System.Drawing.Point(618, 6)
        Me.gbx_Picture1.Name = "gbx_Picture1"
        Me.gbx_Picture1.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture1.TabIndex = 23
        Me.gbx_Picture1.TabStop = False
        '
        'Pic_Player1
        '
        Me.Pic_Player1.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player1.Name = "Pic_Player1"
        Me.Pic_Player1.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player1.TabIndex = 1
        Me.Pic_Player1.TabStop = False
        '
        'lst_Player2
        '
        Me.lst_Player2.FormattingEnabled = True
        Me.lst_Player2.Location = New System.Drawing.Point(357, 48)
        Me.lst_Player2.Name = "lst_Player2"
        Me.lst_Player2.ScrollAlwaysVisible = True
        Me.lst_Player2.Size = New System.Drawing.Size(249, 121)
        Me.lst_Player2.TabIndex = 21
        '
        'cbo_Country2
        '
        Me.cbo_Country2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Country2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Country2.FormattingEnabled = True
        Me.cbo_Country2.Location = New System.Drawing.Point(357, 15)
        Me.cbo_Country2.Name = "cbo_Country2"
        Me.cbo_Country2.Size = New System.Drawing.Size(249, 21)
        Me.cbo_Country2.TabIndex = 20
        '
        'lbl_EventsEntered
        '
        Me.lbl_EventsEntered.AutoSize = True
        Me.lbl_EventsEntered.Location = New System.Drawing.Point(13, 182)
        Me.lbl_EventsEntered.Name = "lbl_EventsEntered"
        Me.lbl_EventsEntered.Size = New System.Drawing.Size(80, 13)
        Me.lbl_EventsEntered.TabIndex = 18
        Me.lbl_EventsEntered.Text = "Events Entered"
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(688, 349)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(75, 23)
        Me.but_Close.TabIndex = 16
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_next
        '
        Me.but_next.Location = New System.Drawing.Point(607, 349)
        Me.but_next.Name = "but_next"
        Me.but_next.Size = New System.Drawing.Size(75, 23)
        Me.but_next.TabIndex = 15
        Me.but_next.Text = "Next >"
        Me.but_next.UseVisualStyleBackColor = True
        '
        'lst_Player1
        '
        Me.lst_Player1.FormattingEnabled = True
        Me.lst_Player1.Location = New System.Drawing.Point(95, 48)
        Me.lst_Player1.Name = "lst_Player1"
        Me.lst_Player1.ScrollAlwaysVisible = True
        Me.lst_Player1.Size = New System.Drawing.Size(249, 121)
        Me.lst_Player1.TabIndex = 13
        '
        'lbl_Player
        '
        Me.lbl_Player.AutoSize = True
        Me.lbl_Player.Location = New System.Drawing.Point(13, 48)
        Me.lbl_Player.Name = "lbl_Player"
        Me.lbl_Player.Size = New System.Drawing.Size(69, 13)
        Me.lbl_Player.TabIndex = 14
        Me.lbl_Player.Text = "Select Player"
        '
        'cbo_Country1
        '
        Me.cbo_Country1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Country1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Country1.FormattingEnabled = True
        Me.cbo_Country1.Location = New System.Drawing.Point(95, 15)
        Me.cbo_Country1.Name = "cbo_Country1"
        Me.cbo_Country1.Size = New System.Drawing.Size(249, 21)
        Me.cbo_Country1.TabIndex = 12
        '
        'lbl_Country
        '
        Me.lbl_Country.AutoSize = True
        Me.lbl_Country.Location = New System.Drawing.Point(13, 18)
        Me.lbl_Country.Name = "lbl_Country"
        Me.lbl_Country.Size = New System.Drawing.Size(76, 13)
        Me.lbl_Country.TabIndex = 11
        Me.lbl_Country.Text = "Select Country"
        '
        'pnl_SetSkills
        '
        Me.pnl_SetSkills.Controls.Add(Me.lbl_Country2)
        Me.pnl_SetSkills.Controls.Add(Me.Pic_Country2)
        Me.pnl_SetSkills.Controls.Add(Me.lbl_PlayerName2)
        Me.pnl_SetSkills.Controls.Add(Me.gbx_Picture4)
        Me.pnl_SetSkills.Controls.Add(Me.gbx_Picture3)
        Me.pnl_SetSkills.Controls.Add(Me.gbx_Control)
        Me.pnl_SetSkills.Controls.Add(Me.lbl_Country1)
        Me.pnl_SetSkills.Controls.Add(Me.Pic_Country1)
        Me.pnl_SetSkills.Controls.Add(Me.lbl_PlayerName1)
        Me.pnl_SetSkills.Controls.Add(Me.gbx_Skills)
        Me.pnl_SetSkills.Controls.Add(Me.but_Save)
        Me.pnl_SetSkills.Controls.Add(Me.but_Back)
        Me.pnl_SetSkills.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_SetSkills.Location = New System.Drawing.Point(0, 0)
        Me.pnl_SetSkills.Name = "pnl_SetSkills"
        Me.pnl_SetSkills.Size = New System.Drawing.Size(775, 384)
        Me.pnl_SetSkills.TabIndex = 1
        '
        'lbl_Country2
        '
        Me.lbl_Country2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country2.Location = New System.Drawing.Point(384, 200)
        Me.lbl_Country2.Name = "lbl_Country2"
        Me.lbl_Country2.Size = New System.Drawing.Size(219, 23)
        Me.lbl_Country2.TabIndex = 33
        Me.lbl_Country2.Text = "Country Name"
        Me.lbl_Country2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_Country2
        '
        Me.Pic_Country2.Location = New System.Drawing.Point(553, 227)
        Me.Pic_Country2.Name = "Pic_Country2"
        Me.Pic_Country2.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country2.TabIndex = 32
        Me.Pic_Country2.TabStop = False
        '
        'lbl_PlayerName2
        '
        Me.lbl_PlayerName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName2.Location = New System.Drawing.Point(390, 179)
        Me.lbl_PlayerName2.Name = "lbl_PlayerName2"
        Me.lbl_PlayerName2.Size = New System.Drawing.Size(213, 23)
        Me.lbl_PlayerName2.TabIndex = 31
        Me.lbl_PlayerName2.Text = "Player Name"
        Me.lbl_PlayerName2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbx_Picture4
        '
        Me.gbx_Picture4.Controls.Add(Me.Pic_Player4)
        Me.gbx_Picture4.Location = New System.Drawing.Point(618, 169)
        Me.gbx_Picture4.Name = "gbx_Picture4"
        Me.gbx_Picture4.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture4.TabIndex = 30
        Me.gbx_Picture4.TabStop = False
        '
        'Pic_Player4
        '
        Me.Pic_Player4.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player4.Name = "Pic_Player4"
        Me.Pic_Player4.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player4.TabIndex = 1
        Me.Pic_Player4.TabStop = False
        '
        'gbx_Picture3
        '
        Me.gbx_Picture3.Controls.Add(Me.Pic_Player3)
        Me.gbx_Picture3.Location = New System.Drawing.Point(618, 6)
        Me.gbx_Picture3.Name = "gbx_Picture3"
        Me.gbx_Picture3.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture3.TabIndex = 29
        Me.gbx_Picture3.TabStop = False
        '
        'Pic_Player3
        '
        Me.Pic_Player3.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player3.Name = "Pic_Player3"
        Me.Pic_Player3.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player3.TabIndex = 1
        Me.Pic_Player3.TabStop = False
        '
        'gbx_Control
        '
        Me.gbx_Control.Controls.Add(Me.chk_end)
        Me.gbx_Control.Controls.Add(Me.rbx_System)
        Me.gbx_Control.Controls.Add(Me.rbx_User)
        Me.gbx_Control.Location = New System.Drawing.Point(379, 261)
        Me.gbx_Control.Name = "gbx_Control"
        Me.gbx_Control.Size = New System.Drawing.Size(224, 72)
        Me.gbx_Control.TabIndex = 26
        Me.gbx_Control.TabStop = False
        Me.gbx_Control.Text = "Control"
        '
        'chk_end
        '
        Me.chk_end.AutoSize = True
        Me.chk_end.Location = New System.Drawing.Point(111, 21)
        Me.chk_end.Name = "chk_end"
        Me.chk_end.Size = New System.Drawing.Size(107, 17)
        Me.chk_end.TabIndex = 20
        Me.chk_end.Text = "End Parthnership"
        Me.chk_end.UseVisualStyleBackColor = True
        '
        'rbx_System
        '
        Me.rbx_System.AutoSize = True
        Me.rbx_System.Checked = True
        Me.rbx_System.Location = New System.Drawing.Point(14, 44)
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
        Me.rbx_User.Location = New System.Drawing.Point(14, 21)
        Me.rbx_User.Name = "rbx_User"
        Me.rbx_User.Size = New System.Drawing.Size(47, 17)
        Me.rbx_User.TabIndex = 17
        Me.rbx_User.Text = "User"
        Me.rbx_User.UseVisualStyleBackColor = True
        '
        'lbl_Country1
        '
        Me.lbl_Country1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country1.Location = New System.Drawing.Point(384, 36)
        Me.lbl_Country1.Name = "lbl_Country1"
        Me.lbl_Country1.Size = New System.Drawing.Size(219, 23)
        Me.lbl_Country1.TabIndex = 25
        Me.lbl_Country1.Text = "Country Name"
        Me.lbl_Country1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_Country1
        '
        Me.Pic_Country1.Location = New System.Drawing.Point(553, 63)
        Me.Pic_Country1.Name = "Pic_Country1"
        Me.Pic_Country1.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country1.TabIndex = 24
        Me.Pic_Country1.TabStop = False
        '
        'lbl_PlayerName1
        '
        Me.lbl_PlayerName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName1.Location = New System.Drawing.Point(387, 15)
        Me.lbl_PlayerName1.Name = "lbl_PlayerName1"
        Me.lbl_PlayerName1.Size = New System.Drawing.Size(216, 23)
        Me.lbl_PlayerName1.TabIndex = 23
        Me.lbl_PlayerName1.Text = "Player Name"
        Me.lbl_PlayerName1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.gbx_Skills.Location = New System.Drawing.Point(28, 12)
        Me.gbx_Skills.Name = "gbx_Skills"
        Me.gbx_Skills.Size = New System.Drawing.Size(333, 321)
        Me.gbx_Skills.TabIndex = 22
        Me.gbx_Skills.TabStop = False
        Me.gbx_Skills.Text = "Set Skills"
        '
        'bar_Warmup
        '
        Me.bar_Warmup.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Warmup.BarColor = System.Drawing.Color.White
        Me.bar_Warmup.BarOrientation = GradientControls.Orientations.Horizontal
        Me.bar_Warmup.ControlCornerStyle = GradientControls.CornerStyles.Square
        Me.bar_Warmup.Location = New System.Drawing.Point(17, 288)
        Me.bar_Warmup.Maximum = 100
        Me.bar_Warmup.MaximumValueSide = GradientControls.Poles.High
        Me.bar_Warmup.Minimum = 0
        Me.bar_Warmup.Name = "bar_Warmup"
        Me.bar_Warmup.Size = New System.Drawing.Size(299, 10)
        Me.bar_Warmup.TabIndex = 16
        Me.bar_Warmup.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Warmup.TrackerColor = System.Drawing.Color.Pink
        Me.bar_Warmup.TrackerSize = 15
        Me.bar_Warmup.Value = 25
        '
        'lbl_Warmup
        '
        Me.lbl_Warmup.AutoSize = True
        Me.lbl_Warmup.Location = New System.Drawing.Point(18, 272)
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
        Me.bar_NetShot.ControlCornerStyle = GradientControls.CornerStyles.Square
        Me.bar_NetShot.Location = New System.Drawing.Point(17, 249)
        Me.bar_NetShot.Maximum = 100
        Me.bar_NetShot.MaximumValueSide = GradientControls.Poles.High
        Me.bar_NetShot.Minimum = 0
        Me.bar_NetShot.Name = "bar_NetShot"
        Me.bar_NetShot.Size = New System.Drawing.Size(299, 10)
        Me.bar_NetShot.TabIndex = 15
        Me.bar_NetShot.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_NetShot.TrackerColor = System.Drawing.Color.Yellow
        Me.bar_NetShot.TrackerSize = 15
        Me.bar_NetShot.Value = 25
        '
        'lbl_Netshot
        '
        Me.lbl_Netshot.AutoSize = True
        Me.lbl_Netshot.Location = New System.Drawing.Point(18, 233)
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
        Me.bar_Consistency.ControlCornerStyle = GradientControls.CornerStyles.Square
        Me.bar_Consistency.Location = New System.Drawing.Point(17, 209)
        Me.bar_Consistency.Maximum = 100
        Me.bar_Consistency.MaximumValueSide = GradientControls.Poles.High
        Me.bar_Consistency.Minimum = 0
        Me.bar_Consistency.Name = "bar_Consistency"
        Me.bar_Consistency.Size = New System.Drawing.Size(299, 10)
        Me.bar_Consistency.TabIndex = 14
        Me.bar_Consistency.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Consistency.TrackerColor = System.Drawing.Color.MediumOrchid
        Me.bar_Consistency.TrackerSize = 15
        Me.bar_Consistency.Value = 25
        '
        'lbl_Consistency
        '
        Me.lbl_Consistency.AutoSize = True
        Me.lbl_Consistency.Location = New System.Drawing.Point(18, 193)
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
        Me.bar_Stamina.ControlCornerStyle = GradientControls.CornerStyles.Square
        Me.bar_Stamina.Location = New System.Drawing.Point(17, 170)
        Me.bar_Stamina.Maximum = 100
        Me.bar_Stamina.MaximumValueSide = GradientControls.Poles.High
        Me.bar_Stamina.Minimum = 0
        Me.bar_Stamina.Name = "bar_Stamina"
        Me.bar_Stamina.Size = New System.Drawing.Size(299, 10)
        Me.bar_Stamina.TabIndex = 13
        Me.bar_Stamina.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Stamina.TrackerColor = System.Drawing.Color.SandyBrown
        Me.bar_Stamina.TrackerSize = 15
        Me.bar_Stamina.Value = 25
        '
        'lbl_Stamina
        '
        Me.lbl_Stamina.AutoSize = True
        Me.lbl_Stamina.Location = New System.Drawing.Point(17, 155)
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
        Me.bar_Serve.ControlCornerStyle = GradientControls.CornerStyles.Square
        Me.bar_Serve.Location = New System.Drawing.Point(17, 131)
        Me.bar_Serve.Maximum = 100
        Me.bar_Serve.MaximumValueSide = GradientControls.Poles.High
        Me.bar_Serve.Minimum = 0
        Me.bar_Serve.Name = "bar_Serve"
        Me.bar_Serve.Size = New System.Drawing.Size(299, 10)
        Me.bar_Serve.TabIndex = 12
        Me.bar_Serve.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Serve.TrackerColor = System.Drawing.Color.DeepSkyBlue
        Me.bar_Serve.TrackerSize = 15
        Me.bar_Serve.Value = 25
        '
        'lbl_Serve
        '
        Me.lbl_Serve.AutoSize = True
        Me.lbl_Serve.Location = New System.Drawing.Point(18, 115)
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
        Me.bar_Speed.ControlCornerStyle = GradientControls.CornerStyles.Square
        Me.bar_Speed.Location = New System.Drawing.Point(17, 93)
        Me.bar_Speed.Maximum = 100
        Me.bar_Speed.MaximumValueSide = GradientControls.Poles.High
        Me.bar_Speed.Minimum = 0
        Me.bar_Speed.Name = "bar_Speed"
        Me.bar_Speed.Size = New System.Drawing.Size(299, 10)
        Me.bar_Speed.TabIndex = 11
        Me.bar_Speed.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Speed.TrackerColor = System.Drawing.Color.Chartreuse
        Me.bar_Speed.TrackerSize = 15
        Me.bar_Speed.Value = 25
        '
        'lbl_Speed
        '
        Me.lbl_Speed.AutoSize = True
        Me.lbl_Speed.Location = New System.Drawing.Point(18, 77)
        Me.lbl_Speed.Name = "lbl_Speed"
        Me.lbl_Speed.Size = New System.Drawing.Size(38, 13)
        Me.lbl_Speed.TabIndex = 4
        Me.lbl_Speed.Text = "Speed"
        '
        'lbl_Attacking
        '
        Me.lbl_Attacking.AutoSize = True
        Me.lbl_Attacking.Location = New System.Drawing.Point(266, 49)
        Me.lbl_Attacking.Name = "lbl_Attacking"
        Me.lbl_Attacking.Size = New System.Drawing.Size(52, 13)
        Me.lbl_Attacking.TabIndex = 3
        Me.lbl_Attacking.Text = "Attacking"
        '
        'lbl_defensive
        '
        Me.lbl_defensive.AutoSize = True
        Me.lbl_defensive.Location = New System.Drawing.Point(14, 49)
        Me.lbl_defensive.Name = "lbl_defensive"
        Me.lbl_defensive.Size = New System.Drawing.Size(55, 13)
        Me.lbl_defensive.TabIndex = 2
        Me.lbl_defensive.Text = "Defensive"
        '
        'lbl_Type
        '
        Me.lbl_Type.AutoSize = True
        Me.lbl_Type.Location = New System.Drawing.Point(18, 23)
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
        Me.bar_Type.ControlCornerStyle = GradientControls.CornerStyles.Square
        Me.bar_Type.Location = New System.Drawing.Point(17, 39)
        Me.bar_Type.Maximum = 100
        Me.bar_Type.MaximumValueSide = GradientControls.Poles.High
        Me.bar_Type.Minimum = 0
        Me.bar_Type.Name = "bar_Type"
        Me.bar_Type.Size = New System.Drawing.Size(299, 10)
        Me.bar_Type.TabIndex = 10
        Me.bar_Type.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Type.TrackerColor = System.Drawing.Color.Red
        Me.bar_Type.TrackerSize = 15
        Me.bar_Type.Value = 25
        '
        'but_Save
        '
        Me.but_Save.Location = New System.Drawing.Point(688, 349)
        Me.but_Save.Name = "but_Save"
        Me.but_Save.Size = New System.Drawing.Size(75, 23)
        Me.but_Save.TabIndex = 28
        Me.but_Save.Text = "Save"
        Me.but_Save.UseVisualStyleBackColor = True
        '
        'but_Back
        '
        Me.but_Back.Location = New System.Drawing.Point(607, 349)
        Me.but_Back.Name = "but_Back"
        Me.but_Back.Size = New System.Drawing.Size(75, 23)
        Me.but_Back.TabIndex = 27
        Me.but_Back.Text = "< Back"
        Me.but_Back.UseVisualStyleBackColor = True
        '
        'frmAddEditXD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 384)
        Me.Controls.Add(Me.pnl_SelectPlayer)
        Me.Controls.Add(Me.pnl_SetSkills)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddEditXD"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add / Edit Mix Double"
        Me.pnl_SelectPlayer.ResumeLayout(False)
        Me.pnl_SelectPlayer.PerformLayout()
        CType(Me.lst_EventsEntered2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_EventsEntered1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture2.ResumeLayout(False)
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture1.ResumeLayout(False)
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_SetSkills.ResumeLayout(False)
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture4.ResumeLayout(False)
        CType(Me.Pic_Player4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture3.ResumeLayout(False)
        CType(Me.Pic_Player3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Control.ResumeLayout(False)
        Me.gbx_Control.PerformLayout()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Skills.ResumeLayout(False)
        Me.gbx_Skills.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnl_SelectPlayer As System.Windows.Forms.Panel
    Friend WithEvents lbl_EventsEntered As System.Windows.Forms.Label
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_next As System.Windows.Forms.Button
    Friend WithEvents lst_Player1 As System.Windows.Forms.ListBox
    Friend WithEvents lbl_Player As System.Windows.Forms.Label
    Friend WithEvents cbo_Country1 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Country As System.Windows.Forms.Label
    Friend WithEvents lst_Player2 As System.Windows.Forms.ListBox
    Friend WithEvents cbo_Country2 As System.Windows.Forms.ComboBox
    Friend WithEvents pnl_SetSkills As System.Windows.Forms.Panel
    Friend WithEvents gbx_Control As System.Windows.Forms.GroupBox
    Friend WithEvents rbx_System As System.Windows.Forms.RadioButton
    Friend WithEvents rbx_User As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Country1 As System.Windows.Forms.Label
    Friend WithEvents Pic_Country1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName1 As System.Windows.Forms.Label
    Friend WithEvents gbx_Skills As System.Windows.Forms.GroupBox
    Friend WithEvents bar_Warmup As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Warmup As System.Windows.Forms.Label
    Friend WithEvents bar_NetShot As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Netshot As System.Windows.Forms.Label
    Friend WithEvents bar_Consistency As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Consistency As System.Windows.Forms.Label
    Friend WithEvents bar_Stamina As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Stamina As System.Windows.Forms.Label
    Friend WithEvents bar_Serve As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Serve As System.Windows.Forms.Label
    Friend WithEvents bar_Speed As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Speed As System.Windows.Forms.Label
    Friend WithEvents lbl_Attacking As System.Windows.Forms.Label
    Friend WithEvents lbl_defensive As System.Windows.Forms.Label
    Friend WithEvents lbl_Type As System.Windows.Forms.Label
    Friend WithEvents bar_Type As GradientControls.ColorTrackBar
    Friend WithEvents but_Save As System.Windows.Forms.Button
    Friend WithEvents but_Back As System.Windows.Forms.Button
    Friend WithEvents gbx_Picture1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player1 As System.Windows.Forms.PictureBox
    Friend WithEvents gbx_Picture3 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player3 As System.Windows.Forms.PictureBox
    Friend WithEvents gbx_Picture2 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player2 As System.Windows.Forms.PictureBox
    Friend WithEvents gbx_Picture4 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Country2 As System.Windows.Forms.Label
    Friend WithEvents Pic_Country2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName2 As System.Windows.Forms.Label
    Friend WithEvents chk_end As System.Windows.Forms.CheckBox
    Friend WithEvents lst_EventsEntered2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lst_EventsEntered1 As System.Windows.Forms.DataGridView
    Friend WithEvents EventEnter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Partner As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
