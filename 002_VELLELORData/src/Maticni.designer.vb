<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Maticni
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

        Me.SuspendLayout()
        '
        'Maticni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "Maticni"
        Me.Size = New System.Drawing.Size(380, 179)
        Me.ResumeLayout(False)
        Me.components = New System.ComponentModel.Container()
        Me.lblID = New System.Windows.Forms.Label()
        Me.lblNaziv = New System.Windows.Forms.Label()
        Me.VELLELOR_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpKategorije = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter()
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.NavigatorSave = New System.Windows.Forms.ToolStripButton()
        Me.NavigatorCancel = New System.Windows.Forms.ToolStripButton()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.txtNaziv = New System.Windows.Forms.TextBox()
        Me.ListBox = New System.Windows.Forms.ListBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PorukaToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.sslTip = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(224, 34)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(18, 13)
        Me.lblID.TabIndex = 1
        Me.lblID.Text = "ID"
        '
        'lblNaziv
        '
        Me.lblNaziv.AutoSize = True
        Me.lblNaziv.Location = New System.Drawing.Point(224, 93)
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
        Me.BindingSource.Sort = ""
        '
        'adpKategorije
        '
        Me.adpKategorije.ClearBeforeFill = True
        '
        'Navigator
        '
        Me.Navigator.AddNewItem = Nothing
        Me.Navigator.BindingSource = Me.BindingSource
        Me.Navigator.CountItem = Me.NavigatorCount
        Me.Navigator.CountItemFormat = "/ {0}"
        Me.Navigator.DeleteItem = Nothing
        Me.Navigator.GripMargin = New System.Windows.Forms.Padding(6)
        Me.Navigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NavigatorLabel, Me.NavigatorMoveFirst, Me.NavigatorMovePrevious, Me.NavigatorSeparator, Me.NavigatorPosition, Me.NavigatorCount, Me.NavigatorSeparator1, Me.NavigatorMoveNext, Me.NavigatorMoveLast, Me.NavigatorSeparator2, Me.NavigatorAddNew, Me.NavigatorDelete, Me.NavigatorSave, Me.NavigatorCancel})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Me.NavigatorMoveFirst
        Me.Navigator.MoveLastItem = Me.NavigatorMoveLast
        Me.Navigator.MoveNextItem = Me.NavigatorMoveNext
        Me.Navigator.MovePreviousItem = Me.NavigatorMovePrevious
        Me.Navigator.Name = "Navigator"
        Me.Navigator.PositionItem = Me.NavigatorPosition
        Me.Navigator.Size = New System.Drawing.Size(513, 25)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'NavigatorCount
        '
        Me.NavigatorCount.Name = "NavigatorCount"
        Me.NavigatorCount.Size = New System.Drawing.Size(30, 22)
        Me.NavigatorCount.Text = "/ {0}"
        Me.NavigatorCount.ToolTipText = "Total number of items"
        '
        'NavigatorLabel
        '
        Me.NavigatorLabel.Name = "NavigatorLabel"
        Me.NavigatorLabel.Size = New System.Drawing.Size(80, 22)
        Me.NavigatorLabel.Text = "ToolStripLabel1"
        '
        'NavigatorMoveFirst
        '
        Me.NavigatorMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorMoveFirst.Image = My.Resources.MoveFirst
        Me.NavigatorMoveFirst.Name = "NavigatorMoveFirst"
        Me.NavigatorMoveFirst.RightToLeftAutoMirrorImage = True
        Me.NavigatorMoveFirst.Size = New System.Drawing.Size(23, 22)
        Me.NavigatorMoveFirst.Text = "Move first"
        '
        'NavigatorMovePrevious
        '
        Me.NavigatorMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorMovePrevious.Image = My.Resources.MovePrevious
        Me.NavigatorMovePrevious.Name = "NavigatorMovePrevious"
        Me.NavigatorMovePrevious.RightToLeftAutoMirrorImage = True
        Me.NavigatorMovePrevious.Size = New System.Drawing.Size(23, 22)
        Me.NavigatorMovePrevious.Text = "Move previous"
        '
        'NavigatorSeparator
        '
        Me.NavigatorSeparator.Name = "NavigatorSeparator"
        Me.NavigatorSeparator.Size = New System.Drawing.Size(6, 25)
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
        Me.NavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'NavigatorMoveNext
        '
        Me.NavigatorMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorMoveNext.Image = My.Resources.MoveNext
        Me.NavigatorMoveNext.Name = "NavigatorMoveNext"
        Me.NavigatorMoveNext.RightToLeftAutoMirrorImage = True
        Me.NavigatorMoveNext.Size = New System.Drawing.Size(23, 22)
        Me.NavigatorMoveNext.Text = "Move next"
        '
        'NavigatorMoveLast
        '
        Me.NavigatorMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorMoveLast.Image = My.Resources.MoveLast
        Me.NavigatorMoveLast.Name = "NavigatorMoveLast"
        Me.NavigatorMoveLast.RightToLeftAutoMirrorImage = True
        Me.NavigatorMoveLast.Size = New System.Drawing.Size(23, 22)
        Me.NavigatorMoveLast.Text = "Move last"
        '
        'NavigatorSeparator2
        '
        Me.NavigatorSeparator2.Name = "NavigatorSeparator2"
        Me.NavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'NavigatorAddNew
        '
        Me.NavigatorAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorAddNew.Image = My.Resources.add2_16
        Me.NavigatorAddNew.Name = "NavigatorAddNew"
        Me.NavigatorAddNew.RightToLeftAutoMirrorImage = True
        Me.NavigatorAddNew.Size = New System.Drawing.Size(23, 22)
        Me.NavigatorAddNew.Text = "Add new"
        '
        'NavigatorDelete
        '
        Me.NavigatorDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorDelete.Image = My.Resources.Delete
        Me.NavigatorDelete.Name = "NavigatorDelete"
        Me.NavigatorDelete.RightToLeftAutoMirrorImage = True
        Me.NavigatorDelete.Size = New System.Drawing.Size(23, 22)
        Me.NavigatorDelete.Text = "Delete"
        '
        'NavigatorSave
        '
        Me.NavigatorSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorSave.Image = My.Resources.Save
        Me.NavigatorSave.Name = "NavigatorSave"
        Me.NavigatorSave.Size = New System.Drawing.Size(23, 22)
        Me.NavigatorSave.Text = "Save Data"
        '
        'NavigatorCancel
        '
        Me.NavigatorCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.NavigatorCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NavigatorCancel.Image = My.Resources.Critical
        Me.NavigatorCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NavigatorCancel.Name = "NavigatorCancel"
        Me.NavigatorCancel.Size = New System.Drawing.Size(23, 22)
        Me.NavigatorCancel.Text = "ToolStripButton1"
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(227, 50)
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
        Me.txtNaziv.Location = New System.Drawing.Point(227, 109)
        Me.txtNaziv.MaxLength = 100
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Size = New System.Drawing.Size(273, 20)
        Me.txtNaziv.TabIndex = 4
        '
        'ListBox
        '
        Me.ListBox.DataSource = Me.BindingSource
        Me.ListBox.FormattingEnabled = True
        Me.ListBox.Location = New System.Drawing.Point(12, 34)
        Me.ListBox.Name = "ListBox"
        Me.ListBox.Size = New System.Drawing.Size(192, 95)
        Me.ListBox.TabIndex = 5
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sslTip})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 143)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(513, 22)
        Me.StatusStrip.TabIndex = 6
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'sslTip
        '
        Me.sslTip.Name = "sslTip"
        Me.sslTip.Size = New System.Drawing.Size(31, 17)
        Me.sslTip.Text = "        "
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'Maticni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.BojaPozadina
        Me.ClientSize = New System.Drawing.Size(513, 165)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ListBox)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.lblNaziv)
        Me.Controls.Add(Me.txtNaziv)
        Me.Controls.Add(Me.Navigator)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "BojaPozadina", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Name = "frmMaticni"
        Me.Text = "frmMaticni"
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents VELLELOR_DatabaseDataSet As VELLELOR.Data.VELLELOR_DatabaseDataSet
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents adpKategorije As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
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
    Friend WithEvents ListBox As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PorukaToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents sslTip As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NavigatorCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents NavigatorLabel As System.Windows.Forms.ToolStripLabel
End Class
