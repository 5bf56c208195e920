Partial Class frmLiveSingle
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLiveSingle))
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbx_Picture1 = New System.Windows.Forms.GroupBox()
        Me.Pic_Player1 = New System.Windows.Forms.PictureBox()
        Me.lbl_CurrentRanking1 = New System.Windows.Forms.Label()
        Me.lbl_Country1 = New System.Windows.Forms.Label()
        Me.Pic_Country1 = New System.Windows.Forms.PictureBox()
        Me.lbl_PlayerName1 = New System.Windows.Forms.Label()
        Me.lbl_CurrentRanking2 = New System.Windows.Forms.Label()
        Me.lbl_Country2 = New System.Windows.Forms.Label()
        Me.Pic_Country2 = New System.Windows.Forms.PictureBox()
        Me.lbl_PlayerName2 = New System.Windows.Forms.Label()
        Me.gbx_Picture2 = New System.Windows.Forms.GroupBox()
        Me.Pic_Player2 = New System.Windows.Forms.PictureBox()
        Me.lst_score = New System.Windows.Forms.DataGridView()
        Me.c1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel_ScoreBoard = New DevComponents.DotNetBar.TabControlPanel()
        Me.lbl_Statistics = New System.Windows.Forms.Label()
        Me.lbl_StrategyRate2 = New System.Windows.Forms.Label()
        Me.lbl_StrategyRate1 = New System.Windows.Forms.Label()
        Me.lbl_Strategy = New System.Windows.Forms.Label()
        Me.lbl_Energy2 = New System.Windows.Forms.Label()
        Me.lbl_Energy1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_Energy = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_ServiceError2 = New System.Windows.Forms.Label()
        Me.lbl_serviceError1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_ServiceError = New System.Windows.Forms.Label()
        Me.lbl_UnforcedError2 = New System.Windows.Forms.Label()
        Me.lbl_UnforcedError1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_UnforcedError = New System.Windows.Forms.Label()
        Me.lbl_OtherWin2 = New System.Windows.Forms.Label()
        Me.lbl_OtherWin1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_Other = New System.Windows.Forms.Label()
        Me.lbl_ClearWin2 = New System.Windows.Forms.Label()
        Me.lbl_ClearWin1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_Clear = New System.Windows.Forms.Label()
        Me.lbl_NetWin2 = New System.Windows.Forms.Label()
        Me.lbl_NetWin1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_Net = New System.Windows.Forms.Label()
        Me.lbl_SmashWin2 = New System.Windows.Forms.Label()
        Me.lbl_SmashWin1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_Smash = New System.Windows.Forms.Label()
        Me.ln01 = New System.Windows.Forms.Label()
        Me.TabItem_ScoreBoard = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_GamePlan = New DevComponents.DotNetBar.TabControlPanel()
        Me.lbl_PickName = New System.Windows.Forms.Label()
        Me.lbl_Note = New System.Windows.Forms.Label()
        Me.lbl_Strategy3 = New System.Windows.Forms.Label()
        Me.chk_strategy3 = New System.Windows.Forms.CheckBox()
        Me.lbl_Strategy2 = New System.Windows.Forms.Label()
        Me.chk_strategy2 = New System.Windows.Forms.CheckBox()
        Me.lbl_Strategy1 = New System.Windows.Forms.Label()
        Me.chk_strategy1 = New System.Windows.Forms.CheckBox()
        Me.TabItem_GamePlan = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Skill = New DevComponents.DotNetBar.TabControlPanel()
        Me.gbx_Skills2 = New System.Windows.Forms.GroupBox()
        Me.bar_Warmup2 = New GradientControls.ColorTrackBar()
        Me.lbl_Warmup2 = New System.Windows.Forms.Label()
        Me.bar_NetShot2 = New GradientControls.ColorTrackBar()
        Me.lbl_Netshot2 = New System.Windows.Forms.Label()
        Me.bar_Consistency2 = New GradientControls.ColorTrackBar()
        Me.lbl_Consistency2 = New System.Windows.Forms.Label()
        Me.bar_Stamina2 = New GradientControls.ColorTrackBar()
        Me.lbl_Stamina2 = New System.Windows.Forms.Label()
        Me.bar_Serve2 = New GradientControls.ColorTrackBar()
        Me.lbl_Serve2 = New System.Windows.Forms.Label()
        Me.bar_Speed2 = New GradientControls.ColorTrackBar()
        Me.lbl_Speed2 = New System.Windows.Forms.Label()
        Me.lbl_Attacking2 = New System.Windows.Forms.Label()
        Me.lbl_defensive2 = New System.Windows.Forms.Label()
        Me.lbl_Type2 = New System.Windows.Forms.Label()
        Me.bar_Type2 = New GradientControls.ColorTrackBar()
        Me.gbx_Skills1 = New System.Windows.Forms.GroupBox()
        Me.bar_Warmup1 = New GradientControls.ColorTrackBar()
        Me.lbl_Warmup1 = New System.Windows.Forms.Label()
        Me.bar_NetShot1 = New GradientControls.ColorTrackBar()
        Me.lbl_Netshot1 = New System.Windows.Forms.Label()
        Me.bar_Consistency1 = New GradientControls.ColorTrackBar()
        Me.lbl_Consistency1 = New System.Windows.Forms.Label()
        Me.bar_Stamina1 = New GradientControls.ColorTrackBar()
        Me.lbl_Stamina1 = New System.Windows.Forms.Label()
        Me.bar_Serve1 = New GradientControls.ColorTrackBar()
        Me.lbl_Serve1 = New System.Windows.Forms.Label()
        Me.bar_Speed1 = New GradientControls.ColorTrackBar()
        Me.lbl_Speed1 = New System.Windows.Forms.Label()
        Me.lbl_Attacking1 = New System.Windows.Forms.Label()
        Me.lbl_defensive1 = New System.Windows.Forms.Label()
        Me.lbl_Type1 = New System.Windows.Forms.Label()
        Me.bar_Type1 = New GradientControls.ColorTrackBar()
        Me.TabItem_Skill = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Head = New DevComponents.DotNetBar.TabControlPanel()
        Me.lst_MatchResults = New System.Windows.Forms.DataGridView()
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tournament = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Round = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.score12a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flag1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Player1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fillin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabItem_Head = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.but_Close = New System.Windows.Forms.Button()
        Me.but_Start = New System.Windows.Forms.Button()
        Me.lbl_Score1 = New System.Windows.Forms.Label()
        Me.lbl_Score2 = New System.Windows.Forms.Label()
        Me.lbl_game1a = New System.Windows.Forms.Label()
        Me.lbl_game1b = New System.Windows.Forms.Label()
        Me.lbl_game1c = New System.Windows.Forms.Label()
        Me.lbl_game2a = New System.Windows.Forms.Label()
        Me.lbl_game2b = New System.Windows.Forms.Label()
        Me.lbl_game2c = New System.Windows.Forms.Label()
        Me.lbl_Interval = New System.Windows.Forms.Label()
        Me.gbx_Picture1.SuspendLayout()
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture2.SuspendLayout()
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_score, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel_ScoreBoard.SuspendLayout()
        Me.TabControlPanel_GamePlan.SuspendLayout()
        Me.TabControlPanel_Skill.SuspendLayout()
        Me.gbx_Skills2.SuspendLayout()
        Me.gbx_Skills1.SuspendLayout()
        Me.TabControlPanel_Head.SuspendLayout()
        CType(Me.lst_MatchResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'gbx_Picture1
        Me.gbx_Picture1.Controls.Add(Me.Pic_Player1)
        Me.gbx_Picture1.Location = New System.Drawing.Point(2, 2)
        Me.gbx_Picture1.Name = "gbx_Picture1"
        Me.gbx_Picture1.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture1.TabIndex = 12
        Me.gbx_Picture1.TabStop = False
        'Pic_Player1
        Me.Pic_Player1.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player1.Name = "Pic_Player1"
        Me.Pic_Player1.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player1.TabIndex = 1
        Me.Pic_Player1.TabStop = False
        'lbl_CurrentRanking1
        Me.lbl_CurrentRanking1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_CurrentRanking1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_CurrentRanking1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_CurrentRanking1.Location = New System.Drawing.Point(150, 75)
        Me.lbl_CurrentRanking1.Name = "lbl_CurrentRanking1"
        Me.lbl_CurrentRanking1.Size = New System.Drawing.Size(158, 18)
        Me.lbl_CurrentRanking1.TabIndex = 23
        Me.lbl_CurrentRanking1.Text = "Current Ranking : 3"
        Me.lbl_CurrentRanking1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl_Country1
        Me.lbl_Country1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country1.Location = New System.Drawing.Point(150, 57)
        Me.lbl_Country1.Name = "lbl_Country1"
        Me.lbl_Country1.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country1.TabIndex = 22
        Me.lbl_Country1.Text = "Country Name"
        Me.lbl_Country1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Pic_Country1
        Me.Pic_Country1.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country1.Location = New System.Drawing.Point(153, 12)
        Me.Pic_Country1.Name = "Pic_Country1"
        Me.Pic_Country1.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country1.TabIndex = 21
        Me.Pic_Country1.TabStop = False
        'lbl_PlayerName1
        Me.lbl_PlayerName1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName1.Location = New System.Drawing.Point(150, 41)
        Me.lbl_PlayerName1.Name = "lbl_PlayerName1"
        Me.lbl_PlayerName1.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName1.TabIndex = 20
        Me.lbl_PlayerName1.Text = "Player Name"
        Me.lbl_PlayerName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl_CurrentRanking2
        Me.lbl_CurrentRanking2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_CurrentRanking2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_CurrentRanking2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_CurrentRanking2.Location = New System.Drawing.Point(365, 75)
        Me.lbl_CurrentRanking2.Name = "lbl_CurrentRanking2"
        Me.lbl_CurrentRanking2.Size = New System.Drawing.Size(158, 18)
        Me.lbl_CurrentRanking2.TabIndex = 28
        Me.lbl_CurrentRanking2.Text = "Current Ranking : 3"
        Me.lbl_CurrentRanking2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lbl_Country2
        Me.lbl_Country2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country2.Location = New System.Drawing.Point(342, 57)
        Me.lbl_Country2.Name = "lbl_Country2"
        Me.lbl_Country2.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country2.TabIndex = 27
        Me.lbl_Country2.Text = "Country Name"
        Me.lbl_Country2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Pic_Country2
        Me.Pic_Country2.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country2.Location = New System.Drawing.Point(473, 12)
        Me.Pic_Country2.Name = "Pic_Country2"
        Me.Pic_Country2.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country2.TabIndex = 26
        Me.Pic_Country2.TabStop = False
        'lbl_PlayerName2
        Me.lbl_PlayerName2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName2.Location = New System.Drawing.Point(318, 41)
        Me.lbl_PlayerName2.Name = "lbl_PlayerName2"
        Me.lbl_PlayerName2.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName2.TabIndex = 25
        Me.lbl_PlayerName2.Text = "Player Name"
        Me.lbl_PlayerName2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'gbx_Picture2
        Me.gbx_Picture2.Controls.Add(Me.Pic_Player2)
        Me.gbx_Picture2.Location = New System.Drawing.Point(526, 2)
        Me.gbx_Picture2.Name = "gbx_Picture2"
        Me.gbx_Picture2.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture2.TabIndex = 24
        Me.gbx_Picture2.TabStop = False
        'Pic_Player2
        Me.Pic_Player2.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player2.Name = "Pic_Player2"
        Me.Pic_Player2.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player2.TabIndex = 1
        Me.Pic_Player2.TabStop = False
        'lst_score
        Me.lst_score.AllowUserToAddRows = False
        Me.lst_score.AllowUserToDeleteRows = False
        Me.lst_score.AllowUserToResizeColumns = False
        Me.lst_score.AllowUserToResizeRows = False
        Me.lst_score.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.lst_score.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_score.ColumnHeadersVisible = False
        Me.lst_score.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.c1})
        Me.lst_score.Location = New System.Drawing.Point(2, 172)
        Me.lst_score.Name = "lst_score"
        Me.lst_score.ReadOnly = True
        Me.lst_score.RowHeadersWidth = 4
        Me.lst_score.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_score.Size = New System.Drawing.Size(669, 62)
        Me.lst_score.TabIndex = 29
        'c1
        Me.c1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.c1.HeaderText = ""
        Me.c1.Name = "c1"
        Me.c1.ReadOnly = True
        Me.c1.Width = 25
        'TabControl1
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel_Head)
        Me.TabControl1.Controls.Add(Me.TabControlPanel_Skill)
        Me.TabControl1.Controls.Add(Me.TabControlPanel_ScoreBoard)
        Me.TabControl1.Controls.Add(Me.TabControlPanel_GamePlan)
        Me.TabControl1.Location = New System.Drawing.Point(2, 240)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(669, 290)
        Me.TabControl1.Style = CType(2, DevComponents.DotNetBar.eTabStripStyle)
        Me.TabControl1.TabAlignment = CType(3, DevComponents.DotNetBar.eTabStripAlignment)
        Me.TabControl1.TabIndex = 30
        Me.TabControl1.TabLayoutType = CType(1, DevComponents.DotNetBar.eTabLayoutType)
        Me.TabControl1.Tabs.Add(Me.TabItem_GamePlan)
        Me.TabControl1.Tabs.Add(Me.TabItem_ScoreBoard)
        Me.TabControl1.Tabs.Add(Me.TabItem_Skill)
        Me.TabControl1.Tabs.Add(Me.TabItem_Head)
        'TabControlPanel_ScoreBoard
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_Statistics)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_StrategyRate2)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_StrategyRate1)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_Strategy)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_Energy2)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_Energy1)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.Label7)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_Energy)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.Label5)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_ServiceError2)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_serviceError1)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.Label8)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_ServiceError)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_UnforcedError2)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_UnforcedError1)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.Label6)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_UnforcedError)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_OtherWin2)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_OtherWin1)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.Label4)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_Other)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_ClearWin2)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_ClearWin1)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.Label3)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_Clear)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_NetWin2)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_NetWin1)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.Label1)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_Net)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_SmashWin2)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_SmashWin1)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.Label2)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.lbl_Smash)
        Me.TabControlPanel_ScoreBoard.Controls.Add(Me.ln01)
        Me.TabControlPanel_ScoreBoard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_ScoreBoard.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPanel_ScoreBoard.Name = "TabControlPanel_ScoreBoard"
        Me.TabControlPanel_ScoreBoard.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_ScoreBoard.Size = New System.Drawing.Size(669, 265)
        Me.TabControlPanel_ScoreBoard.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel_ScoreBoard.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel_ScoreBoard.Style.Border = CType(1, DevComponents.DotNetBar.eBorderType)
        Me.TabControlPanel_ScoreBoard.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_ScoreBoard.Style.BorderSide = CType(7, DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_ScoreBoard.Style.GradientAngle = -90
        Me.TabControlPanel_ScoreBoard.TabIndex = 2
        Me.TabControlPanel_ScoreBoard.TabItem = Me.TabItem_ScoreBoard
        Me.TabControlPanel_ScoreBoard.UseCustomStyle = True
        'lbl_Statistics
        Me.lbl_Statistics.AutoSize = True
        Me.lbl_Statistics.BackColor = System.Drawing.Color.White
        Me.lbl_Statistics.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Statistics.Location = New System.Drawing.Point(297, 8)
        Me.lbl_Statistics.Name = "lbl_Statistics"
        Me.lbl_Statistics.Size = New System.Drawing.Size(71, 16)
        Me.lbl_Statistics.TabIndex = 86
        Me.lbl_Statistics.Text = "Statistics"
        'lbl_StrategyRate2
        Me.lbl_StrategyRate2.BackColor = System.Drawing.Color.White
        Me.lbl_StrategyRate2.Location = New System.Drawing.Point(611, 181)
        Me.lbl_StrategyRate2.Name = "lbl_StrategyRate2"
        Me.lbl_StrategyRate2.Size = New System.Drawing.Size(42, 13)
        Me.lbl_StrategyRate2.TabIndex = 85
        Me.lbl_StrategyRate2.Text = "0"
        Me.lbl_StrategyRate2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lbl_StrategyRate1
        Me.lbl_StrategyRate1.BackColor = System.Drawing.Color.White
        Me.lbl_StrategyRate1.Location = New System.Drawing.Point(15, 181)
        Me.lbl_StrategyRate1.Name = "lbl_StrategyRate1"
        Me.lbl_StrategyRate1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_StrategyRate1.TabIndex = 84
        Me.lbl_StrategyRate1.Text = "0"
        'lbl_Strategy
        Me.lbl_Strategy.AutoSize = True
        Me.lbl_Strategy.BackColor = System.Drawing.Color.White
        Me.lbl_Strategy.Location = New System.Drawing.Point(310, 181)
        Me.lbl_Strategy.Name = "lbl_Strategy"
        Me.lbl_Strategy.Size = New System.Drawing.Size(46, 13)
        Me.lbl_Strategy.TabIndex = 83
        Me.lbl_Strategy.Text = "Strategy"
        'lbl_Energy2
        Me.lbl_Energy2.BackColor = System.Drawing.Color.White
        Me.lbl_Energy2.Location = New System.Drawing.Point(607, 160)
        Me.lbl_Energy2.Name = "lbl_Energy2"
        Me.lbl_Energy2.Size = New System.Drawing.Size(46, 13)
        Me.lbl_Energy2.TabIndex = 82
        Me.lbl_Energy2.Text = "100%"
        Me.lbl_Energy2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lbl_Energy1
        Me.lbl_Energy1.BackColor = System.Drawing.Color.White
        Me.lbl_Energy1.Location = New System.Drawing.Point(15, 160)
        Me.lbl_Energy1.Name = "lbl_Energy1"
        Me.lbl_Energy1.Size = New System.Drawing.Size(43, 13)
        Me.lbl_Energy1.TabIndex = 81
        Me.lbl_Energy1.Text = "100%"
        'Label7
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(9, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(650, 1)
        Me.Label7.TabIndex = 80
        'lbl_Energy
        Me.lbl_Energy.AutoSize = True
        Me.lbl_Energy.BackColor = System.Drawing.Color.White
        Me.lbl_Energy.Location = New System.Drawing.Point(313, 160)
        Me.lbl_Energy.Name = "lbl_Energy"
        Me.lbl_Energy.Size = New System.Drawing.Size(40, 13)
        Me.lbl_Energy.TabIndex = 79
        Me.lbl_Energy.Text = "Energy"
        'Label5
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(9, 199)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(650, 1)
        Me.Label5.TabIndex = 78
        'lbl_ServiceError2
        Me.lbl_ServiceError2.BackColor = System.Drawing.Color.White
        Me.lbl_ServiceError2.Location = New System.Drawing.Point(620, 138)
        Me.lbl_ServiceError2.Name = "lbl_ServiceError2"
        Me.lbl_ServiceError2.Size = New System.Drawing.Size(33, 13)
        Me.lbl_ServiceError2.TabIndex = 77
        Me.lbl_ServiceError2.Text = "0"
        Me.lbl_ServiceError2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lbl_serviceError1
        Me.lbl_serviceError1.BackColor = System.Drawing.Color.White
        Me.lbl_serviceError1.Location = New System.Drawing.Point(15, 138)
        Me.lbl_serviceError1.Name = "lbl_serviceError1"
        Me.lbl_serviceError1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_serviceError1.TabIndex = 76
        Me.lbl_serviceError1.Text = "0"
        'Label8
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(9, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(650, 1)
        Me.Label8.TabIndex = 75
        'lbl_ServiceError
        Me.lbl_ServiceError.AutoSize = True
        Me.lbl_ServiceError.BackColor = System.Drawing.Color.White
        Me.lbl_ServiceError.Location = New System.Drawing.Point(297, 138)
        Me.lbl_ServiceError.Name = "lbl_ServiceError"
        Me.lbl_ServiceError.Size = New System.Drawing.Size(73, 13)
        Me.lbl_ServiceError.TabIndex = 74
        Me.lbl_ServiceError.Text = "Service Errors"
        'lbl_UnforcedError2
        Me.lbl_UnforcedError2.BackColor = System.Drawing.Color.White
        Me.lbl_UnforcedError2.Location = New System.Drawing.Point(617, 117)
        Me.lbl_UnforcedError2.Name = "lbl_UnforcedError2"
        Me.lbl_UnforcedError2.Size = New System.Drawing.Size(36, 13)
        Me.lbl_UnforcedError2.TabIndex = 73
        Me.lbl_UnforcedError2.Text = "0"
        Me.lbl_UnforcedError2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lbl_UnforcedError1
        Me.lbl_UnforcedError1.BackColor = System.Drawing.Color.White
        Me.lbl_UnforcedError1.Location = New System.Drawing.Point(15, 117)
        Me.lbl_UnforcedError1.Name = "lbl_UnforcedError1"
        Me.lbl_UnforcedError1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_UnforcedError1.TabIndex = 72
        Me.lbl_UnforcedError1.Text = "0"
        'Label6
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(9, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(650, 1)
        Me.Label6.TabIndex = 71
        'lbl_UnforcedError
        Me.lbl_UnforcedError.AutoSize = True
        Me.lbl_UnforcedError.BackColor = System.Drawing.Color.White
        Me.lbl_UnforcedError.Location = New System.Drawing.Point(293, 117)
        Me.lbl_UnforcedError.Name = "lbl_UnforcedError"
        Me.lbl_UnforcedError.Size = New System.Drawing.Size(81, 13)
        Me.lbl_UnforcedError.TabIndex = 70
        Me.lbl_UnforcedError.Text = "Unforced Errors"
        'lbl_OtherWin2
        Me.lbl_OtherWin2.BackColor = System.Drawing.Color.White
        Me.lbl_OtherWin2.Location = New System.Drawing.Point(614, 96)
        Me.lbl_OtherWin2.Name = "lbl_OtherWin2"
        Me.lbl_OtherWin2.Size = New System.Drawing.Size(39, 13)
        Me.lbl_OtherWin2.TabIndex = 69
        Me.lbl_OtherWin2.Text = "0"
        Me.lbl_OtherWin2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lbl_OtherWin1
        Me.lbl_OtherWin1.BackColor = System.Drawing.Color.White
        Me.lbl_OtherWin1.Location = New System.Drawing.Point(15, 96)
        Me.lbl_OtherWin1.Name = "lbl_OtherWin1"
        Me.lbl_OtherWin1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_OtherWin1.TabIndex = 68
        Me.lbl_OtherWin1.Text = "0"
        'Label4
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(9, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(650, 1)
        Me.Label4.TabIndex = 67
        'lbl_Other
        Me.lbl_Other.AutoSize = True
        Me.lbl_Other.BackColor = System.Drawing.Color.White
        Me.lbl_Other.Location = New System.Drawing.Point(296, 96)
        Me.lbl_Other.Name = "lbl_Other"
        Me.lbl_Other.Size = New System.Drawing.Size(75, 13)
        Me.lbl_Other.TabIndex = 66
        Me.lbl_Other.Text = "Other Winners"
        'lbl_ClearWin2
        Me.lbl_ClearWin2.BackColor = System.Drawing.Color.White
        Me.lbl_ClearWin2.Location = New System.Drawing.Point(617, 75)
        Me.lbl_ClearWin2.Name = "lbl_ClearWin2"
        Me.lbl_ClearWin2.Size = New System.Drawing.Size(36, 13)
        Me.lbl_ClearWin2.TabIndex = 65
        Me.lbl_ClearWin2.Text = "0"
        Me.lbl_ClearWin2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lbl_ClearWin1
        Me.lbl_ClearWin1.BackColor = System.Drawing.Color.White
        Me.lbl_ClearWin1.Location = New System.Drawing.Point(15, 75)
        Me.lbl_ClearWin1.Name = "lbl_ClearWin1"
        Me.lbl_ClearWin1.Size = New System.Drawing.Size(44, 13)
        Me.lbl_ClearWin1.TabIndex = 64
        Me.lbl_ClearWin1.Text = "0"
        'Label3
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(9, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(650, 1)
        Me.Label3.TabIndex = 63
        'lbl_Clear
        Me.lbl_Clear.AutoSize = True
        Me.lbl_Clear.BackColor = System.Drawing.Color.White
        Me.lbl_Clear.Location = New System.Drawing.Point(297, 75)
        Me.lbl_Clear.Name = "lbl_Clear"
        Me.lbl_Clear.Size = New System.Drawing.Size(73, 13)
        Me.lbl_Clear.TabIndex = 62
        Me.lbl_Clear.Text = "Clear Winners"
        'lbl_NetWin2
        Me.lbl_NetWin2.BackColor = System.Drawing.Color.White
        Me.lbl_NetWin2.Location = New System.Drawing.Point(617, 54)
        Me.lbl_NetWin2.Name = "lbl_NetWin2"
        Me.lbl_NetWin2.Size = New System.Drawing.Size(36, 13)
        Me.lbl_NetWin2.TabIndex = 61
        Me.lbl_NetWin2.Text = "0"
        Me.lbl_NetWin2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lbl_NetWin1
        Me.lbl_NetWin1.BackColor = System.Drawing.Color.White
        Me.lbl_NetWin1.Location = New System.Drawing.Point(15, 54)
        Me.lbl_NetWin1.Name = "lbl_NetWin1"
        Me.lbl_NetWin1.Size = New System.Drawing.Size(28, 13)
        Me.lbl_NetWin1.TabIndex = 60
        Me.lbl_NetWin1.Text = "0"
        'Label1
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(9, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(650, 1)
        Me.Label1.TabIndex = 59
        'lbl_Net
        Me.lbl_Net.AutoSize = True
        Me.lbl_Net.BackColor = System.Drawing.Color.White
        Me.lbl_Net.Location = New System.Drawing.Point(300, 54)
        Me.lbl_Net.Name = "lbl_Net"
        Me.lbl_Net.Size = New System.Drawing.Size(66, 13)
        Me.lbl_Net.TabIndex = 58
        Me.lbl_Net.Text = "Net Winners"
        'lbl_SmashWin2
        Me.lbl_SmashWin2.BackColor = System.Drawing.Color.White
        Me.lbl_SmashWin2.Location = New System.Drawing.Point(614, 33)
        Me.lbl_SmashWin2.Name = "lbl_SmashWin2"
        Me.lbl_SmashWin2.Size = New System.Drawing.Size(39, 13)
        Me.lbl_SmashWin2.TabIndex = 57
        Me.lbl_SmashWin2.Text = "0"
        Me.lbl_SmashWin2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lbl_SmashWin1
        Me.lbl_SmashWin1.BackColor = System.Drawing.Color.White
        Me.lbl_SmashWin1.Location = New System.Drawing.Point(15, 33)
        Me.lbl_SmashWin1.Name = "lbl_SmashWin1"
        Me.lbl_SmashWin1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_SmashWin1.TabIndex = 56
        Me.lbl_SmashWin1.Text = "0"
        'Label2
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(9, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(650, 1)
        Me.Label2.TabIndex = 55
        'lbl_Smash
        Me.lbl_Smash.AutoSize = True
        Me.lbl_Smash.BackColor = System.Drawing.Color.White
        Me.lbl_Smash.Location = New System.Drawing.Point(293, 33)
        Me.lbl_Smash.Name = "lbl_Smash"
        Me.lbl_Smash.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Smash.TabIndex = 54
        Me.lbl_Smash.Text = "Smash Winners"
        'ln01
        Me.ln01.BackColor = System.Drawing.SystemColors.Control
        Me.ln01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln01.Location = New System.Drawing.Point(10, 29)
        Me.ln01.Name = "ln01"
        Me.ln01.Size = New System.Drawing.Size(650, 1)
        Me.ln01.TabIndex = 53
        'TabItem_ScoreBoard
        Me.TabItem_ScoreBoard.AttachedControl = Me.TabControlPanel_ScoreBoard
        Me.TabItem_ScoreBoard.Name = "TabItem_ScoreBoard"
        Me.TabItem_ScoreBoard.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_ScoreBoard.Text = "Score Board"
        'TabControlPanel_GamePlan
        Me.TabControlPanel_GamePlan.Controls.Add(Me.lbl_PickName)
        Me.TabControlPanel_GamePlan.Controls.Add(Me.lbl_Note)
        Me.TabControlPanel_GamePlan.Controls.Add(Me.lbl_Strategy3)
        Me.TabControlPanel_GamePlan.Controls.Add(Me.chk_strategy3)
        Me.TabControlPanel_GamePlan.Controls.Add(Me.lbl_Strategy2)
        Me.TabControlPanel_GamePlan.Controls.Add(Me.chk_strategy2)
        Me.TabControlPanel_GamePlan.Controls.Add(Me.lbl_Strategy1)
        Me.TabControlPanel_GamePlan.Controls.Add(Me.chk_strategy1)
        Me.TabControlPanel_GamePlan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_GamePlan.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPanel_GamePlan.Name = "TabControlPanel_GamePlan"
        Me.TabControlPanel_GamePlan.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_GamePlan.Size = New System.Drawing.Size(669, 265)
        Me.TabControlPanel_GamePlan.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel_GamePlan.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel_GamePlan.Style.Border = CType(1, DevComponents.DotNetBar.eBorderType)
        Me.TabControlPanel_GamePlan.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_GamePlan.Style.BorderSide = CType(7, DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_GamePlan.Style.GradientAngle = -90
        Me.TabControlPanel_GamePlan.TabIndex = 1
        Me.TabControlPanel_GamePlan.TabItem = Me.TabItem_GamePlan
        Me.TabControlPanel_GamePlan.Text = resources.GetString("TabControlPanel_GamePlan.Text")
        Me.TabControlPanel_GamePlan.UseCustomStyle = True
        'lbl_PickName
        Me.lbl_PickName.AutoSize = True
        Me.lbl_PickName.BackColor = System.Drawing.Color.White
        Me.lbl_PickName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PickName.ForeColor = System.Drawing.Color.Firebrick
        Me.lbl_PickName.Location = New System.Drawing.Point(14, 5)
        Me.lbl_PickName.Name = "lbl_PickName"
        Me.lbl_PickName.Size = New System.Drawing.Size(78, 13)
        Me.lbl_PickName.TabIndex = 7
        Me.lbl_PickName.Text = "Player Name"
        'lbl_Note
        Me.lbl_Note.AutoSize = True
        Me.lbl_Note.BackColor = System.Drawing.Color.White
        Me.lbl_Note.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Note.Location = New System.Drawing.Point(35, 247)
        Me.lbl_Note.Name = "lbl_Note"
        Me.lbl_Note.Size = New System.Drawing.Size(258, 13)
        Me.lbl_Note.TabIndex = 6
        Me.lbl_Note.Text = "(You can select up to two strategies for each interval)"
        'lbl_Strategy3
        Me.lbl_Strategy3.BackColor = System.Drawing.Color.White
        Me.lbl_Strategy3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_Strategy3.Location = New System.Drawing.Point(35, 177)
        Me.lbl_Strategy3.Name = "lbl_Strategy3"
        Me.lbl_Strategy3.Size = New System.Drawing.Size(578, 68)
        Me.lbl_Strategy3.TabIndex = 5
        Me.lbl_Strategy3.Text = resources.GetString("lbl_Strategy3.Text")
        'chk_strategy3
        Me.chk_strategy3.AutoSize = True
        Me.chk_strategy3.BackColor = System.Drawing.Color.White
        Me.chk_strategy3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.chk_strategy3.Location = New System.Drawing.Point(16, 161)
        Me.chk_strategy3.Name = "chk_strategy3"
        Me.chk_strategy3.Size = New System.Drawing.Size(200, 17)
        Me.chk_strategy3.TabIndex = 4
        Me.chk_strategy3.Text = "Straightforward and defensive "
        Me.chk_strategy3.UseVisualStyleBackColor = False
        'lbl_Strategy2
        Me.lbl_Strategy2.BackColor = System.Drawing.Color.White
        Me.lbl_Strategy2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_Strategy2.Location = New System.Drawing.Point(35, 90)
        Me.lbl_Strategy2.Name = "lbl_Strategy2"
        Me.lbl_Strategy2.Size = New System.Drawing.Size(578, 68)
        Me.lbl_Strategy2.TabIndex = 3
        Me.lbl_Strategy2.Text = resources.GetString("lbl_Strategy2.Text")
        'chk_strategy2
        Me.chk_strategy2.AutoSize = True
        Me.chk_strategy2.BackColor = System.Drawing.Color.White
        Me.chk_strategy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.chk_strategy2.Location = New System.Drawing.Point(16, 74)
        Me.chk_strategy2.Name = "chk_strategy2"
        Me.chk_strategy2.Size = New System.Drawing.Size(123, 17)
        Me.chk_strategy2.TabIndex = 2
        Me.chk_strategy2.Text = "Deceptive stroke"
        Me.chk_strategy2.UseVisualStyleBackColor = False
        'lbl_Strategy1
        Me.lbl_Strategy1.BackColor = System.Drawing.Color.White
        Me.lbl_Strategy1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_Strategy1.Location = New System.Drawing.Point(35, 43)
        Me.lbl_Strategy1.Name = "lbl_Strategy1"
        Me.lbl_Strategy1.Size = New System.Drawing.Size(600, 36)
        Me.lbl_Strategy1.TabIndex = 1
        Me.lbl_Strategy1.Text = "Fast drop shots and net shots, attacking lobs, more low services than high servic" & _
            "es, quick low pushes/flicks to the backcourt from the net and fast pace footwork" & _
            " on the court. "
        'chk_strategy1
        Me.chk_strategy1.AutoSize = True
        Me.chk_strategy1.BackColor = System.Drawing.Color.White
        Me.chk_strategy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.chk_strategy1.Location = New System.Drawing.Point(16, 27)
        Me.chk_strategy1.Name = "chk_strategy1"
        Me.chk_strategy1.Size = New System.Drawing.Size(144, 17)
        Me.chk_strategy1.TabIndex = 0
        Me.chk_strategy1.Text = "Fast and aggressive "
        Me.chk_strategy1.UseVisualStyleBackColor = False
        'TabItem_GamePlan
        Me.TabItem_GamePlan.AttachedControl = Me.TabControlPanel_GamePlan
        Me.TabItem_GamePlan.Name = "TabItem_GamePlan"
        Me.TabItem_GamePlan.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_GamePlan.Text = "Game Strategy"
        'TabControlPanel_Skill
        Me.TabControlPanel_Skill.Controls.Add(Me.gbx_Skills2)
        Me.TabControlPanel_Skill.Controls.Add(Me.gbx_Skills1)
        Me.TabControlPanel_Skill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Skill.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPanel_Skill.Name = "TabControlPanel_Skill"
        Me.TabControlPanel_Skill.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Skill.Size = New System.Drawing.Size(669, 265)
        Me.TabControlPanel_Skill.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel_Skill.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel_Skill.Style.Border = CType(1, DevComponents.DotNetBar.eBorderType)
        Me.TabControlPanel_Skill.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Skill.Style.BorderSide = CType(7, DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Skill.Style.GradientAngle = -90
        Me.TabControlPanel_Skill.TabIndex = 3
        Me.TabControlPanel_Skill.TabItem = Me.TabItem_Skill
        Me.TabControlPanel_Skill.UseCustomStyle = True
        'gbx_Skills2
        Me.gbx_Skills2.BackColor = System.Drawing.Color.White
        Me.gbx_Skills2.Controls.Add(Me.bar_Warmup2)
        Me.gbx_Skills2.Controls.Add(Me.lbl_Warmup2)
        Me.gbx_Skills2.Controls.Add(Me.bar_NetShot2)
        Me.gbx_Skills2.Controls.Add(Me.lbl_Netshot2)
        Me.gbx_Skills2.Controls.Add(Me.bar_Consistency2)
        Me.gbx_Skills2.Controls.Add(Me.lbl_Consistency2)
        Me.gbx_Skills2.Controls.Add(Me.bar_Stamina2)
        Me.gbx_Skills2.Controls.Add(Me.lbl_Stamina2)
        Me.gbx_Skills2.Controls.Add(Me.bar_Serve2)
        Me.gbx_Skills2.Controls.Add(Me.lbl_Serve2)
        Me.gbx_Skills2.Controls.Add(Me.bar_Speed2)
        Me.gbx_Skills2.Controls.Add(Me.lbl_Speed2)
        Me.gbx_Skills2.Controls.Add(Me.lbl_Attacking2)
        Me.gbx_Skills2.Controls.Add(Me.lbl_defensive2)
        Me.gbx_Skills2.Controls.Add(Me.lbl_Type2)
        Me.gbx_Skills2.Controls.Add(Me.bar_Type2)
        Me.gbx_Skills2.Location = New System.Drawing.Point(371, 21)
        Me.gbx_Skills2.Name = "gbx_Skills2"
        Me.gbx_Skills2.Size = New System.Drawing.Size(288, 224)
        Me.gbx_Skills2.TabIndex = 12
        Me.gbx_Skills2.TabStop = False
        Me.gbx_Skills2.Text = "Skills"
        'bar_Warmup2
        Me.bar_Warmup2.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Warmup2.BarColor = System.Drawing.Color.White
        Me.bar_Warmup2.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Warmup2.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Warmup2.Enabled = False
        Me.bar_Warmup2.Location = New System.Drawing.Point(17, 202)
        Me.bar_Warmup2.Maximum = 100
        Me.bar_Warmup2.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Warmup2.Minimum = 0
        Me.bar_Warmup2.Name = "bar_Warmup2"
        Me.bar_Warmup2.Size = New System.Drawing.Size(247, 8)
        Me.bar_Warmup2.TabIndex = 16
        Me.bar_Warmup2.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Warmup2.TrackerColor = System.Drawing.Color.Pink
        Me.bar_Warmup2.TrackerSize = 15
        Me.bar_Warmup2.Value = 25
        'lbl_Warmup2
        Me.lbl_Warmup2.AutoSize = True
        Me.lbl_Warmup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Warmup2.Location = New System.Drawing.Point(19, 187)
        Me.lbl_Warmup2.Name = "lbl_Warmup2"
        Me.lbl_Warmup2.Size = New System.Drawing.Size(121, 12)
        Me.lbl_Warmup2.TabIndex = 14
        Me.lbl_Warmup2.Text = "Warm Up (Fast / Slow Start)"
        'bar_NetShot2
        Me.bar_NetShot2.BarBorderColor = System.Drawing.Color.Black
        Me.bar_NetShot2.BarColor = System.Drawing.Color.White
        Me.bar_NetShot2.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_NetShot2.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_NetShot2.Enabled = False
        Me.bar_NetShot2.Location = New System.Drawing.Point(17, 176)
        Me.bar_NetShot2.Maximum = 100
        Me.bar_NetShot2.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_NetShot2.Minimum = 0
        Me.bar_NetShot2.Name = "bar_NetShot2"
        Me.bar_NetShot2.Size = New System.Drawing.Size(247, 8)
        Me.bar_NetShot2.TabIndex = 15
        Me.bar_NetShot2.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_NetShot2.TrackerColor = System.Drawing.Color.Yellow
        Me.bar_NetShot2.TrackerSize = 15
        Me.bar_NetShot2.Value = 25
        'lbl_Netshot2
        Me.lbl_Netshot2.AutoSize = True
        Me.lbl_Netshot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Netshot2.Location = New System.Drawing.Point(20, 161)
        Me.lbl_Netshot2.Name = "lbl_Netshot2"
        Me.lbl_Netshot2.Size = New System.Drawing.Size(38, 12)
        Me.lbl_Netshot2.TabIndex = 12
        Me.lbl_Netshot2.Text = "Netshot"
        'bar_Consistency2
        Me.bar_Consistency2.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Consistency2.BarColor = System.Drawing.Color.White
        Me.bar_Consistency2.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Consistency2.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Consistency2.Enabled = False
        Me.bar_Consistency2.Location = New System.Drawing.Point(17, 150)
        Me.bar_Consistency2.Maximum = 100
        Me.bar_Consistency2.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Consistency2.Minimum = 0
        Me.bar_Consistency2.Name = "bar_Consistency2"
        Me.bar_Consistency2.Size = New System.Drawing.Size(247, 8)
        Me.bar_Consistency2.TabIndex = 14
        Me.bar_Consistency2.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Consistency2.TrackerColor = System.Drawing.Color.MediumOrchid
        Me.bar_Consistency2.TrackerSize = 15
        Me.bar_Consistency2.Value = 25
        'lbl_Consistency2
        Me.lbl_Consistency2.AutoSize = True
        Me.lbl_Consistency2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Consistency2.Location = New System.Drawing.Point(18, 135)
        Me.lbl_Consistency2.Name = "lbl_Consistency2"
        Me.lbl_Consistency2.Size = New System.Drawing.Size(57, 12)
        Me.lbl_Consistency2.TabIndex = 10
        Me.lbl_Consistency2.Text = "Consistency"
        'bar_Stamina2
        Me.bar_Stamina2.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Stamina2.BarColor = System.Drawing.Color.White
        Me.bar_Stamina2.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Stamina2.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Stamina2.Enabled = False
        Me.bar_Stamina2.Location = New System.Drawing.Point(17, 124)
        Me.bar_Stamina2.Maximum = 100
        Me.bar_Stamina2.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Stamina2.Minimum = 0
        Me.bar_Stamina2.Name = "bar_Stamina2"
        Me.bar_Stamina2.Size = New System.Drawing.Size(247, 8)
        Me.bar_Stamina2.TabIndex = 13
        Me.bar_Stamina2.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Stamina2.TrackerColor = System.Drawing.Color.SandyBrown
        Me.bar_Stamina2.TrackerSize = 15
        Me.bar_Stamina2.Value = 25
        'lbl_Stamina2
        Me.lbl_Stamina2.AutoSize = True
        Me.lbl_Stamina2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Stamina2.Location = New System.Drawing.Point(19, 109)
        Me.lbl_Stamina2.Name = "lbl_Stamina2"
        Me.lbl_Stamina2.Size = New System.Drawing.Size(39, 12)
        Me.lbl_Stamina2.TabIndex = 8
        Me.lbl_Stamina2.Text = "Stamina"
        'bar_Serve2
        Me.bar_Serve2.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Serve2.BarColor = System.Drawing.Color.White
        Me.bar_Serve2.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Serve2.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Serve2.Enabled = False
        Me.bar_Serve2.Location = New System.Drawing.Point(17, 98)
        Me.bar_Serve2.Maximum = 100
        Me.bar_Serve2.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Serve2.Minimum = 0
        Me.bar_Serve2.Name = "bar_Serve2"
        Me.bar_Serve2.Size = New System.Drawing.Size(247, 8)
        Me.bar_Serve2.TabIndex = 12
        Me.bar_Serve2.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Serve2.TrackerColor = System.Drawing.Color.DeepSkyBlue
        Me.bar_Serve2.TrackerSize = 15
        Me.bar_Serve2.Value = 25
        'lbl_Serve2
        Me.lbl_Serve2.AutoSize = True
        Me.lbl_Serve2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Serve2.Location = New System.Drawing.Point(19, 83)
        Me.lbl_Serve2.Name = "lbl_Serve2"
        Me.lbl_Serve2.Size = New System.Drawing.Size(30, 12)
        Me.lbl_Serve2.TabIndex = 6
        Me.lbl_Serve2.Text = "Serve"
        'bar_Speed2
        Me.bar_Speed2.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Speed2.BarColor = System.Drawing.Color.White
        Me.bar_Speed2.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Speed2.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Speed2.Enabled = False
        Me.bar_Speed2.Location = New System.Drawing.Point(17, 72)
        Me.bar_Speed2.Maximum = 100
        Me.bar_Speed2.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Speed2.Minimum = 0
        Me.bar_Speed2.Name = "bar_Speed2"
        Me.bar_Speed2.Size = New System.Drawing.Size(247, 8)
        Me.bar_Speed2.TabIndex = 11
        Me.bar_Speed2.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Speed2.TrackerColor = System.Drawing.Color.Chartreuse
        Me.bar_Speed2.TrackerSize = 15
        Me.bar_Speed2.Value = 25
        'lbl_Speed2
        Me.lbl_Speed2.AutoSize = True
        Me.lbl_Speed2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Speed2.Location = New System.Drawing.Point(18, 58)
        Me.lbl_Speed2.Name = "lbl_Speed2"
        Me.lbl_Speed2.Size = New System.Drawing.Size(31, 12)
        Me.lbl_Speed2.TabIndex = 4
        Me.lbl_Speed2.Text = "Speed"
        'lbl_Attacking2
        Me.lbl_Attacking2.AutoSize = True
        Me.lbl_Attacking2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Attacking2.Location = New System.Drawing.Point(219, 38)
        Me.lbl_Attacking2.Name = "lbl_Attacking2"
        Me.lbl_Attacking2.Size = New System.Drawing.Size(45, 12)
        Me.lbl_Attacking2.TabIndex = 3
        Me.lbl_Attacking2.Text = "Attacking"
        'lbl_defensive2
        Me.lbl_defensive2.AutoSize = True
        Me.lbl_defensive2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_defensive2.Location = New System.Drawing.Point(16, 38)
        Me.lbl_defensive2.Name = "lbl_defensive2"
        Me.lbl_defensive2.Size = New System.Drawing.Size(48, 12)
        Me.lbl_defensive2.TabIndex = 2
        Me.lbl_defensive2.Text = "Defensive"
        'lbl_Type2
        Me.lbl_Type2.AutoSize = True
        Me.lbl_Type2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Type2.Location = New System.Drawing.Point(18, 16)
        Me.lbl_Type2.Name = "lbl_Type2"
        Me.lbl_Type2.Size = New System.Drawing.Size(25, 12)
        Me.lbl_Type2.TabIndex = 1
        Me.lbl_Type2.Text = "Type"
        'bar_Type2
        Me.bar_Type2.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Type2.BarColor = System.Drawing.Color.White
        Me.bar_Type2.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Type2.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Type2.Enabled = False
        Me.bar_Type2.Location = New System.Drawing.Point(17, 30)
        Me.bar_Type2.Maximum = 100
        Me.bar_Type2.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Type2.Minimum = 0
        Me.bar_Type2.Name = "bar_Type2"
        Me.bar_Type2.Size = New System.Drawing.Size(247, 8)
        Me.bar_Type2.TabIndex = 10
        Me.bar_Type2.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Type2.TrackerColor = System.Drawing.Color.Red
        Me.bar_Type2.TrackerSize = 15
        Me.bar_Type2.Value = 25
        'gbx_Skills1
        Me.gbx_Skills1.BackColor = System.Drawing.Color.White
        Me.gbx_Skills1.Controls.Add(Me.bar_Warmup1)
        Me.gbx_Skills1.Controls.Add(Me.lbl_Warmup1)
        Me.gbx_Skills1.Controls.Add(Me.bar_NetShot1)
        Me.gbx_Skills1.Controls.Add(Me.lbl_Netshot1)
        Me.gbx_Skills1.Controls.Add(Me.bar_Consistency1)
        Me.gbx_Skills1.Controls.Add(Me.lbl_Consistency1)
        Me.gbx_Skills1.Controls.Add(Me.bar_Stamina1)
        Me.gbx_Skills1.Controls.Add(Me.lbl_Stamina1)
        Me.gbx_Skills1.Controls.Add(Me.bar_Serve1)
        Me.gbx_Skills1.Controls.Add(Me.lbl_Serve1)
        Me.gbx_Skills1.Controls.Add(Me.bar_Speed1)
        Me.gbx_Skills1.Controls.Add(Me.lbl_Speed1)
        Me.gbx_Skills1.Controls.Add(Me.lbl_Attacking1)
        Me.gbx_Skills1.Controls.Add(Me.lbl_defensive1)
        Me.gbx_Skills1.Controls.Add(Me.lbl_Type1)
        Me.gbx_Skills1.Controls.Add(Me.bar_Type1)
        Me.gbx_Skills1.Location = New System.Drawing.Point(10, 21)
        Me.gbx_Skills1.Name = "gbx_Skills1"
        Me.gbx_Skills1.Size = New System.Drawing.Size(288, 224)
        Me.gbx_Skills1.TabIndex = 11
        Me.gbx_Skills1.TabStop = False
        Me.gbx_Skills1.Text = "Skills"
        'bar_Warmup1
        Me.bar_Warmup1.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Warmup1.BarColor = System.Drawing.Color.White
        Me.bar_Warmup1.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Warmup1.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Warmup1.Enabled = False
        Me.bar_Warmup1.Location = New System.Drawing.Point(17, 202)
        Me.bar_Warmup1.Maximum = 100
        Me.bar_Warmup1.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Warmup1.Minimum = 0
        Me.bar_Warmup1.Name = "bar_Warmup1"
        Me.bar_Warmup1.Size = New System.Drawing.Size(247, 8)
        Me.bar_Warmup1.TabIndex = 16
        Me.bar_Warmup1.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Warmup1.TrackerColor = System.Drawing.Color.Pink
        Me.bar_Warmup1.TrackerSize = 15
        Me.bar_Warmup1.Value = 25
        'lbl_Warmup1
        Me.lbl_Warmup1.AutoSize = True
        Me.lbl_Warmup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Warmup1.Location = New System.Drawing.Point(19, 187)
        Me.lbl_Warmup1.Name = "lbl_Warmup1"
        Me.lbl_Warmup1.Size = New System.Drawing.Size(121, 12)
        Me.lbl_Warmup1.TabIndex = 14
        Me.lbl_Warmup1.Text = "Warm Up (Fast / Slow Start)"
        'bar_NetShot1
        Me.bar_NetShot1.BarBorderColor = System.Drawing.Color.Black
        Me.bar_NetShot1.BarColor = System.Drawing.Color.White
        Me.bar_NetShot1.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_NetShot1.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_NetShot1.Enabled = False
        Me.bar_NetShot1.Location = New System.Drawing.Point(17, 176)
        Me.bar_NetShot1.Maximum = 100
        Me.bar_NetShot1.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_NetShot1.Minimum = 0
        Me.bar_NetShot1.Name = "bar_NetShot1"
        Me.bar_NetShot1.Size = New System.Drawing.Size(247, 8)
        Me.bar_NetShot1.TabIndex = 15
        Me.bar_NetShot1.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_NetShot1.TrackerColor = System.Drawing.Color.Yellow
        Me.bar_NetShot1.TrackerSize = 15
        Me.bar_NetShot1.Value = 25
        'lbl_Netshot1
        Me.lbl_Netshot1.AutoSize = True
        Me.lbl_Netshot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Netshot1.Location = New System.Drawing.Point(20, 161)
        Me.lbl_Netshot1.Name = "lbl_Netshot1"
        Me.lbl_Netshot1.Size = New System.Drawing.Size(38, 12)
        Me.lbl_Netshot1.TabIndex = 12
        Me.lbl_Netshot1.Text = "Netshot"
        'bar_Consistency1
        Me.bar_Consistency1.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Consistency1.BarColor = System.Drawing.Color.White
        Me.bar_Consistency1.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Consistency1.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Consistency1.Enabled = False
        Me.bar_Consistency1.Location = New System.Drawing.Point(17, 150)
        Me.bar_Consistency1.Maximum = 100
        Me.bar_Consistency1.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Consistency1.Minimum = 0
        Me.bar_Consistency1.Name = "bar_Consistency1"
        Me.bar_Consistency1.Size = New System.Drawing.Size(247, 8)
        Me.bar_Consistency1.TabIndex = 14
        Me.bar_Consistency1.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Consistency1.TrackerColor = System.Drawing.Color.MediumOrchid
        Me.bar_Consistency1.TrackerSize = 15
        Me.bar_Consistency1.Value = 25
        'lbl_Consistency1
        Me.lbl_Consistency1.AutoSize = True
        Me.lbl_Consistency1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Consistency1.Location = New System.Drawing.Point(18, 135)
        Me.lbl_Consistency1.Name = "lbl_Consistency1"
        Me.lbl_Consistency1.Size = New System.Drawing.Size(57, 12)
        Me.lbl_Consistency1.TabIndex = 10
        Me.lbl_Consistency1.Text = "Consistency"
        'bar_Stamina1
        Me.bar_Stamina1.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Stamina1.BarColor = System.Drawing.Color.White
        Me.bar_Stamina1.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Stamina1.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Stamina1.Enabled = False
        Me.bar_Stamina1.Location = New System.Drawing.Point(17, 124)
        Me.bar_Stamina1.Maximum = 100
        Me.bar_Stamina1.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Stamina1.Minimum = 0
        Me.bar_Stamina1.Name = "bar_Stamina1"
        Me.bar_Stamina1.Size = New System.Drawing.Size(247, 8)
        Me.bar_Stamina1.TabIndex = 13
        Me.bar_Stamina1.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Stamina1.TrackerColor = System.Drawing.Color.SandyBrown
        Me.bar_Stamina1.TrackerSize = 15
        Me.bar_Stamina1.Value = 25
        'lbl_Stamina1
        Me.lbl_Stamina1.AutoSize = True
        Me.lbl_Stamina1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Stamina1.Location = New System.Drawing.Point(19, 109)
        Me.lbl_Stamina1.Name = "lbl_Stamina1"
        Me.lbl_Stamina1.Size = New System.Drawing.Size(39, 12)
        Me.lbl_Stamina1.TabIndex = 8
        Me.lbl_Stamina1.Text = "Stamina"
        'bar_Serve1
        Me.bar_Serve1.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Serve1.BarColor = System.Drawing.Color.White
        Me.bar_Serve1.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Serve1.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Serve1.Enabled = False
        Me.bar_Serve1.Location = New System.Drawing.Point(17, 98)
        Me.bar_Serve1.Maximum = 100
        Me.bar_Serve1.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Serve1.Minimum = 0
        Me.bar_Serve1.Name = "bar_Serve1"
        Me.bar_Serve1.Size = New System.Drawing.Size(247, 8)
        Me.bar_Serve1.TabIndex = 12
        Me.bar_Serve1.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Serve1.TrackerColor = System.Drawing.Color.DeepSkyBlue
        Me.bar_Serve1.TrackerSize = 15
        Me.bar_Serve1.Value = 25
        'lbl_Serve1
        Me.lbl_Serve1.AutoSize = True
        Me.lbl_Serve1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Serve1.Location = New System.Drawing.Point(19, 83)
        Me.lbl_Serve1.Name = "lbl_Serve1"
        Me.lbl_Serve1.Size = New System.Drawing.Size(30, 12)
        Me.lbl_Serve1.TabIndex = 6
        Me.lbl_Serve1.Text = "Serve"
        'bar_Speed1
        Me.bar_Speed1.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Speed1.BarColor = System.Drawing.Color.White
        Me.bar_Speed1.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Speed1.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Speed1.Enabled = False
        Me.bar_Speed1.Location = New System.Drawing.Point(17, 72)
        Me.bar_Speed1.Maximum = 100
        Me.bar_Speed1.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Speed1.Minimum = 0
        Me.bar_Speed1.Name = "bar_Speed1"
        Me.bar_Speed1.Size = New System.Drawing.Size(247, 8)
        Me.bar_Speed1.TabIndex = 11
        Me.bar_Speed1.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Speed1.TrackerColor = System.Drawing.Color.Chartreuse
        Me.bar_Speed1.TrackerSize = 15
        Me.bar_Speed1.Value = 25
        'lbl_Speed1
        Me.lbl_Speed1.AutoSize = True
        Me.lbl_Speed1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Speed1.Location = New System.Drawing.Point(18, 58)
        Me.lbl_Speed1.Name = "lbl_Speed1"
        Me.lbl_Speed1.Size = New System.Drawing.Size(31, 12)
        Me.lbl_Speed1.TabIndex = 4
        Me.lbl_Speed1.Text = "Speed"
        'lbl_Attacking1
        Me.lbl_Attacking1.AutoSize = True
        Me.lbl_Attacking1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Attacking1.Location = New System.Drawing.Point(219, 38)
        Me.lbl_Attacking1.Name = "lbl_Attacking1"
        Me.lbl_Attacking1.Size = New System.Drawing.Size(45, 12)
        Me.lbl_Attacking1.TabIndex = 3
        Me.lbl_Attacking1.Text = "Attacking"
        'lbl_defensive1
        Me.lbl_defensive1.AutoSize = True
        Me.lbl_defensive1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_defensive1.Location = New System.Drawing.Point(16, 38)
        Me.lbl_defensive1.Name = "lbl_defensive1"
        Me.lbl_defensive1.Size = New System.Drawing.Size(48, 12)
        Me.lbl_defensive1.TabIndex = 2
        Me.lbl_defensive1.Text = "Defensive"
        'lbl_Type1
        Me.lbl_Type1.AutoSize = True
        Me.lbl_Type1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Type1.Location = New System.Drawing.Point(18, 16)
        Me.lbl_Type1.Name = "lbl_Type1"
        Me.lbl_Type1.Size = New System.Drawing.Size(25, 12)
        Me.lbl_Type1.TabIndex = 1
        Me.lbl_Type1.Text = "Type"
        'bar_Type1
        Me.bar_Type1.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Type1.BarColor = System.Drawing.Color.White
        Me.bar_Type1.BarOrientation = CType(1, GradientControls.Orientations)
        Me.bar_Type1.ControlCornerStyle = CType(1, GradientControls.CornerStyles)
        Me.bar_Type1.Enabled = False
        Me.bar_Type1.Location = New System.Drawing.Point(17, 30)
        Me.bar_Type1.Maximum = 100
        Me.bar_Type1.MaximumValueSide = CType(1, GradientControls.Poles)
        Me.bar_Type1.Minimum = 0
        Me.bar_Type1.Name = "bar_Type1"
        Me.bar_Type1.Size = New System.Drawing.Size(247, 8)
        Me.bar_Type1.TabIndex = 10
        Me.bar_Type1.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Type1.TrackerColor = System.Drawing.Color.Red
        Me.bar_Type1.TrackerSize = 15
        Me.bar_Type1.Value = 25
        'TabItem_Skill
        Me.TabItem_Skill.AttachedControl = Me.TabControlPanel_Skill
        Me.TabItem_Skill.Name = "TabItem_Skill"
        Me.TabItem_Skill.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Skill.Text = "Skill"
        'TabControlPanel_Head
        Me.TabControlPanel_Head.Controls.Add(Me.lst_MatchResults)
        Me.TabControlPanel_Head.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Head.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPanel_Head.Name = "TabControlPanel_Head"
        Me.TabControlPanel_Head.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Head.Size = New System.Drawing.Size(669, 265)
        Me.TabControlPanel_Head.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_Head.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_Head.Style.Border = CType(1, DevComponents.DotNetBar.eBorderType)
        Me.TabControlPanel_Head.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Head.Style.BorderSide = CType(7, DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Head.Style.GradientAngle = -90
        Me.TabControlPanel_Head.TabIndex = 4
        Me.TabControlPanel_Head.TabItem = Me.TabItem_Head
        'lst_MatchResults
        Me.lst_MatchResults.AllowUserToAddRows = False
        Me.lst_MatchResults.AllowUserToDeleteRows = False
        Me.lst_MatchResults.AllowUserToResizeRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.SeaShell
        Me.lst_MatchResults.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.lst_MatchResults.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_MatchResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_MatchResults.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.Tournament, Me.Round, Me.score12a, Me.Flag1, Me.Player1, Me.Fillin})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_MatchResults.DefaultCellStyle = DataGridViewCellStyle18
        Me.lst_MatchResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_MatchResults.Location = New System.Drawing.Point(1, 1)
        Me.lst_MatchResults.Name = "lst_MatchResults"
        Me.lst_MatchResults.ReadOnly = True
        Me.lst_MatchResults.RowHeadersWidth = 4
        Me.lst_MatchResults.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_MatchResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_MatchResults.Size = New System.Drawing.Size(667, 263)
        Me.lst_MatchResults.TabIndex = 3
        'No
        Me.No.HeaderText = "No"
        Me.No.Name = "No"
        Me.No.ReadOnly = True
        Me.No.Width = 50
        'Tournament
        Me.Tournament.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Tournament.FillWeight = 150.0!
        Me.Tournament.HeaderText = "Tournament"
        Me.Tournament.Name = "Tournament"
        Me.Tournament.ReadOnly = True
        'Round
        Me.Round.HeaderText = "Round"
        Me.Round.Name = "Round"
        Me.Round.ReadOnly = True
        Me.Round.Width = 60
        'score12a
        Me.score12a.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.score12a.HeaderText = ""
        Me.score12a.Name = "score12a"
        Me.score12a.ReadOnly = True
        Me.score12a.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.score12a.Width = 120
        'Flag1
        Me.Flag1.HeaderText = ""
        Me.Flag1.Name = "Flag1"
        Me.Flag1.ReadOnly = True
        Me.Flag1.Width = 34
        'Player1
        Me.Player1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Player1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Player1.FillWeight = 150.0!
        Me.Player1.HeaderText = "Winner"
        Me.Player1.Name = "Player1"
        Me.Player1.ReadOnly = True
        'Fillin
        Me.Fillin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Fillin.FillWeight = 18.0!
        Me.Fillin.HeaderText = ""
        Me.Fillin.Name = "Fillin"
        Me.Fillin.ReadOnly = True
        Me.Fillin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'TabItem_Head
        Me.TabItem_Head.AttachedControl = Me.TabControlPanel_Head
        Me.TabItem_Head.Name = "TabItem_Head"
        Me.TabItem_Head.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Head.Text = "Head to head"
        'but_Close
        Me.but_Close.Location = New System.Drawing.Point(596, 536)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(75, 23)
        Me.but_Close.TabIndex = 31
        Me.but_Close.Text = "Play Later"
        Me.but_Close.UseVisualStyleBackColor = True
        'but_Start
        Me.but_Start.Location = New System.Drawing.Point(515, 536)
        Me.but_Start.Name = "but_Start"
        Me.but_Start.Size = New System.Drawing.Size(75, 23)
        Me.but_Start.TabIndex = 32
        Me.but_Start.Text = "Start"
        Me.but_Start.UseVisualStyleBackColor = True
        'lbl_Score1
        Me.lbl_Score1.BackColor = System.Drawing.Color.White
        Me.lbl_Score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score1.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Score1.Location = New System.Drawing.Point(153, 117)
        Me.lbl_Score1.Name = "lbl_Score1"
        Me.lbl_Score1.Size = New System.Drawing.Size(47, 42)
        Me.lbl_Score1.TabIndex = 33
        Me.lbl_Score1.Text = "21"
        Me.lbl_Score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl_Score2
        Me.lbl_Score2.BackColor = System.Drawing.Color.White
        Me.lbl_Score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score2.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Score2.Location = New System.Drawing.Point(473, 117)
        Me.lbl_Score2.Name = "lbl_Score2"
        Me.lbl_Score2.Size = New System.Drawing.Size(47, 42)
        Me.lbl_Score2.TabIndex = 34
        Me.lbl_Score2.Text = "21"
        Me.lbl_Score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl_game1a
        Me.lbl_game1a.BackColor = System.Drawing.Color.White
        Me.lbl_game1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game1a.Location = New System.Drawing.Point(303, 95)
        Me.lbl_game1a.Name = "lbl_game1a"
        Me.lbl_game1a.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game1a.TabIndex = 35
        Me.lbl_game1a.Text = "21"
        Me.lbl_game1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_game1a.Visible = False
        'lbl_game1b
        Me.lbl_game1b.BackColor = System.Drawing.Color.White
        Me.lbl_game1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game1b.Location = New System.Drawing.Point(303, 117)
        Me.lbl_game1b.Name = "lbl_game1b"
        Me.lbl_game1b.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game1b.TabIndex = 36
        Me.lbl_game1b.Text = "21"
        Me.lbl_game1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_game1b.Visible = False
        'lbl_game1c
        Me.lbl_game1c.BackColor = System.Drawing.Color.White
        Me.lbl_game1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game1c.Location = New System.Drawing.Point(303, 139)
        Me.lbl_game1c.Name = "lbl_game1c"
        Me.lbl_game1c.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game1c.TabIndex = 37
        Me.lbl_game1c.Text = "21"
        Me.lbl_game1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_game1c.Visible = False
        'lbl_game2a
        Me.lbl_game2a.BackColor = System.Drawing.Color.White
        Me.lbl_game2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game2a.Location = New System.Drawing.Point(346, 95)
        Me.lbl_game2a.Name = "lbl_game2a"
        Me.lbl_game2a.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game2a.TabIndex = 38
        Me.lbl_game2a.Text = "21"
        Me.lbl_game2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_game2a.Visible = False
        'lbl_game2b
        Me.lbl_game2b.BackColor = System.Drawing.Color.White
        Me.lbl_game2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game2b.Location = New System.Drawing.Point(346, 117)
        Me.lbl_game2b.Name = "lbl_game2b"
        Me.lbl_game2b.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game2b.TabIndex = 39
        Me.lbl_game2b.Text = "21"
        Me.lbl_game2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_game2b.Visible = False
        'lbl_game2c
        Me.lbl_game2c.BackColor = System.Drawing.Color.White
        Me.lbl_game2c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game2c.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game2c.Location = New System.Drawing.Point(346, 139)
        Me.lbl_game2c.Name = "lbl_game2c"
        Me.lbl_game2c.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game2c.TabIndex = 40
        Me.lbl_game2c.Text = "21"
        Me.lbl_game2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_game2c.Visible = False
        'lbl_Interval
        Me.lbl_Interval.AutoSize = True
        Me.lbl_Interval.BackColor = System.Drawing.Color.White
        Me.lbl_Interval.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Interval.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Interval.ForeColor = System.Drawing.Color.Red
        Me.lbl_Interval.Location = New System.Drawing.Point(307, 9)
        Me.lbl_Interval.Name = "lbl_Interval"
        Me.lbl_Interval.Size = New System.Drawing.Size(64, 19)
        Me.lbl_Interval.TabIndex = 41
        Me.lbl_Interval.Text = "Interval"
        Me.lbl_Interval.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Interval.Visible = False
        'frmLiveSingle
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_Interval)
        Me.Controls.Add(Me.lbl_game2c)
        Me.Controls.Add(Me.lbl_game2b)
        Me.Controls.Add(Me.lbl_game2a)
        Me.Controls.Add(Me.lbl_game1c)
        Me.Controls.Add(Me.lbl_game1b)
        Me.Controls.Add(Me.lbl_game1a)
        Me.Controls.Add(Me.lbl_Score2)
        Me.Controls.Add(Me.lbl_Score1)
        Me.Controls.Add(Me.but_Start)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lst_score)
        Me.Controls.Add(Me.lbl_CurrentRanking2)
        Me.Controls.Add(Me.lbl_Country2)
        Me.Controls.Add(Me.Pic_Country2)
        Me.Controls.Add(Me.lbl_PlayerName2)
        Me.Controls.Add(Me.gbx_Picture2)
        Me.Controls.Add(Me.lbl_CurrentRanking1)
        Me.Controls.Add(Me.lbl_Country1)
        Me.Controls.Add(Me.Pic_Country1)
        Me.Controls.Add(Me.lbl_PlayerName1)
        Me.Controls.Add(Me.gbx_Picture1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLiveSingle"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmLiveSingle"
        Me.gbx_Picture1.ResumeLayout(False)
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture2.ResumeLayout(False)
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_score, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel_ScoreBoard.ResumeLayout(False)
        Me.TabControlPanel_ScoreBoard.PerformLayout()
        Me.TabControlPanel_GamePlan.ResumeLayout(False)
        Me.TabControlPanel_GamePlan.PerformLayout()
        Me.TabControlPanel_Skill.ResumeLayout(False)
        Me.gbx_Skills2.ResumeLayout(False)
        Me.gbx_Skills2.PerformLayout()
        Me.gbx_Skills1.ResumeLayout(False)
        Me.gbx_Skills1.PerformLayout()
        Me.TabControlPanel_Head.ResumeLayout(False)
        CType(Me.lst_MatchResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
