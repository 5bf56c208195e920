<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRank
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRank))
        Me.TabControl_Rank = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel_MS = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_MS = New System.Windows.Forms.DataGridView
        Me.MSRank = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSPlayerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSCountry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.MSTournaments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSDetails = New System.Windows.Forms.DataGridViewImageColumn
        Me.MSPoints = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_MS = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_XD = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_XD = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.stails = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_XD = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_WD = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_WD = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Details = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_WD = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_MD = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_MD = New System.Windows.Forms.DataGridView
        Me.RankMD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerNameMD1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CountryMD1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FlagMD1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.PlayerNameMD2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CountryMD2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FlagMD2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.TournamentsMD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDDetails = New System.Windows.Forms.DataGridViewImageColumn
        Me.PointsMD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_MD = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_WS = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_WS = New System.Windows.Forms.DataGridView
        Me.WSRank = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSPlayerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSCountry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.WSTournaments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSDetails = New System.Windows.Forms.DataGridViewImageColumn
        Me.WSPoints = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_WS = New DevComponents.DotNetBar.TabItem(Me.components)
        CType(Me.TabControl_Rank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Rank.SuspendLayout()
        Me.TabControlPanel_MS.SuspendLayout()
        CType(Me.lst_MS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_XD.SuspendLayout()
        CType(Me.lst_XD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_WD.SuspendLayout()
        CType(Me.lst_WD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_MD.SuspendLayout()
        CType(Me.lst_MD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_WS.SuspendLayout()
        CType(Me.lst_WS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_Rank
        '
        Me.TabControl_Rank.CanReorderTabs = True
        Me.TabControl_Rank.Controls.Add(Me.TabControlPanel_MD)
        Me.TabControl_Rank.Controls.Add(Me.TabControlPanel_MS)
        Me.TabControl_Rank.Controls.Add(Me.TabControlPanel_XD)
        Me.TabControl_Rank.Controls.Add(Me.TabControlPanel_WD)
        Me.TabControl_Rank.Controls.Add(Me.TabControlPanel_WS)
        Me.TabControl_Rank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_Rank.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Rank.Name = "TabControl_Rank"
        Me.TabControl_Rank.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl_Rank.SelectedTabIndex = 0
        Me.TabControl_Rank.Size = New System.Drawing.Size(767, 501)
        Me.TabControl_Rank.Style = DevComponents.DotNetBar.eTabStripStyle.VS2005
        Me.TabControl_Rank.TabIndex = 0
        Me.TabControl_Rank.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl_Rank.Tabs.Add(Me.TabItem_MS)
        Me.TabControl_Rank.Tabs.Add(Me.TabItem_MD)
        Me.TabControl_Rank.Tabs.Add(Me.TabItem_WS)
        Me.TabControl_Rank.Tabs.Add(Me.TabItem_WD)
        Me.TabControl_Rank.Tabs.Add(Me.TabItem_XD)
        '
        'TabControlPanel_MS
        '
        Me.TabControlPanel_MS.Controls.Add(Me.lst_MS)
        Me.TabControlPanel_MS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_MS.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_MS.Name = "TabControlPanel_MS"
        Me.TabControlPanel_MS.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_MS.Size = New System.Drawing.Size(767, 476)
        Me.TabControlPanel_MS.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_MS.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_MS.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_MS.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_MS.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_MS.Style.GradientAngle = 90
        Me.TabControlPanel_MS.TabIndex = 1
        Me.TabControlPanel_MS.TabItem = Me.TabItem_MS
        '
        'lst_MS
        '
        Me.lst_MS.AllowUserToAddRows = False
        Me.lst_MS.AllowUserToDeleteRows = False
        Me.lst_MS.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Azure
        Me.lst_MS.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lst_MS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_MS.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_MS.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_MS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_MS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSRank, Me.MSPlayerName, Me.MSCountry, Me.MSFlag, Me.MSTournaments, Me.MSDetails, Me.MSPoints})
        Me.lst_MS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_MS.Location = New System.Drawing.Point(1, 1)
        Me.lst_MS.MultiSelect = False
        Me.lst_MS.Name = "lst_MS"
        Me.lst_MS.ReadOnly = True
        Me.lst_MS.RowHeadersVisible = False
        Me.lst_MS.RowHeadersWidth = 50
        Me.lst_MS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_MS.Size = New System.Drawing.Size(765, 474)
        Me.lst_MS.TabIndex = 4
        '
        'MSRank
        '
        Me.MSRank.FillWeight = 70.0!
        Me.MSRank.HeaderText = "Rank"
        Me.MSRank.Name = "MSRank"
        Me.MSRank.ReadOnly = True
        Me.MSRank.Width = 58
        '
        'MSPlayerName
        '
        Me.MSPlayerName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MSPlayerName.FillWeight = 240.0!
        Me.MSPlayerName.HeaderText = "PlayerName"
        Me.MSPlayerName.Name = "MSPlayerName"
        Me.MSPlayerName.ReadOnly = True
        '
        'MSCountry
        '
        Me.MSCountry.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MSCountry.FillWeight = 200.0!
        Me.MSCountry.HeaderText = "Country"
        Me.MSCountry.Name = "MSCountry"
        Me.MSCountry.ReadOnly = True
        '
        'MSFlag
        '
        Me.MSFlag.HeaderText = "Flag"
        Me.MSFlag.Name = "MSFlag"
        Me.MSFlag.ReadOnly = True
        Me.MSFlag.Width = 33
        '
        'MSTournaments
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.MSTournaments.DefaultCellStyle = DataGridViewCellStyle2
        Me.MSTournaments.FillWeight = 80.0!
        Me.MSTournaments.HeaderText = "Tournaments"
        Me.MSTournaments.Name = "MSTournaments"
        Me.MSTournaments.ReadOnly = True
        Me.MSTournaments.Width = 94
        '
        'MSDetails
        '
        Me.MSDetails.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.MSDetails.HeaderText = ""
        Me.MSDetails.MinimumWidth = 22
        Me.MSDetails.Name = "MSDetails"
        Me.MSDetails.ReadOnly = True
        Me.MSDetails.Width = 22
        '
        'MSPoints
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MSPoints.DefaultCellStyle = DataGridViewCellStyle3
        Me.MSPoints.HeaderText = "Points"
        Me.MSPoints.Name = "MSPoints"
        Me.MSPoints.ReadOnly = True
        Me.MSPoints.Width = 61
        '
        'TabItem_MS
        '
        Me.TabItem_MS.AttachedControl = Me.TabControlPanel_MS
        Me.TabItem_MS.Name = "TabItem_MS"
        Me.TabItem_MS.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_MS.Text = "Men Single"
        '
        'TabControlPanel_XD
        '
        Me.TabControlPanel_XD.Controls.Add(Me.lst_XD)
        Me.TabControlPanel_XD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_XD.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_XD.Name = "TabControlPanel_XD"
        Me.TabControlPanel_XD.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_XD.Size = New System.Drawing.Size(767, 476)
        Me.TabControlPanel_XD.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_XD.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_XD.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_XD.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_XD.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_XD.Style.GradientAngle = 90
        Me.TabControlPanel_XD.TabIndex = 5
        Me.TabControlPanel_XD.TabItem = Me.TabItem_XD
        '
        'lst_XD
        '
        Me.lst_XD.AllowUserToAddRows = False
        Me.lst_XD.AllowUserToDeleteRows = False
        Me.lst_XD.AllowUserToResizeRows = False
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Honeydew
        Me.lst_XD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        Me.lst_XD.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_XD.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_XD.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_XD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_XD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewImageColumn3, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewImageColumn4, Me.DataGridViewTextBoxColumn13, Me.stails, Me.DataGridViewTextBoxColumn14})
        Me.lst_XD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_XD.Location = New System.Drawing.Point(1, 1)
        Me.lst_XD.MultiSelect = False
        Me.lst_XD.Name = "lst_XD"
        Me.lst_XD.ReadOnly = True
        Me.lst_XD.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_XD.RowHeadersVisible = False
        Me.lst_XD.RowHeadersWidth = 50
        Me.lst_XD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_XD.Size = New System.Drawing.Size(765, 474)
        Me.lst_XD.TabIndex = 7
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Rank"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 58
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.FillWeight = 47.08807!
        Me.DataGridViewTextBoxColumn9.HeaderText = "PlayerName"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.FillWeight = 32.59943!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.HeaderText = "Flag"
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.ReadOnly = True
        Me.DataGridViewImageColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn3.Width = 33
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.FillWeight = 47.08807!
        Me.DataGridViewTextBoxColumn11.HeaderText = "PlayerName"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.FillWeight = 32.59943!
        Me.DataGridViewTextBoxColumn12.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.HeaderText = "Flag"
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.ReadOnly = True
        Me.DataGridViewImageColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn4.Width = 33
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn13.FillWeight = 350.625!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Tournaments"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 94
        '
        'stails
        '
        Me.stails.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.stails.HeaderText = ""
        Me.stails.MinimumWidth = 22
        Me.stails.Name = "stails"
        Me.stails.ReadOnly = True
        Me.stails.Width = 22
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn14.HeaderText = "Points"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 61
        '
        'TabItem_XD
        '
        Me.TabItem_XD.AttachedControl = Me.TabControlPanel_XD
        Me.TabItem_XD.Name = "TabItem_XD"
        Me.TabItem_XD.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_XD.Text = "Mix Double"
        '
        'TabControlPanel_WD
        '
        Me.TabControlPanel_WD.Controls.Add(Me.lst_WD)
        Me.TabControlPanel_WD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_WD.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_WD.Name = "TabControlPanel_WD"
        Me.TabControlPanel_WD.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_WD.Size = New System.Drawing.Size(767, 476)
        Me.TabControlPanel_WD.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_WD.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_WD.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_WD.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_WD.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_WD.Style.GradientAngle = 90
        Me.TabControlPanel_WD.TabIndex = 4
        Me.TabControlPanel_WD.TabItem = Me.TabItem_WD
        '
        'lst_WD
        '
        Me.lst_WD.AllowUserToAddRows = False
        Me.lst_WD.AllowUserToDeleteRows = False
        Me.lst_WD.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Honeydew
        Me.lst_WD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.lst_WD.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_WD.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_WD.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_WD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_WD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn6, Me.Details, Me.DataGridViewTextBoxColumn7})
        Me.lst_WD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_WD.Location = New System.Drawing.Point(1, 1)
        Me.lst_WD.MultiSelect = False
        Me.lst_WD.Name = "lst_WD"
        Me.lst_WD.ReadOnly = True
        Me.lst_WD.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_WD.RowHeadersVisible = False
        Me.lst_WD.RowHeadersWidth = 50
        Me.lst_WD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_WD.Size = New System.Drawing.Size(765, 474)
        Me.lst_WD.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Rank"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 58
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.FillWeight = 47.08807!
        Me.DataGridViewTextBoxColumn2.HeaderText = "PlayerName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.FillWeight = 32.59943!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Flag"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.Width = 33
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.FillWeight = 47.08807!
        Me.DataGridViewTextBoxColumn4.HeaderText = "PlayerName"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.FillWeight = 32.59943!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "Flag"
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn2.Width = 33
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn6.FillWeight = 350.625!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Tournaments"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 94
        '
        'Details
        '
        Me.Details.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Details.HeaderText = ""
        Me.Details.MinimumWidth = 22
        Me.Details.Name = "Details"
        Me.Details.ReadOnly = True
        Me.Details.Width = 22
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn7.HeaderText = "Points"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 61
        '
        'TabItem_WD
        '
        Me.TabItem_WD.AttachedControl = Me.TabControlPanel_WD
        Me.TabItem_WD.Name = "TabItem_WD"
        Me.TabItem_WD.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_WD.Text = "Women Double"
        '
        'TabControlPanel_MD
        '
        Me.TabControlPanel_MD.Controls.Add(Me.lst_MD)
        Me.TabControlPanel_MD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_MD.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_MD.Name = "TabControlPanel_MD"
        Me.TabControlPanel_MD.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_MD.Size = New System.Drawing.Size(767, 476)
        Me.TabControlPanel_MD.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_MD.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_MD.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_MD.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_MD.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_MD.Style.GradientAngle = 90
        Me.TabControlPanel_MD.TabIndex = 2
        Me.TabControlPanel_MD.TabItem = Me.TabItem_MD
        '
        'lst_MD
        '
        Me.lst_MD.AllowUserToAddRows = False
        Me.lst_MD.AllowUserToDeleteRows = False
        Me.lst_MD.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Honeydew
        Me.lst_MD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.lst_MD.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_MD.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_MD.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_MD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_MD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RankMD, Me.PlayerNameMD1, Me.CountryMD1, Me.FlagMD1, Me.PlayerNameMD2, Me.CountryMD2, Me.FlagMD2, Me.TournamentsMD, Me.MDDetails, Me.PointsMD})
        Me.lst_MD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_MD.Location = New System.Drawing.Point(1, 1)
        Me.lst_MD.MultiSelect = False
        Me.lst_MD.Name = "lst_MD"
        Me.lst_MD.ReadOnly = True
        Me.lst_MD.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_MD.RowHeadersVisible = False
        Me.lst_MD.RowHeadersWidth = 50
        Me.lst_MD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_MD.Size = New System.Drawing.Size(765, 474)
        Me.lst_MD.TabIndex = 5
        '
        'RankMD
        '
        Me.RankMD.HeaderText = "Rank"
        Me.RankMD.Name = "RankMD"
        Me.RankMD.ReadOnly = True
        Me.RankMD.Width = 58
        '
        'PlayerNameMD1
        '
        Me.PlayerNameMD1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PlayerNameMD1.FillWeight = 47.08807!
        Me.PlayerNameMD1.HeaderText = "PlayerName"
        Me.PlayerNameMD1.Name = "PlayerNameMD1"
        Me.PlayerNameMD1.ReadOnly = True
        '
        'CountryMD1
        '
        Me.CountryMD1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CountryMD1.FillWeight = 32.59943!
        Me.CountryMD1.HeaderText = "Country"
        Me.CountryMD1.Name = "CountryMD1"
        Me.CountryMD1.ReadOnly = True
        '
        'FlagMD1
        '
        Me.FlagMD1.HeaderText = "Flag"
        Me.FlagMD1.Name = "FlagMD1"
        Me.FlagMD1.ReadOnly = True
        Me.FlagMD1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FlagMD1.Width = 33
        '
        'PlayerNameMD2
        '
        Me.PlayerNameMD2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PlayerNameMD2.FillWeight = 47.08807!
        Me.PlayerNameMD2.HeaderText = "PlayerName"
        Me.PlayerNameMD2.Name = "PlayerNameMD2"
        Me.PlayerNameMD2.ReadOnly = True
        '
        'CountryMD2
        '
        Me.CountryMD2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CountryMD2.FillWeight = 32.59943!
        Me.CountryMD2.HeaderText = "Country"
        Me.CountryMD2.Name = "CountryMD2"
        Me.CountryMD2.ReadOnly = True
        '
        'FlagMD2
        '
        Me.FlagMD2.HeaderText = "Flag"
        Me.FlagMD2.Name = "FlagMD2"
        Me.FlagMD2.ReadOnly = True
        Me.FlagMD2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FlagMD2.Width = 33
        '
        'TournamentsMD
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TournamentsMD.DefaultCellStyle = DataGridViewCellStyle8
        Me.TournamentsMD.FillWeight = 350.625!
        Me.TournamentsMD.HeaderText = "Tournaments"
        Me.TournamentsMD.Name = "TournamentsMD"
        Me.TournamentsMD.ReadOnly = True
        Me.TournamentsMD.Width = 94
        '
        'MDDetails
        '
        Me.MDDetails.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.MDDetails.HeaderText = ""
        Me.MDDetails.MinimumWidth = 22
        Me.MDDetails.Name = "MDDetails"
        Me.MDDetails.ReadOnly = True
        Me.MDDetails.Width = 22
        '
        'PointsMD
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PointsMD.DefaultCellStyle = DataGridViewCellStyle21
        Me.PointsMD.HeaderText = "Points"
        Me.PointsMD.Name = "PointsMD"
        Me.PointsMD.ReadOnly = True
        Me.PointsMD.Width = 61
        '
        'TabItem_MD
        '
        Me.TabItem_MD.AttachedControl = Me.TabControlPanel_MD
        Me.TabItem_MD.Name = "TabItem_MD"
        Me.TabItem_MD.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_MD.Text = "Men Double"
        '
        'TabControlPanel_WS
        '
        Me.TabControlPanel_WS.Controls.Add(Me.lst_WS)
        Me.TabControlPanel_WS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_WS.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_WS.Name = "TabControlPanel_WS"
        Me.TabControlPanel_WS.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_WS.Size = New System.Drawing.Size(767, 476)
        Me.TabControlPanel_WS.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_WS.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_WS.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_WS.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_WS.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_WS.Style.GradientAngle = 90
        Me.TabControlPanel_WS.TabIndex = 3
        Me.TabControlPanel_WS.TabItem = Me.TabItem_WS
        '
        'lst_WS
        '
        Me.lst_WS.AllowUserToAddRows = False
        Me.lst_WS.AllowUserToDeleteRows = False
        Me.lst_WS.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Azure
        Me.lst_WS.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.lst_WS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_WS.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_WS.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_WS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_WS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WSRank, Me.WSPlayerName, Me.WSCountry, Me.WSFlag, Me.WSTournaments, Me.WSDetails, Me.WSPoints})
        Me.lst_WS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_WS.Location = New System.Drawing.Point(1, 1)
        Me.lst_WS.MultiSelect = False
        Me.lst_WS.Name = "lst_WS"
        Me.lst_WS.ReadOnly = True
        Me.lst_WS.RowHeadersVisible = False
        Me.lst_WS.RowHeadersWidth = 50
        Me.lst_WS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_WS.Size = New System.Drawing.Size(765, 474)
        Me.lst_WS.TabIndex = 5
        '
        'WSRank
        '
        Me.WSRank.FillWeight = 70.0!
        Me.WSRank.HeaderText = "Rank"
        Me.WSRank.Name = "WSRank"
        Me.WSRank.ReadOnly = True
        Me.WSRank.Width = 58
        '
        'WSPlayerName
        '
        Me.WSPlayerName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WSPlayerName.FillWeight = 240.0!
        Me.WSPlayerName.HeaderText = "PlayerName"
        Me.WSPlayerName.Name = "WSPlayerName"
        Me.WSPlayerName.ReadOnly = True
        '
        'WSCountry
        '
        Me.WSCountry.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WSCountry.FillWeight = 200.0!
        Me.WSCountry.HeaderText = "Country"
        Me.WSCountry.Name = "WSCountry"
        Me.WSCountry.ReadOnly = True
        '
        'WSFlag
        '
        Me.WSFlag.HeaderText = "Flag"
        Me.WSFlag.Name = "WSFlag"
        Me.WSFlag.ReadOnly = True
        Me.WSFlag.Width = 33
        '
        'WSTournaments
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.WSTournaments.DefaultCellStyle = DataGridViewCellStyle11
        Me.WSTournaments.FillWeight = 80.0!
        Me.WSTournaments.HeaderText = "Tournaments"
        Me.WSTournaments.Name = "WSTournaments"
        Me.WSTournaments.ReadOnly = True
        Me.WSTournaments.Width = 94
        '
        'WSDetails
        '
        Me.WSDetails.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WSDetails.HeaderText = ""
        Me.WSDetails.MinimumWidth = 22
        Me.WSDetails.Name = "WSDetails"
        Me.WSDetails.ReadOnly = True
        Me.WSDetails.Width = 22
        '
        'WSPoints
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.WSPoints.DefaultCellStyle = DataGridViewCellStyle12
        Me.WSPoints.HeaderText = "Points"
        Me.WSPoints.Name = "WSPoints"
        Me.WSPoints.ReadOnly = True
        Me.WSPoints.Width = 61
        '
        'TabItem_WS
        '
        Me.TabItem_WS.AttachedControl = Me.TabControlPanel_WS
        Me.TabItem_WS.Name = "TabItem_WS"
        Me.TabItem_WS.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_WS.Text = "Women Single"
        '
        'frmRank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 501)
        Me.Controls.Add(Me.TabControl_Rank)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRank"
        Me.ShowInTaskbar = False
        Me.Text = "frmRank"
        CType(Me.TabControl_Rank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Rank.ResumeLayout(False)
        Me.TabControlPanel_MS.ResumeLayout(False)
        CType(Me.lst_MS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_XD.ResumeLayout(False)
        CType(Me.lst_XD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_WD.ResumeLayout(False)
        CType(Me.lst_WD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_MD.ResumeLayout(False)
        CType(Me.lst_MD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_WS.ResumeLayout(False)
        CType(Me.lst_WS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl_Rank As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel_MS As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_MS As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_WS As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_WS As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_MD As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_MD As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_XD As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_XD As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_WD As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_WD As DevComponents.DotNetBar.TabItem
    Friend WithEvents lst_MS As System.Windows.Forms.DataGridView
    Friend WithEvents lst_MD As System.Windows.Forms.DataGridView
    Friend WithEvents lst_WS As System.Windows.Forms.DataGridView
    Friend WithEvents lst_WD As System.Windows.Forms.DataGridView
    Friend WithEvents lst_XD As System.Windows.Forms.DataGridView
    Friend WithEvents MSRank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSPlayerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MSTournaments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSDetails As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MSPoints As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSRank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSPlayerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSCountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents WSTournaments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSDetails As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents WSPoints As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RankMD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerNameMD1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountryMD1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlagMD1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PlayerNameMD2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountryMD2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlagMD2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TournamentsMD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDDetails As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PointsMD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stails As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Details As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
