Partial Class frmPocetna
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPocetna))
        Dim ToolStripItem() As System.Windows.Forms.ToolStripItem
        '
        'PocetniDateTimePickerEx
        '
        Me.PocetniDateTimePickerEx.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.PocetniDateTimePickerEx.ToolTip = Nothing
        Me.PocetniDateTimePickerEx.Value = "29.7.2010."
        '
        'DanaKComboBox
        '
        Me.DanaKComboBox.FormattingEnabled = True
        Me.DanaKComboBox.Items.AddRange(New Object() {"0", "7", "14", "21", "30", "90", "180", "365"})
        Me.DanaKComboBox.Location = New System.Drawing.Point(61, 32)
        Me.DanaKComboBox.Name = "DanaKComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.DanaKComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.DanaKComboBox, False)
        Me.DanaKComboBox.Size = New System.Drawing.Size(82, 21)
        Me.DanaKComboBox.TabIndex = 4
        '
        'BorderGroup17
        '
        Me.BorderGroup17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup17.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup17.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup17.Controls.Add(Me.txtBiljeskaDatum)
        Me.BorderGroup17.Curvature = 3
        Me.BorderGroup17.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.BorderGroup17.Flash = False
        Me.BorderGroup17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup17.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup17.Location = New System.Drawing.Point(122, 38)
        Me.BorderGroup17.Name = "BorderGroup17"
        Me.BorderGroup17.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup17.Size = New System.Drawing.Size(153, 33)
        Me.BorderGroup17.TabIndex = 83
        Me.BorderGroup17.Text = "Mob"
        '
        'txtBiljeskaDatum
        '
        Me.txtBiljeskaDatum.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtBiljeskaDatum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBiljeskaDatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBiljeske, "Datum", True))
        Me.txtBiljeskaDatum.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtBiljeskaDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBiljeskaDatum.Location = New System.Drawing.Point(6, 14)
        Me.txtBiljeskaDatum.Name = "txtBiljeskaDatum"
        Me.txtBiljeskaDatum.ReadOnly = True
        Me.txtBiljeskaDatum.Size = New System.Drawing.Size(144, 13)
        Me.txtBiljeskaDatum.TabIndex = 83
        Me.txtBiljeskaDatum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BorderGroup18
        '
        Me.BorderGroup18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup18.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup18.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup18.Controls.Add(Me.lbxBiljeske)
        Me.BorderGroup18.Curvature = 3
        Me.BorderGroup18.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.BorderGroup18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup18.Flash = False
        Me.BorderGroup18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup18.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup18.Location = New System.Drawing.Point(3, 38)
        Me.BorderGroup18.Name = "BorderGroup18"
        Me.BorderGroup18.Padding = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel6.SetRowSpan(Me.BorderGroup18, 2)
        Me.BorderGroup18.Size = New System.Drawing.Size(113, 130)
        Me.BorderGroup18.TabIndex = 84
        Me.BorderGroup18.Text = Nothing
        '
        'lbxBiljeske
        '
        Me.lbxBiljeske.Aligment = System.Drawing.StringAlignment.Center
        Me.lbxBiljeske.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbxBiljeske.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbxBiljeske.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsBiljeske, "ID_BiljeskaKontakta", True))
        Me.lbxBiljeske.DataSource = Me.bsBiljeske
        Me.lbxBiljeske.DisplayMember = "Datum"
        Me.lbxBiljeske.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxBiljeske.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbxBiljeske.DrugiRed = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbxBiljeske.FormattingEnabled = True
        Me.lbxBiljeske.GroupPos = Kontrole.List.e_groupPos.TopLeft
        Me.lbxBiljeske.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbxBiljeske.HighlightFont = System.Drawing.Color.White
        Me.lbxBiljeske.ItemHeight = 15
        Me.lbxBiljeske.Location = New System.Drawing.Point(2, 2)
        Me.lbxBiljeske.Name = "lbxBiljeske"
        Me.lbxBiljeske.PrviRed = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbxBiljeske.Size = New System.Drawing.Size(109, 120)
        Me.lbxBiljeske.TabIndex = 9
        Me.lbxBiljeske.TabStop = False
        Me.lbxBiljeske.ValueMember = "ID_BiljeskaKontakta"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 171.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 154.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 208.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.BorderGroup13, 2, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.navOsobeKontakti, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.BorderGroup15, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.BorderGroup9, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.BorderGroup11, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.BorderGroup14, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.BorderGroup10, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.BorderGroup12, 1, 3)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 196)
        Me.TableLayoutPanel7.MinimumSize = New System.Drawing.Size(735, 162)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 5
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(738, 162)
        Me.TableLayoutPanel7.TabIndex = 5
        '
        'BorderGroup13
        '
        Me.BorderGroup13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup13.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup13.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup13.Controls.Add(Me.txtOsobaEmail)
        Me.BorderGroup13.Curvature = 3
        Me.BorderGroup13.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.BorderGroup13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BorderGroup13.Flash = False
        Me.BorderGroup13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup13.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup13.Location = New System.Drawing.Point(328, 116)
        Me.BorderGroup13.Name = "BorderGroup13"
        Me.BorderGroup13.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup13.Size = New System.Drawing.Size(202, 33)
        Me.BorderGroup13.TabIndex = 83
        Me.BorderGroup13.Text = "email"
        '
        'txtOsobaEmail
        '
        Me.txtOsobaEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtOsobaEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOsobaEmail.ContextMenuStrip = Me.OpenEmailContextMenuStrip
        Me.txtOsobaEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOsobeKontakti, "Email", True))
        Me.txtOsobaEmail.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtOsobaEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOsobaEmail.Location = New System.Drawing.Point(6, 14)
        Me.txtOsobaEmail.Name = "txtOsobaEmail"
        Me.txtOsobaEmail.ReadOnly = True
        Me.txtOsobaEmail.Size = New System.Drawing.Size(193, 13)
        Me.txtOsobaEmail.TabIndex = 82
        '
        'bsOsobeKontakti
        '
        Me.bsOsobeKontakti.DataSource = Me.bsKontakti
        '
        'navOsobeKontakti
        '
        Me.navOsobeKontakti.AddNewItem = Nothing
        Me.navOsobeKontakti.BindingSource = Me.bsOsobeKontakti
        Me.TableLayoutPanel7.SetColumnSpan(Me.navOsobeKontakti, 4)
        Me.navOsobeKontakti.CountItem = Me.navOsobeKontakti_lblCount
        Me.navOsobeKontakti.CountItemFormat = "/ {0}"
        Me.navOsobeKontakti.DeleteItem = Nothing
        Me.navOsobeKontakti.Dock = System.Windows.Forms.DockStyle.Fill
        ToolStripItem = New System.Windows.Forms.ToolStripItem() {Me.navOsobeKontakti_lblOsobeKontakti, Me.navOsobeKontakti_btnMoveFirst, Me.navOsobeKontakti_btnMovePrevious, Me.navOsobeKontakti_Separator, Me.navOsobeKontakti_txtPosition, Me.navOsobeKontakti_lblCount, Me.navOsobeKontakti_Separator1, Me.navOsobeKontakti_btnMoveNext, Me.navOsobeKontakti_btnMoveLast, Me.navOsobeKontakti_Separator2, Me.navOsobeKontaktiEdit, Me.navOsobeKontakti_btnAddNew, Me.navOsobeKontaktiDelete}
        Me.navOsobeKontakti.Items.AddRange(ToolStripItem)
        Me.navOsobeKontakti.Location = New System.Drawing.Point(0, 0)
        Me.navOsobeKontakti.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.navOsobeKontakti.MoveFirstItem = Me.navOsobeKontakti_btnMoveFirst
        Me.navOsobeKontakti.MoveLastItem = Me.navOsobeKontakti_btnMoveLast
        Me.navOsobeKontakti.MoveNextItem = Me.navOsobeKontakti_btnMoveNext
        Me.navOsobeKontakti.MovePreviousItem = Me.navOsobeKontakti_btnMovePrevious
        Me.navOsobeKontakti.Name = "navOsobeKontakti"
        Me.navOsobeKontakti.PositionItem = Me.navOsobeKontakti_txtPosition
        Me.navOsobeKontakti.Size = New System.Drawing.Size(735, 35)
        Me.navOsobeKontakti.TabIndex = 0
        Me.navOsobeKontakti.Text = "BindingNavigator1"
        '
        'navOsobeKontakti_lblCount
        '
        Me.navOsobeKontakti_lblCount.Name = "navOsobeKontakti_lblCount"
        Me.navOsobeKontakti_lblCount.Size = New System.Drawing.Size(29, 32)
        Me.navOsobeKontakti_lblCount.Text = "/ {0}"
        Me.navOsobeKontakti_lblCount.ToolTipText = "Total number of items"
        '
        'navOsobeKontakti_lblOsobeKontakti
        '
        Me.navOsobeKontakti_lblOsobeKontakti.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.navOsobeKontakti_lblOsobeKontakti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.navOsobeKontakti_lblOsobeKontakti.Name = "navOsobeKontakti_lblOsobeKontakti"
        Me.navOsobeKontakti_lblOsobeKontakti.Size = New System.Drawing.Size(94, 32)
        Me.navOsobeKontakti_lblOsobeKontakti.Text = "Kontaktosobe"
        '
        'navOsobeKontakti_btnMoveFirst
        '
        Me.navOsobeKontakti_btnMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontakti_btnMoveFirst.Image = CType(resources.GetObject("navOsobeKontakti_btnMoveFirst.Image"), System.Drawing.Image)
        Me.navOsobeKontakti_btnMoveFirst.Name = "navOsobeKontakti_btnMoveFirst"
        Me.navOsobeKontakti_btnMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontakti_btnMoveFirst.Size = New System.Drawing.Size(23, 32)
        Me.navOsobeKontakti_btnMoveFirst.Text = "Move first"
        '
        'navOsobeKontakti_btnMovePrevious
        '
        Me.navOsobeKontakti_btnMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontakti_btnMovePrevious.Image = CType(resources.GetObject("navOsobeKontakti_btnMovePrevious.Image"), System.Drawing.Image)
        Me.navOsobeKontakti_btnMovePrevious.Name = "navOsobeKontakti_btnMovePrevious"
        Me.navOsobeKontakti_btnMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontakti_btnMovePrevious.Size = New System.Drawing.Size(23, 32)
        Me.navOsobeKontakti_btnMovePrevious.Text = "Move previous"
        '
        'navOsobeKontakti_Separator
        '
        Me.navOsobeKontakti_Separator.Name = "navOsobeKontakti_Separator"
        Me.navOsobeKontakti_Separator.Size = New System.Drawing.Size(6, 35)
        '
        'navOsobeKontakti_txtPosition
        '
        Me.navOsobeKontakti_txtPosition.AccessibleName = "Position"
        Me.navOsobeKontakti_txtPosition.AutoSize = False
        Me.navOsobeKontakti_txtPosition.Name = "navOsobeKontakti_txtPosition"
        Me.navOsobeKontakti_txtPosition.Size = New System.Drawing.Size(50, 21)
        Me.navOsobeKontakti_txtPosition.Text = "0"
        Me.navOsobeKontakti_txtPosition.ToolTipText = "Current position"
        '
        'navOsobeKontakti_Separator1
        '
        Me.navOsobeKontakti_Separator1.Name = "navOsobeKontakti_Separator1"
        Me.navOsobeKontakti_Separator1.Size = New System.Drawing.Size(6, 35)
        '
        'navOsobeKontakti_btnMoveNext
        '
        Me.navOsobeKontakti_btnMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontakti_btnMoveNext.Image = CType(resources.GetObject("navOsobeKontakti_btnMoveNext.Image"), System.Drawing.Image)
        Me.navOsobeKontakti_btnMoveNext.Name = "navOsobeKontakti_btnMoveNext"
        Me.navOsobeKontakti_btnMoveNext.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontakti_btnMoveNext.Size = New System.Drawing.Size(23, 32)
        Me.navOsobeKontakti_btnMoveNext.Text = "Move next"
        '
        'navOsobeKontakti_btnMoveLast
        '
        Me.navOsobeKontakti_btnMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontakti_btnMoveLast.Image = CType(resources.GetObject("navOsobeKontakti_btnMoveLast.Image"), System.Drawing.Image)
        Me.navOsobeKontakti_btnMoveLast.Name = "navOsobeKontakti_btnMoveLast"
        Me.navOsobeKontakti_btnMoveLast.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontakti_btnMoveLast.Size = New System.Drawing.Size(23, 32)
        Me.navOsobeKontakti_btnMoveLast.Text = "Move last"
        '
        'navOsobeKontakti_Separator2
        '
        Me.navOsobeKontakti_Separator2.Name = "navOsobeKontakti_Separator2"
        Me.navOsobeKontakti_Separator2.Size = New System.Drawing.Size(6, 35)
        '
        'navOsobeKontaktiEdit
        '
        Me.navOsobeKontaktiEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontaktiEdit.Image = My.Resources.Resources.edit2_16
        Me.navOsobeKontaktiEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navOsobeKontaktiEdit.Name = "navOsobeKontaktiEdit"
        Me.navOsobeKontaktiEdit.Size = New System.Drawing.Size(23, 32)
        Me.navOsobeKontaktiEdit.Text = "ToolStripButton1"
        '
        'navOsobeKontakti_btnAddNew
        '
        Me.navOsobeKontakti_btnAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontakti_btnAddNew.Image = My.Resources.Resources.add3
        Me.navOsobeKontakti_btnAddNew.Name = "navOsobeKontakti_btnAddNew"
        Me.navOsobeKontakti_btnAddNew.RightToLeftAutoMirrorImage = True
        Me.navOsobeKontakti_btnAddNew.Size = New System.Drawing.Size(23, 32)
        Me.navOsobeKontakti_btnAddNew.Text = "Add new"
        '
        'navOsobeKontaktiDelete
        '
        Me.navOsobeKontaktiDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navOsobeKontaktiDelete.Image = CType(resources.GetObject("navOsobeKontaktiDelete.Image"), System.Drawing.Image)
        Me.navOsobeKontaktiDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navOsobeKontaktiDelete.Name = "navOsobeKontaktiDelete"
        Me.navOsobeKontaktiDelete.Size = New System.Drawing.Size(23, 32)
        Me.navOsobeKontaktiDelete.Text = "ToolStripButton2"
        '
        'BorderGroup15
        '
        Me.BorderGroup15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup15.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup15.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup15.Controls.Add(Me.lbxOsobeKontakti)
        Me.BorderGroup15.Curvature = 3
        Me.BorderGroup15.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.BorderGroup15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup15.Flash = False
        Me.BorderGroup15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup15.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup15.Location = New System.Drawing.Point(3, 38)
        Me.BorderGroup15.Name = "BorderGroup15"
        Me.BorderGroup15.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.TableLayoutPanel7.SetRowSpan(Me.BorderGroup15, 3)
        Me.BorderGroup15.Size = New System.Drawing.Size(165, 111)
        Me.BorderGroup15.TabIndex = 85
        Me.BorderGroup15.Text = Nothing
        '
        'lbxOsobeKontakti
        '
        Me.lbxOsobeKontakti.Aligment = System.Drawing.StringAlignment.Near
        Me.lbxOsobeKontakti.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbxOsobeKontakti.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbxOsobeKontakti.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsOsobeKontakti, "IDpodatka", True))
        Me.lbxOsobeKontakti.DataSource = Me.bsOsobeKontakti
        Me.lbxOsobeKontakti.DisplayMember = "PrezimeIme"
        Me.lbxOsobeKontakti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxOsobeKontakti.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbxOsobeKontakti.DrugiRed = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbxOsobeKontakti.FormattingEnabled = True
        Me.lbxOsobeKontakti.GroupPos = Kontrole.List.e_groupPos.TopLeft
        Me.lbxOsobeKontakti.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbxOsobeKontakti.HighlightFont = System.Drawing.Color.White
        Me.lbxOsobeKontakti.ItemHeight = 15
        Me.lbxOsobeKontakti.Location = New System.Drawing.Point(6, 3)
        Me.lbxOsobeKontakti.Name = "lbxOsobeKontakti"
        Me.lbxOsobeKontakti.PrviRed = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbxOsobeKontakti.Size = New System.Drawing.Size(156, 90)
        Me.lbxOsobeKontakti.TabIndex = 42
        Me.lbxOsobeKontakti.TabStop = False
        Me.lbxOsobeKontakti.ValueMember = "IDpodatka"
        '
        'BorderGroup9
        '
        Me.BorderGroup9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup9.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup9.BorderColorDisabled = System.Drawing.Color.Empty
        Me.TableLayoutPanel7.SetColumnSpan(Me.BorderGroup9, 2)
        Me.BorderGroup9.Controls.Add(Me.txtOsobaKontakt)
        Me.BorderGroup9.Curvature = 3
        Me.BorderGroup9.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.BorderGroup9.Dock = System.Windows.Forms.DockStyle.Top
        Me.BorderGroup9.Flash = False
        Me.BorderGroup9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup9.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup9.Location = New System.Drawing.Point(174, 38)
        Me.BorderGroup9.Name = "BorderGroup9"
        Me.BorderGroup9.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup9.Size = New System.Drawing.Size(356, 33)
        Me.BorderGroup9.TabIndex = 77
        Me.BorderGroup9.Text = "Osoba"
        '
        'txtOsobaKontakt
        '
        Me.txtOsobaKontakt.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtOsobaKontakt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOsobaKontakt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOsobeKontakti, "ImePrezime", True))
        Me.txtOsobaKontakt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOsobaKontakt.Location = New System.Drawing.Point(6, 13)
        Me.txtOsobaKontakt.Name = "txtOsobaKontakt"
        Me.txtOsobaKontakt.ReadOnly = True
        Me.txtOsobaKontakt.Size = New System.Drawing.Size(344, 14)
        Me.txtOsobaKontakt.TabIndex = 78
        '
        'BorderGroup11
        '
        Me.BorderGroup11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup11.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup11.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup11.Controls.Add(Me.txtOsobaFax)
        Me.BorderGroup11.Curvature = 3
        Me.BorderGroup11.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.BorderGroup11.Dock = System.Windows.Forms.DockStyle.Top
        Me.BorderGroup11.Flash = False
        Me.BorderGroup11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup11.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup11.Location = New System.Drawing.Point(328, 77)
        Me.BorderGroup11.Name = "BorderGroup11"
        Me.BorderGroup11.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup11.Size = New System.Drawing.Size(202, 33)
        Me.BorderGroup11.TabIndex = 80
        Me.BorderGroup11.Text = "FaX"
        '
        'txtOsobaFax
        '
        Me.txtOsobaFax.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtOsobaFax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOsobaFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOsobeKontakti, "Faxex", True))
        Me.txtOsobaFax.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtOsobaFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOsobaFax.Location = New System.Drawing.Point(6, 14)
        Me.txtOsobaFax.Name = "txtOsobaFax"
        Me.txtOsobaFax.ReadOnly = True
        Me.txtOsobaFax.Size = New System.Drawing.Size(193, 13)
        Me.txtOsobaFax.TabIndex = 81
        '
        'BorderGroup14
        '
        Me.BorderGroup14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup14.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup14.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup14.Controls.Add(Me.txtOKNapomena)
        Me.BorderGroup14.Curvature = 3
        Me.BorderGroup14.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.BorderGroup14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup14.Flash = False
        Me.BorderGroup14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup14.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup14.Location = New System.Drawing.Point(536, 38)
        Me.BorderGroup14.Name = "BorderGroup14"
        Me.BorderGroup14.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.TableLayoutPanel7.SetRowSpan(Me.BorderGroup14, 3)
        Me.BorderGroup14.Size = New System.Drawing.Size(199, 111)
        Me.BorderGroup14.TabIndex = 84
        Me.BorderGroup14.Text = "nap"
        '
        'txtOKNapomena
        '
        Me.txtOKNapomena.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtOKNapomena.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOKNapomena.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOsobeKontakti, "Napomena", True))
        Me.txtOKNapomena.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtOKNapomena.Location = New System.Drawing.Point(6, 14)
        Me.txtOKNapomena.MaxLength = 200
        Me.txtOKNapomena.Multiline = True
        Me.txtOKNapomena.Name = "txtOKNapomena"
        Me.txtOKNapomena.ReadOnly = True
        Me.txtOKNapomena.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOKNapomena.Size = New System.Drawing.Size(190, 91)
        Me.txtOKNapomena.TabIndex = 2
        '
        'BorderGroup10
        '
        Me.BorderGroup10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup10.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup10.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup10.Controls.Add(Me.txtOsobaTel)
        Me.BorderGroup10.Curvature = 3
        Me.BorderGroup10.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.BorderGroup10.Dock = System.Windows.Forms.DockStyle.Top
        Me.BorderGroup10.Flash = False
        Me.BorderGroup10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup10.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup10.Location = New System.Drawing.Point(174, 77)
        Me.BorderGroup10.Name = "BorderGroup10"
        Me.BorderGroup10.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup10.Size = New System.Drawing.Size(148, 33)
        Me.BorderGroup10.TabIndex = 79
        Me.BorderGroup10.Text = "Tel"
        '
        'txtOsobaTel
        '
        Me.txtOsobaTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtOsobaTel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOsobaTel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOsobeKontakti, "Tel", True))
        Me.txtOsobaTel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtOsobaTel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOsobaTel.Location = New System.Drawing.Point(6, 14)
        Me.txtOsobaTel.Name = "txtOsobaTel"
        Me.txtOsobaTel.ReadOnly = True
        Me.txtOsobaTel.Size = New System.Drawing.Size(139, 13)
        Me.txtOsobaTel.TabIndex = 79
        '
        'BorderGroup12
        '
        Me.BorderGroup12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup12.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup12.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup12.Controls.Add(Me.txtOsobaMob)
        Me.BorderGroup12.Curvature = 3
        Me.BorderGroup12.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.BorderGroup12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BorderGroup12.Flash = False
        Me.BorderGroup12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup12.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup12.Location = New System.Drawing.Point(174, 116)
        Me.BorderGroup12.Name = "BorderGroup12"
        Me.BorderGroup12.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.BorderGroup12.Size = New System.Drawing.Size(148, 33)
        Me.BorderGroup12.TabIndex = 82
        Me.BorderGroup12.Text = "Mob"
        '
        'txtOsobaMob
        '
        Me.txtOsobaMob.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtOsobaMob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOsobaMob.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOsobeKontakti, "Mob", True))
        Me.txtOsobaMob.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtOsobaMob.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOsobaMob.Location = New System.Drawing.Point(6, 14)
        Me.txtOsobaMob.Name = "txtOsobaMob"
        Me.txtOsobaMob.ReadOnly = True
        Me.txtOsobaMob.Size = New System.Drawing.Size(139, 13)
        Me.txtOsobaMob.TabIndex = 80
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AutoScroll = True
        Me.TableLayoutPanel3.AutoScrollMinSize = New System.Drawing.Size(700, 1)
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 307.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 153.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.gbxDanado, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.gbxDZK, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.gbxDSK, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.gbxPratiDjelatnik, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.gbxProgram, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.gbxKategorija, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.gbxPartner, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.gbxNazivProjekta, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.MinimumSize = New System.Drawing.Size(735, 193)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(738, 193)
        Me.TableLayoutPanel3.TabIndex = 76
        '
        'gbxDanado
        '
        Me.gbxDanado.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbxDanado.BorderColor = System.Drawing.Color.Navy
        Me.gbxDanado.BorderColorDisabled = System.Drawing.Color.Empty
        Me.gbxDanado.Controls.Add(Me.txtDanaDo)
        Me.gbxDanado.Curvature = 3
        Me.gbxDanado.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.gbxDanado.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxDanado.Flash = False
        Me.gbxDanado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gbxDanado.ForeColor = System.Drawing.Color.Navy
        Me.gbxDanado.Location = New System.Drawing.Point(588, 133)
        Me.gbxDanado.Name = "gbxDanado"
        Me.gbxDanado.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxDanado.Size = New System.Drawing.Size(147, 33)
        Me.gbxDanado.TabIndex = 76
        Me.gbxDanado.Text = "dana do"
        '
        'txtDanaDo
        '
        Me.txtDanaDo.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtDanaDo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDanaDo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtDanaDo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDanaDo.Location = New System.Drawing.Point(6, 14)
        Me.txtDanaDo.Name = "txtDanaDo"
        Me.txtDanaDo.Size = New System.Drawing.Size(138, 13)
        Me.txtDanaDo.TabIndex = 6
        Me.txtDanaDo.TabStop = False
        Me.txtDanaDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbxDZK
        '
        Me.gbxDZK.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbxDZK.BorderColor = System.Drawing.Color.Navy
        Me.gbxDZK.BorderColorDisabled = System.Drawing.Color.Empty
        Me.gbxDZK.Controls.Add(Me.txtDZK)
        Me.gbxDZK.Curvature = 3
        Me.gbxDZK.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.gbxDZK.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxDZK.Flash = False
        Me.gbxDZK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gbxDZK.ForeColor = System.Drawing.Color.Navy
        Me.gbxDZK.Location = New System.Drawing.Point(588, 51)
        Me.gbxDZK.Name = "gbxDZK"
        Me.gbxDZK.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxDZK.Size = New System.Drawing.Size(147, 33)
        Me.gbxDZK.TabIndex = 74
        Me.gbxDZK.Text = "dzk"
        '
        'txtDZK
        '
        Me.txtDZK.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtDZK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDZK.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "DatumZadnjegKontakta", True))
        Me.txtDZK.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtDZK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDZK.Location = New System.Drawing.Point(6, 14)
        Me.txtDZK.Name = "txtDZK"
        Me.txtDZK.ReadOnly = True
        Me.txtDZK.Size = New System.Drawing.Size(138, 13)
        Me.txtDZK.TabIndex = 65
        Me.txtDZK.Text = "Label12"
        Me.txtDZK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbxDSK
        '
        Me.gbxDSK.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbxDSK.BorderColor = System.Drawing.Color.Navy
        Me.gbxDSK.BorderColorDisabled = System.Drawing.Color.Empty
        Me.gbxDSK.Controls.Add(Me.txtDSK)
        Me.gbxDSK.Curvature = 3
        Me.gbxDSK.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.gbxDSK.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxDSK.Flash = False
        Me.gbxDSK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gbxDSK.ForeColor = System.Drawing.Color.Navy
        Me.gbxDSK.Location = New System.Drawing.Point(588, 92)
        Me.gbxDSK.Name = "gbxDSK"
        Me.gbxDSK.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxDSK.Size = New System.Drawing.Size(147, 33)
        Me.gbxDSK.TabIndex = 75
        Me.gbxDSK.Text = "dsk"
        '
        'txtDSK
        '
        Me.txtDSK.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtDSK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDSK.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "DatumSljedecegKontakta", True))
        Me.txtDSK.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtDSK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDSK.Location = New System.Drawing.Point(6, 14)
        Me.txtDSK.Name = "txtDSK"
        Me.txtDSK.ReadOnly = True
        Me.txtDSK.Size = New System.Drawing.Size(138, 13)
        Me.txtDSK.TabIndex = 64
        Me.txtDSK.Text = "Label11"
        Me.txtDSK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbxPratiDjelatnik
        '
        Me.gbxPratiDjelatnik.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbxPratiDjelatnik.BorderColor = System.Drawing.Color.Navy
        Me.gbxPratiDjelatnik.BorderColorDisabled = System.Drawing.Color.Empty
        Me.gbxPratiDjelatnik.Controls.Add(Me.txtPratiDjelatnik)
        Me.gbxPratiDjelatnik.Curvature = 3
        Me.gbxPratiDjelatnik.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.gbxPratiDjelatnik.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxPratiDjelatnik.Flash = False
        Me.gbxPratiDjelatnik.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gbxPratiDjelatnik.ForeColor = System.Drawing.Color.Navy
        Me.gbxPratiDjelatnik.Location = New System.Drawing.Point(310, 133)
        Me.gbxPratiDjelatnik.Name = "gbxPratiDjelatnik"
        Me.gbxPratiDjelatnik.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxPratiDjelatnik.Size = New System.Drawing.Size(272, 33)
        Me.gbxPratiDjelatnik.TabIndex = 73
        Me.gbxPratiDjelatnik.Text = "PratiDjelatnik"
        '
        'txtPratiDjelatnik
        '
        Me.txtPratiDjelatnik.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPratiDjelatnik.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPratiDjelatnik.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "Djelatnik", True))
        Me.txtPratiDjelatnik.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPratiDjelatnik.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPratiDjelatnik.Location = New System.Drawing.Point(6, 14)
        Me.txtPratiDjelatnik.Name = "txtPratiDjelatnik"
        Me.txtPratiDjelatnik.ReadOnly = True
        Me.txtPratiDjelatnik.Size = New System.Drawing.Size(263, 13)
        Me.txtPratiDjelatnik.TabIndex = 63
        Me.txtPratiDjelatnik.Text = "Label10"
        '
        'gbxProgram
        '
        Me.gbxProgram.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbxProgram.BorderColor = System.Drawing.Color.Navy
        Me.gbxProgram.BorderColorDisabled = System.Drawing.Color.Empty
        Me.gbxProgram.Controls.Add(Me.txtProgram)
        Me.gbxProgram.Curvature = 3
        Me.gbxProgram.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.gbxProgram.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxProgram.Flash = False
        Me.gbxProgram.ForeColor = System.Drawing.Color.Navy
        Me.gbxProgram.Location = New System.Drawing.Point(310, 92)
        Me.gbxProgram.Name = "gbxProgram"
        Me.gbxProgram.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxProgram.Size = New System.Drawing.Size(272, 33)
        Me.gbxProgram.TabIndex = 74
        Me.gbxProgram.Text = "ProGram"
        '
        'txtProgram
        '
        Me.txtProgram.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtProgram.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtProgram.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "ProgramNaziv", True))
        Me.txtProgram.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtProgram.Location = New System.Drawing.Point(6, 14)
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.ReadOnly = True
        Me.txtProgram.Size = New System.Drawing.Size(263, 13)
        Me.txtProgram.TabIndex = 62
        Me.txtProgram.Text = "Label9"
        '
        'gbxKategorija
        '
        Me.gbxKategorija.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbxKategorija.BorderColor = System.Drawing.Color.Navy
        Me.gbxKategorija.BorderColorDisabled = System.Drawing.Color.Empty
        Me.gbxKategorija.Controls.Add(Me.txtKategorija)
        Me.gbxKategorija.Curvature = 3
        Me.gbxKategorija.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.gbxKategorija.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxKategorija.Flash = False
        Me.gbxKategorija.ForeColor = System.Drawing.Color.Navy
        Me.gbxKategorija.Location = New System.Drawing.Point(310, 51)
        Me.gbxKategorija.Name = "gbxKategorija"
        Me.gbxKategorija.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.gbxKategorija.Size = New System.Drawing.Size(272, 33)
        Me.gbxKategorija.TabIndex = 75
        Me.gbxKategorija.Text = "KateGorija"
        '
        'txtKategorija
        '
        Me.txtKategorija.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtKategorija.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKategorija.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "KategorijaNaziv", True))
        Me.txtKategorija.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtKategorija.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKategorija.Location = New System.Drawing.Point(6, 14)
        Me.txtKategorija.Name = "txtKategorija"
        Me.txtKategorija.ReadOnly = True
        Me.txtKategorija.Size = New System.Drawing.Size(263, 13)
        Me.txtKategorija.TabIndex = 61
        Me.txtKategorija.Text = "Label8"
        '
        'gbxPartner
        '
        Me.gbxPartner.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbxPartner.BorderColor = System.Drawing.Color.Navy
        Me.gbxPartner.BorderColorDisabled = System.Drawing.Color.Empty
        Me.gbxPartner.Controls.Add(Me.txtPartner)
        Me.gbxPartner.Controls.Add(Me.txtPartnerUlica)
        Me.gbxPartner.Controls.Add(Me.txtPartnerPostBroj)
        Me.gbxPartner.Controls.Add(Me.txtPartnerGrad)
        Me.gbxPartner.Controls.Add(Me.txtPartnerDrzava)
        Me.gbxPartner.Curvature = 3
        Me.gbxPartner.CurveMode = Kontrole.CornerCurveMode.AllCorners
        Me.gbxPartner.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxPartner.Flash = False
        Me.gbxPartner.ForeColor = System.Drawing.Color.Navy
        Me.gbxPartner.Location = New System.Drawing.Point(3, 51)
        Me.gbxPartner.Name = "gbxPartner"
        Me.gbxPartner.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.TableLayoutPanel3.SetRowSpan(Me.gbxPartner, 3)
        Me.gbxPartner.Size = New System.Drawing.Size(301, 115)
        Me.gbxPartner.TabIndex = 75
        Me.gbxPartner.Text = "PartNer"
        '
        'txtPartner
        '
        Me.txtPartner.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPartner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPartner.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "NazivFirme", True))
        Me.txtPartner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPartner.Location = New System.Drawing.Point(11, 21)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.ReadOnly = True
        Me.txtPartner.Size = New System.Drawing.Size(283, 13)
        Me.txtPartner.TabIndex = 56
        Me.txtPartner.Text = "Label3"
        '
        'txtPartnerUlica
        '
        Me.txtPartnerUlica.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPartnerUlica.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPartnerUlica.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "UlicaKbr", True))
        Me.txtPartnerUlica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPartnerUlica.Location = New System.Drawing.Point(61, 45)
        Me.txtPartnerUlica.Name = "txtPartnerUlica"
        Me.txtPartnerUlica.ReadOnly = True
        Me.txtPartnerUlica.Size = New System.Drawing.Size(233, 13)
        Me.txtPartnerUlica.TabIndex = 57
        Me.txtPartnerUlica.Text = "Label4"
        '
        'txtPartnerPostBroj
        '
        Me.txtPartnerPostBroj.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtPartnerPostBroj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPartnerPostBroj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKontakti, "PostanskiBroj", True))
        Me.txtPartnerPostBroj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub

End Class
