<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListPlayers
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListPlayers))
        Me.PanelExMain = New DevComponents.DotNetBar.PanelEx
        Me.TablePanelMain = New System.Windows.Forms.TableLayoutPanel
        Me.lbl_SPlayerName = New System.Windows.Forms.Label
        Me.txt_PlayerName = New System.Windows.Forms.TextBox
        Me.lbl_SCountry = New System.Windows.Forms.Label
        Me.cbo_Country = New System.Windows.Forms.ComboBox
        Me.but_Find = New DevComponents.DotNetBar.PanelEx
        Me.but_ListAll = New DevComponents.DotNetBar.PanelEx
        Me.but_Add = New DevComponents.DotNetBar.PanelEx
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.lst_Players = New System.Windows.Forms.DataGridView
        Me.PlayerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Country = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TablePanelDetails = New System.Windows.Forms.TableLayoutPanel
        Me.Pic_Player = New System.Windows.Forms.PictureBox
        Me.TablePanelBottom = New System.Windows.Forms.TableLayoutPanel
        Me.but_Delete = New DevComponents.DotNetBar.PanelEx
        Me.but_Edit = New DevComponents.DotNetBar.PanelEx
        Me.lbl_Event3 = New System.Windows.Forms.Label
        Me.lbl_Event2 = New System.Windows.Forms.Label
        Me.lbl_Event1 = New System.Windows.Forms.Label
        Me.lbl_EventsEntered = New System.Windows.Forms.Label
        Me.lbl_PlayerName = New System.Windows.Forms.Label
        Me.lbl_Country = New System.Windows.Forms.Label
        Me.Pic_Country = New System.Windows.Forms.PictureBox
        Me.lbl_Birthday = New System.Windows.Forms.Label
        Me.lbl_Injured = New System.Windows.Forms.Label
        Me.lbl_Retired = New System.Windows.Forms.Label
        Me.PanelExMain.SuspendLayout()
        Me.TablePanelMain.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.lst_Players, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanelDetails.SuspendLayout()
        CType(Me.Pic_Player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanelBottom.SuspendLayout()
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelExMain
        '
        Me.PanelExMain.Controls.Add(Me.TablePanelMain)
        Me.PanelExMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelExMain.Location = New System.Drawing.Point(0, 0)
        Me.PanelExMain.Name = "PanelExMain"
        Me.PanelExMain.Size = New System.Drawing.Size(744, 27)
        Me.PanelExMain.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelExMain.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelExMain.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelExMain.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.PanelExMain.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelExMain.Style.GradientAngle = 90
        Me.PanelExMain.TabIndex = 1
        Me.PanelExMain.Text = "PanelEx1"
        '
        'TablePanelMain
        '
        Me.TablePanelMain.BackColor = System.Drawing.Color.Transparent
        Me.TablePanelMain.ColumnCount = 8
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.88965!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.11035!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TablePanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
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
        Me.TablePanelMain.Size = New System.Drawing.Size(744, 27)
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
        Me.txt_PlayerName.Size = New System.Drawing.Size(163, 20)
        Me.txt_PlayerName.TabIndex = 1
        '
        'lbl_SCountry
        '
        Me.lbl_SCountry.AutoSize = True
        Me.lbl_SCountry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_SCountry.Location = New System.Drawing.Point(287, 0)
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
        Me.cbo_Country.Location = New System.Drawing.Point(342, 3)
        Me.cbo_Country.Name = "cbo_Country"
        Me.cbo_Country.Size = New System.Drawing.Size(164, 21)
        Me.cbo_Country.TabIndex = 3
        '
        'but_Find
        '
        Me.but_Find.Dock = System.Windows.Forms.DockStyle.Fill
        Me.but_Find.Location = New System.Drawing.Point(542, 3)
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
        Me.but_ListAll.Location = New System.Drawing.Point(602, 3)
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
        Me.but_Add.Location = New System.Drawing.Point(662, 3)
        Me.but_Add.Name = "but_Add"
        Me.but_Add.Size = New System.Drawing.Size(79, 21)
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
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter2.Location = New System.Drawing.Point(741, 27)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(3, 465)
        Me.Splitter2.TabIndex = 7
        Me.Splitter2.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 27)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lst_Players)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TablePanelDetails)
        Me.SplitContainer1.Size = New System.Drawing.Size(741, 465)
        Me.SplitContainer1.SplitterDistance = 496
        Me.SplitContainer1.TabIndex = 8
        '
        'lst_Players
        '
        Me.lst_Players.AllowUserToAddRows = False
        Me.lst_Players.AllowUserToDeleteRows = False
        Me.lst_Players.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        Me.lst_Players.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lst_Players.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_Players.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_Players.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_Players.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Players.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlayerName, Me.Country, Me.Flag, Me.Status})
        Me.lst_Players.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_Players.Location = New System.Drawing.Point(0, 0)
        Me.lst_Players.MultiSelect = False
        Me.lst_Players.Name = "lst_Players"
        Me.lst_Players.ReadOnly = True
        Me.lst_Players.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_Players.RowHeadersWidth = 52
        Me.lst_Players.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Players.Size = New System.Drawing.Size(494, 463)
        Me.lst_Players.TabIndex = 0
        '
        'PlayerName
        '
        Me.PlayerName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PlayerName.FillWeight = 200.0!
        Me.PlayerName.HeaderText = "PlayerName"
        Me.PlayerName.Name = "PlayerName"
        Me.PlayerName.ReadOnly = True
        '
        'Country
        '
        Me.Country.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Country.FillWeight = 160.0!
        Me.Country.HeaderText = "Country"
        Me.Country.Name = "Country"
        Me.Country.ReadOnly = True
        '
        'Flag
        '
        Me.Flag.HeaderText = "Flag"
        Me.Flag.Name = "Flag"
        Me.Flag.ReadOnly = True
        Me.Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Flag.Width = 33
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Status.DefaultCellStyle = DataGridViewCellStyle2
        Me.Status.HeaderText = ""
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 30
        '
        'TablePanelDetails
        '
        Me.TablePanelDetails.BackColor = System.Drawing.SystemColors.Window
        Me.TablePanelDetails.ColumnCount = 1
        Me.TablePanelDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TablePanelDetails.Controls.Add(Me.Pic_Player, 0, 0)
        Me.TablePanelDetails.Controls.Add(Me.TablePanelBottom, 0, 14)
        Me.TablePanelDetails.Controls.Add(Me.lbl_Event3, 0, 12)
        Me.TablePanelDetails.Controls.Add(Me.lbl_Event2, 0, 11)
        Me.TablePanelDetails.Controls.Add(Me.lbl_Event1, 0, 10)
        Me.TablePanelDetails.Controls.Add(Me.lbl_EventsEntered, 0, 9)
        Me.TablePanelDetails.Controls.Add(Me.lbl_PlayerName, 0, 3)
        Me.TablePanelDetails.Controls.Add(Me.lbl_Country, 0, 4)
        Me.TablePanelDetails.Controls.Add(Me.Pic_Country, 0, 2)
        Me.TablePanelDetails.Controls.Add(Me.lbl_Birthday, 0, 5)
        Me.TablePanelDetails.Controls.Add(Me.lbl_Injured, 0, 6)
        Me.TablePanelDetails.Controls.Add(Me.lbl_Retired, 0, 7)
        Me.TablePanelDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TablePanelDetails.Location = New System.Drawing.Point(0, 0)
        Me.TablePanelDetails.Name = "TablePanelDetails"
        Me.TablePanelDetails.RowCount = 15
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 147.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TablePanelDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TablePanelDetails.Size = New System.Drawing.Size(239, 463)
        Me.TablePanelDetails.TabIndex = 0
        '
        'Pic_Player
        '
        Me.Pic_Player.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic_Player.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Player.Location = New System.Drawing.Point(110, 3)
        Me.Pic_Player.Name = "Pic_Player"
        Me.Pic_Player.Size = New System.Drawing.Size(126, 141)
        Me.Pic_Player.TabIndex = 0
        Me.Pic_Player.TabStop = False
        '
        'TablePanelBottom
        '
        Me.TablePanelBottom.ColumnCount = 3
        Me.TablePanelBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TablePanelBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TablePanelBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TablePanelBottom.Controls.Add(Me.but_Delete, 1, 0)
        Me.TablePanelBottom.Controls.Add(Me.but_Edit, 2, 0)
        Me.TablePanelBottom.Dock = System.Windows.Forms.DockStyle.Top
        Me.TablePanelBottom.Location = New System.Drawing.Point(3, 433)
        Me.TablePanelBottom.Name = "TablePanelBottom"
        Me.TablePanelBottom.RowCount = 1
        Me.TablePanelBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TablePanelBottom.Size = New System.Drawing.Size(233, 27)
        Me.TablePanelBottom.TabIndex = 1
        '
        'but_Delete
        '
        Me.but_Delete.Location = New System.Drawing.Point(116, 3)
        Me.but_Delete.Name = "but_Delete"
        Me.but_Delete.Size = New System.Drawing.Size(54, 21)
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
        Me.but_Delete.TabIndex = 0
        Me.but_Delete.Text = "Delete"
        '
        'but_Edit
        '
        Me.but_Edit.Location = New System.Drawing.Point(176, 3)
        Me.but_Edit.Name = "but_Edit"
        Me.but_Edit.Size = New System.Drawing.Size(54, 21)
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
        'lbl_Event3
        '
        Me.lbl_Event3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Event3.AutoSize = True
        Me.lbl_Event3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_Event3.Location = New System.Drawing.Point(169, 401)
        Me.lbl_Event3.Name = "lbl_Event3"
        Me.lbl_Event3.Size = New System.Drawing.Size(67, 13)
        Me.lbl_Event3.TabIndex = 2
        Me.lbl_Event3.Text = "Mix's Double"
        '
        'lbl_Event2
        '
        Me.lbl_Event2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Event2.AutoSize = True
        Me.lbl_Event2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_Event2.Location = New System.Drawing.Point(164, 381)
        Me.lbl_Event2.Name = "lbl_Event2"
        Me.lbl_Event2.Size = New System.Drawing.Size(72, 13)
        Me.lbl_Event2.TabIndex = 3
        Me.lbl_Event2.Text = "Men's Double"
        '
        'lbl_Event1
        '
        Me.lbl_Event1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Event1.AutoSize = True
        Me.lbl_Event1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_Event1.Location = New System.Drawing.Point(169, 361)
        Me.lbl_Event1.Name = "lbl_Event1"
        Me.lbl_Event1.Size = New System.Drawing.Size(67, 13)
        Me.lbl_Event1.TabIndex = 4
        Me.lbl_Event1.Text = "Men's Single"
        '
        'lbl_EventsEntered
        '
        Me.lbl_EventsEntered.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_EventsEntered.AutoSize = True
        Me.lbl_EventsEntered.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_EventsEntered.Location = New System.Drawing.Point(142, 341)
        Me.lbl_EventsEntered.Name = "lbl_EventsEntered"
        Me.lbl_EventsEntered.Size = New System.Drawing.Size(94, 13)
        Me.lbl_EventsEntered.TabIndex = 5
        Me.lbl_EventsEntered.Text = "Events Entered"
        '
        'lbl_PlayerName
        '
        Me.lbl_PlayerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_PlayerName.AutoSize = True
        Me.lbl_PlayerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_PlayerName.Location = New System.Drawing.Point(197, 221)
        Me.lbl_PlayerName.Name = "lbl_PlayerName"
        Me.lbl_PlayerName.Size = New System.Drawing.Size(39, 13)
        Me.lbl_PlayerName.TabIndex = 6
        Me.lbl_PlayerName.Text = "Name"
        '
        'lbl_Country
        '
        Me.lbl_Country.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Country.AutoSize = True
        Me.lbl_Country.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Country.Location = New System.Drawing.Point(186, 241)
        Me.lbl_Country.Name = "lbl_Country"
        Me.lbl_Country.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Country.TabIndex = 7
        Me.lbl_Country.Text = "Country"
        '
        'Pic_Country
        '
        Me.Pic_Country.Dock = System.Windows.Forms.DockStyle.Right
        Me.Pic_Country.Location = New System.Drawing.Point(189, 190)
        Me.Pic_Country.Name = "Pic_Country"
        Me.Pic_Country.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country.TabIndex = 8
        Me.Pic_Country.TabStop = False
        '
        'lbl_Birthday
        '
        Me.lbl_Birthday.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Birthday.AutoSize = True
        Me.lbl_Birthday.Location = New System.Drawing.Point(189, 261)
        Me.lbl_Birthday.Name = "lbl_Birthday"
        Me.lbl_Birthday.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Birthday.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Birthday.TabIndex = 9
        Me.lbl_Birthday.Text = "BirthDay"
        '
        'lbl_Injured
        '
        Me.lbl_Injured.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Injured.AutoSize = True
        Me.lbl_Injured.Location = New System.Drawing.Point(236, 281)
        Me.lbl_Injured.Name = "lbl_Injured"
        Me.lbl_Injured.Size = New System.Drawing.Size(0, 13)
        Me.lbl_Injured.TabIndex = 10
        '
        'lbl_Retired
        '
        Me.lbl_Retired.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Retired.AutoSize = True
        Me.lbl_Retired.Location = New System.Drawing.Point(236, 301)
        Me.lbl_Retired.Name = "lbl_Retired"
        Me.lbl_Retired.Size = New System.Drawing.Size(0, 13)
        Me.lbl_Retired.TabIndex = 11
        '
        'frmListPlayers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 492)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Splitter2)
        Me.Controls.Add(Me.PanelExMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListPlayers"
        Me.Text = "Players List"
        Me.PanelExMain.ResumeLayout(False)
        Me.TablePanelMain.ResumeLayout(False)
        Me.TablePanelMain.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.lst_Players, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanelDetails.ResumeLayout(False)
        Me.TablePanelDetails.PerformLayout()
        CType(Me.Pic_Player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanelBottom.ResumeLayout(False)
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TablePanelDetails As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Pic_Player As System.Windows.Forms.PictureBox
    Friend WithEvents TablePanelBottom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents but_Delete As DevComponents.DotNetBar.PanelEx
    Friend WithEvents but_Edit As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lbl_Event3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Event2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Event1 As System.Windows.Forms.Label
    Friend WithEvents lbl_EventsEntered As System.Windows.Forms.Label
    Friend WithEvents lbl_PlayerName As System.Windows.Forms.Label
    Friend WithEvents lbl_Country As System.Windows.Forms.Label
    Friend WithEvents Pic_Country As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Birthday As System.Windows.Forms.Label
    Friend WithEvents lbl_Injured As System.Windows.Forms.Label
    Friend WithEvents lbl_Retired As System.Windows.Forms.Label
    Friend WithEvents lst_Players As System.Windows.Forms.DataGridView
    Friend WithEvents PlayerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Country As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
