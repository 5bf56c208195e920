<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenuPanel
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Men", 1, 1)
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Women", 2, 2)
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Players", 8, 8, New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Men Singles", 3, 3)
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Women Singles", 4, 4)
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Men Doubles", 5, 5)
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Women Doubles", 6, 6)
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mix Doubles", 7, 7)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenuPanel))
        Me.panelMenu = New DevComponents.DotNetBar.NavigationPane
        Me.NavigationPanelPlayers = New DevComponents.DotNetBar.NavigationPanePanel
        Me.TreeViewPlayers = New System.Windows.Forms.TreeView
        Me.ImagePlayers = New System.Windows.Forms.ImageList(Me.components)
        Me.butPlayers = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel2 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.TreeViewRanking = New System.Windows.Forms.TreeView
        Me.butRanking = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel1 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.TreeViewCalendars = New System.Windows.Forms.TreeView
        Me.butCalendars = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanelTournaments = New DevComponents.DotNetBar.NavigationPanePanel
        Me.TreeViewTournaments = New System.Windows.Forms.TreeView
        Me.butTournaments = New DevComponents.DotNetBar.ButtonItem
        Me.panelMenu.SuspendLayout()
        Me.NavigationPanelPlayers.SuspendLayout()
        Me.NavigationPanePanel2.SuspendLayout()
        Me.NavigationPanePanel1.SuspendLayout()
        Me.NavigationPanelTournaments.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMenu
        '
        Me.panelMenu.Controls.Add(Me.NavigationPanelPlayers)
        Me.panelMenu.Controls.Add(Me.NavigationPanePanel2)
        Me.panelMenu.Controls.Add(Me.NavigationPanePanel1)
        Me.panelMenu.Controls.Add(Me.NavigationPanelTournaments)
        Me.panelMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMenu.ItemPaddingBottom = 2
        Me.panelMenu.ItemPaddingTop = 2
        Me.panelMenu.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.butPlayers, Me.butTournaments, Me.butCalendars, Me.butRanking})
        Me.panelMenu.Location = New System.Drawing.Point(0, 0)
        Me.panelMenu.Name = "panelMenu"
        Me.panelMenu.NavigationBarHeight = 182
        Me.panelMenu.Size = New System.Drawing.Size(256, 423)
        Me.panelMenu.TabIndex = 1
        Me.panelMenu.TitlePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelMenu.TitlePanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelMenu.TitlePanel.Location = New System.Drawing.Point(0, 0)
        Me.panelMenu.TitlePanel.Name = "panelEx1"
        Me.panelMenu.TitlePanel.Size = New System.Drawing.Size(256, 24)
        Me.panelMenu.TitlePanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelMenu.TitlePanel.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelMenu.TitlePanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.panelMenu.TitlePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelMenu.TitlePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelMenu.TitlePanel.Style.GradientAngle = 90
        Me.panelMenu.TitlePanel.Style.MarginLeft = 4
        Me.panelMenu.TitlePanel.TabIndex = 0
        Me.panelMenu.TitlePanel.Text = "Ranking"
        '
        'NavigationPanelPlayers
        '
        Me.NavigationPanelPlayers.Controls.Add(Me.TreeViewPlayers)
        Me.NavigationPanelPlayers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanelPlayers.Location = New System.Drawing.Point(0, 24)
        Me.NavigationPanelPlayers.Name = "NavigationPanelPlayers"
        Me.NavigationPanelPlayers.Padding = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.NavigationPanelPlayers.ParentItem = Me.butPlayers
        Me.NavigationPanelPlayers.Size = New System.Drawing.Size(256, 217)
        Me.NavigationPanelPlayers.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanelPlayers.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanelPlayers.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.NavigationPanelPlayers.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.NavigationPanelPlayers.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NavigationPanelPlayers.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanelPlayers.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanelPlayers.Style.GradientAngle = 90
        Me.NavigationPanelPlayers.TabIndex = 2
        '
        'TreeViewPlayers
        '
        Me.TreeViewPlayers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewPlayers.ImageIndex = 0
        Me.TreeViewPlayers.ImageList = Me.ImagePlayers
        Me.TreeViewPlayers.Location = New System.Drawing.Point(1, 1)
        Me.TreeViewPlayers.Name = "TreeViewPlayers"
        TreeNode1.ImageIndex = 1
        TreeNode1.Name = "NodeMen"
        TreeNode1.SelectedImageIndex = 1
        TreeNode1.Text = "Men"
        TreeNode2.ImageIndex = 2
        TreeNode2.Name = "NodeWomen"
        TreeNode2.SelectedImageIndex = 2
        TreeNode2.Text = "Women"
        TreeNode3.ImageIndex = 8
        TreeNode3.Name = "NodePlayers"
        TreeNode3.SelectedImageIndex = 8
        TreeNode3.Text = "Players"
        TreeNode4.ImageIndex = 3
        TreeNode4.Name = "NodeMS"
        TreeNode4.SelectedImageIndex = 3
        TreeNode4.Text = "Men Singles"
        TreeNode5.ImageIndex = 4
        TreeNode5.Name = "NodeWS"
        TreeNode5.SelectedImageIndex = 4
        TreeNode5.Text = "Women Singles"
        TreeNode6.ImageIndex = 5
        TreeNode6.Name = "NodeMD"
        TreeNode6.SelectedImageIndex = 5
        TreeNode6.Text = "Men Doubles"
        TreeNode7.ImageIndex = 6
        TreeNode7.Name = "NodeWD"
        TreeNode7.SelectedImageIndex = 6
        TreeNode7.Text = "Women Doubles"
        TreeNode8.ImageIndex = 7
        TreeNode8.Name = "NodeXD"
        TreeNode8.SelectedImageIndex = 7
        TreeNode8.Text = "Mix Doubles"
        Me.TreeViewPlayers.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Me.TreeViewPlayers.SelectedImageIndex = 0
        Me.TreeViewPlayers.Size = New System.Drawing.Size(254, 216)
        Me.TreeViewPlayers.TabIndex = 0
        '
        'ImagePlayers
        '
        Me.ImagePlayers.ImageStream = CType(resources.GetObject("ImagePlayers.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagePlayers.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagePlayers.Images.SetKeyName(0, "")
        Me.ImagePlayers.Images.SetKeyName(1, "")
        Me.ImagePlayers.Images.SetKeyName(2, "")
        Me.ImagePlayers.Images.SetKeyName(3, "")
        Me.ImagePlayers.Images.SetKeyName(4, "")
        Me.ImagePlayers.Images.SetKeyName(5, "")
        Me.ImagePlayers.Images.SetKeyName(6, "")
        Me.ImagePlayers.Images.SetKeyName(7, "")
        Me.ImagePlayers.Images.SetKeyName(8, "")
        Me.ImagePlayers.Images.SetKeyName(9, "")
        Me.ImagePlayers.Images.SetKeyName(10, "Setup.ico")
        Me.ImagePlayers.Images.SetKeyName(11, "")
        Me.ImagePlayers.Images.SetKeyName(12, "calendar.ico")
        Me.ImagePlayers.Images.SetKeyName(13, "")
        Me.ImagePlayers.Images.SetKeyName(14, "")
        Me.ImagePlayers.Images.SetKeyName(15, "summary.ico")
        Me.ImagePlayers.Images.SetKeyName(16, "ranking3.ico")
        Me.ImagePlayers.Images.SetKeyName(17, "ranking2.ico")
        Me.ImagePlayers.Images.SetKeyName(18, "Setup3.ico")
        '
        'butPlayers
        '
        Me.butPlayers.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.butPlayers.Checked = True
        Me.butPlayers.Image = CType(resources.GetObject("butPlayers.Image"), System.Drawing.Image)
        Me.butPlayers.Name = "butPlayers"
        Me.butPlayers.OptionGroup = "navBar"
        Me.butPlayers.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.butPlayers.Text = "Players"
        '
        'NavigationPanePanel2
        '
        Me.NavigationPanePanel2.Controls.Add(Me.TreeViewRanking)
        Me.NavigationPanePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel2.Name = "NavigationPanePanel2"
        Me.NavigationPanePanel2.Padding = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.NavigationPanePanel2.ParentItem = Me.butRanking
        Me.NavigationPanePanel2.Size = New System.Drawing.Size(256, 241)
        Me.NavigationPanePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.NavigationPanePanel2.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.NavigationPanePanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NavigationPanePanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel2.Style.GradientAngle = 90
        Me.NavigationPanePanel2.TabIndex = 5
        '
        'TreeViewRanking
        '
        Me.TreeViewRanking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewRanking.ImageIndex = 0
        Me.TreeViewRanking.ImageList = Me.ImagePlayers
        Me.TreeViewRanking.Location = New System.Drawing.Point(1, 1)
        Me.TreeViewRanking.Name = "TreeViewRanking"
        Me.TreeViewRanking.SelectedImageIndex = 0
        Me.TreeViewRanking.Size = New System.Drawing.Size(254, 240)
        Me.TreeViewRanking.TabIndex = 0
        '
        'butRanking
        '
        Me.butRanking.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.butRanking.Image = CType(resources.GetObject("butRanking.Image"), System.Drawing.Image)
        Me.butRanking.Name = "butRanking"
        Me.butRanking.OptionGroup = "navBar"
        Me.butRanking.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.butRanking.Text = "Ranking"
        '
        'NavigationPanePanel1
        '
        Me.NavigationPanePanel1.Controls.Add(Me.TreeViewCalendars)
        Me.NavigationPanePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel1.Name = "NavigationPanePanel1"
        Me.NavigationPanePanel1.Padding = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.NavigationPanePanel1.ParentItem = Me.butCalendars
        Me.NavigationPanePanel1.Size = New System.Drawing.Size(256, 241)
        Me.NavigationPanePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.NavigationPanePanel1.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.NavigationPanePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NavigationPanePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel1.Style.GradientAngle = 90
        Me.NavigationPanePanel1.TabIndex = 4
        '
        'TreeViewCalendars
        '
        Me.TreeViewCalendars.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewCalendars.ImageIndex = 0
        Me.TreeViewCalendars.ImageList = Me.ImagePlayers
        Me.TreeViewCalendars.Location = New System.Drawing.Point(1, 1)
        Me.TreeViewCalendars.Name = "TreeViewCalendars"
        Me.TreeViewCalendars.SelectedImageIndex = 0
        Me.TreeViewCalendars.ShowNodeToolTips = True
        Me.TreeViewCalendars.Size = New System.Drawing.Size(254, 240)
        Me.TreeViewCalendars.TabIndex = 0
        '
        'butCalendars
        '
        Me.butCalendars.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.butCalendars.Image = CType(resources.GetObject("butCalendars.Image"), System.Drawing.Image)
        Me.butCalendars.Name = "butCalendars"
        Me.butCalendars.OptionGroup = "navBar"
        Me.butCalendars.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.butCalendars.Text = "Calendars"
        '
        'NavigationPanelTournaments
        '
        Me.NavigationPanelTournaments.Controls.Add(Me.TreeViewTournaments)
        Me.NavigationPanelTournaments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanelTournaments.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanelTournaments.Name = "NavigationPanelTournaments"
        Me.NavigationPanelTournaments.Padding = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.NavigationPanelTournaments.ParentItem = Me.butTournaments
        Me.NavigationPanelTournaments.Size = New System.Drawing.Size(256, 241)
        Me.NavigationPanelTournaments.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanelTournaments.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanelTournaments.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.NavigationPanelTournaments.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.NavigationPanelTournaments.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.NavigationPanelTournaments.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanelTournaments.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanelTournaments.Style.GradientAngle = 90
        Me.NavigationPanelTournaments.TabIndex = 3
        '
        'TreeViewTournaments
        '
        Me.TreeViewTournaments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewTournaments.ImageIndex = 0
        Me.TreeViewTournaments.ImageList = Me.ImagePlayers
        Me.TreeViewTournaments.Location = New System.Drawing.Point(1, 1)
        Me.TreeViewTournaments.Name = "TreeViewTournaments"
        Me.TreeViewTournaments.SelectedImageIndex = 0
        Me.TreeViewTournaments.Size = New System.Drawing.Size(254, 240)
        Me.TreeViewTournaments.TabIndex = 0
        '
        'butTournaments
        '
        Me.butTournaments.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.butTournaments.Image = CType(resources.GetObject("butTournaments.Image"), System.Drawing.Image)
        Me.butTournaments.Name = "butTournaments"
        Me.butTournaments.OptionGroup = "navBar"
        Me.butTournaments.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.butTournaments.Text = "Tournaments"
        '
        'frmMenuPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 423)
        Me.Controls.Add(Me.panelMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMenuPanel"
        Me.Text = "frmMenuPanel"
        Me.panelMenu.ResumeLayout(False)
        Me.NavigationPanelPlayers.ResumeLayout(False)
        Me.NavigationPanePanel2.ResumeLayout(False)
        Me.NavigationPanePanel1.ResumeLayout(False)
        Me.NavigationPanelTournaments.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panelMenu As DevComponents.DotNetBar.NavigationPane
    Friend WithEvents NavigationPanelPlayers As DevComponents.DotNetBar.NavigationPanePanel
    Friend WithEvents TreeViewPlayers As System.Windows.Forms.TreeView
    Friend WithEvents butPlayers As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NavigationPanelTournaments As DevComponents.DotNetBar.NavigationPanePanel
    Friend WithEvents butTournaments As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ImagePlayers As System.Windows.Forms.ImageList
    Friend WithEvents TreeViewTournaments As System.Windows.Forms.TreeView
    Friend WithEvents NavigationPanePanel1 As DevComponents.DotNetBar.NavigationPanePanel
    Friend WithEvents butCalendars As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TreeViewCalendars As System.Windows.Forms.TreeView
    Friend WithEvents NavigationPanePanel2 As DevComponents.DotNetBar.NavigationPanePanel
    Friend WithEvents TreeViewRanking As System.Windows.Forms.TreeView
    Friend WithEvents butRanking As DevComponents.DotNetBar.ButtonItem
End Class
