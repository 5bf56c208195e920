<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlayerDetailsDouble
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
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlayerDetailsDouble))
        Me.TabControl_PlayerDetails = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel_Profile = New DevComponents.DotNetBar.TabControlPanel
        Me.lbl_Country2 = New System.Windows.Forms.Label
        Me.Pic_Country2 = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName2 = New System.Windows.Forms.Label
        Me.gbx_Picture2 = New System.Windows.Forms.GroupBox
        Me.Pic_Player2 = New System.Windows.Forms.PictureBox
        Me.but_delete = New DevComponents.DotNetBar.PanelEx
        Me.but_Edit = New DevComponents.DotNetBar.PanelEx
        Me.lbl_CurrentRanking = New System.Windows.Forms.Label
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
        Me.gbx_Picture1 = New System.Windows.Forms.GroupBox
        Me.Pic_Player1 = New System.Windows.Forms.PictureBox
        Me.TabItem_Profile = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_TournamentResults = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_TournamentResults = New System.Windows.Forms.DataGridView
        Me.TourNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.TournamentName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Host = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Results = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_TournamentResults = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_MatchResults = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_MatchResults = New System.Windows.Forms.DataGridView
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tournament = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Round = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.winlost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Player1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.Player2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.Score = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fillin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_MatchResults = New DevComponents.DotNetBar.TabItem(Me.components)
        CType(Me.TabControl_PlayerDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_PlayerDetails.SuspendLayout()
        Me.TabControlPanel_Profile.SuspendLayout()
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture2.SuspendLayout()
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Control.SuspendLayout()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Skills.SuspendLayout()
        Me.gbx_Picture1.SuspendLayout()
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_TournamentResults.SuspendLayout()
        CType(Me.lst_TournamentResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_MatchResults.SuspendLayout()
        CType(Me.lst_MatchResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_PlayerDetails
        '
        Me.TabControl_PlayerDetails.CanReorderTabs = True
        Me.TabControl_PlayerDetails.Controls.Add(Me.TabControlPanel_Profile)
        Me.TabControl_PlayerDetails.Controls.Add(Me.TabControlPanel_TournamentResults)
        Me.TabControl_PlayerDetails.Controls.Add(Me.TabControlPanel_MatchResults)
        Me.TabControl_PlayerDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_PlayerDetails.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_PlayerDetails.Name = "TabControl_PlayerDetails"
        Me.TabControl_PlayerDetails.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl_PlayerDetails.SelectedTabIndex = 0
        Me.TabControl_PlayerDetails.Size = New System.Drawing.Size(861, 554)
        Me.TabControl_PlayerDetails.Style = DevComponents.DotNetBar.eTabStripStyle.OneNote
        Me.TabControl_PlayerDetails.TabIndex = 0
        Me.TabControl_PlayerDetails.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl_PlayerDetails.Tabs.Add(Me.TabItem_Profile)
        Me.TabControl_PlayerDetails.Tabs.Add(Me.TabItem_TournamentResults)
        Me.TabControl_PlayerDetails.Tabs.Add(Me.TabItem_MatchResults)
        '
        'TabControlPanel_Profile
        '
        Me.TabControlPanel_Profile.Controls.Add(Me.lbl_Country2)
        Me.TabControlPanel_Profile.Controls.Add(Me.Pic_Country2)
        Me.TabControlPanel_Profile.Controls.Add(Me.lbl_PlayerName2)
        Me.TabControlPanel_Profile.Controls.Add(Me.gbx_Picture2)
        Me.TabControlPanel_Profile.Controls.Add(Me.but_delete)
        Me.TabControlPanel_Profile.Controls.Add(Me.but_Edit)
        Me.TabControlPanel_Profile.Controls.Add(Me.lbl_CurrentRanking)
        Me.TabControlPanel_Profile.Controls.Add(Me.gbx_Control)
        Me.TabControlPanel_Profile.Controls.Add(Me.lbl_Country1)
        Me.TabControlPanel_Profile.Controls.Add(Me.Pic_Country1)
        Me.TabControlPanel_Profile.Controls.Add(Me.lbl_PlayerName1)
        Me.TabControlPanel_Profile.Controls.Add(Me.gbx_Skills)
        Me.TabControlPanel_Profile.Controls.Add(Me.gbx_Picture1)
        Me.TabControlPanel_Profile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Profile.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Profile.Name = "TabControlPanel_Profile"
        Me.TabControlPanel_Profile.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Profile.Size = New System.Drawing.Size(861, 529)
        Me.TabControlPanel_Profile.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel_Profile.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel_Profile.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Profile.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Profile.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Profile.Style.GradientAngle = 90
        Me.TabControlPanel_Profile.TabIndex = 1
        Me.TabControlPanel_Profile.TabItem = Me.TabItem_Profile
        Me.TabControlPanel_Profile.UseCustomStyle = True
        '
        'lbl_Country2
        '
        Me.lbl_Country2.BackColor = System.Drawing.Color.White
        Me.lbl_Country2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country2.Location = New System.Drawing.Point(162, 144)
        Me.lbl_Country2.Name = "lbl_Country2"
        Me.lbl_Country2.Size = New System.Drawing.Size(219, 18)
        Me.lbl_Country2.TabIndex = 37
        Me.lbl_Country2.Text = "Country Name"
        Me.lbl_Country2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_Country2
        '
        Me.Pic_Country2.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country2.Location = New System.Drawing.Point(328, 96)
        Me.Pic_Country2.Name = "Pic_Country2"
        Me.Pic_Country2.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country2.TabIndex = 36
        Me.Pic_Country2.TabStop = False
        '
        'lbl_PlayerName2
        '
        Me.lbl_PlayerName2.BackColor = System.Drawing.Color.White
        Me.lbl_PlayerName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName2.Location = New System.Drawing.Point(168, 127)
        Me.lbl_PlayerName2.Name = "lbl_PlayerName2"
        Me.lbl_PlayerName2.Size = New System.Drawing.Size(213, 19)
        Me.lbl_PlayerName2.TabIndex = 35
        Me.lbl_PlayerName2.Text = "Player Name"
        Me.lbl_PlayerName2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbx_Picture2
        '
        Me.gbx_Picture2.BackColor = System.Drawing.Color.White
        Me.gbx_Picture2.Controls.Add(Me.Pic_Player2)
        Me.gbx_Picture2.Location = New System.Drawing.Point(381, 4)
        Me.gbx_Picture2.Name = "gbx_Picture2"
        Me.gbx_Picture2.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture2.TabIndex = 34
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
        'but_delete
        '
        Me.but_delete.Location = New System.Drawing.Point(73, 482)
        Me.but_delete.Name = "but_delete"
        Me.but_delete.Size = New System.Drawing.Size(54, 21)
        Me.but_delete.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_delete.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.but_delete.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.but_delete.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_delete.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_delete.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.but_delete.Style.GradientAngle = 90
        Me.but_delete.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_delete.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_delete.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_delete.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_delete.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_delete.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_delete.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_delete.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_delete.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_delete.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_delete.TabIndex = 21
        Me.but_delete.Text = "Delete"
        '
        'but_Edit
        '
        Me.but_Edit.Location = New System.Drawing.Point(13, 482)
        Me.but_Edit.Name = "but_Edit"
        Me.but_Edit.Size = New System.Drawing.Size(54, 21)
        Me.but_Edit.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Edit.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.but_Edit.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.but_Edit.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_Edit.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_Edit.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.but_Edit.Style.GradientAngle = 90
        Me.but_Edit.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Edit.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_Edit.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_Edit.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_Edit.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_Edit.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Edit.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_Edit.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_Edit.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_Edit.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_Edit.TabIndex = 20
        Me.but_Edit.Text = "Edit"
        '
        'lbl_CurrentRanking
        '
        Me.lbl_CurrentRanking.BackColor = System.Drawing.Color.White
        Me.lbl_CurrentRanking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_CurrentRanking.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_CurrentRanking.Location = New System.Drawing.Point(307, 179)
        Me.lbl_CurrentRanking.Name = "lbl_CurrentRanking"
        Me.lbl_CurrentRanking.Size = New System.Drawing.Size(205, 18)
        Me.lbl_CurrentRanking.TabIndex = 19
        Me.lbl_CurrentRanking.Text = "Current Ranking : 3"
        Me.lbl_CurrentRanking.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_Control
        '
        Me.gbx_Control.BackColor = System.Drawing.Color.White
        Me.gbx_Control.Controls.Add(Me.chk_end)
        Me.gbx_Control.Controls.Add(Me.rbx_System)
        Me.gbx_Control.Controls.Add(Me.rbx_User)
        Me.gbx_Control.Location = New System.Drawing.Point(307, 204)
        Me.gbx_Control.Name = "gbx_Control"
        Me.gbx_Control.Size = New System.Drawing.Size(219, 72)
        Me.gbx_Control.TabIndex = 18
        Me.gbx_Control.TabStop = False
        Me.gbx_Control.Text = "Control"
        '
        'chk_end
        '
        Me.chk_end.AutoSize = True
        Me.chk_end.Enabled = False
        Me.chk_end.Location = New System.Drawing.Point(102, 20)
        Me.chk_end.Name = "chk_end"
        Me.chk_end.Size = New System.Drawing.Size(107, 17)
        Me.chk_end.TabIndex = 21
        Me.chk_end.Text = "End Parthnership"
        Me.chk_end.UseVisualStyleBackColor = True
        '
        'rbx_System
        '
        Me.rbx_System.AutoSize = True
        Me.rbx_System.Checked = True
        Me.rbx_System.Enabled = False
        Me.rbx_System.Location = New System.Drawing.Point(10, 42)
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
        Me.rbx_User.Enabled = False
        Me.rbx_User.Location = New System.Drawing.Point(10, 19)
        Me.rbx_User.Name = "rbx_User"
        Me.rbx_User.Size = New System.Drawing.Size(47, 17)
        Me.rbx_User.TabIndex = 17
        Me.rbx_User.Text = "User"
        Me.rbx_User.UseVisualStyleBackColor = True
        '
        'lbl_Country1
        '
        Me.lbl_Country1.BackColor = System.Drawing.Color.White
        Me.lbl_Country1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country1.Location = New System.Drawing.Point(166, 55)
        Me.lbl_Country1.Name = "lbl_Country1"
        Me.lbl_Country1.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country1.TabIndex = 17
        Me.lbl_Country1.Text = "Country Name"
        Me.lbl_Country1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Country1
        '
        Me.Pic_Country1.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country1.Location = New System.Drawing.Point(169, 10)
        Me.Pic_Country1.Name = "Pic_Country1"
        Me.Pic_Country1.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country1.TabIndex = 16
        Me.Pic_Country1.TabStop = False
        '
        'lbl_PlayerName1
        '
        Me.lbl_PlayerName1.BackColor = System.Drawing.Color.White
        Me.lbl_PlayerName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName1.Location = New System.Drawing.Point(166, 39)
        Me.lbl_PlayerName1.Name = "lbl_PlayerName1"
        Me.lbl_PlayerName1.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName1.TabIndex = 15
        Me.lbl_PlayerName1.Text = "Player Name"
        Me.lbl_PlayerName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_Skills
        '
        Me.gbx_Skills.BackColor = System.Drawing.Color.White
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
        Me.gbx_Skills.Location = New System.Drawing.Point(13, 174)
        Me.gbx_Skills.Name = "gbx_Skills"
        Me.gbx_Skills.Size = New System.Drawing.Size(288, 302)
        Me.gbx_Skills.TabIndex = 14
        Me.gbx_Skills.TabStop = False
        Me.gbx_Skills.Text = "Skills"
        '
        'bar_Warmup
        '
        Me.bar_Warmup.BarBorderColor = System.Drawing.Color.Black
        Me.bar_Warmup.BarColor = System.Drawing.Color.White
        Me.bar_Warmup.BarOrientation = GradientControls.Orientations.Horizontal
        Me.bar_Warmup.ControlCornerStyle = GradientControls.CornerStyles.Flat
        Me.bar_Warmup.Enabled = False
        Me.bar_Warmup.Location = New System.Drawing.Point(17, 277)
        Me.bar_Warmup.Maximum = 100
        Me.bar_Warmup.MaximumValueSide = GradientControls.Poles.First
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
        Me.bar_NetShot.ControlCornerStyle = GradientControls.CornerStyles.Flat
        Me.bar_NetShot.Enabled = False
        Me.bar_NetShot.Location = New System.Drawing.Point(17, 238)
        Me.bar_NetShot.Maximum = 100
        Me.bar_NetShot.MaximumValueSide = GradientControls.Poles.First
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
        Me.bar_Consistency.ControlCornerStyle = GradientControls.CornerStyles.Flat
        Me.bar_Consistency.Enabled = False
        Me.bar_Consistency.Location = New System.Drawing.Point(17, 198)
        Me.bar_Consistency.Maximum = 100
        Me.bar_Consistency.MaximumValueSide = GradientControls.Poles.First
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
        Me.bar_Stamina.ControlCornerStyle = GradientControls.CornerStyles.Flat
        Me.bar_Stamina.Enabled = False
        Me.bar_Stamina.Location = New System.Drawing.Point(17, 159)
        Me.bar_Stamina.Maximum = 100
        Me.bar_Stamina.MaximumValueSide = GradientControls.Poles.First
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
        Me.bar_Serve.ControlCornerStyle = GradientControls.CornerStyles.Flat
        Me.bar_Serve.Enabled = False
        Me.bar_Serve.Location = New System.Drawing.Point(17, 120)
        Me.bar_Serve.Maximum = 100
        Me.bar_Serve.MaximumValueSide = GradientControls.Poles.First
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
        Me.bar_Speed.ControlCornerStyle = GradientControls.CornerStyles.Flat
        Me.bar_Speed.Enabled = False
        Me.bar_Speed.Location = New System.Drawing.Point(17, 82)
        Me.bar_Speed.Maximum = 100
        Me.bar_Speed.MaximumValueSide = GradientControls.Poles.First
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
        Me.bar_Type.ControlCornerStyle = GradientControls.CornerStyles.Flat
        Me.bar_Type.Enabled = False
        Me.bar_Type.Location = New System.Drawing.Point(17, 32)
        Me.bar_Type.Maximum = 100
        Me.bar_Type.MaximumValueSide = GradientControls.Poles.First
        Me.bar_Type.Minimum = 0
        Me.bar_Type.Name = "bar_Type"
        Me.bar_Type.Size = New System.Drawing.Size(247, 10)
        Me.bar_Type.TabIndex = 10
        Me.bar_Type.TrackerBorderColor = System.Drawing.Color.Black
        Me.bar_Type.TrackerColor = System.Drawing.Color.Red
        Me.bar_Type.TrackerSize = 15
        Me.bar_Type.Value = 25
        '
        'gbx_Picture1
        '
        Me.gbx_Picture1.BackColor = System.Drawing.Color.White
        Me.gbx_Picture1.Controls.Add(Me.Pic_Player1)
        Me.gbx_Picture1.Location = New System.Drawing.Point(12, 4)
        Me.gbx_Picture1.Name = "gbx_Picture1"
        Me.gbx_Picture1.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture1.TabIndex = 13
        Me.gbx_Picture1.TabStop = False
        '
        'Pic_Player1
        '
        Me.Pic_Player1.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Player1.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player1.Name = "Pic_Player1"
        Me.Pic_Player1.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player1.TabIndex = 1
        Me.Pic_Player1.TabStop = False
        '
        'TabItem_Profile
        '
        Me.TabItem_Profile.AttachedControl = Me.TabControlPanel_Profile
        Me.TabItem_Profile.Name = "TabItem_Profile"
        Me.TabItem_Profile.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Profile.Text = "Profile"
        '
        'TabControlPanel_TournamentResults
        '
        Me.TabControlPanel_TournamentResults.Controls.Add(Me.lst_TournamentResults)
        Me.TabControlPanel_TournamentResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_TournamentResults.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_TournamentResults.Name = "TabControlPanel_TournamentResults"
        Me.TabControlPanel_TournamentResults.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_TournamentResults.Size = New System.Drawing.Size(861, 529)
        Me.TabControlPanel_TournamentResults.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_TournamentResults.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_TournamentResults.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_TournamentResults.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_TournamentResults.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_TournamentResults.Style.GradientAngle = 90
        Me.TabControlPanel_TournamentResults.TabIndex = 2
        Me.TabControlPanel_TournamentResults.TabItem = Me.TabItem_TournamentResults
        '
        'lst_TournamentResults
        '
        Me.lst_TournamentResults.AllowUserToAddRows = False
        Me.lst_TournamentResults.AllowUserToDeleteRows = False
        Me.lst_TournamentResults.AllowUserToResizeRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.MintCream
        Me.lst_TournamentResults.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.lst_TournamentResults.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_TournamentResults.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_TournamentResults.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_TournamentResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_TournamentResults.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TourNo, Me.Flag, Me.TournamentName, Me.Host, Me.Results})
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_TournamentResults.DefaultCellStyle = DataGridViewCellStyle17
        Me.lst_TournamentResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_TournamentResults.Location = New System.Drawing.Point(1, 1)
        Me.lst_TournamentResults.MultiSelect = False
        Me.lst_TournamentResults.Name = "lst_TournamentResults"
        Me.lst_TournamentResults.ReadOnly = True
        Me.lst_TournamentResults.RowHeadersWidth = 4
        Me.lst_TournamentResults.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_TournamentResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_TournamentResults.Size = New System.Drawing.Size(859, 527)
        Me.lst_TournamentResults.TabIndex = 4
        '
        'TourNo
        '
        Me.TourNo.HeaderText = "No"
        Me.TourNo.Name = "TourNo"
        Me.TourNo.ReadOnly = True
        Me.TourNo.Width = 46
        '
        'Flag
        '
        Me.Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Flag.HeaderText = ""
        Me.Flag.Name = "Flag"
        Me.Flag.ReadOnly = True
        Me.Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Flag.Width = 33
        '
        'TournamentName
        '
        Me.TournamentName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TournamentName.FillWeight = 300.0!
        Me.TournamentName.HeaderText = "Tournament Name"
        Me.TournamentName.Name = "TournamentName"
        Me.TournamentName.ReadOnly = True
        '
        'Host
        '
        Me.Host.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Host.FillWeight = 120.0!
        Me.Host.HeaderText = "Host"
        Me.Host.Name = "Host"
        Me.Host.ReadOnly = True
        '
        'Results
        '
        Me.Results.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Results.FillWeight = 70.0!
        Me.Results.HeaderText = "Results"
        Me.Results.Name = "Results"
        Me.Results.ReadOnly = True
        '
        'TabItem_TournamentResults
        '
        Me.TabItem_TournamentResults.AttachedControl = Me.TabControlPanel_TournamentResults
        Me.TabItem_TournamentResults.Name = "TabItem_TournamentResults"
        Me.TabItem_TournamentResults.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_TournamentResults.Text = "Tournament Results"
        '
        'TabControlPanel_MatchResults
        '
        Me.TabControlPanel_MatchResults.Controls.Add(Me.lst_MatchResults)
        Me.TabControlPanel_MatchResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_MatchResults.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_MatchResults.Name = "TabControlPanel_MatchResults"
        Me.TabControlPanel_MatchResults.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_MatchResults.Size = New System.Drawing.Size(861, 529)
        Me.TabControlPanel_MatchResults.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_MatchResults.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_MatchResults.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_MatchResults.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_MatchResults.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_MatchResults.Style.GradientAngle = 90
        Me.TabControlPanel_MatchResults.TabIndex = 3
        Me.TabControlPanel_MatchResults.TabItem = Me.TabItem_MatchResults
        '
        'lst_MatchResults
        '
        Me.lst_MatchResults.AllowUserToAddRows = False
        Me.lst_MatchResults.AllowUserToDeleteRows = False
        Me.lst_MatchResults.AllowUserToResizeRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.PapayaWhip
        Me.lst_MatchResults.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.lst_MatchResults.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_MatchResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_MatchResults.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.Tournament, Me.Round, Me.winlost, Me.Player1, Me.Flag1, Me.Player2, Me.Flag2, Me.Score, Me.Fillin})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_MatchResults.DefaultCellStyle = DataGridViewCellStyle22
        Me.lst_MatchResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_MatchResults.Location = New System.Drawing.Point(1, 1)
        Me.lst_MatchResults.Name = "lst_MatchResults"
        Me.lst_MatchResults.ReadOnly = True
        Me.lst_MatchResults.RowHeadersWidth = 4
        Me.lst_MatchResults.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_MatchResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_MatchResults.Size = New System.Drawing.Size(859, 527)
        Me.lst_MatchResults.TabIndex = 2
        '
        'No
        '
        Me.No.HeaderText = "No"
        Me.No.Name = "No"
        Me.No.ReadOnly = True
        Me.No.Width = 50
        '
        'Tournament
        '
        Me.Tournament.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Tournament.FillWeight = 200.0!
        Me.Tournament.HeaderText = "Tournament"
        Me.Tournament.Name = "Tournament"
        Me.Tournament.ReadOnly = True
        '
        'Round
        '
        Me.Round.HeaderText = "Round"
        Me.Round.Name = "Round"
        Me.Round.ReadOnly = True
        Me.Round.Width = 60
        '
        'winlost
        '
        Me.winlost.HeaderText = ""
        Me.winlost.Name = "winlost"
        Me.winlost.ReadOnly = True
        Me.winlost.Width = 50
        '
        'Player1
        '
        Me.Player1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Player1.DefaultCellStyle = DataGridViewCellStyle18
        Me.Player1.FillWeight = 150.0!
        Me.Player1.HeaderText = ""
        Me.Player1.Name = "Player1"
        Me.Player1.ReadOnly = True
        '
        'Flag1
        '
        Me.Flag1.HeaderText = ""
        Me.Flag1.Name = "Flag1"
        Me.Flag1.ReadOnly = True
        Me.Flag1.Width = 34
        '
        'Player2
        '
        Me.Player2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Player2.DefaultCellStyle = DataGridViewCellStyle19
        Me.Player2.FillWeight = 150.0!
        Me.Player2.HeaderText = ""
        Me.Player2.Name = "Player2"
        Me.Player2.ReadOnly = True
        '
        'Flag2
        '
        Me.Flag2.HeaderText = ""
        Me.Flag2.Name = "Flag2"
        Me.Flag2.ReadOnly = True
        Me.Flag2.Width = 34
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
        'Fillin
        '
        Me.Fillin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Fillin.FillWeight = 5.0!
        Me.Fillin.HeaderText = ""
        Me.Fillin.Name = "Fillin"
        Me.Fillin.ReadOnly = True
        Me.Fillin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabItem_MatchResults
        '
        Me.TabItem_MatchResults.AttachedControl = Me.TabControlPanel_MatchResults
        Me.TabItem_MatchResults.Name = "TabItem_MatchResults"
        Me.TabItem_MatchResults.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_MatchResults.Text = "Match Results"
        '
        'frmPlayerDetailsDouble
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(861, 554)
        Me.Controls.Add(Me.TabControl_PlayerDetails)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPlayerDetailsDouble"
        Me.Text = "frmPlayerDetailsDouble"
        CType(Me.TabControl_PlayerDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_PlayerDetails.ResumeLayout(False)
        Me.TabControlPanel_Profile.ResumeLayout(False)
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture2.ResumeLayout(False)
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Control.ResumeLayout(False)
        Me.gbx_Control.PerformLayout()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Skills.ResumeLayout(False)
        Me.gbx_Skills.PerformLayout()
        Me.gbx_Picture1.ResumeLayout(False)
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_TournamentResults.ResumeLayout(False)
        CType(Me.lst_TournamentResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_MatchResults.ResumeLayout(False)
        CType(Me.lst_MatchResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl_PlayerDetails As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel_Profile As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_Profile As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_TournamentResults As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_TournamentResults As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_MatchResults As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_MatchResults As DevComponents.DotNetBar.TabItem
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
    Friend WithEvents gbx_Picture1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_CurrentRanking As System.Windows.Forms.Label
    Friend WithEvents but_Edit As DevComponents.DotNetBar.PanelEx
    Friend WithEvents but_delete As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lst_TournamentResults As System.Windows.Forms.DataGridView
    Friend WithEvents lst_MatchResults As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_Country2 As System.Windows.Forms.Label
    Friend WithEvents Pic_Country2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName2 As System.Windows.Forms.Label
    Friend WithEvents gbx_Picture2 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player2 As System.Windows.Forms.PictureBox
    Friend WithEvents TourNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TournamentName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Host As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Results As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tournament As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Round As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents winlost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Player1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Player2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Score As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fillin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chk_end As System.Windows.Forms.CheckBox
End Class
