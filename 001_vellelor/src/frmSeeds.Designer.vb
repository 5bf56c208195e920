<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeeds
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeeds))
        Me.TabControl_SelectPlayers = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel_MS = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_MS = New System.Windows.Forms.DataGridView
        Me.MSSeed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSCountry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.MSFill = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_MS = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_XD = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_XD = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_WD = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_WD = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_WS = New System.Windows.Forms.DataGridView
        Me.WSSeed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSCountry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.WSFill = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_WS = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_MD = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_MD = New System.Windows.Forms.DataGridView
        Me.MDSeed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDName1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDCountry1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDFlag1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.MDName2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDCountry2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDFlag2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.MDFill = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_MD = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.but_Next = New System.Windows.Forms.Button
        Me.Worker = New System.ComponentModel.BackgroundWorker
        CType(Me.TabControl_SelectPlayers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_SelectPlayers.SuspendLayout()
        Me.TabControlPanel_MS.SuspendLayout()
        CType(Me.lst_MS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel3.SuspendLayout()
        CType(Me.lst_XD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.lst_WD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.lst_WS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_MD.SuspendLayout()
        CType(Me.lst_MD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_SelectPlayers
        '
        Me.TabControl_SelectPlayers.CanReorderTabs = True
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel_MD)
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel_MS)
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel3)
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel2)
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel1)
        Me.TabControl_SelectPlayers.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_SelectPlayers.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_SelectPlayers.Name = "TabControl_SelectPlayers"
        Me.TabControl_SelectPlayers.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl_SelectPlayers.SelectedTabIndex = 0
        Me.TabControl_SelectPlayers.Size = New System.Drawing.Size(790, 478)
        Me.TabControl_SelectPlayers.TabIndex = 5
        Me.TabControl_SelectPlayers.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_MS)
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_MD)
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_WS)
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_WD)
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_XD)
        '
        'TabControlPanel_MS
        '
        Me.TabControlPanel_MS.Controls.Add(Me.lst_MS)
        Me.TabControlPanel_MS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_MS.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel_MS.Name = "TabControlPanel_MS"
        Me.TabControlPanel_MS.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_MS.Size = New System.Drawing.Size(790, 452)
        Me.TabControlPanel_MS.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TabControlPanel_MS.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel_MS.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel_MS.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_MS.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.TabControlPanel_MS.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_MS.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabTextActive
        Me.TabControlPanel_MS.Style.GradientAngle = 90
        Me.TabControlPanel_MS.TabIndex = 1
        Me.TabControlPanel_MS.TabItem = Me.TabItem_MS
        '
        'lst_MS
        '
        Me.lst_MS.AllowUserToAddRows = False
        Me.lst_MS.AllowUserToDeleteRows = False
        Me.lst_MS.AllowUserToResizeColumns = False
        Me.lst_MS.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LavenderBlush
        Me.lst_MS.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.lst_MS.BackgroundColor = System.Drawing.SystemColors.Window
        Me.lst_MS.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_MS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_MS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSSeed, Me.MSName, Me.MSCountry, Me.MSFlag, Me.MSFill})
        Me.lst_MS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_MS.Location = New System.Drawing.Point(1, 1)
        Me.lst_MS.MultiSelect = False
        Me.lst_MS.Name = "lst_MS"
        Me.lst_MS.ReadOnly = True
        Me.lst_MS.RowHeadersWidth = 4
        Me.lst_MS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_MS.Size = New System.Drawing.Size(788, 450)
        Me.lst_MS.TabIndex = 0
        '
        'MSSeed
        '
        Me.MSSeed.HeaderText = "Seed"
        Me.MSSeed.Name = "MSSeed"
        Me.MSSeed.ReadOnly = True
        Me.MSSeed.Width = 70
        '
        'MSName
        '
        Me.MSName.FillWeight = 150.0!
        Me.MSName.HeaderText = "Player Name"
        Me.MSName.Name = "MSName"
        Me.MSName.ReadOnly = True
        Me.MSName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MSName.Width = 250
        '
        'MSCountry
        '
        Me.MSCountry.FillWeight = 104.1431!
        Me.MSCountry.HeaderText = "Country"
        Me.MSCountry.Name = "MSCountry"
        Me.MSCountry.ReadOnly = True
        Me.MSCountry.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MSCountry.Width = 200
        '
        'MSFlag
        '
        Me.MSFlag.HeaderText = "Flag"
        Me.MSFlag.Name = "MSFlag"
        Me.MSFlag.ReadOnly = True
        Me.MSFlag.Width = 33
        '
        'MSFill
        '
        Me.MSFill.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MSFill.FillWeight = 300.0!
        Me.MSFill.HeaderText = ""
        Me.MSFill.Name = "MSFill"
        Me.MSFill.ReadOnly = True
        '
        'TabItem_MS
        '
        Me.TabItem_MS.AttachedControl = Me.TabControlPanel_MS
        Me.TabItem_MS.Name = "TabItem_MS"
        Me.TabItem_MS.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_MS.Text = "Men Single"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.lst_XD)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(790, 452)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 5
        Me.TabControlPanel3.TabItem = Me.TabItem_XD
        '
        'lst_XD
        '
        Me.lst_XD.AllowUserToAddRows = False
        Me.lst_XD.AllowUserToDeleteRows = False
        Me.lst_XD.AllowUserToResizeColumns = False
        Me.lst_XD.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LavenderBlush
        Me.lst_XD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lst_XD.BackgroundColor = System.Drawing.Color.White
        Me.lst_XD.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_XD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_XD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewImageColumn3, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewImageColumn4, Me.DataGridViewTextBoxColumn12})
        Me.lst_XD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_XD.Location = New System.Drawing.Point(1, 1)
        Me.lst_XD.Name = "lst_XD"
        Me.lst_XD.ReadOnly = True
        Me.lst_XD.RowHeadersWidth = 4
        Me.lst_XD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_XD.Size = New System.Drawing.Size(788, 450)
        Me.lst_XD.TabIndex = 1
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Seed"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Player Name"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 170
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 140
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.HeaderText = "Flag"
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.ReadOnly = True
        Me.DataGridViewImageColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn3.Width = 33
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Player Name"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 170
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 140
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.HeaderText = "Flag"
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.ReadOnly = True
        Me.DataGridViewImageColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn4.Width = 33
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.HeaderText = ""
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'TabItem_XD
        '
        Me.TabItem_XD.AttachedControl = Me.TabControlPanel3
        Me.TabItem_XD.Name = "TabItem_XD"
        Me.TabItem_XD.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_XD.Text = "Mix Double"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.lst_WD)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(790, 452)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 4
        Me.TabControlPanel2.TabItem = Me.TabItem_WD
        '
        'lst_WD
        '
        Me.lst_WD.AllowUserToAddRows = False
        Me.lst_WD.AllowUserToDeleteRows = False
        Me.lst_WD.AllowUserToResizeColumns = False
        Me.lst_WD.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LavenderBlush
        Me.lst_WD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.lst_WD.BackgroundColor = System.Drawing.Color.White
        Me.lst_WD.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_WD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_WD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn6})
        Me.lst_WD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_WD.Location = New System.Drawing.Point(1, 1)
        Me.lst_WD.Name = "lst_WD"
        Me.lst_WD.ReadOnly = True
        Me.lst_WD.RowHeadersWidth = 4
        Me.lst_WD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_WD.Size = New System.Drawing.Size(788, 450)
        Me.lst_WD.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Seed"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Player Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 170
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 140
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Flag"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.Width = 33
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Player Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 170
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 140
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "Flag"
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn2.Width = 33
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.HeaderText = ""
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TabItem_WD
        '
        Me.TabItem_WD.AttachedControl = Me.TabControlPanel2
        Me.TabItem_WD.Name = "TabItem_WD"
        Me.TabItem_WD.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_WD.Text = "Women Double"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.lst_WS)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(790, 452)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 3
        Me.TabControlPanel1.TabItem = Me.TabItem_WS
        '
        'lst_WS
        '
        Me.lst_WS.AllowUserToAddRows = False
        Me.lst_WS.AllowUserToDeleteRows = False
        Me.lst_WS.AllowUserToResizeColumns = False
        Me.lst_WS.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LavenderBlush
        Me.lst_WS.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.lst_WS.BackgroundColor = System.Drawing.SystemColors.Window
        Me.lst_WS.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_WS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_WS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WSSeed, Me.WSName, Me.WSCountry, Me.WSFlag, Me.WSFill})
        Me.lst_WS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_WS.Location = New System.Drawing.Point(1, 1)
        Me.lst_WS.MultiSelect = False
        Me.lst_WS.Name = "lst_WS"
        Me.lst_WS.ReadOnly = True
        Me.lst_WS.RowHeadersWidth = 4
        Me.lst_WS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_WS.Size = New System.Drawing.Size(788, 450)
        Me.lst_WS.TabIndex = 1
        '
        'WSSeed
        '
        Me.WSSeed.HeaderText = "Seed"
        Me.WSSeed.Name = "WSSeed"
        Me.WSSeed.ReadOnly = True
        Me.WSSeed.Width = 70
        '
        'WSName
        '
        Me.WSName.FillWeight = 150.0!
        Me.WSName.HeaderText = "Player Name"
        Me.WSName.Name = "WSName"
        Me.WSName.ReadOnly = True
        Me.WSName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WSName.Width = 250
        '
        'WSCountry
        '
        Me.WSCountry.FillWeight = 104.1431!
        Me.WSCountry.HeaderText = "Country"
        Me.WSCountry.Name = "WSCountry"
        Me.WSCountry.ReadOnly = True
        Me.WSCountry.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WSCountry.Width = 200
        '
        'WSFlag
        '
        Me.WSFlag.HeaderText = "Flag"
        Me.WSFlag.Name = "WSFlag"
        Me.WSFlag.ReadOnly = True
        Me.WSFlag.Width = 33
        '
        'WSFill
        '
        Me.WSFill.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WSFill.FillWeight = 300.0!
        Me.WSFill.HeaderText = ""
        Me.WSFill.Name = "WSFill"
        Me.WSFill.ReadOnly = True
        '
        'TabItem_WS
        '
        Me.TabItem_WS.AttachedControl = Me.TabControlPanel1
        Me.TabItem_WS.Name = "TabItem_WS"
        Me.TabItem_WS.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_WS.Text = "Women Single"
        '
        'TabControlPanel_MD
        '
        Me.TabControlPanel_MD.Controls.Add(Me.lst_MD)
        Me.TabControlPanel_MD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_MD.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel_MD.Name = "TabControlPanel_MD"
        Me.TabControlPanel_MD.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_MD.Size = New System.Drawing.Size(790, 452)
        Me.TabControlPanel_MD.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.TabControlPanel_MD.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel_MD.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel_MD.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_MD.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.TabControlPanel_MD.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_MD.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.TabTextActive
        Me.TabControlPanel_MD.Style.GradientAngle = 90
        Me.TabControlPanel_MD.TabIndex = 2
        Me.TabControlPanel_MD.TabItem = Me.TabItem_MD
        '
        'lst_MD
        '
        Me.lst_MD.AllowUserToAddRows = False
        Me.lst_MD.AllowUserToDeleteRows = False
        Me.lst_MD.AllowUserToResizeColumns = False
        Me.lst_MD.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LavenderBlush
        Me.lst_MD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.lst_MD.BackgroundColor = System.Drawing.Color.White
        Me.lst_MD.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_MD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_MD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MDSeed, Me.MDName1, Me.MDCountry1, Me.MDFlag1, Me.MDName2, Me.MDCountry2, Me.MDFlag2, Me.MDFill})
        Me.lst_MD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_MD.Location = New System.Drawing.Point(1, 1)
        Me.lst_MD.Name = "lst_MD"
        Me.lst_MD.ReadOnly = True
        Me.lst_MD.RowHeadersWidth = 4
        Me.lst_MD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_MD.Size = New System.Drawing.Size(788, 450)
        Me.lst_MD.TabIndex = 0
        '
        'MDSeed
        '
        Me.MDSeed.HeaderText = "Seed"
        Me.MDSeed.Name = "MDSeed"
        Me.MDSeed.ReadOnly = True
        Me.MDSeed.Width = 70
        '
        'MDName1
        '
        Me.MDName1.FillWeight = 120.0!
        Me.MDName1.HeaderText = "Player Name"
        Me.MDName1.Name = "MDName1"
        Me.MDName1.ReadOnly = True
        Me.MDName1.Width = 170
        '
        'MDCountry1
        '
        Me.MDCountry1.HeaderText = "Country"
        Me.MDCountry1.Name = "MDCountry1"
        Me.MDCountry1.ReadOnly = True
        Me.MDCountry1.Width = 140
        '
        'MDFlag1
        '
        Me.MDFlag1.HeaderText = "Flag"
        Me.MDFlag1.Name = "MDFlag1"
        Me.MDFlag1.ReadOnly = True
        Me.MDFlag1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MDFlag1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MDFlag1.Width = 33
        '
        'MDName2
        '
        Me.MDName2.FillWeight = 120.0!
        Me.MDName2.HeaderText = "Player Name"
        Me.MDName2.Name = "MDName2"
        Me.MDName2.ReadOnly = True
        Me.MDName2.Width = 170
        '
        'MDCountry2
        '
        Me.MDCountry2.HeaderText = "Country"
        Me.MDCountry2.Name = "MDCountry2"
        Me.MDCountry2.ReadOnly = True
        Me.MDCountry2.Width = 140
        '
        'MDFlag2
        '
        Me.MDFlag2.HeaderText = "Flag"
        Me.MDFlag2.Name = "MDFlag2"
        Me.MDFlag2.ReadOnly = True
        Me.MDFlag2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MDFlag2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MDFlag2.Width = 33
        '
        'MDFill
        '
        Me.MDFill.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MDFill.HeaderText = ""
        Me.MDFill.Name = "MDFill"
        Me.MDFill.ReadOnly = True
        '
        'TabItem_MD
        '
        Me.TabItem_MD.AttachedControl = Me.TabControlPanel_MD
        Me.TabItem_MD.Name = "TabItem_MD"
        Me.TabItem_MD.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_MD.Text = "Men Double"
        '
        'but_Next
        '
        Me.but_Next.Location = New System.Drawing.Point(715, 484)
        Me.but_Next.Name = "but_Next"
        Me.but_Next.Size = New System.Drawing.Size(75, 23)
        Me.but_Next.TabIndex = 1
        Me.but_Next.Text = "Next >"
        Me.but_Next.UseVisualStyleBackColor = True
        '
        'Worker
        '
        '
        'frmSeeds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 509)
        Me.Controls.Add(Me.but_Next)
        Me.Controls.Add(Me.TabControl_SelectPlayers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeeds"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seeds"
        CType(Me.TabControl_SelectPlayers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_SelectPlayers.ResumeLayout(False)
        Me.TabControlPanel_MS.ResumeLayout(False)
        CType(Me.lst_MS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel3.ResumeLayout(False)
        CType(Me.lst_XD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel2.ResumeLayout(False)
        CType(Me.lst_WD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.lst_WS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_MD.ResumeLayout(False)
        CType(Me.lst_MD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl_SelectPlayers As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel_MS As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents lst_MS As System.Windows.Forms.DataGridView
    Friend WithEvents TabItem_MS As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_XD As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_MD As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents lst_MD As System.Windows.Forms.DataGridView
    Friend WithEvents TabItem_MD As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_WD As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_WS As DevComponents.DotNetBar.TabItem
    Friend WithEvents but_Next As System.Windows.Forms.Button
    Friend WithEvents MDSeed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDCountry1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDFlag1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MDName2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDCountry2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDFlag2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MDFill As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSSeed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MSFill As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents lst_WS As System.Windows.Forms.DataGridView
    Friend WithEvents WSSeed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSCountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents WSFill As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lst_XD As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lst_WD As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
