<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInterno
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInterno))
        Me.VELLELOR_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet()
        Me.TblAppUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblAppUsersTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter()
        Me.EmailBuisnessTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonTextBox = New System.Windows.Forms.TextBox()
        Me.GSMTextBox = New System.Windows.Forms.TextBox()
        Me.ImePrezimeTextBox = New System.Windows.Forms.TextBox()
        Me.BorderGroup1 = New Kontrole.BorderGroup()
        Me.BorderGroup2 = New Kontrole.BorderGroup()
        Me.BorderGroup3 = New Kontrole.BorderGroup()
        Me.BorderGroup4 = New Kontrole.BorderGroup()
        Me.BorderGroup5 = New Kontrole.BorderGroup()
        Me.List1 = New Kontrole.List()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAppUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BorderGroup1.SuspendLayout()
        Me.BorderGroup2.SuspendLayout()
        Me.BorderGroup3.SuspendLayout()
        Me.BorderGroup4.SuspendLayout()
        Me.BorderGroup5.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'VELLELOR_DatabaseDataSet
        '
        Me.VELLELOR_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VELLELOR_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblAppUsersBindingSource
        '
        Me.TblAppUsersBindingSource.DataMember = "tblAppUsers"
        Me.TblAppUsersBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'TblAppUsersTableAdapter
        '
        Me.TblAppUsersTableAdapter.ClearBeforeFill = True
        '
        'EmailBuisnessTextBox
        '
        Me.EmailBuisnessTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.EmailBuisnessTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmailBuisnessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAppUsersBindingSource, "EmailBuisness", True))
        Me.EmailBuisnessTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EmailBuisnessTextBox.Location = New System.Drawing.Point(6, 14)
        Me.EmailBuisnessTextBox.Name = "EmailBuisnessTextBox"
        Me.EmailBuisnessTextBox.Size = New System.Drawing.Size(191, 13)
        Me.EmailBuisnessTextBox.TabIndex = 12
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TelefonTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAppUsersBindingSource, "Telefon", True))
        Me.TelefonTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TelefonTextBox.Location = New System.Drawing.Point(6, 14)
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(191, 13)
        Me.TelefonTextBox.TabIndex = 18
        '
        'GSMTextBox
        '
        Me.GSMTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GSMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GSMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAppUsersBindingSource, "GSM", True))
        Me.GSMTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GSMTextBox.Location = New System.Drawing.Point(6, 14)
        Me.GSMTextBox.Name = "GSMTextBox"
        Me.GSMTextBox.Size = New System.Drawing.Size(191, 13)
        Me.GSMTextBox.TabIndex = 20
        '
        'ImePrezimeTextBox
        '
        Me.ImePrezimeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.ImePrezimeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ImePrezimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAppUsersBindingSource, "ImePrezime", True))
        Me.ImePrezimeTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ImePrezimeTextBox.Location = New System.Drawing.Point(6, 14)
        Me.ImePrezimeTextBox.Name = "ImePrezimeTextBox"
        Me.ImePrezimeTextBox.Size = New System.Drawing.Size(191, 13)
        Me.ImePrezimeTextBox.TabIndex = 24
        '
        'BorderGroup1
        '
        Me.BorderGroup1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup1.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup1.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup1.Controls.Add(Me.ImePrezimeTextBox)
        Me.BorderGroup1.Curvature = 3
        Me.BorderGroup1.CurveMode = Kontrole.CornerCurveMode.All
        Me.BorderGroup1.Flash = False
        Me.BorderGroup1.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup1.Location = New System.Drawing.Point(218, 49)
        Me.BorderGroup1.Name = "BorderGroup1"
        Me.BorderGroup1.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup1.Size = New System.Drawing.Size(200, 33)
        Me.BorderGroup1.TabIndex = 25
        Me.BorderGroup1.Text = "ImePrezime"
        '
        'BorderGroup2
        '
        Me.BorderGroup2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup2.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup2.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup2.Controls.Add(Me.EmailBuisnessTextBox)
        Me.BorderGroup2.Curvature = 3
        Me.BorderGroup2.CurveMode = Kontrole.CornerCurveMode.All
        Me.BorderGroup2.Flash = False
        Me.BorderGroup2.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup2.Location = New System.Drawing.Point(218, 107)
        Me.BorderGroup2.Name = "BorderGroup2"
        Me.BorderGroup2.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup2.Size = New System.Drawing.Size(200, 33)
        Me.BorderGroup2.TabIndex = 26
        Me.BorderGroup2.Text = "Email"
        '
        'BorderGroup3
        '
        Me.BorderGroup3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup3.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup3.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup3.Controls.Add(Me.TelefonTextBox)
        Me.BorderGroup3.Curvature = 3
        Me.BorderGroup3.CurveMode = Kontrole.CornerCurveMode.All
        Me.BorderGroup3.Flash = False
        Me.BorderGroup3.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup3.Location = New System.Drawing.Point(218, 165)
        Me.BorderGroup3.Name = "BorderGroup3"
        Me.BorderGroup3.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup3.Size = New System.Drawing.Size(200, 33)
        Me.BorderGroup3.TabIndex = 27
        Me.BorderGroup3.Text = "Tel"
        '
        'BorderGroup4
        '
        Me.BorderGroup4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup4.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup4.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup4.Controls.Add(Me.GSMTextBox)
        Me.BorderGroup4.Curvature = 3
        Me.BorderGroup4.CurveMode = Kontrole.CornerCurveMode.All
        Me.BorderGroup4.Flash = False
        Me.BorderGroup4.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup4.Location = New System.Drawing.Point(218, 223)
        Me.BorderGroup4.Name = "BorderGroup4"
        Me.BorderGroup4.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup4.Size = New System.Drawing.Size(200, 33)
        Me.BorderGroup4.TabIndex = 27
        Me.BorderGroup4.Text = "GSM"
        '
        'BorderGroup5
        '
        Me.BorderGroup5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup5.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup5.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup5.Controls.Add(Me.List1)
        Me.BorderGroup5.Curvature = 3
        Me.BorderGroup5.CurveMode = Kontrole.CornerCurveMode.All
        Me.BorderGroup5.Flash = False
        Me.BorderGroup5.Location = New System.Drawing.Point(12, 52)
        Me.BorderGroup5.Name = "BorderGroup5"
        Me.BorderGroup5.Padding = New System.Windows.Forms.Padding(2)
        Me.BorderGroup5.Size = New System.Drawing.Size(200, 204)
        Me.BorderGroup5.TabIndex = 28
        Me.BorderGroup5.Text = Nothing
        '
        'List1
        '
        Me.List1.Aligment = System.Drawing.StringAlignment.Near
        Me.List1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.List1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblAppUsersBindingSource, "ID_Djelatnik", True))
        Me.List1.DataSource = Me.TblAppUsersBindingSource
        Me.List1.DisplayMember = "ImePrezime"
        Me.List1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.List1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.List1.DrugiRed = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.List1.FormattingEnabled = True
        Me.List1.GroupPos = Kontrole.List.e_groupPos.None
        Me.List1.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.List1.HighlightFont = System.Drawing.Color.White
        Me.List1.ItemHeight = 15
        Me.List1.Location = New System.Drawing.Point(2, 2)
        Me.List1.Name = "List1"
        Me.List1.PrviRed = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.List1.Size = New System.Drawing.Size(196, 195)
        Me.List1.TabIndex = 0
        Me.List1.ValueMember = "ID_Djelatnik"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TblAppUsersBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.CountItemFormat = "/ {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Padding = New System.Windows.Forms.Padding(4, 0, 1, 0)
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(428, 37)
        Me.BindingNavigator1.TabIndex = 29
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(30, 34)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(103, 34)
        Me.ToolStripLabel1.Tag = "s"
        Me.ToolStripLabel1.Text = "ToolStripLabel1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 34)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 34)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 34)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 34)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 34)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(428, 37)
        Me.Panel1.TabIndex = 30
        '
        'frmInterno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(430, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BorderGroup5)
        Me.Controls.Add(Me.BorderGroup4)
        Me.Controls.Add(Me.BorderGroup3)
        Me.Controls.Add(Me.BorderGroup2)
        Me.Controls.Add(Me.BorderGroup1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmInterno"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Djelatnici"
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAppUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BorderGroup1.ResumeLayout(False)
        Me.BorderGroup1.PerformLayout()
        Me.BorderGroup2.ResumeLayout(False)
        Me.BorderGroup2.PerformLayout()
        Me.BorderGroup3.ResumeLayout(False)
        Me.BorderGroup3.PerformLayout()
        Me.BorderGroup4.ResumeLayout(False)
        Me.BorderGroup4.PerformLayout()
        Me.BorderGroup5.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VELLELOR_DatabaseDataSet As VELLELOR.Data.VELLELOR_DatabaseDataSet
    Friend WithEvents TblAppUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblAppUsersTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
    Friend WithEvents EmailBuisnessTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GSMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImePrezimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BorderGroup1 As Kontrole.BorderGroup
    Friend WithEvents BorderGroup2 As Kontrole.BorderGroup
    Friend WithEvents BorderGroup3 As Kontrole.BorderGroup
    Friend WithEvents BorderGroup4 As Kontrole.BorderGroup
    Friend WithEvents BorderGroup5 As Kontrole.BorderGroup
    Friend WithEvents List1 As Kontrole.List
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
