Partial Public Class frmTournament
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTournament))
        Me.TabControl_Tournament = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel_Matches = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_Match = New System.Windows.Forms.DataGridView
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Draw = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Round = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Player1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.vs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.Player2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Score = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Statistics = New System.Windows.Forms.DataGridViewImageColumn
        Me.PlayMode = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Fillin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelExMain = New System.Windows.Forms.Panel
        Me.but_Play = New DevComponents.DotNetBar.PanelEx
        Me.lbl_Day6 = New System.Windows.Forms.Label
        Me.lbl_Day5 = New System.Windows.Forms.Label
        Me.lbl_Day4 = New System.Windows.Forms.Label
        Me.lbl_Day3 = New System.Windows.Forms.Label
        Me.lbl_Day2 = New System.Windows.Forms.Label
        Me.lbl_Day1 = New System.Windows.Forms.Label
        Me.TabItem_Matches = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Organization = New DevComponents.DotNetBar.TabControlPanel
        Me.lbl_Date = New System.Windows.Forms.Label
        Me.lbl_Host = New System.Windows.Forms.Label
        Me.lbl_Level = New System.Windows.Forms.Label
        Me.lbl_TournamentName = New System.Windows.Forms.Label
        Me.Pic_Country = New System.Windows.Forms.PictureBox
        Me.TabItem_Organization = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Seed = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_Seeds = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_Seed = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Winners = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_Winner = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_Winners = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Draws = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_Draws = New System.Windows.Forms.DataGridView
        Me.DrawsEvent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DrawsSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DrawsType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DrawsFill = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_Draws = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.Worker = New System.ComponentModel.BackgroundWorker
        CType(Me.TabControl_Tournament, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Tournament.SuspendLayout()
        Me.TabControlPanel_Matches.SuspendLayout()
        CType(Me.lst_Match, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelExMain.SuspendLayout()
        Me.TabControlPanel_Organization.SuspendLayout()
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_Seed.SuspendLayout()
        CType(Me.lst_Seeds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_Winners.SuspendLayout()
        CType(Me.lst_Winner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_Draws.SuspendLayout()
        CType(Me.lst_Draws, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_Tournament
        '
        Me.TabControl_Tournament.CanReorderTabs = True
        Me.TabControl_Tournament.Controls.Add(Me.TabControlPanel_Winners)
        Me.TabControl_Tournament.Controls.Add(Me.TabControlPanel_Organization)
        Me.TabControl_Tournament.Controls.Add(Me.TabControlPanel_Matches)
        Me.TabControl_Tournament.Controls.Add(Me.TabControlPanel_Seed)
        Me.TabControl_Tournament.Controls.Add(Me.TabControlPanel_Draws)
        Me.TabControl_Tournament.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_Tournament.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Tournament.Name = "TabControl_Tournament"
        Me.TabControl_Tournament.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl_Tournament.SelectedTabIndex = 0
        Me.TabControl_Tournament.Size = New System.Drawing.Size(765, 458)
        Me.TabControl_Tournament.Style = CType(2, DevComponents.DotNetBar.eTabStripStyle)
        Me.TabControl_Tournament.TabIndex = 0
        Me.TabControl_Tournament.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl_Tournament.Tabs.Add(Me.TabItem_Organization)
        Me.TabControl_Tournament.Tabs.Add(Me.TabItem_Seed)
        Me.TabControl_Tournament.Tabs.Add(Me.TabItem_Draws)
        Me.TabControl_Tournament.Tabs.Add(Me.TabItem_Matches)
        Me.TabControl_Tournament.Tabs.Add(Me.TabItem_Winners)
        '
        'TabControlPanel_Matches
        '
        Me.TabControlPanel_Matches.Controls.Add(Me.lst_Match)
        Me.TabControlPanel_Matches.Controls.Add(Me.PanelExMain)
        Me.TabControlPanel_Matches.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Matches.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Matches.Name = "TabControlPanel_Matches"
        Me.TabControlPanel_Matches.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Matches.Size = New System.Drawing.Size(765, 433)
        Me.TabControlPanel_Matches.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_Matches.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_Matches.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Matches.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Matches.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Matches.Style.GradientAngle = 90
        Me.TabControlPanel_Matches.TabIndex = 4
        Me.TabControlPanel_Matches.TabItem = Me.TabItem_Matches
        '
        'lst_Match
        '
        Me.lst_Match.AllowUserToAddRows = False
        Me.lst_Match.AllowUserToDeleteRows = False
        Me.lst_Match.AllowUserToResizeRows = False
        Me.lst_Match.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_Match.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Match.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.Draw, Me.Round, Me.Player1, Me.Flag1, Me.vs, Me.Flag2, Me.Player2, Me.Score, Me.Statistics, Me.PlayMode, Me.Fillin})
        Me.lst_Match.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_Match.Location = New System.Drawing.Point(1, 29)
        Me.lst_Match.Name = "lst_Match"
        Me.lst_Match.ReadOnly = True
        Me.lst_Match.RowHeadersWidth = 4
        Me.lst_Match.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Match.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Match.Size = New System.Drawing.Size(763, 403)
        Me.lst_Match.TabIndex = 1
        '
        'No
        '
        Me.No.HeaderText = "No"
        Me.No.Name = "No"
        Me.No.ReadOnly = True
        Me.No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.No.Width = 30
        '
        'Draw
        '
        Me.Draw.HeaderText = "Draw"
        Me.Draw.Name = "Draw"
        Me.Draw.ReadOnly = True
        Me.Draw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Draw.Width = 40
        '
        'Round
        '
        Me.Round.HeaderText = "Round"
        Me.Round.Name = "Round"
        Me.Round.ReadOnly = True
        Me.Round.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Round.Width = 60
        '
        'Player1
        '
        Me.Player1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Player1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Player1.FillWeight = 180.0!
        Me.Player1.HeaderText = ""
        Me.Player1.Name = "Player1"
        Me.Player1.ReadOnly = True
        Me.Player1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Flag1
        '
        Me.Flag1.HeaderText = ""
        Me.Flag1.Name = "Flag1"
        Me.Flag1.ReadOnly = True
        Me.Flag1.Width = 34
        '
        'vs
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.vs.DefaultCellStyle = DataGridViewCellStyle2
        Me.vs.HeaderText = ""
        Me.vs.Name = "vs"
        Me.vs.ReadOnly = True
        Me.vs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vs.Width = 25
        '
        'Flag2
        '
        Me.Flag2.HeaderText = ""
        Me.Flag2.Name = "Flag2"
        Me.Flag2.ReadOnly = True
        Me.Flag2.Width = 34
        '
        'Player2
        '
        Me.Player2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Player2.FillWeight = 180.0!
        Me.Player2.HeaderText = ""
        Me.Player2.Name = "Player2"
        Me.Player2.ReadOnly = True
        Me.Player2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Score
        '
        Me.Score.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Score.FillWeight = 130.0!
        Me.Score.HeaderText = "Score"
        Me.Score.Name = "Score"
        Me.Score.ReadOnly = True
        Me.Score.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Statistics
        '
        Me.Statistics.HeaderText = ""
        Me.Statistics.Name = "Statistics"
        Me.Statistics.ReadOnly = True
        Me.Statistics.Width = 22
        '
        'PlayMode
        '
        Me.PlayMode.HeaderText = "Play Mode"
        Me.PlayMode.Name = "PlayMode"
        Me.PlayMode.ReadOnly = True
        Me.PlayMode.Width = 75
        '
        'Fillin
        '
        Me.Fillin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Fillin.HeaderText = ""
        Me.Fillin.Name = "Fillin"
        Me.Fillin.ReadOnly = True
        Me.Fillin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PanelExMain
        '
        Me.PanelExMain.BackColor = System.Drawing.SystemColors.Control
        Me.PanelExMain.Controls.Add(Me.but_Play)
        Me.PanelExMain.Controls.Add(Me.lbl_Day6)
        Me.PanelExMain.Controls.Add(Me.lbl_Day5)
        Me.PanelExMain.Controls.Add(Me.lbl_Day4)
        Me.PanelExMain.Controls.Add(Me.lbl_Day3)
        Me.PanelExMain.Controls.Add(Me.lbl_Day2)
        Me.PanelExMain.Controls.Add(Me.lbl_Day1)
        Me.PanelExMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelExMain.Location = New System.Drawing.Point(1, 1)
        Me.PanelExMain.Name = "PanelExMain"
        Me.PanelExMain.Size = New System.Drawing.Size(763, 28)
        Me.PanelExMain.TabIndex = 0
        '
        'but_Play
        '
        Me.but_Play.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.but_Play.Location = New System.Drawing.Point(283, 4)
        Me.but_Play.Name = "but_Play"
        Me.but_Play.Size = New System.Drawing.Size(80, 18)
        Me.but_Play.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Play.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.but_Play.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.but_Play.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_Play.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_Play.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.but_Play.Style.GradientAngle = 90
        Me.but_Play.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Play.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_Play.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_Play.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_Play.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_Play.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Play.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_Play.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_Play.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_Play.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_Play.TabIndex = 6
        Me.but_Play.Text = "Start Match"
        '
        'lbl_Day6
        '
        Me.lbl_Day6.AutoSize = True
        Me.lbl_Day6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day6.Location = New System.Drawing.Point(226, 6)
        Me.lbl_Day6.Name = "lbl_Day6"
        Me.lbl_Day6.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day6.TabIndex = 5
        Me.lbl_Day6.Text = "Day 6"
        '
        'lbl_Day5
        '
        Me.lbl_Day5.AutoSize = True
        Me.lbl_Day5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day5.Location = New System.Drawing.Point(183, 6)
        Me.lbl_Day5.Name = "lbl_Day5"
        Me.lbl_Day5.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day5.TabIndex = 4
        Me.lbl_Day5.Text = "Day 5"
        '
        'lbl_Day4
        '
        Me.lbl_Day4.AutoSize = True
        Me.lbl_Day4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day4.Location = New System.Drawing.Point(140, 6)
        Me.lbl_Day4.Name = "lbl_Day4"
        Me.lbl_Day4.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day4.TabIndex = 3
        Me.lbl_Day4.Text = "Day 4"
        '
        'lbl_Day3
        '
        Me.lbl_Day3.AutoSize = True
        Me.lbl_Day3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day3.Location = New System.Drawing.Point(97, 6)
        Me.lbl_Day3.Name = "lbl_Day3"
        Me.lbl_Day3.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day3.TabIndex = 2
        Me.lbl_Day3.Text = "Day 3"
        '
        'lbl_Day2
        '
        Me.lbl_Day2.AutoSize = True
        Me.lbl_Day2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Day2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day2.Location = New System.Drawing.Point(54, 6)
        Me.lbl_Day2.Name = "lbl_Day2"
        Me.lbl_Day2.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day2.TabIndex = 1
        Me.lbl_Day2.Text = "Day 2"
        '
        'lbl_Day1
        '
        Me.lbl_Day1.AutoSize = True
        Me.lbl_Day1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Day1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Day1.Location = New System.Drawing.Point(11, 6)
        Me.lbl_Day1.Name = "lbl_Day1"
        Me.lbl_Day1.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day1.TabIndex = 0
        Me.lbl_Day1.Text = "Day 1"
        '
        'TabItem_Matches
        '
        Me.TabItem_Matches.AttachedControl = Me.TabControlPanel_Matches
        Me.TabItem_Matches.Name = "TabItem_Matches"
        Me.TabItem_Matches.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Matches.Text = "Matches"
        '
        'TabControlPanel_Organization
        '
        Me.TabControlPanel_Organization.Controls.Add(Me.lbl_Date)
        Me.TabControlPanel_Organization.Controls.Add(Me.lbl_Host)
        Me.TabControlPanel_Organization.Controls.Add(Me.lbl_Level)
        Me.TabControlPanel_Organization.Controls.Add(Me.lbl_TournamentName)
        Me.TabControlPanel_Organization.Controls.Add(Me.Pic_Country)
        Me.TabControlPanel_Organization.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Organization.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Organization.Name = "TabControlPanel_Organization"
        Me.TabControlPanel_Organization.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Organization.Size = New System.Drawing.Size(765, 433)
        Me.TabControlPanel_Organization.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel_Organization.Style.BackColor2.Color = System.Drawing.Color.Linen
        Me.TabControlPanel_Organization.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Organization.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Organization.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Organization.Style.GradientAngle = 90
        Me.TabControlPanel_Organization.TabIndex = 1
        Me.TabControlPanel_Organization.TabItem = Me.TabItem_Organization
        Me.TabControlPanel_Organization.UseCustomStyle = True
        '
        'lbl_Date
        '
        Me.lbl_Date.AutoSize = True
        Me.lbl_Date.BackColor = System.Drawing.Color.White
        Me.lbl_Date.Location = New System.Drawing.Point(14, 110)
        Me.lbl_Date.Name = "lbl_Date"
        Me.lbl_Date.Size = New System.Drawing.Size(28, 13)
        Me.lbl_Date.TabIndex = 13
        Me.lbl_Date.Text = "date"
        '
        'lbl_Host
        '
        Me.lbl_Host.AutoSize = True
        Me.lbl_Host.BackColor = System.Drawing.Color.White
        Me.lbl_Host.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Host.Location = New System.Drawing.Point(14, 96)
        Me.lbl_Host.Name = "lbl_Host"
        Me.lbl_Host.Size = New System.Drawing.Size(78, 14)
        Me.lbl_Host.TabIndex = 12
        Me.lbl_Host.Text = "City, Country"
        '
        'lbl_Level
        '
        Me.lbl_Level.AutoSize = True
        Me.lbl_Level.BackColor = System.Drawing.Color.White
        Me.lbl_Level.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Level.ForeColor = System.Drawing.Color.Firebrick
        Me.lbl_Level.Location = New System.Drawing.Point(13, 29)
        Me.lbl_Level.Name = "lbl_Level"
        Me.lbl_Level.Size = New System.Drawing.Size(91, 16)
        Me.lbl_Level.TabIndex = 11
        Me.lbl_Level.Text = "(SuperSeries)"
        '
        'lbl_TournamentName
        '
        Me.lbl_TournamentName.AutoSize = True
        Me.lbl_TournamentName.BackColor = System.Drawing.Color.White
        Me.lbl_TournamentName.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TournamentName.Location = New System.Drawing.Point(12, 8)
        Me.lbl_TournamentName.Name = "lbl_TournamentName"
        Me.lbl_TournamentName.Size = New System.Drawing.Size(180, 24)
        Me.lbl_TournamentName.TabIndex = 10
        Me.lbl_TournamentName.Text = "Tournament Name"
        '
        'Pic_Country
        '
        Me.Pic_Country.BackColor = System.Drawing.Color.White
        Me.Pic_Country.Location = New System.Drawing.Point(16, 65)
        Me.Pic_Country.Name = "Pic_Country"
        Me.Pic_Country.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country.TabIndex = 9
        Me.Pic_Country.TabStop = False
        '
        'TabItem_Organization
        '
        Me.TabItem_Organization.AttachedControl = Me.TabControlPanel_Organization
        Me.TabItem_Organization.Name = "TabItem_Organization"
        Me.TabItem_Organization.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Organization.Text = "Organization"
        '
        'TabControlPanel_Seed
        '
        Me.TabControlPanel_Seed.Controls.Add(Me.lst_Seeds)
        Me.TabControlPanel_Seed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Seed.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Seed.Name = "TabControlPanel_Seed"
        Me.TabControlPanel_Seed.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Seed.Size = New System.Drawing.Size(765, 433)
        Me.TabControlPanel_Seed.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_Seed.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_Seed.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Seed.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Seed.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Seed.Style.GradientAngle = 90
        Me.TabControlPanel_Seed.TabIndex = 2
        Me.TabControlPanel_Seed.TabItem = Me.TabItem_Seed
        '
        'lst_Seeds
        '
        Me.lst_Seeds.AllowUserToAddRows = False
        Me.lst_Seeds.AllowUserToDeleteRows = False
        Me.lst_Seeds.AllowUserToResizeColumns = False
        Me.lst_Seeds.AllowUserToResizeRows = False
        Me.lst_Seeds.BackgroundColor = System.Drawing.Color.White
        Me.lst_Seeds.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_Seeds.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Seeds.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.lst_Seeds.ColumnHeadersHeight = 18
        Me.lst_Seeds.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.lst_Seeds.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Flag, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Seeds.DefaultCellStyle = DataGridViewCellStyle4
        Me.lst_Seeds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_Seeds.EnableHeadersVisualStyles = False
        Me.lst_Seeds.Location = New System.Drawing.Point(1, 1)
        Me.lst_Seeds.MultiSelect = False
        Me.lst_Seeds.Name = "lst_Seeds"
        Me.lst_Seeds.ReadOnly = True
        Me.lst_Seeds.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Seeds.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.lst_Seeds.RowHeadersWidth = 4
        Me.lst_Seeds.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Seeds.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Seeds.Size = New System.Drawing.Size(763, 431)
        Me.lst_Seeds.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SeedNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Seed No"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'Flag
        '
        Me.Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Flag.HeaderText = ""
        Me.Flag.Name = "Flag"
        Me.Flag.ReadOnly = True
        Me.Flag.Width = 32
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.HeaderText = ""
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabItem_Seed
        '
        Me.TabItem_Seed.AttachedControl = Me.TabControlPanel_Seed
        Me.TabItem_Seed.Name = "TabItem_Seed"
        Me.TabItem_Seed.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Seed.Text = "Seeded Entries"
        '
        'TabControlPanel_Winners
        '
        Me.TabControlPanel_Winners.Controls.Add(Me.lst_Winner)
        Me.TabControlPanel_Winners.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Winners.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Winners.Name = "TabControlPanel_Winners"
        Me.TabControlPanel_Winners.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Winners.Size = New System.Drawing.Size(765, 433)
        Me.TabControlPanel_Winners.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_Winners.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_Winners.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Winners.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Winners.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Winners.Style.GradientAngle = 90
        Me.TabControlPanel_Winners.TabIndex = 5
        Me.TabControlPanel_Winners.TabItem = Me.TabItem_Winners
        '
        'lst_Winner
        '
        Me.lst_Winner.AllowUserToAddRows = False
        Me.lst_Winner.AllowUserToDeleteRows = False
        Me.lst_Winner.AllowUserToResizeColumns = False
        Me.lst_Winner.AllowUserToResizeRows = False
        Me.lst_Winner.BackgroundColor = System.Drawing.Color.White
        Me.lst_Winner.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_Winner.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Winner.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.lst_Winner.ColumnHeadersHeight = 18
        Me.lst_Winner.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.lst_Winner.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Winner.DefaultCellStyle = DataGridViewCellStyle7
        Me.lst_Winner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_Winner.EnableHeadersVisualStyles = False
        Me.lst_Winner.Location = New System.Drawing.Point(1, 1)
        Me.lst_Winner.MultiSelect = False
        Me.lst_Winner.Name = "lst_Winner"
        Me.lst_Winner.ReadOnly = True
        Me.lst_Winner.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Winner.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.lst_Winner.RowHeadersWidth = 4
        Me.lst_Winner.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Winner.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Winner.Size = New System.Drawing.Size(763, 431)
        Me.lst_Winner.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Events"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Events"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 32
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.HeaderText = ""
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabItem_Winners
        '
        Me.TabItem_Winners.AttachedControl = Me.TabControlPanel_Winners
        Me.TabItem_Winners.Name = "TabItem_Winners"
        Me.TabItem_Winners.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Winners.Text = "Winners"
        '
        'TabControlPanel_Draws
        '
        Me.TabControlPanel_Draws.Controls.Add(Me.lst_Draws)
        Me.TabControlPanel_Draws.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Draws.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Draws.Name = "TabControlPanel_Draws"
        Me.TabControlPanel_Draws.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Draws.Size = New System.Drawing.Size(765, 433)
        Me.TabControlPanel_Draws.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TabControlPanel_Draws.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_Draws.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_Draws.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.TabControlPanel_Draws.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Draws.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Draws.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Draws.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.TabControlPanel_Draws.Style.GradientAngle = 90
        Me.TabControlPanel_Draws.TabIndex = 3
        Me.TabControlPanel_Draws.TabItem = Me.TabItem_Draws
        '
        'lst_Draws
        '
        Me.lst_Draws.AllowUserToAddRows = False
        Me.lst_Draws.AllowUserToDeleteRows = False
        Me.lst_Draws.AllowUserToResizeColumns = False
        Me.lst_Draws.AllowUserToResizeRows = False
        Me.lst_Draws.BackgroundColor = System.Drawing.Color.White
        Me.lst_Draws.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_Draws.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Draws.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.lst_Draws.ColumnHeadersHeight = 18
        Me.lst_Draws.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.lst_Draws.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DrawsEvent, Me.DrawsSize, Me.DrawsType, Me.DrawsFill})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Draws.DefaultCellStyle = DataGridViewCellStyle10
        Me.lst_Draws.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_Draws.EnableHeadersVisualStyles = False
        Me.lst_Draws.Location = New System.Drawing.Point(1, 1)
        Me.lst_Draws.MultiSelect = False
        Me.lst_Draws.Name = "lst_Draws"
        Me.lst_Draws.ReadOnly = True
        Me.lst_Draws.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Draws.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.lst_Draws.RowHeadersVisible = False
        Me.lst_Draws.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Draws.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Draws.Size = New System.Drawing.Size(763, 431)
        Me.lst_Draws.TabIndex = 0
        '
        'DrawsEvent
        '
        Me.DrawsEvent.HeaderText = "Event"
        Me.DrawsEvent.Name = "DrawsEvent"
        Me.DrawsEvent.ReadOnly = True
        Me.DrawsEvent.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DrawsEvent.Width = 80
        '
        'DrawsSize
        '
        Me.DrawsSize.HeaderText = "Size"
        Me.DrawsSize.Name = "DrawsSize"
        Me.DrawsSize.ReadOnly = True
        Me.DrawsSize.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DrawsSize.Width = 80
        '
        'DrawsType
        '
        Me.DrawsType.HeaderText = "Type"
        Me.DrawsType.Name = "DrawsType"
        Me.DrawsType.ReadOnly = True
        Me.DrawsType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DrawsType.Width = 200
        '
        'DrawsFill
        '
        Me.DrawsFill.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DrawsFill.HeaderText = ""
        Me.DrawsFill.Name = "DrawsFill"
        Me.DrawsFill.ReadOnly = True
        Me.DrawsFill.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabItem_Draws
        '
        Me.TabItem_Draws.AttachedControl = Me.TabControlPanel_Draws
        Me.TabItem_Draws.Name = "TabItem_Draws"
        Me.TabItem_Draws.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Draws.Text = "Draws"
        '
        'frmTournament
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 458)
        Me.Controls.Add(Me.TabControl_Tournament)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTournament"
        Me.Text = "frmTournament"
        CType(Me.TabControl_Tournament, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Tournament.ResumeLayout(False)
        Me.TabControlPanel_Matches.ResumeLayout(False)
        CType(Me.lst_Match, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelExMain.ResumeLayout(False)
        Me.PanelExMain.PerformLayout()
        Me.TabControlPanel_Organization.ResumeLayout(False)
        Me.TabControlPanel_Organization.PerformLayout()
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_Seed.ResumeLayout(False)
        CType(Me.lst_Seeds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_Winners.ResumeLayout(False)
        CType(Me.lst_Winner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_Draws.ResumeLayout(False)
        CType(Me.lst_Draws, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
