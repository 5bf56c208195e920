<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PorukaDialog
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PorukaDialog))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.NavigatorLabel = New System.Windows.Forms.ToolStripLabel()
        Me.NavigatorCancel = New System.Windows.Forms.ToolStripButton()
        Me.btnOK = New Kontrole.ButtonFilter()
        Me.btnCancel = New Kontrole.ButtonFilter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1.SuspendLayout()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Size = New System.Drawing.Size(208, 35)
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
        Me.Navigator.Size = New System.Drawing.Size(208, 37)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'NavigatorLabel
        '
        Me.NavigatorLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NavigatorLabel.ForeColor = System.Drawing.Color.White
        Me.NavigatorLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.NavigatorLabel.Name = "NavigatorLabel"
        Me.NavigatorLabel.Size = New System.Drawing.Size(103, 31)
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
        Me.NavigatorCancel.Size = New System.Drawing.Size(23, 28)
        Me.NavigatorCancel.Text = "ToolStripButton1"
        '
        'btnOK
        '
        Me.btnOK.Arrow = CType(0, Kontrole.ButtonFilter.e_arrow)
        Me.btnOK.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.CheckButton = False
        Me.btnOK.Checked = False
        Me.btnOK.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOK.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOK.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnOK.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOK.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnOK.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOK.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOK.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOK.ColorPress = System.Drawing.Color.Blue
        Me.btnOK.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOK.FadingSpeed = 10
        Me.btnOK.FlatAppearance.BorderSize = 0
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOK.GroupPos = CType(5, Kontrole.ButtonFilter.e_groupPos)
        Me.btnOK.ImageLocation = CType(4, Kontrole.ButtonFilter.e_imagelocation)
        Me.btnOK.ImageOffset = 0
        Me.btnOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOK.IsPressed = False
        Me.btnOK.KeepPress = False
        Me.btnOK.Location = New System.Drawing.Point(3, 3)
        Me.btnOK.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnOK.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Radius = 6
        Me.btnOK.ShowBase = CType(0, Kontrole.ButtonFilter.e_showbase)
        Me.btnOK.Size = New System.Drawing.Size(94, 23)
        Me.btnOK.SplitButton = CType(0, Kontrole.ButtonFilter.e_splitbutton)
        Me.btnOK.SplitDistance = 0
        Me.btnOK.TabIndex = 28
        Me.btnOK.Text = "OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnOK.Title = ""
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.zcx = 0.0!
        '
        'btnCancel
        '
        Me.btnCancel.Arrow = CType(0, Kontrole.ButtonFilter.e_arrow)
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.CheckButton = False
        Me.btnCancel.Checked = False
        Me.btnCancel.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancel.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCancel.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnCancel.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCancel.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnCancel.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCancel.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCancel.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCancel.ColorPress = System.Drawing.Color.Blue
        Me.btnCancel.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnCancel.FadingSpeed = 10
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCancel.GroupPos = CType(5, Kontrole.ButtonFilter.e_groupPos)
        Me.btnCancel.ImageLocation = CType(4, Kontrole.ButtonFilter.e_imagelocation)
        Me.btnCancel.ImageOffset = 0
        Me.btnCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCancel.IsPressed = False
        Me.btnCancel.KeepPress = False
        Me.btnCancel.Location = New System.Drawing.Point(103, 3)
        Me.btnCancel.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnCancel.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Radius = 6
        Me.btnCancel.ShowBase = CType(0, Kontrole.ButtonFilter.e_showbase)
        Me.btnCancel.Size = New System.Drawing.Size(94, 23)
        Me.btnCancel.SplitButton = CType(0, Kontrole.ButtonFilter.e_splitbutton)
        Me.btnCancel.SplitDistance = 0
        Me.btnCancel.TabIndex = 29
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnCancel.Title = ""
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.zcx = 0.0!
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(44, 48)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOK, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 123)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 29)
        Me.TableLayoutPanel1.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 0)
        Me.Label1.MaximumSize = New System.Drawing.Size(400, 300)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Label1kkkkkkkkkkkkkkkmmmmmmmmmm"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(9, 41)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(265, 76)
        Me.TableLayoutPanel2.TabIndex = 36
        '
        'PorukaDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(210, 156)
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
        Me.Name = "PorukaDialog"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMaticni"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As Kontrole.ButtonFilter
    Friend WithEvents btnOK As Kontrole.ButtonFilter
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents NavigatorLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NavigatorCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel

End Class
