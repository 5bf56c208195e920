<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLiveTeamLineUp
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLiveTeamLineUp))
        Me.but_Close = New System.Windows.Forms.Button
        Me.but_confirm = New System.Windows.Forms.Button
        Me.TabItem_DoubleLineUp = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_DoubleLineUp = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_TeamDoubleLineUp = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatMD = New System.Windows.Forms.DataGridViewImageColumn
        Me.SelectD = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabItem_SingleLineUp = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_SingleLineUp = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_TeamSingleLineUp = New System.Windows.Forms.DataGridView
        Me.TeamLineUpSingleNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamLineUpSingleFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.TeamLineUpSingleName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamLineUpSingleRank = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamLineUpSingleTeamRank = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamLineUpSingleCondition = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatMS = New System.Windows.Forms.DataGridViewImageColumn
        Me.SelectPlayer = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabControl_Teams = New DevComponents.DotNetBar.TabControl
        Me.lst_SelectedSingleLineUp = New System.Windows.Forms.DataGridView
        Me.PlayerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.PlayerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lst_SelectedDoubleLineUp = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControlPanel_DoubleLineUp.SuspendLayout()
        CType(Me.lst_TeamDoubleLineUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_SingleLineUp.SuspendLayout()
        CType(Me.lst_TeamSingleLineUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl_Teams, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Teams.SuspendLayout()
        CType(Me.lst_SelectedSingleLineUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_SelectedDoubleLineUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(795, 410)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(75, 23)
        Me.but_Close.TabIndex = 3
        Me.but_Close.Text = "Cancel"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_confirm
        '
        Me.but_confirm.Location = New System.Drawing.Point(714, 410)
        Me.but_confirm.Name = "but_confirm"
        Me.but_confirm.Size = New System.Drawing.Size(75, 23)
        Me.but_confirm.TabIndex = 2
        Me.but_confirm.Text = "Confirm"
        Me.but_confirm.UseVisualStyleBackColor = True
        '
        'TabItem_DoubleLineUp
        '
        Me.TabItem_DoubleLineUp.AttachedControl = Me.TabControlPanel_DoubleLineUp
        Me.TabItem_DoubleLineUp.Name = "TabItem_DoubleLineUp"
        Me.TabItem_DoubleLineUp.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_DoubleLineUp.Text = "Double Players"
        '
        'TabControlPanel_DoubleLineUp
        '
        Me.TabControlPanel_DoubleLineUp.Controls.Add(Me.lst_TeamDoubleLineUp)
        Me.TabControlPanel_DoubleLineUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_DoubleLineUp.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_DoubleLineUp.Name = "TabControlPanel_DoubleLineUp"
        Me.TabControlPanel_DoubleLineUp.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_DoubleLineUp.Size = New System.Drawing.Size(513, 372)
        Me.TabControlPanel_DoubleLineUp.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TabControlPanel_DoubleLineUp.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TabControlPanel_DoubleLineUp.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_DoubleLineUp.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_DoubleLineUp.Style.GradientAngle = 90
        Me.TabControlPanel_DoubleLineUp.TabIndex = 3
        Me.TabControlPanel_DoubleLineUp.TabItem = Me.TabItem_DoubleLineUp
        '
        'lst_TeamDoubleLineUp
        '
        Me.lst_TeamDoubleLineUp.AllowUserToAddRows = False
        Me.lst_TeamDoubleLineUp.AllowUserToDeleteRows = False
        Me.lst_TeamDoubleLineUp.AllowUserToResizeColumns = False
        Me.lst_TeamDoubleLineUp.AllowUserToResizeRows = False
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DarkKhaki
        Me.lst_TeamDoubleLineUp.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lst_TeamDoubleLineUp.BackgroundColor = System.Drawing.Color.White
        Me.lst_TeamDoubleLineUp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_TeamDoubleLineUp.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_TeamDoubleLineUp.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_TeamDoubleLineUp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.lst_TeamDoubleLineUp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_TeamDoubleLineUp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.StatMD, Me.SelectD})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_TeamDoubleLineUp.DefaultCellStyle = DataGridViewCellStyle22
        Me.lst_TeamDoubleLineUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_TeamDoubleLineUp.EnableHeadersVisualStyles = False
        Me.lst_TeamDoubleLineUp.Location = New System.Drawing.Point(1, 1)
        Me.lst_TeamDoubleLineUp.MultiSelect = False
        Me.lst_TeamDoubleLineUp.Name = "lst_TeamDoubleLineUp"
        Me.lst_TeamDoubleLineUp.RowHeadersWidth = 4
        Me.lst_TeamDoubleLineUp.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_TeamDoubleLineUp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_TeamDoubleLineUp.Size = New System.Drawing.Size(511, 370)
        Me.lst_TeamDoubleLineUp.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 38
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 32
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn5.HeaderText = "World Ranking"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 57
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn6.HeaderText = "Team Ranking"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 57
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn7.HeaderText = "Performance"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 82
        '
        'StatMD
        '
        Me.StatMD.HeaderText = ""
        Me.StatMD.Name = "StatMD"
        Me.StatMD.Width = 22
        '
        'SelectD
        '
        Me.SelectD.FillWeight = 43.0!
        Me.SelectD.HeaderText = ""
        Me.SelectD.Name = "SelectD"
        Me.SelectD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectD.Width = 43
        '
        'TabItem_SingleLineUp
        '
        Me.TabItem_SingleLineUp.AttachedControl = Me.TabControlPanel_SingleLineUp
        Me.TabItem_SingleLineUp.Name = "TabItem_SingleLineUp"
        Me.TabItem_SingleLineUp.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_SingleLineUp.Text = "Single Players"
        '
        'TabControlPanel_SingleLineUp
        '
        Me.TabControlPanel_SingleLineUp.Controls.Add(Me.lst_TeamSingleLineUp)
        Me.TabControlPanel_SingleLineUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_SingleLineUp.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_SingleLineUp.Name = "TabControlPanel_SingleLineUp"
        Me.TabControlPanel_SingleLineUp.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_SingleLineUp.Size = New System.Drawing.Size(513, 372)
        Me.TabControlPanel_SingleLineUp.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TabControlPanel_SingleLineUp.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TabControlPanel_SingleLineUp.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_SingleLineUp.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_SingleLineUp.Style.GradientAngle = 90
        Me.TabControlPanel_SingleLineUp.TabIndex = 2
        Me.TabControlPanel_SingleLineUp.TabItem = Me.TabItem_SingleLineUp
        '
        'lst_TeamSingleLineUp
        '
        Me.lst_TeamSingleLineUp.AllowUserToAddRows = False
        Me.lst_TeamSingleLineUp.AllowUserToDeleteRows = False
        Me.lst_TeamSingleLineUp.AllowUserToResizeColumns = False
        Me.lst_TeamSingleLineUp.AllowUserToResizeRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.DarkKhaki
        Me.lst_TeamSingleLineUp.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.lst_TeamSingleLineUp.BackgroundColor = System.Drawing.Color.White
        Me.lst_TeamSingleLineUp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_TeamSingleLineUp.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_TeamSingleLineUp.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_TeamSingleLineUp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.lst_TeamSingleLineUp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_TeamSingleLineUp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TeamLineUpSingleNo, Me.TeamLineUpSingleFlag, Me.TeamLineUpSingleName, Me.TeamLineUpSingleRank, Me.TeamLineUpSingleTeamRank, Me.TeamLineUpSingleCondition, Me.StatMS, Me.SelectPlayer})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_TeamSingleLineUp.DefaultCellStyle = DataGridViewCellStyle9
        Me.lst_TeamSingleLineUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_TeamSingleLineUp.EnableHeadersVisualStyles = False
        Me.lst_TeamSingleLineUp.Location = New System.Drawing.Point(1, 1)
        Me.lst_TeamSingleLineUp.MultiSelect = False
        Me.lst_TeamSingleLineUp.Name = "lst_TeamSingleLineUp"
        Me.lst_TeamSingleLineUp.RowHeadersWidth = 4
        Me.lst_TeamSingleLineUp.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_TeamSingleLineUp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_TeamSingleLineUp.Size = New System.Drawing.Size(511, 370)
        Me.lst_TeamSingleLineUp.TabIndex = 0
        '
        'TeamLineUpSingleNo
        '
        Me.TeamLineUpSingleNo.HeaderText = "No"
        Me.TeamLineUpSingleNo.Name = "TeamLineUpSingleNo"
        Me.TeamLineUpSingleNo.Width = 38
        '
        'TeamLineUpSingleFlag
        '
        Me.TeamLineUpSingleFlag.HeaderText = ""
        Me.TeamLineUpSingleFlag.Name = "TeamLineUpSingleFlag"
        Me.TeamLineUpSingleFlag.Width = 32
        '
        'TeamLineUpSingleName
        '
        Me.TeamLineUpSingleName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TeamLineUpSingleName.HeaderText = "Name"
        Me.TeamLineUpSingleName.Name = "TeamLineUpSingleName"
        Me.TeamLineUpSingleName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TeamLineUpSingleName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TeamLineUpSingleRank
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TeamLineUpSingleRank.DefaultCellStyle = DataGridViewCellStyle11
        Me.TeamLineUpSingleRank.HeaderText = "World Ranking"
        Me.TeamLineUpSingleRank.Name = "TeamLineUpSingleRank"
        Me.TeamLineUpSingleRank.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TeamLineUpSingleRank.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TeamLineUpSingleRank.Width = 57
        '
        'TeamLineUpSingleTeamRank
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TeamLineUpSingleTeamRank.DefaultCellStyle = DataGridViewCellStyle10
        Me.TeamLineUpSingleTeamRank.HeaderText = "Team Ranking"
        Me.TeamLineUpSingleTeamRank.Name = "TeamLineUpSingleTeamRank"
        Me.TeamLineUpSingleTeamRank.Width = 57
        '
        'TeamLineUpSingleCondition
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TeamLineUpSingleCondition.DefaultCellStyle = DataGridViewCellStyle12
        Me.TeamLineUpSingleCondition.HeaderText = "Performance"
        Me.TeamLineUpSingleCondition.Name = "TeamLineUpSingleCondition"
        Me.TeamLineUpSingleCondition.Width = 82
        '
        'StatMS
        '
        Me.StatMS.HeaderText = ""
        Me.StatMS.Name = "StatMS"
        Me.StatMS.Width = 22
        '
        'SelectPlayer
        '
        Me.SelectPlayer.FillWeight = 43.0!
        Me.SelectPlayer.HeaderText = ""
        Me.SelectPlayer.Name = "SelectPlayer"
        Me.SelectPlayer.Width = 43
        '
        'TabControl_Teams
        '
        Me.TabControl_Teams.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabControl_Teams.CanReorderTabs = False
        Me.TabControl_Teams.Controls.Add(Me.TabControlPanel_DoubleLineUp)
        Me.TabControl_Teams.Controls.Add(Me.TabControlPanel_SingleLineUp)
        Me.TabControl_Teams.Location = New System.Drawing.Point(3, 3)
        Me.TabControl_Teams.Name = "TabControl_Teams"
        Me.TabControl_Teams.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl_Teams.SelectedTabIndex = 0
        Me.TabControl_Teams.Size = New System.Drawing.Size(515, 399)
        Me.TabControl_Teams.Style = DevComponents.DotNetBar.eTabStripStyle.RoundHeader
        Me.TabControl_Teams.TabIndex = 4
        Me.TabControl_Teams.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl_Teams.Tabs.Add(Me.TabItem_SingleLineUp)
        Me.TabControl_Teams.Tabs.Add(Me.TabItem_DoubleLineUp)
        '
        'lst_SelectedSingleLineUp
        '
        Me.lst_SelectedSingleLineUp.AllowUserToAddRows = False
        Me.lst_SelectedSingleLineUp.AllowUserToDeleteRows = False
        Me.lst_SelectedSingleLineUp.AllowUserToResizeColumns = False
        Me.lst_SelectedSingleLineUp.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.IndianRed
        Me.lst_SelectedSingleLineUp.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.lst_SelectedSingleLineUp.BackgroundColor = System.Drawing.Color.White
        Me.lst_SelectedSingleLineUp.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightSalmon
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Sienna
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_SelectedSingleLineUp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.lst_SelectedSingleLineUp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_SelectedSingleLineUp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlayerNo, Me.PlayerFlag, Me.PlayerName})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.IndianRed
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_SelectedSingleLineUp.DefaultCellStyle = DataGridViewCellStyle5
        Me.lst_SelectedSingleLineUp.EnableHeadersVisualStyles = False
        Me.lst_SelectedSingleLineUp.Location = New System.Drawing.Point(522, 3)
        Me.lst_SelectedSingleLineUp.MultiSelect = False
        Me.lst_SelectedSingleLineUp.Name = "lst_SelectedSingleLineUp"
        Me.lst_SelectedSingleLineUp.ReadOnly = True
        Me.lst_SelectedSingleLineUp.RowHeadersVisible = False
        Me.lst_SelectedSingleLineUp.RowHeadersWidth = 4
        Me.lst_SelectedSingleLineUp.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_SelectedSingleLineUp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_SelectedSingleLineUp.Size = New System.Drawing.Size(348, 165)
        Me.lst_SelectedSingleLineUp.TabIndex = 5
        '
        'PlayerNo
        '
        Me.PlayerNo.HeaderText = "Seq"
        Me.PlayerNo.Name = "PlayerNo"
        Me.PlayerNo.ReadOnly = True
        Me.PlayerNo.Width = 38
        '
        'PlayerFlag
        '
        Me.PlayerFlag.HeaderText = ""
        Me.PlayerFlag.Name = "PlayerFlag"
        Me.PlayerFlag.ReadOnly = True
        Me.PlayerFlag.Width = 32
        '
        'PlayerName
        '
        Me.PlayerName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PlayerName.HeaderText = "Single LineUp"
        Me.PlayerName.Name = "PlayerName"
        Me.PlayerName.ReadOnly = True
        Me.PlayerName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PlayerName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'lst_SelectedDoubleLineUp
        '
        Me.lst_SelectedDoubleLineUp.AllowUserToAddRows = False
        Me.lst_SelectedDoubleLineUp.AllowUserToDeleteRows = False
        Me.lst_SelectedDoubleLineUp.AllowUserToResizeColumns = False
        Me.lst_SelectedDoubleLineUp.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.IndianRed
        Me.lst_SelectedDoubleLineUp.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.lst_SelectedDoubleLineUp.BackgroundColor = System.Drawing.Color.White
        Me.lst_SelectedDoubleLineUp.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.LightSalmon
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Sienna
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_SelectedDoubleLineUp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.lst_SelectedDoubleLineUp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_SelectedDoubleLineUp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn3})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.IndianRed
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_SelectedDoubleLineUp.DefaultCellStyle = DataGridViewCellStyle15
        Me.lst_SelectedDoubleLineUp.EnableHeadersVisualStyles = False
        Me.lst_SelectedDoubleLineUp.Location = New System.Drawing.Point(523, 174)
        Me.lst_SelectedDoubleLineUp.MultiSelect = False
        Me.lst_SelectedDoubleLineUp.Name = "lst_SelectedDoubleLineUp"
        Me.lst_SelectedDoubleLineUp.ReadOnly = True
        Me.lst_SelectedDoubleLineUp.RowHeadersVisible = False
        Me.lst_SelectedDoubleLineUp.RowHeadersWidth = 4
        Me.lst_SelectedDoubleLineUp.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_SelectedDoubleLineUp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_SelectedDoubleLineUp.Size = New System.Drawing.Size(348, 228)
        Me.lst_SelectedDoubleLineUp.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Seq"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 38
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = ""
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Width = 32
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.HeaderText = "Double LineUp"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frmLiveTeamLineUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(873, 435)
        Me.Controls.Add(Me.lst_SelectedDoubleLineUp)
        Me.Controls.Add(Me.lst_SelectedSingleLineUp)
        Me.Controls.Add(Me.TabControl_Teams)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.but_confirm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLiveTeamLineUp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Team Line Up"
        Me.TabControlPanel_DoubleLineUp.ResumeLayout(False)
        CType(Me.lst_TeamDoubleLineUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_SingleLineUp.ResumeLayout(False)
        CType(Me.lst_TeamSingleLineUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl_Teams, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Teams.ResumeLayout(False)
        CType(Me.lst_SelectedSingleLineUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_SelectedDoubleLineUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_confirm As System.Windows.Forms.Button
    Friend WithEvents TabItem_DoubleLineUp As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem_SingleLineUp As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_DoubleLineUp As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents lst_TeamDoubleLineUp As System.Windows.Forms.DataGridView
    Friend WithEvents TabControlPanel_SingleLineUp As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents lst_TeamSingleLineUp As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl_Teams As DevComponents.DotNetBar.TabControl
    Friend WithEvents TeamLineUpSingleNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeamLineUpSingleFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TeamLineUpSingleName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeamLineUpSingleRank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeamLineUpSingleTeamRank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeamLineUpSingleCondition As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatMS As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents SelectPlayer As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lst_SelectedSingleLineUp As System.Windows.Forms.DataGridView
    Friend WithEvents PlayerNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PlayerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lst_SelectedDoubleLineUp As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatMD As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents SelectD As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
