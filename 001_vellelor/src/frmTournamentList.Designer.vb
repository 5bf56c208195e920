<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTournamentList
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTournamentList))
        Me.TablePanelHeader = New System.Windows.Forms.TableLayoutPanel
        Me.lbl_TournamentName = New System.Windows.Forms.Label
        Me.but_Edit = New DevComponents.DotNetBar.PanelEx
        Me.but_Delete = New DevComponents.DotNetBar.PanelEx
        Me.lbl_Grade = New System.Windows.Forms.Label
        Me.TablePanelTournament = New System.Windows.Forms.TableLayoutPanel
        Me.grd_Tournament = New System.Windows.Forms.DataGridView
        Me.Year = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MS_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.MS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MD_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.MD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WS_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.WS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WD_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.WD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.XD_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.MX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Host = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TablePanelHeader.SuspendLayout()
        Me.TablePanelTournament.SuspendLayout()
        CType(Me.grd_Tournament, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TablePanelHeader
        '
        Me.TablePanelHeader.ColumnCount = 5
        Me.TablePanelHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TablePanelHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TablePanelHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TablePanelHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TablePanelHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TablePanelHeader.Controls.Add(Me.lbl_TournamentName, 1, 1)
        Me.TablePanelHeader.Controls.Add(Me.but_Edit, 3, 1)
        Me.TablePanelHeader.Controls.Add(Me.but_Delete, 2, 1)
        Me.TablePanelHeader.Controls.Add(Me.lbl_Grade, 1, 2)
        Me.TablePanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.TablePanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.TablePanelHeader.Name = "TablePanelHeader"
        Me.TablePanelHeader.RowCount = 4
        Me.TablePanelHeader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TablePanelHeader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TablePanelHeader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TablePanelHeader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TablePanelHeader.Size = New System.Drawing.Size(868, 60)
        Me.TablePanelHeader.TabIndex = 5
        '
        'lbl_TournamentName
        '
        Me.lbl_TournamentName.AutoSize = True
        Me.lbl_TournamentName.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TournamentName.Location = New System.Drawing.Point(18, 10)
        Me.lbl_TournamentName.Name = "lbl_TournamentName"
        Me.lbl_TournamentName.Size = New System.Drawing.Size(168, 25)
        Me.lbl_TournamentName.TabIndex = 0
        Me.lbl_TournamentName.Text = "Malaysia Open"
        '
        'but_Edit
        '
        Me.but_Edit.Location = New System.Drawing.Point(786, 13)
        Me.but_Edit.Name = "but_Edit"
        Me.but_Edit.Size = New System.Drawing.Size(64, 21)
        Me.but_Edit.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Edit.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.but_Edit.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.but_Edit.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_Edit.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_Edit.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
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
        Me.but_Edit.TabIndex = 1
        Me.but_Edit.Text = "Edit"
        '
        'but_Delete
        '
        Me.but_Delete.Location = New System.Drawing.Point(716, 13)
        Me.but_Delete.Name = "but_Delete"
        Me.but_Delete.Size = New System.Drawing.Size(64, 21)
        Me.but_Delete.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Delete.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.but_Delete.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.but_Delete.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_Delete.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_Delete.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.but_Delete.Style.GradientAngle = 90
        Me.but_Delete.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Delete.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_Delete.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_Delete.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_Delete.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_Delete.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Delete.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_Delete.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_Delete.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_Delete.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_Delete.TabIndex = 2
        Me.but_Delete.Text = "Delete"
        '
        'lbl_Grade
        '
        Me.lbl_Grade.AutoSize = True
        Me.lbl_Grade.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Grade.Location = New System.Drawing.Point(18, 37)
        Me.lbl_Grade.Name = "lbl_Grade"
        Me.lbl_Grade.Size = New System.Drawing.Size(156, 13)
        Me.lbl_Grade.TabIndex = 3
        Me.lbl_Grade.Text = "Grade: 5 Starts   Host: Malaysia"
        '
        'TablePanelTournament
        '
        Me.TablePanelTournament.ColumnCount = 3
        Me.TablePanelTournament.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TablePanelTournament.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TablePanelTournament.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TablePanelTournament.Controls.Add(Me.grd_Tournament, 1, 1)
        Me.TablePanelTournament.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TablePanelTournament.Location = New System.Drawing.Point(0, 60)
        Me.TablePanelTournament.Name = "TablePanelTournament"
        Me.TablePanelTournament.RowCount = 3
        Me.TablePanelTournament.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TablePanelTournament.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TablePanelTournament.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TablePanelTournament.Size = New System.Drawing.Size(868, 493)
        Me.TablePanelTournament.TabIndex = 6
        '
        'grd_Tournament
        '
        Me.grd_Tournament.AllowUserToAddRows = False
        Me.grd_Tournament.AllowUserToDeleteRows = False
        Me.grd_Tournament.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        Me.grd_Tournament.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_Tournament.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.grd_Tournament.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.grd_Tournament.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[None]
        Me.grd_Tournament.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grd_Tournament.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Year, Me.MS_Flag, Me.MS, Me.MD_Flag, Me.MD, Me.WS_Flag, Me.WS, Me.WD_Flag, Me.WD, Me.XD_Flag, Me.MX, Me.Host, Me.Status})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_Tournament.DefaultCellStyle = DataGridViewCellStyle4
        Me.grd_Tournament.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_Tournament.Location = New System.Drawing.Point(13, 18)
        Me.grd_Tournament.MultiSelect = False
        Me.grd_Tournament.Name = "grd_Tournament"
        Me.grd_Tournament.ReadOnly = True
        Me.grd_Tournament.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[None]
        Me.grd_Tournament.RowHeadersWidth = 4
        Me.grd_Tournament.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.grd_Tournament.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_Tournament.ShowEditingIcon = False
        Me.grd_Tournament.Size = New System.Drawing.Size(842, 457)
        Me.grd_Tournament.TabIndex = 0
        '
        'Year
        '
        Me.Year.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Year.FillWeight = 20.0!
        Me.Year.HeaderText = "Year"
        Me.Year.Name = "Year"
        Me.Year.ReadOnly = True
        Me.Year.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Year.Width = 40
        '
        'MS_Flag
        '
        Me.MS_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.MS_Flag.HeaderText = ""
        Me.MS_Flag.Name = "MS_Flag"
        Me.MS_Flag.ReadOnly = True
        Me.MS_Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MS_Flag.Width = 33
        '
        'MS
        '
        Me.MS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MS.DefaultCellStyle = DataGridViewCellStyle2
        Me.MS.FillWeight = 63.36775!
        Me.MS.HeaderText = "Men Single"
        Me.MS.MinimumWidth = 60
        Me.MS.Name = "MS"
        Me.MS.ReadOnly = True
        Me.MS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MS.Width = 150
        '
        'MD_Flag
        '
        Me.MD_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.MD_Flag.HeaderText = ""
        Me.MD_Flag.Name = "MD_Flag"
        Me.MD_Flag.ReadOnly = True
        Me.MD_Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MD_Flag.Width = 33
        '
        'MD
        '
        Me.MD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MD.DefaultCellStyle = DataGridViewCellStyle3
        Me.MD.FillWeight = 63.08611!
        Me.MD.HeaderText = "Men Double"
        Me.MD.Name = "MD"
        Me.MD.ReadOnly = True
        Me.MD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MD.Width = 150
        '
        'WS_Flag
        '
        Me.WS_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WS_Flag.HeaderText = ""
        Me.WS_Flag.Name = "WS_Flag"
        Me.WS_Flag.ReadOnly = True
        Me.WS_Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WS_Flag.Width = 33
        '
        'WS
        '
        Me.WS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WS.FillWeight = 63.36775!
        Me.WS.HeaderText = "Women Single"
        Me.WS.Name = "WS"
        Me.WS.ReadOnly = True
        Me.WS.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WS.Width = 150
        '
        'WD_Flag
        '
        Me.WD_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WD_Flag.HeaderText = ""
        Me.WD_Flag.Name = "WD_Flag"
        Me.WD_Flag.ReadOnly = True
        Me.WD_Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WD_Flag.Width = 33
        '
        'WD
        '
        Me.WD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WD.DefaultCellStyle = DataGridViewCellStyle5
        Me.WD.FillWeight = 63.08611!
        Me.WD.HeaderText = "Women Double"
        Me.WD.Name = "WD"
        Me.WD.ReadOnly = True
        Me.WD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WD.Width = 150
        '
        'XD_Flag
        '
        Me.XD_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.XD_Flag.HeaderText = ""
        Me.XD_Flag.Name = "XD_Flag"
        Me.XD_Flag.ReadOnly = True
        Me.XD_Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.XD_Flag.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.XD_Flag.Width = 33
        '
        'MX
        '
        Me.MX.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MX.DefaultCellStyle = DataGridViewCellStyle6
        Me.MX.FillWeight = 63.08611!
        Me.MX.HeaderText = "Mix Double"
        Me.MX.Name = "MX"
        Me.MX.ReadOnly = True
        Me.MX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MX.Width = 150
        '
        'Host
        '
        Me.Host.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Host.DefaultCellStyle = DataGridViewCellStyle7
        Me.Host.FillWeight = 44.50617!
        Me.Host.HeaderText = "Host"
        Me.Host.Name = "Host"
        Me.Host.ReadOnly = True
        Me.Host.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Host.Width = 80
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Status.Width = 70
        '
        'frmTournamentList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 553)
        Me.Controls.Add(Me.TablePanelTournament)
        Me.Controls.Add(Me.TablePanelHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTournamentList"
        Me.Text = "Tournament"
        Me.TablePanelHeader.ResumeLayout(False)
        Me.TablePanelHeader.PerformLayout()
        Me.TablePanelTournament.ResumeLayout(False)
        CType(Me.grd_Tournament, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TablePanelHeader As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TablePanelTournament As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grd_Tournament As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_TournamentName As System.Windows.Forms.Label
    Friend WithEvents but_Edit As DevComponents.DotNetBar.PanelEx
    Friend WithEvents but_Delete As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbl_Grade As System.Windows.Forms.Label
    Friend WithEvents Year As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MS_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MD_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WS_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents WS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WD_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents WD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XD_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Host As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
