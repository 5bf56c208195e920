<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaticni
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaticni))
        Me.lblID = New System.Windows.Forms.Label()
        Me.lblNaziv = New System.Windows.Forms.Label()
        Me.VELLELOR_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.NavigatorCount = New System.Windows.Forms.ToolStripLabel()
        Me.NavigatorLabel = New System.Windows.Forms.ToolStripLabel()
        Me.NavigatorMoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.NavigatorMovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.NavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.NavigatorPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.NavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NavigatorMoveNext = New System.Windows.Forms.ToolStripButton()
        Me.NavigatorMoveLast = New System.Windows.Forms.ToolStripButton()
        Me.NavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.NavigatorAddNew = New System.Windows.Forms.ToolStripButton()
        Me.NavigatorDelete = New System.Windows.Forms.ToolStripButton()
        Me.NavigatorCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NavigatorSave = New System.Windows.Forms.ToolStripButton()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.txtNaziv = New System.Windows.Forms.TextBox()
        Me.ListBox = New Kontrole.List()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PorukaToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TblProgramiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter()
        Me.TblKategorijaKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter()
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(225, 42)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(18, 13)
        Me.lblID.TabIndex = 1
        Me.lblID.Text = "ID"
        '
        'lblNaziv
        '
        Me.lblNaziv.AutoSize = True
        Me.lblNaziv.Location = New System.Drawing.Point(225, 101)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(87, 13)
        Me.lblNaziv.TabIndex = 3
        Me.lblNaziv.Text = "Naziv Kategorije:"
        '
        'VELLELOR_DatabaseDataSet
        '
        Me.VELLELOR_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VELLELOR_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "tblProgrami"
        Me.BindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.BindingSource.Sort = ""
        '
        'Navigator
        '
        Me.Navigator.AddNewItem = Nothing
        Me.Navigator.AutoSize = False
        Me.Navigator.BindingSource = Me.BindingSource1
        Me.Navigator.CountItem = Me.NavigatorCount
        Me.Navigator.CountItemFormat = "/ {0}"
        Me.Navigator.DeleteItem = Nothing
        Me.Navigator.GripMargin = New System.Windows.Forms.Padding(6)
        Me.Navigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NavigatorLabel, Me.NavigatorMoveFirst, Me.NavigatorMovePrevious, Me.NavigatorSeparator, Me.NavigatorPosition, Me.NavigatorCount, Me.NavigatorSeparator1, Me.NavigatorMoveNext, Me.NavigatorMoveLast, Me.NavigatorSeparator2, Me.NavigatorAddNew, Me.NavigatorDelete, Me.NavigatorCancel, Me.ToolStripSeparator1, Me.NavigatorSave})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Me.NavigatorMoveFirst
        Me.Navigator.MoveLastItem = Me.NavigatorMoveLast
        Me.Navigator.MoveNextItem = Me.NavigatorMoveNext
        Me.Navigator.MovePreviousItem = Me.NavigatorMovePrevious
        Me.Navigator.Name = "Navigator"
        Me.Navigator.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Navigator.PositionItem = Me.NavigatorPosition
        Me.Navigator.Size = New System.Drawing.Size(511, 37)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "tblKategorijaKontakti"
        Me.BindingSource1.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.BindingSource1.Sort = ""
        '
        'NavigatorCount
        '
        Me.NavigatorCount.Name = "NavigatorCount"
        Me.NavigatorCount.Size = New System.Drawing.Size(30, 28)
        Me.NavigatorCount.Text = "/ {0}"
        Me.NavigatorCount.ToolTipText = "Total number of items"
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
        'NavigatorMoveFirst
        '
        Me.NavigatorMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorMoveFirst.Image = My.Resources.Resources.MoveFirst
        Me.NavigatorMoveFirst.Name = "NavigatorMoveFirst"
        Me.NavigatorMoveFirst.RightToLeftAutoMirrorImage = True
        Me.NavigatorMoveFirst.Size = New System.Drawing.Size(23, 28)
        Me.NavigatorMoveFirst.Text = "Move first"
        '
        'NavigatorMovePrevious
        '
        Me.NavigatorMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorMovePrevious.Image = My.Resources.Resources.MovePrevious
        Me.NavigatorMovePrevious.Name = "NavigatorMovePrevious"
        Me.NavigatorMovePrevious.RightToLeftAutoMirrorImage = True
        Me.NavigatorMovePrevious.Size = New System.Drawing.Size(23, 28)
        Me.NavigatorMovePrevious.Text = "Move previous"
        '
        'NavigatorSeparator
        '
        Me.NavigatorSeparator.Name = "NavigatorSeparator"
        Me.NavigatorSeparator.Size = New System.Drawing.Size(6, 31)
        '
        'NavigatorPosition
        '
        Me.NavigatorPosition.AccessibleName = "Position"
        Me.NavigatorPosition.AutoSize = False
        Me.NavigatorPosition.Name = "NavigatorPosition"
        Me.NavigatorPosition.Size = New System.Drawing.Size(50, 21)
        Me.NavigatorPosition.Text = "0"
        Me.NavigatorPosition.ToolTipText = "Current position"
        '
        'NavigatorSeparator1
        '
        Me.NavigatorSeparator1.Name = "NavigatorSeparator1"
        Me.NavigatorSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'NavigatorMoveNext
        '
        Me.NavigatorMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorMoveNext.Image = My.Resources.Resources.MoveNext
        Me.NavigatorMoveNext.Name = "NavigatorMoveNext"
        Me.NavigatorMoveNext.RightToLeftAutoMirrorImage = True
        Me.NavigatorMoveNext.Size = New System.Drawing.Size(23, 28)
        Me.NavigatorMoveNext.Text = "Move next"
        '
        'NavigatorMoveLast
        '
        Me.NavigatorMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorMoveLast.Image = My.Resources.Resources.MoveLast
        Me.NavigatorMoveLast.Name = "NavigatorMoveLast"
        Me.NavigatorMoveLast.RightToLeftAutoMirrorImage = True
        Me.NavigatorMoveLast.Size = New System.Drawing.Size(23, 28)
        Me.NavigatorMoveLast.Text = "Move last"
        '
        'NavigatorSeparator2
        '
        Me.NavigatorSeparator2.Name = "NavigatorSeparator2"
        Me.NavigatorSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'NavigatorAddNew
        '
        Me.NavigatorAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorAddNew.Image = My.Resources.Resources.add3
        Me.NavigatorAddNew.Name = "NavigatorAddNew"
        Me.NavigatorAddNew.RightToLeftAutoMirrorImage = True
        Me.NavigatorAddNew.Size = New System.Drawing.Size(23, 28)
        Me.NavigatorAddNew.Text = "Add new"
        '
        'NavigatorDelete
        '
        Me.NavigatorDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorDelete.Image = My.Resources.Resources.Delete
        Me.NavigatorDelete.Name = "NavigatorDelete"
        Me.NavigatorDelete.RightToLeftAutoMirrorImage = True
        Me.NavigatorDelete.Size = New System.Drawing.Size(23, 28)
        Me.NavigatorDelete.Text = "Delete"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'NavigatorSave
        '
        Me.NavigatorSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.NavigatorSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorSave.Image = My.Resources.Resources.Save
        Me.NavigatorSave.Name = "NavigatorSave"
        Me.NavigatorSave.Size = New System.Drawing.Size(23, 28)
        Me.NavigatorSave.Text = "Save Data"
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(227, 57)
        Me.txtID.Name = "txtID"
        Me.txtID.ReadOnly = True
        Me.txtID.Size = New System.Drawing.Size(65, 20)
        Me.txtID.TabIndex = 2
        Me.txtID.TabStop = False
        '
        'txtNaziv
        '
        Me.txtNaziv.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtNaziv.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNaziv.HideSelection = False
        Me.txtNaziv.Location = New System.Drawing.Point(227, 116)
        Me.txtNaziv.MaxLength = 100
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Size = New System.Drawing.Size(273, 20)
        Me.txtNaziv.TabIndex = 4
        '
        'ListBox
        '
        Me.ListBox.Aligment = System.Drawing.StringAlignment.Near
        Me.ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListBox.DataSource = Me.BindingSource1
        Me.ListBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ListBox.DrugiRed = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox.FormattingEnabled = True
        Me.ListBox.GroupPos = Kontrole.List.e_groupPos.None
        Me.ListBox.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ListBox.HighlightFont = System.Drawing.Color.White
        Me.ListBox.ItemHeight = 15
        Me.ListBox.Location = New System.Drawing.Point(12, 41)
        Me.ListBox.Name = "ListBox"
        Me.ListBox.PrviRed = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox.Size = New System.Drawing.Size(192, 94)
        Me.ListBox.TabIndex = 5
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Navigator)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(511, 35)
        Me.Panel1.TabIndex = 7
        '
        'TblProgramiTableAdapter
        '
        Me.TblProgramiTableAdapter.ClearBeforeFill = True
        '
        'TblKategorijaKontaktiTableAdapter
        '
        Me.TblKategorijaKontaktiTableAdapter.ClearBeforeFill = True
        '
        'frmMaticni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(513, 150)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ListBox)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.lblNaziv)
        Me.Controls.Add(Me.txtNaziv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMaticni"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMaticni"
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VELLELOR_DatabaseDataSet As VELLELOR_DatabaseDataSet
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents NavigatorAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NavigatorDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NavigatorPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents NavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NavigatorMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NavigatorSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents txtNaziv As System.Windows.Forms.TextBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents lblNaziv As System.Windows.Forms.Label
    Friend WithEvents ListBox As Kontrole.List
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PorukaToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents NavigatorCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents NavigatorLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblProgramiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TblKategorijaKontaktiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
End Class
