<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TrialOver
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TrialOver))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.NavigatorLabel = New System.Windows.Forms.ToolStripLabel
        Me.NavigatorCancel = New System.Windows.Forms.ToolStripButton
        Me.btnEnter = New Kontrole.ButtonFilter
        Me.btnBuy = New Kontrole.ButtonFilter
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1.SuspendLayout()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Navigator)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(381, 35)
        Me.Panel1.TabIndex = 7
        '
        'Navigator
        '
        Me.Navigator.AddNewItem = Nothing
        Me.Navigator.AutoSize = False
        Me.Navigator.CountItem = Nothing
        Me.Navigator.CountItemFormat = "/ {0}"
        Me.Navigator.DeleteItem = Nothing
        Me.Navigator.GripMargin = New System.Windows.Forms.Padding(6)
        Me.Navigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NavigatorLabel, Me.NavigatorCancel})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Nothing
        Me.Navigator.MoveLastItem = Nothing
        Me.Navigator.MoveNextItem = Nothing
        Me.Navigator.MovePreviousItem = Nothing
        Me.Navigator.Name = "Navigator"
        Me.Navigator.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Navigator.PositionItem = Nothing
        Me.Navigator.Size = New System.Drawing.Size(381, 35)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'NavigatorLabel
        '
        Me.NavigatorLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NavigatorLabel.ForeColor = System.Drawing.Color.White
        Me.NavigatorLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.NavigatorLabel.Name = "NavigatorLabel"
        Me.NavigatorLabel.Size = New System.Drawing.Size(103, 29)
        Me.NavigatorLabel.Tag = "s"
        Me.NavigatorLabel.Text = "ToolStripLabel1"
        '
        'NavigatorCancel
        '
        Me.NavigatorCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.NavigatorCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorCancel.Image = CType(resources.GetObject("NavigatorCancel.Image"), System.Drawing.Image)
        Me.NavigatorCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NavigatorCancel.Name = "NavigatorCancel"
        Me.NavigatorCancel.Size = New System.Drawing.Size(23, 26)
        Me.NavigatorCancel.Text = "ToolStripButton1"
        '
        'btnEnter
        '
        Me.btnEnter.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnEnter.BackColor = System.Drawing.Color.Transparent
        Me.btnEnter.CheckButton = False
        Me.btnEnter.Checked = False
        Me.btnEnter.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnEnter.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnEnter.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnEnter.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnEnter.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnEnter.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnEnter.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEnter.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEnter.ColorPress = System.Drawing.Color.Blue
        Me.btnEnter.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnEnter.FadingSpeed = 10
        Me.btnEnter.FlatAppearance.BorderSize = 0
        Me.btnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnEnter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEnter.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnEnter.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Center
        Me.btnEnter.ImageOffset = 0
        Me.btnEnter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnEnter.IsPressed = False
        Me.btnEnter.KeepPress = False
        Me.btnEnter.Location = New System.Drawing.Point(3, 3)
        Me.btnEnter.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnEnter.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Radius = 6
        Me.btnEnter.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnEnter.Size = New System.Drawing.Size(182, 23)
        Me.btnEnter.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnEnter.SplitDistance = 0
        Me.btnEnter.TabIndex = 28
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnEnter.Title = ""
        Me.btnEnter.UseVisualStyleBackColor = True
        Me.btnEnter.zcx = 0.0!
        '
        'btnBuy
        '
        Me.btnBuy.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnBuy.BackColor = System.Drawing.Color.Transparent
        Me.btnBuy.CheckButton = False
        Me.btnBuy.Checked = False
        Me.btnBuy.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBuy.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnBuy.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnBuy.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnBuy.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnBuy.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnBuy.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBuy.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBuy.ColorPress = System.Drawing.Color.Blue
        Me.btnBuy.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnBuy.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnBuy.FadingSpeed = 10
        Me.btnBuy.FlatAppearance.BorderSize = 0
        Me.btnBuy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnBuy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBuy.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnBuy.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Center
        Me.btnBuy.ImageOffset = 0
        Me.btnBuy.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnBuy.IsPressed = False
        Me.btnBuy.KeepPress = False
        Me.btnBuy.Location = New System.Drawing.Point(191, 3)
        Me.btnBuy.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnBuy.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnBuy.Name = "btnBuy"
        Me.btnBuy.Radius = 6
        Me.btnBuy.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnBuy.Size = New System.Drawing.Size(183, 23)
        Me.btnBuy.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnBuy.SplitDistance = 0
        Me.btnBuy.TabIndex = 29
        Me.btnBuy.Text = "Buy"
        Me.btnBuy.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnBuy.Title = ""
        Me.btnBuy.UseVisualStyleBackColor = True
        Me.btnBuy.zcx = 0.0!
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnBuy, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEnter, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 123)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(377, 29)
        Me.TableLayoutPanel1.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 0)
        Me.Label1.MaximumSize = New System.Drawing.Size(400, 300)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 76)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Trial period is over!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(9, 41)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(366, 76)
        Me.TableLayoutPanel2.TabIndex = 36
        '
        'TrialOver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(383, 156)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(500, 400)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(210, 156)
        Me.Name = "DialogBuy"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMaticni"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBuy As Kontrole.ButtonFilter
    Friend WithEvents btnEnter As Kontrole.ButtonFilter
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents NavigatorLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NavigatorCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
End Class
