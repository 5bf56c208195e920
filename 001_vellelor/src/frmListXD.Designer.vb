Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListXD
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListXD))
        Me.PanelExMain = New DevComponents.DotNetBar.PanelEx
        Me.TablePanelMain = New System.Windows.Forms.TableLayoutPanel
        Me.lbl_SPlayerName = New System.Windows.Forms.Label
        Me.txt_PlayerName = New System.Windows.Forms.TextBox
        Me.lbl_SCountry = New System.Windows.Forms.Label
        Me.cbo_Country = New System.Windows.Forms.ComboBox
        Me.but_Find = New DevComponents.DotNetBar.PanelEx
        Me.but_ListAll = New DevComponents.DotNetBar.PanelEx
        Me.but_Add = New DevComponents.DotNetBar.PanelEx
        Me.lst_XD = New System.Windows.Forms.DataGridView
        Me.PlayerName1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Country1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.PlayerName2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Country2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.Control = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Split = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelExMain.SuspendLayout()
        Me.TablePanelMain.SuspendLayout()
        CType(Me.lst_XD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelExMain
        '
        Me.PanelExMain.Controls.Add(Me.TablePanelMain)
        Me.PanelExMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelExMain.Location = New System.Drawing.Point(0, 0)
        Me.PanelExMain.Name = "PanelExMain"
        Me.PanelExMain.Size = New System.Drawing.Size(658, 27)
        Me.PanelExMain.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelExMain.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelExMain.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelExMain.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.PanelExMain.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelExMain.Style.GradientAngle = 90
        Me.PanelExMain.TabIndex = 3
        Me.PanelExMain.Text = "PanelEx1"
        '
        'TablePanelMain
        '
        Me.TablePanelMain.BackColor = System.Drawing.SystemColors.Control
        Me.TablePanelMain.ColumnCount = 8
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.88965!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.11035!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TablePanelMain.Controls.Add(Me.lbl_SPlayerName, 0, 0)
        Me.TablePanelMain.Controls.Add(Me.txt_PlayerName, 1, 0)
        Me.TablePanelMain.Controls.Add(Me.lbl_SCountry, 2, 0)
        Me.TablePanelMain.Controls.Add(Me.cbo_Country, 3, 0)
        Me.TablePanelMain.Controls.Add(Me.but_Find, 5, 0)
        Me.TablePanelMain.Controls.Add(Me.but_ListAll, 6, 0)
        Me.TablePanelMain.Controls.Add(Me.but_Add, 7, 0)
        Me.TablePanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TablePanelMain.Location = New System.Drawing.Point(0, 0)
        Me.TablePanelMain.Name = "TablePanelMain"
        Me.TablePanelMain.RowCount = 1
        Me.TablePanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TablePanelMain.Size = New System.Drawing.Size(658, 27)
        Me.TablePanelMain.TabIndex = 0
        '
        'lbl_SPlayerName
        '
        Me.lbl_SPlayerName.AutoSize = True
        Me.lbl_SPlayerName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_SPlayerName.Location = New System.Drawing.Point(3, 0)
        Me.lbl_SPlayerName.Name = "lbl_SPlayerName"
        Me.lbl_SPlayerName.Size = New System.Drawing.Size(109, 27)
        Me.lbl_SPlayerName.TabIndex = 0
        Me.lbl_SPlayerName.Text = "Search Player Name"
        Me.lbl_SPlayerName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_PlayerName
        '
        Me.txt_PlayerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_PlayerName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_PlayerName.Location = New System.Drawing.Point(118, 3)
        Me.txt_PlayerName.Name = "txt_PlayerName"
        Me.txt_PlayerName.Size = New System.Drawing.Size(126, 20)
        Me.txt_PlayerName.TabIndex = 1
        '
        'lbl_SCountry
        '
        Me.lbl_SCountry.AutoSize = True
        Me.lbl_SCountry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_SCountry.Location = New System.Drawing.Point(250, 0)
        Me.lbl_SCountry.Name = "lbl_SCountry"
        Me.lbl_SCountry.Size = New System.Drawing.Size(49, 27)
        Me.lbl_SCountry.TabIndex = 2
        Me.lbl_SCountry.Text = "Country"
        Me.lbl_SCountry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbo_Country
        '
        Me.cbo_Country.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Country.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Country.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbo_Country.FormattingEnabled = True
        Me.cbo_Country.Location = New System.Drawing.Point(305, 3)
        Me.cbo_Country.Name = "cbo_Country"
        Me.cbo_Country.Size = New System.Drawing.Size(126, 21)
        Me.cbo_Country.TabIndex = 3
        '
        'but_Find
        '
        Me.but_Find.Dock = System.Windows.Forms.DockStyle.Fill
        Me.but_Find.Location = New System.Drawing.Point(467, 3)
        Me.but_Find.Name = "but_Find"
        Me.but_Find.Size = New System.Drawing.Size(54, 21)
        Me.but_Find.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Find.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.but_Find.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.but_Find.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_Find.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_Find.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.but_Find.Style.GradientAngle = 90
        Me.but_Find.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Find.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_Find.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_Find.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_Find.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_Find.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Find.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_Find.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_Find.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_Find.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_Find.TabIndex = 4
        Me.but_Find.Text = "Find"
        '
        'but_ListAll
        '
        Me.but_ListAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.but_ListAll.Location = New System.Drawing.Point(527, 3)
        Me.but_ListAll.Name = "but_ListAll"
        Me.but_ListAll.Size = New System.Drawing.Size(54, 21)
        Me.but_ListAll.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_ListAll.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.but_ListAll.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.but_ListAll.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_ListAll.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_ListAll.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.but_ListAll.Style.GradientAngle = 90
        Me.but_ListAll.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_ListAll.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_ListAll.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_ListAll.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_ListAll.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_ListAll.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_ListAll.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_ListAll.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_ListAll.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_ListAll.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_ListAll.TabIndex = 5
        Me.but_ListAll.Text = "List All"
        '
        'but_Add
        '
        Me.but_Add.Dock = System.Windows.Forms.DockStyle.Fill
        Me.but_Add.Location = New System.Drawing.Point(587, 3)
        Me.but_Add.Name = "but_Add"
        Me.but_Add.Size = New System.Drawing.Size(68, 21)
        Me.but_Add.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Add.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.but_Add.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.but_Add.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_Add.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_Add.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.but_Add.Style.GradientAngle = 90
        Me.but_Add.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Add.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_Add.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_Add.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_Add.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_Add.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Add.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_Add.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_Add.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_Add.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_Add.TabIndex = 6
        Me.but_Add.Text = "Add"
        '
        'lst_XD
        '
        Me.lst_XD.AllowUserToAddRows = False
        Me.lst_XD.AllowUserToDeleteRows = False
        Me.lst_XD.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Honeydew
        Me.lst_XD.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.lst_XD.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_XD.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_XD.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_XD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_XD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlayerName1, Me.Country1, Me.Flag1, Me.PlayerName2, Me.Country2, Me.Flag2, Me.Control, Me.Split})
        Me.lst_XD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_XD.Location = New System.Drawing.Point(0, 27)
        Me.lst_XD.MultiSelect = False
        Me.lst_XD.Name = "lst_XD"
        Me.lst_XD.ReadOnly = True
        Me.lst_XD.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_XD.RowHeadersWidth = 55
        Me.lst_XD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_XD.Size = New System.Drawing.Size(658, 426)
        Me.lst_XD.TabIndex = 4
        '
        'PlayerName1
        '
        Me.PlayerName1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PlayerName1.FillWeight = 130.0!
        Me.PlayerName1.HeaderText = "PlayerName"
        Me.PlayerName1.Name = "PlayerName1"
        Me.PlayerName1.ReadOnly = True
        '
        'Country1
        '
        Me.Country1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Country1.FillWeight = 90.0!
        Me.Country1.HeaderText = "Country"
        Me.Country1.Name = "Country1"
        Me.Country1.ReadOnly = True
        '
        'Flag1
        '
        Me.Flag1.HeaderText = "Flag"
        Me.Flag1.Name = "Flag1"
        Me.Flag1.ReadOnly = True
        Me.Flag1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Flag1.Width = 33
        '
        'PlayerName2
        '
        Me.PlayerName2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PlayerName2.FillWeight = 130.0!
        Me.PlayerName2.HeaderText = "PlayerName"
        Me.PlayerName2.Name = "PlayerName2"
        Me.PlayerName2.ReadOnly = True
        '
        'Country2
        '
        Me.Country2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Country2.FillWeight = 90.0!
        Me.Country2.HeaderText = "Country"
        Me.Country2.Name = "Country2"
        Me.Country2.ReadOnly = True
        '
        'Flag2
        '
        Me.Flag2.HeaderText = "Flag"
        Me.Flag2.Name = "Flag2"
        Me.Flag2.ReadOnly = True
        Me.Flag2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Flag2.Width = 33
        '
        'Control
        '
        Me.Control.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.[None]
        Me.Control.FillWeight = 70.0!
        Me.Control.HeaderText = "Control"
        Me.Control.Name = "Control"
        Me.Control.ReadOnly = True
        Me.Control.Width = 55
        '
        'Split
        '
        Me.Split.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.[None]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Split.DefaultCellStyle = DataGridViewCellStyle3
        Me.Split.HeaderText = "Split"
        Me.Split.Name = "Split"
        Me.Split.ReadOnly = True
        Me.Split.Width = 35
        '
        'frmListXD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 453)
        Me.Controls.Add(Me.lst_XD)
        Me.Controls.Add(Me.PanelExMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListXD"
        Me.Text = "Mix Doubles List"
        Me.PanelExMain.ResumeLayout(False)
        Me.TablePanelMain.ResumeLayout(False)
        Me.TablePanelMain.PerformLayout()
        CType(Me.lst_XD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelExMain As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TablePanelMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbl_SPlayerName As System.Windows.Forms.Label
    Friend WithEvents txt_PlayerName As System.Windows.Forms.TextBox
    Friend WithEvents lbl_SCountry As System.Windows.Forms.Label
    Friend WithEvents cbo_Country As System.Windows.Forms.ComboBox
    Friend WithEvents but_Find As DevComponents.DotNetBar.PanelEx
    Friend WithEvents but_ListAll As DevComponents.DotNetBar.PanelEx
    Friend WithEvents but_Add As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lst_XD As System.Windows.Forms.DataGridView
    Friend WithEvents PlayerName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Country1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PlayerName2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Country2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Control As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Split As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
