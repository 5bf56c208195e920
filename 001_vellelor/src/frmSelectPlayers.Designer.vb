<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectPlayers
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectPlayers))
        Me.but_Next = New System.Windows.Forms.Button
        Me.but_Close = New System.Windows.Forms.Button
        Me.but_Delete = New System.Windows.Forms.Button
        Me.TabControl_SelectPlayers = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel_MD = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_MD = New System.Windows.Forms.DataGridView
        Me.MDName1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDCountry1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDFlag1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.MDName2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDCountry2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDFlag2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.MDControl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabItem_MD = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_MS = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_MS = New System.Windows.Forms.DataGridView
        Me.MSName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSCountry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.MSControl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabItem_MS = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_XD = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabItem_XD = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_WD = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabItem_WD = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_WS = New System.Windows.Forms.DataGridView
        Me.WSName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSCountry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.WSControl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WSSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabItem_WS = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.Worker = New System.ComponentModel.BackgroundWorker
        Me.lbl_Selected = New System.Windows.Forms.Label
        Me.but_Auto = New System.Windows.Forms.Button
        Me.but_Clear = New System.Windows.Forms.Button
        CType(Me.TabControl_SelectPlayers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_SelectPlayers.SuspendLayout()
        Me.TabControlPanel_MD.SuspendLayout()
        CType(Me.lst_MD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_MS.SuspendLayout()
        CType(Me.lst_MS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel3.SuspendLayout()
        CType(Me.lst_XD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.lst_WD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.lst_WS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'but_Next
        '
        Me.but_Next.Location = New System.Drawing.Point(715, 484)
        Me.but_Next.Name = "but_Next"
        Me.but_Next.Size = New System.Drawing.Size(75, 23)
        Me.but_Next.TabIndex = 0
        Me.but_Next.Text = "Next >"
        Me.but_Next.UseVisualStyleBackColor = True
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(634, 484)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(75, 23)
        Me.but_Close.TabIndex = 1
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_Delete
        '
        Me.but_Delete.Location = New System.Drawing.Point(352, 484)
        Me.but_Delete.Name = "but_Delete"
        Me.but_Delete.Size = New System.Drawing.Size(114, 23)
        Me.but_Delete.TabIndex = 4
        Me.but_Delete.Text = "Delete Tournament"
        Me.but_Delete.UseVisualStyleBackColor = True
        Me.but_Delete.Visible = False
        '
        'TabControl_SelectPlayers
        '
        Me.TabControl_SelectPlayers.CanReorderTabs = True
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel_MS)
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel_MD)
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel3)
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel2)
        Me.TabControl_SelectPlayers.Controls.Add(Me.TabControlPanel1)
        Me.TabControl_SelectPlayers.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_SelectPlayers.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_SelectPlayers.Name = "TabControl_SelectPlayers"
        Me.TabControl_SelectPlayers.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl_SelectPlayers.SelectedTabIndex = 0
        Me.TabControl_SelectPlayers.Size = New System.Drawing.Size(790, 478)
        Me.TabControl_SelectPlayers.TabIndex = 3
        Me.TabControl_SelectPlayers.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_MS)
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_MD)
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_WS)
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_WD)
        Me.TabControl_SelectPlayers.Tabs.Add(Me.TabItem_XD)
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
        Me.TabControlPanel_MD.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.TabControlPanel_MD.Style.GradientAngle = 90
        Me.TabControlPanel_MD.TabIndex = 2
        Me.TabControlPanel_MD.TabItem = Me.TabItem_MD
        '
        'lst_MD
        '
        Me.lst_MD.AllowUserToAddRows = False
        Me.lst_MD.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FloralWhite
        Me.lst_MD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.lst_MD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_MD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MDName1, Me.MDCountry1, Me.MDFlag1, Me.MDName2, Me.MDCountry2, Me.MDFlag2, Me.MDControl, Me.MDSelect})
        Me.lst_MD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_MD.Location = New System.Drawing.Point(1, 1)
        Me.lst_MD.Name = "lst_MD"
        Me.lst_MD.RowHeadersWidth = 50
        Me.lst_MD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_MD.Size = New System.Drawing.Size(788, 450)
        Me.lst_MD.TabIndex = 0
        '
        'MDName1
        '
        Me.MDName1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MDName1.FillWeight = 120.0!
        Me.MDName1.HeaderText = "Player Name"
        Me.MDName1.Name = "MDName1"
        Me.MDName1.ReadOnly = True
        '
        'MDCountry1
        '
        Me.MDCountry1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MDCountry1.HeaderText = "Country"
        Me.MDCountry1.Name = "MDCountry1"
        Me.MDCountry1.ReadOnly = True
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
        Me.MDName2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MDName2.FillWeight = 120.0!
        Me.MDName2.HeaderText = "Player Name"
        Me.MDName2.Name = "MDName2"
        Me.MDName2.ReadOnly = True
        '
        'MDCountry2
        '
        Me.MDCountry2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MDCountry2.HeaderText = "Country"
        Me.MDCountry2.Name = "MDCountry2"
        Me.MDCountry2.ReadOnly = True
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
        'MDControl
        '
        Me.MDControl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MDControl.FillWeight = 40.0!
        Me.MDControl.HeaderText = "Control"
        Me.MDControl.Name = "MDControl"
        Me.MDControl.ReadOnly = True
        '
        'MDSelect
        '
        Me.MDSelect.HeaderText = "Select"
        Me.MDSelect.Name = "MDSelect"
        Me.MDSelect.Width = 55
        '
        'TabItem_MD
        '
        Me.TabItem_MD.AttachedControl = Me.TabControlPanel_MD
        Me.TabItem_MD.Name = "TabItem_MD"
        Me.TabItem_MD.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.[Default]
        Me.TabItem_MD.Text = "Men Double"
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
        Me.TabControlPanel_MS.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.TabControlPanel_MS.Style.GradientAngle = 90
        Me.TabControlPanel_MS.TabIndex = 1
        Me.TabControlPanel_MS.TabItem = Me.TabItem_MS
        '
        'lst_MS
        '
        Me.lst_MS.AllowUserToAddRows = False
        Me.lst_MS.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FloralWhite
        Me.lst_MS.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.lst_MS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_MS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSName, Me.MSCountry, Me.MSFlag, Me.MSControl, Me.MSSelect})
        Me.lst_MS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_MS.Location = New System.Drawing.Point(1, 1)
        Me.lst_MS.MultiSelect = False
        Me.lst_MS.Name = "lst_MS"
        Me.lst_MS.RowHeadersWidth = 50
        Me.lst_MS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_MS.Size = New System.Drawing.Size(788, 450)
        Me.lst_MS.TabIndex = 0
        '
        'MSName
        '
        Me.MSName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MSName.FillWeight = 150.0!
        Me.MSName.HeaderText = "Player Name"
        Me.MSName.Name = "MSName"
        Me.MSName.ReadOnly = True
        '
        'MSCountry
        '
        Me.MSCountry.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MSCountry.FillWeight = 104.1431!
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
        'MSControl
        '
        Me.MSControl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MSControl.FillWeight = 30.0!
        Me.MSControl.HeaderText = "Control"
        Me.MSControl.Name = "MSControl"
        Me.MSControl.ReadOnly = True
        '
        'MSSelect
        '
        Me.MSSelect.FillWeight = 25.0!
        Me.MSSelect.HeaderText = "Select"
        Me.MSSelect.Name = "MSSelect"
        Me.MSSelect.Width = 55
        '
        'TabItem_MS
        '
        Me.TabItem_MS.AttachedControl = Me.TabControlPanel_MS
        Me.TabItem_MS.Name = "TabItem_MS"
        Me.TabItem_MS.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.[Default]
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
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FloralWhite
        Me.lst_XD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.lst_XD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_XD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewImageColumn3, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewImageColumn4, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn2})
        Me.lst_XD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_XD.Location = New System.Drawing.Point(1, 1)
        Me.lst_XD.Name = "lst_XD"
        Me.lst_XD.RowHeadersWidth = 50
        Me.lst_XD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_XD.Size = New System.Drawing.Size(788, 450)
        Me.lst_XD.TabIndex = 1
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Player Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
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
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Player Name"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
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
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Control"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Select"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 55
        '
        'TabItem_XD
        '
        Me.TabItem_XD.AttachedControl = Me.TabControlPanel3
        Me.TabItem_XD.Name = "TabItem_XD"
        Me.TabItem_XD.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.[Default]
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
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FloralWhite
        Me.lst_WD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.lst_WD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_WD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn1})
        Me.lst_WD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_WD.Location = New System.Drawing.Point(1, 1)
        Me.lst_WD.Name = "lst_WD"
        Me.lst_WD.RowHeadersWidth = 50
        Me.lst_WD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_WD.Size = New System.Drawing.Size(788, 450)
        Me.lst_WD.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Player Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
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
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Player Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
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
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Control"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Select"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 55
        '
        'TabItem_WD
        '
        Me.TabItem_WD.AttachedControl = Me.TabControlPanel2
        Me.TabItem_WD.Name = "TabItem_WD"
        Me.TabItem_WD.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.[Default]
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
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FloralWhite
        Me.lst_WS.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.lst_WS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_WS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WSName, Me.WSCountry, Me.WSFlag, Me.WSControl, Me.WSSelect})
        Me.lst_WS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_WS.Location = New System.Drawing.Point(1, 1)
        Me.lst_WS.MultiSelect = False
        Me.lst_WS.Name = "lst_WS"
        Me.lst_WS.RowHeadersWidth = 50
        Me.lst_WS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_WS.Size = New System.Drawing.Size(788, 450)
        Me.lst_WS.TabIndex = 1
        '
        'WSName
        '
        Me.WSName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WSName.FillWeight = 150.0!
        Me.WSName.HeaderText = "Player Name"
        Me.WSName.Name = "WSName"
        Me.WSName.ReadOnly = True
        '
        'WSCountry
        '
        Me.WSCountry.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WSCountry.FillWeight = 104.1431!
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
        'WSControl
        '
        Me.WSControl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WSControl.FillWeight = 30.0!
        Me.WSControl.HeaderText = "Control"
        Me.WSControl.Name = "WSControl"
        Me.WSControl.ReadOnly = True
        '
        'WSSelect
        '
        Me.WSSelect.FillWeight = 25.0!
        Me.WSSelect.HeaderText = "Select"
        Me.WSSelect.Name = "WSSelect"
        Me.WSSelect.Width = 55
        '
        'TabItem_WS
        '
        Me.TabItem_WS.AttachedControl = Me.TabControlPanel1
        Me.TabItem_WS.Name = "TabItem_WS"
        Me.TabItem_WS.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.[Default]
        Me.TabItem_WS.Text = "Women Single"
        '
        'Worker
        '
        '
        'lbl_Selected
        '
        Me.lbl_Selected.AutoSize = True
        Me.lbl_Selected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Selected.Location = New System.Drawing.Point(12, 489)
        Me.lbl_Selected.Name = "lbl_Selected"
        Me.lbl_Selected.Size = New System.Drawing.Size(98, 13)
        Me.lbl_Selected.TabIndex = 4
        Me.lbl_Selected.Text = "Selected MS : 0"
        '
        'but_Auto
        '
        Me.but_Auto.Location = New System.Drawing.Point(553, 484)
        Me.but_Auto.Name = "but_Auto"
        Me.but_Auto.Size = New System.Drawing.Size(75, 23)
        Me.but_Auto.TabIndex = 2
        Me.but_Auto.Text = "Auto Select"
        Me.but_Auto.UseVisualStyleBackColor = True
        '
        'but_Clear
        '
        Me.but_Clear.Location = New System.Drawing.Point(472, 484)
        Me.but_Clear.Name = "but_Clear"
        Me.but_Clear.Size = New System.Drawing.Size(75, 23)
        Me.but_Clear.TabIndex = 3
        Me.but_Clear.Text = "Clear Select"
        Me.but_Clear.UseVisualStyleBackColor = True
        '
        'frmSelectPlayers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 509)
        Me.Controls.Add(Me.but_Clear)
        Me.Controls.Add(Me.but_Auto)
        Me.Controls.Add(Me.lbl_Selected)
        Me.Controls.Add(Me.but_Delete)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.but_Next)
        Me.Controls.Add(Me.TabControl_SelectPlayers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectPlayers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Players"
        CType(Me.TabControl_SelectPlayers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_SelectPlayers.ResumeLayout(False)
        Me.TabControlPanel_MD.ResumeLayout(False)
        CType(Me.lst_MD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_MS.ResumeLayout(False)
        CType(Me.lst_MS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel3.ResumeLayout(False)
        CType(Me.lst_XD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel2.ResumeLayout(False)
        CType(Me.lst_WD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.lst_WS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents but_Next As System.Windows.Forms.Button
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_Delete As System.Windows.Forms.Button
    Friend WithEvents TabControl_SelectPlayers As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel_MS As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_MS As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_MD As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_MD As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_WS As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_WD As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_XD As DevComponents.DotNetBar.TabItem
    Friend WithEvents lst_MS As System.Windows.Forms.DataGridView
    Friend WithEvents lst_MD As System.Windows.Forms.DataGridView
    Friend WithEvents MSName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MSControl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MDName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDCountry1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDFlag1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MDName2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDCountry2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDFlag2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MDControl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents lst_WS As System.Windows.Forms.DataGridView
    Friend WithEvents WSName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSCountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents WSControl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WSSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lst_XD As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lst_WD As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lbl_Selected As System.Windows.Forms.Label
    Friend WithEvents but_Auto As System.Windows.Forms.Button
    Friend WithEvents but_Clear As System.Windows.Forms.Button
End Class
