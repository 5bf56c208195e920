Partial Class frmPocetna
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.fltDrzavaButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltDrzavaButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDrzavaButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDrzavaButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDrzavaButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDrzavaButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltDrzavaButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltDrzavaButton.FadingSpeed = 35
        Me.fltDrzavaButton.FlatAppearance.BorderSize = 0
        Me.fltDrzavaButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDrzavaButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDrzavaButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltDrzavaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltDrzavaButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltDrzavaButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.Top
        Me.fltDrzavaButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.fltDrzavaButton.ImageOffset = 0
        Me.fltDrzavaButton.IsPressed = False
        Me.fltDrzavaButton.KeepPress = False
        Me.fltDrzavaButton.Location = New System.Drawing.Point(0, 520)
        Me.fltDrzavaButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltDrzavaButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltDrzavaButton.Name = "fltDrzavaButton"
        Me.fltDrzavaButton.Radius = 6
        Me.fltDrzavaButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltDrzavaButton.Size = New System.Drawing.Size(190, 30)
        Me.fltDrzavaButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Regular
        Me.fltDrzavaButton.SplitDistance = 0
        Me.fltDrzavaButton.TabIndex = 62
        Me.fltDrzavaButton.TabStop = False
        Me.fltDrzavaButton.Text = "Drzava"
        Me.fltDrzavaButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltDrzavaButton.Title = ""
        Me.fltDrzavaButton.UseVisualStyleBackColor = False
        Me.fltDrzavaButton.zcx = CType(0, Single)
        '
        'fltPartnerPanel
        '
        Me.fltPartnerPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltPartnerPanel.Controls.Add(Me.FilterPartnerComboBox)
        Me.fltPartnerPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltPartnerPanel.Location = New System.Drawing.Point(0, 494)
        Me.fltPartnerPanel.Name = "fltPartnerPanel"
        Me.fltPartnerPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltPartnerPanel.Size = New System.Drawing.Size(190, 26)
        Me.fltPartnerPanel.TabIndex = 35
        Me.fltPartnerPanel.Visible = False
        '
        'FilterPartnerComboBox
        '
        Me.FilterPartnerComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.FilterPartnerComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FilterPartnerComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterPartnerComboBox.DisplayMember = "ID_Partner"
        Me.FilterPartnerComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterPartnerComboBox.FormattingEnabled = True
        Me.FilterPartnerComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterPartnerComboBox.Name = "FilterPartnerComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterPartnerComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterPartnerComboBox, False)
        Me.FilterPartnerComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterPartnerComboBox.TabIndex = 28
        Me.FilterPartnerComboBox.ValueMember = "ID_Partner"
        '
        'fltPartnerButton
        '
        Me.fltPartnerButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltPartnerButton.BackColor = System.Drawing.Color.Transparent
        Me.fltPartnerButton.CheckButton = True
        Me.fltPartnerButton.Checked = False
        Me.fltPartnerButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltPartnerButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltPartnerButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltPartnerButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltPartnerButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltPartnerButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltPartnerButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltPartnerButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltPartnerButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltPartnerButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltPartnerButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltPartnerButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltPartnerButton.FadingSpeed = 35
        Me.fltPartnerButton.FlatAppearance.BorderSize = 0
        Me.fltPartnerButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltPartnerButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltPartnerButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltPartnerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltPartnerButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltPartnerButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.Top
        Me.fltPartnerButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.fltPartnerButton.ImageOffset = 0
        Me.fltPartnerButton.IsPressed = False
        Me.fltPartnerButton.KeepPress = False
        Me.fltPartnerButton.Location = New System.Drawing.Point(0, 464)
        Me.fltPartnerButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltPartnerButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltPartnerButton.Name = "fltPartnerButton"
        Me.fltPartnerButton.Radius = 6
        Me.fltPartnerButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltPartnerButton.Size = New System.Drawing.Size(190, 30)
        Me.fltPartnerButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Regular
        Me.fltPartnerButton.SplitDistance = 0
        Me.fltPartnerButton.TabIndex = 61
        Me.fltPartnerButton.TabStop = False
        Me.fltPartnerButton.Text = "Partner"
        Me.fltPartnerButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltPartnerButton.Title = ""
        Me.fltPartnerButton.UseVisualStyleBackColor = False
        Me.fltPartnerButton.zcx = CType(0, Single)
        '
        'fltPratiDjelatnikPanel
        '
        Me.fltPratiDjelatnikPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltPratiDjelatnikPanel.Controls.Add(Me.FilterDjelatnikComboBox)
        Me.fltPratiDjelatnikPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltPratiDjelatnikPanel.Location = New System.Drawing.Point(0, 438)
        Me.fltPratiDjelatnikPanel.Name = "fltPratiDjelatnikPanel"
        Me.fltPratiDjelatnikPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltPratiDjelatnikPanel.Size = New System.Drawing.Size(190, 26)
        Me.fltPratiDjelatnikPanel.TabIndex = 27
        Me.fltPratiDjelatnikPanel.Visible = False
        '
        'FilterDjelatnikComboBox
        '
        Me.FilterDjelatnikComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.FilterDjelatnikComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FilterDjelatnikComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterDjelatnikComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.fDjelatnikKBindingSource, "ID_Djelatnik", True))
        Me.FilterDjelatnikComboBox.DataSource = Me.fDjelatnikKBindingSource
        Me.FilterDjelatnikComboBox.DisplayMember = "ImePrezime"
        Me.FilterDjelatnikComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterDjelatnikComboBox.FormattingEnabled = True
        Me.FilterDjelatnikComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterDjelatnikComboBox.Name = "FilterDjelatnikComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterDjelatnikComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterDjelatnikComboBox, False)
        Me.FilterDjelatnikComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterDjelatnikComboBox.TabIndex = 32
        Me.FilterDjelatnikComboBox.ValueMember = "ID_Djelatnik"
        '
        'fltPratiDjelatnikButton
        '
        Me.fltPratiDjelatnikButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltPratiDjelatnikButton.BackColor = System.Drawing.Color.Transparent
        Me.fltPratiDjelatnikButton.CheckButton = True
        Me.fltPratiDjelatnikButton.Checked = False
        Me.fltPratiDjelatnikButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltPratiDjelatnikButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltPratiDjelatnikButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltPratiDjelatnikButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltPratiDjelatnikButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltPratiDjelatnikButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltPratiDjelatnikButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltPratiDjelatnikButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltPratiDjelatnikButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltPratiDjelatnikButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltPratiDjelatnikButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltPratiDjelatnikButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltPratiDjelatnikButton.FadingSpeed = 35
        Me.fltPratiDjelatnikButton.FlatAppearance.BorderSize = 0
        Me.fltPratiDjelatnikButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltPratiDjelatnikButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltPratiDjelatnikButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltPratiDjelatnikButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltPratiDjelatnikButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltPratiDjelatnikButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.Top
        Me.fltPratiDjelatnikButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.fltPratiDjelatnikButton.ImageOffset = 0
        Me.fltPratiDjelatnikButton.IsPressed = False
        Me.fltPratiDjelatnikButton.KeepPress = False
        Me.fltPratiDjelatnikButton.Location = New System.Drawing.Point(0, 408)
        Me.fltPratiDjelatnikButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltPratiDjelatnikButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltPratiDjelatnikButton.Name = "fltPratiDjelatnikButton"
        Me.fltPratiDjelatnikButton.Radius = 6
        Me.fltPratiDjelatnikButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltPratiDjelatnikButton.Size = New System.Drawing.Size(190, 30)
        Me.fltPratiDjelatnikButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Regular
        Me.fltPratiDjelatnikButton.SplitDistance = 0
        Me.fltPratiDjelatnikButton.TabIndex = 60
        Me.fltPratiDjelatnikButton.TabStop = False
        Me.fltPratiDjelatnikButton.Text = "PratiDjelatnik"
        Me.fltPratiDjelatnikButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltPratiDjelatnikButton.Title = ""
        Me.fltPratiDjelatnikButton.UseVisualStyleBackColor = False
        Me.fltPratiDjelatnikButton.zcx = CType(0, Single)
        '
        'fltDSKPanel
        '
        Me.fltDSKPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltDSKPanel.Controls.Add(Me.lblDanaDSK)
        Me.fltDSKPanel.Controls.Add(Me.FilterDatumSljedecegKontaktaDateTimePickerEx)
        Me.fltDSKPanel.Controls.Add(Me.lblKrozPeriodDSK)
        Me.fltDSKPanel.Controls.Add(Me.DanaSComboBox)
        Me.fltDSKPanel.Controls.Add(Me.lblPocevsiDSK)
        Me.fltDSKPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltDSKPanel.Location = New System.Drawing.Point(0, 346)
        Me.fltDSKPanel.Name = "fltDSKPanel"
        Me.fltDSKPanel.Size = New System.Drawing.Size(190, 62)
        Me.fltDSKPanel.TabIndex = 27
        Me.fltDSKPanel.Visible = False
        '
        'lblDanaDSK
        '
        Me.lblDanaDSK.AutoSize = True
        Me.lblDanaDSK.Location = New System.Drawing.Point(150, 39)
        Me.lblDanaDSK.Name = "lblDanaDSK"
        Me.lblDanaDSK.Size = New System.Drawing.Size(31, 13)
        Me.lblDanaDSK.TabIndex = 54
        Me.lblDanaDSK.Text = "dana"
        '
        'FilterDatumSljedecegKontaktaDateTimePickerEx
        '
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.BojaSelektiranogDana = System.Drawing.Color.Aqua
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.BojaSlova2Kalendara = System.Drawing.Color.LightGray
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.BojaSlovaDana = System.Drawing.Color.Black
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.CitajSamo = False
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.DataMember = Nothing
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.DataSourcee = Nothing
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.Datum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.Gdje = 10
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.KojiMj = 0
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.Location = New System.Drawing.Point(69, 6)
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.Name = "FilterDatumSljedecegKontaktaDateTimePickerEx"
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.NullVrijednost = True
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.PozadinaDana = System.Drawing.Color.DarkGray
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.PozadinaKalendara = System.Drawing.Color.Gray
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.PozadinaMjeseca = System.Drawing.Color.Gray
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.PozadinaTextBox = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.SelectDatum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.Size = New System.Drawing.Size(99, 22)
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.TabIndex = 15
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.ToolTip = Nothing
        Me.FilterDatumSljedecegKontaktaDateTimePickerEx.Value = "29.7.2010."
        '
        'lblKrozPeriodDSK
        '
        Me.lblKrozPeriodDSK.AutoSize = True
        Me.lblKrozPeriodDSK.Location = New System.Drawing.Point(3, 39)
        Me.lblKrozPeriodDSK.Name = "lblKrozPeriodDSK"
        Me.lblKrozPeriodDSK.Size = New System.Drawing.Size(72, 13)
        Me.lblKrozPeriodDSK.TabIndex = 53
        Me.lblKrozPeriodDSK.Text = "Krozperiod od"
        '
        'DanaSComboBox
        '
        Me.DanaSComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DanaSComboBox.FormattingEnabled = True
        Me.DanaSComboBox.Items.AddRange(New Object() {"0", "7", "14", "21", "30", "60", "180", "365"})
        Me.DanaSComboBox.Location = New System.Drawing.Point(83, 34)
        Me.DanaSComboBox.Name = "DanaSComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.DanaSComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.DanaSComboBox, False)
        Me.DanaSComboBox.Size = New System.Drawing.Size(61, 21)
        Me.DanaSComboBox.TabIndex = 16
        '
        'lblPocevsiDSK
        '
        Me.lblPocevsiDSK.AutoSize = True
        Me.lblPocevsiDSK.Location = New System.Drawing.Point(3, 11)
        Me.lblPocevsiDSK.Name = "lblPocevsiDSK"
        Me.lblPocevsiDSK.Size = New System.Drawing.Size(57, 13)
        Me.lblPocevsiDSK.TabIndex = 52
        Me.lblPocevsiDSK.Text = "Počevšiod"
        '
        'fltDSKButton
        '
        Me.fltDSKButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltDSKButton.BackColor = System.Drawing.Color.Transparent
        Me.fltDSKButton.CheckButton = True
        Me.fltDSKButton.Checked = False
        Me.fltDSKButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDSKButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDSKButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltDSKButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltDSKButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDSKButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltDSKButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDSKButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDSKButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDSKButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDSKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltDSKButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltDSKButton.FadingSpeed = 35
        Me.fltDSKButton.FlatAppearance.BorderSize = 0
        Me.fltDSKButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDSKButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDSKButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltDSKButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltDSKButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltDSKButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.Top
        Me.fltDSKButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.fltDSKButton.ImageOffset = 0
        Me.fltDSKButton.IsPressed = False
        Me.fltDSKButton.KeepPress = False
        Me.fltDSKButton.Location = New System.Drawing.Point(0, 316)
        Me.fltDSKButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltDSKButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltDSKButton.Name = "fltDSKButton"
        Me.fltDSKButton.Radius = 6
        Me.fltDSKButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltDSKButton.Size = New System.Drawing.Size(190, 30)
        Me.fltDSKButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Regular
        Me.fltDSKButton.SplitDistance = 0
        Me.fltDSKButton.TabIndex = 59
        Me.fltDSKButton.TabStop = False
        Me.fltDSKButton.Text = "DSK"
        Me.fltDSKButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltDSKButton.Title = ""
        Me.fltDSKButton.UseVisualStyleBackColor = False
        Me.fltDSKButton.zcx = CType(0, Single)
        '
        'fltDZKPanel
        '
        Me.fltDZKPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltDZKPanel.Controls.Add(Me.lblDanaDZK)
        Me.fltDZKPanel.Controls.Add(Me.lblKrozPeriodDZK)
        Me.fltDZKPanel.Controls.Add(Me.lblPocevsiDZK)
        Me.fltDZKPanel.Controls.Add(Me.FilterDatumZadnjegKontaktaDateTimePickerEx)
        Me.fltDZKPanel.Controls.Add(Me.DanaZComboBox)
        Me.fltDZKPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltDZKPanel.Location = New System.Drawing.Point(0, 254)
        Me.fltDZKPanel.Name = "fltDZKPanel"
        Me.fltDZKPanel.Size = New System.Drawing.Size(190, 62)
        Me.fltDZKPanel.TabIndex = 27
        Me.fltDZKPanel.Visible = False
        '
        'lblDanaDZK
        '
        Me.lblDanaDZK.AutoSize = True
        Me.lblDanaDZK.Location = New System.Drawing.Point(150, 39)
        Me.lblDanaDZK.Name = "lblDanaDZK"
        Me.lblDanaDZK.Size = New System.Drawing.Size(31, 13)
        Me.lblDanaDZK.TabIndex = 51
        Me.lblDanaDZK.Text = "dana"
        '
        'lblKrozPeriodDZK
        '
        Me.lblKrozPeriodDZK.AutoSize = True
        Me.lblKrozPeriodDZK.Location = New System.Drawing.Point(3, 39)
        Me.lblKrozPeriodDZK.Name = "lblKrozPeriodDZK"
        Me.lblKrozPeriodDZK.Size = New System.Drawing.Size(72, 13)
        Me.lblKrozPeriodDZK.TabIndex = 50
        Me.lblKrozPeriodDZK.Text = "Krozperiod od"
        '
        'lblPocevsiDZK
        '
        Me.lblPocevsiDZK.AutoSize = True
        Me.lblPocevsiDZK.Location = New System.Drawing.Point(3, 11)
        Me.lblPocevsiDZK.Name = "lblPocevsiDZK"
        Me.lblPocevsiDZK.Size = New System.Drawing.Size(57, 13)
        Me.lblPocevsiDZK.TabIndex = 49
        Me.lblPocevsiDZK.Text = "Počevšiod"
        '
        'FilterDatumZadnjegKontaktaDateTimePickerEx
        '
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.BojaSelektiranogDana = System.Drawing.Color.Aqua
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.BojaSlova2Kalendara = System.Drawing.Color.LightGray
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.BojaSlovaDana = System.Drawing.Color.Black
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.CitajSamo = False
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.DataMember = Nothing
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.DataSourcee = Nothing
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.Datum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.Gdje = 10
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.KojiMj = 0
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.Location = New System.Drawing.Point(69, 6)
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.Name = "FilterDatumZadnjegKontaktaDateTimePickerEx"
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.NullVrijednost = True
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.PozadinaDana = System.Drawing.Color.DarkGray
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.PozadinaKalendara = System.Drawing.Color.Gray
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.PozadinaMjeseca = System.Drawing.Color.Gray
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.PozadinaTextBox = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.SelectDatum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.Size = New System.Drawing.Size(99, 22)
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.TabIndex = 13
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.ToolTip = Nothing
        Me.FilterDatumZadnjegKontaktaDateTimePickerEx.Value = "29.7.2010."
        '
        'DanaZComboBox
        '
        Me.DanaZComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DanaZComboBox.FormattingEnabled = True
        Me.DanaZComboBox.Items.AddRange(New Object() {"0", "7", "14", "21", "30", "60", "180", "365"})
        Me.DanaZComboBox.Location = New System.Drawing.Point(83, 34)
        Me.DanaZComboBox.Name = "DanaZComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.DanaZComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.DanaZComboBox, False)
        Me.DanaZComboBox.Size = New System.Drawing.Size(61, 21)
        Me.DanaZComboBox.TabIndex = 14
        '
        'fltDZKButton
        '
        Me.fltDZKButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltDZKButton.BackColor = System.Drawing.Color.Transparent
        Me.fltDZKButton.CheckButton = True
        Me.fltDZKButton.Checked = False
        Me.fltDZKButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDZKButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDZKButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltDZKButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltDZKButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDZKButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltDZKButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDZKButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDZKButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltDZKButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltDZKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltDZKButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltDZKButton.FadingSpeed = 35
        Me.fltDZKButton.FlatAppearance.BorderSize = 0
        Me.fltDZKButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDZKButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltDZKButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltDZKButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltDZKButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltDZKButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.Top
        Me.fltDZKButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.fltDZKButton.ImageOffset = 0
        Me.fltDZKButton.IsPressed = False
        Me.fltDZKButton.KeepPress = False
        Me.fltDZKButton.Location = New System.Drawing.Point(0, 224)
        Me.fltDZKButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltDZKButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltDZKButton.Name = "fltDZKButton"
        Me.fltDZKButton.Radius = 6
        Me.fltDZKButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltDZKButton.Size = New System.Drawing.Size(190, 30)
        Me.fltDZKButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Regular
        Me.fltDZKButton.SplitDistance = 0
        Me.fltDZKButton.TabIndex = 58
        Me.fltDZKButton.TabStop = False
        Me.fltDZKButton.Text = "DZK"
        Me.fltDZKButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltDZKButton.Title = ""
        Me.fltDZKButton.UseVisualStyleBackColor = False
        Me.fltDZKButton.zcx = CType(0, Single)
        '
        'fltKategorijaPanel
        '
        Me.fltKategorijaPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltKategorijaPanel.Controls.Add(Me.FilterKategorijaComboBox)
        Me.fltKategorijaPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltKategorijaPanel.Location = New System.Drawing.Point(0, 198)
        Me.fltKategorijaPanel.Name = "fltKategorijaPanel"
        Me.fltKategorijaPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltKategorijaPanel.Size = New System.Drawing.Size(190, 26)
        Me.fltKategorijaPanel.TabIndex = 27
        Me.fltKategorijaPanel.Visible = False
        '
        'FilterKategorijaComboBox
        '
        Me.FilterKategorijaComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.FilterKategorijaComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FilterKategorijaComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterKategorijaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.fKategorijeKBindingSource, "IDkategorijaKontakti", True))
        Me.FilterKategorijaComboBox.DataSource = Me.fKategorijeKBindingSource
        Me.FilterKategorijaComboBox.DisplayMember = "KategorijaNaziv"
        Me.FilterKategorijaComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterKategorijaComboBox.FormattingEnabled = True
        Me.FilterKategorijaComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterKategorijaComboBox.Name = "FilterKategorijaComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterKategorijaComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterKategorijaComboBox, False)
        Me.FilterKategorijaComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterKategorijaComboBox.TabIndex = 30
        Me.FilterKategorijaComboBox.ValueMember = "IDkategorijaKontakti"
        '
        'fltKategorijaButton
        '
        Me.fltKategorijaButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltKategorijaButton.BackColor = System.Drawing.Color.Transparent
        Me.fltKategorijaButton.CheckButton = True
        Me.fltKategorijaButton.Checked = False
        Me.fltKategorijaButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltKategorijaButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltKategorijaButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltKategorijaButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltKategorijaButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltKategorijaButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltKategorijaButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltKategorijaButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltKategorijaButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltKategorijaButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltKategorijaButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltKategorijaButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltKategorijaButton.FadingSpeed = 35
        Me.fltKategorijaButton.FlatAppearance.BorderSize = 0
        Me.fltKategorijaButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltKategorijaButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltKategorijaButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltKategorijaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltKategorijaButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltKategorijaButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.Top
        Me.fltKategorijaButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.fltKategorijaButton.ImageOffset = 0
        Me.fltKategorijaButton.IsPressed = False
        Me.fltKategorijaButton.KeepPress = False
        Me.fltKategorijaButton.Location = New System.Drawing.Point(0, 168)
        Me.fltKategorijaButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltKategorijaButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltKategorijaButton.Name = "fltKategorijaButton"
        Me.fltKategorijaButton.Radius = 6
        Me.fltKategorijaButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltKategorijaButton.Size = New System.Drawing.Size(190, 30)
        Me.fltKategorijaButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Regular
        Me.fltKategorijaButton.SplitDistance = 0
        Me.fltKategorijaButton.TabIndex = 57
        Me.fltKategorijaButton.TabStop = False
        Me.fltKategorijaButton.Text = "Kategorija"
        Me.fltKategorijaButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltKategorijaButton.Title = ""
        Me.fltKategorijaButton.UseVisualStyleBackColor = False
        Me.fltKategorijaButton.zcx = CType(0, Single)
        '
        'fltProgramPanel
        '
        Me.fltProgramPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltProgramPanel.Controls.Add(Me.FilterProgramComboBox)
        Me.fltProgramPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltProgramPanel.Location = New System.Drawing.Point(0, 142)
        Me.fltProgramPanel.Name = "fltProgramPanel"
        Me.fltProgramPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltProgramPanel.Size = New System.Drawing.Size(190, 26)
        Me.fltProgramPanel.TabIndex = 27
        Me.fltProgramPanel.Visible = False
        '
        'FilterProgramComboBox
        '
        Me.FilterProgramComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.FilterProgramComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FilterProgramComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterProgramComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.fProgramiKBindingSource, "IDprogram", True))
        Me.FilterProgramComboBox.DataSource = Me.fProgramiKBindingSource
        Me.FilterProgramComboBox.DisplayMember = "ProgramNaziv"
        Me.FilterProgramComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterProgramComboBox.FormattingEnabled = True
        Me.FilterProgramComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterProgramComboBox.Name = "FilterProgramComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterProgramComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterProgramComboBox, False)
        Me.FilterProgramComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterProgramComboBox.TabIndex = 31
        Me.FilterProgramComboBox.ValueMember = "IDprogram"
        '
        'fltProgramButton
        '
        Me.fltProgramButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltProgramButton.BackColor = System.Drawing.Color.Transparent
        Me.fltProgramButton.CheckButton = True
        Me.fltProgramButton.Checked = False
        Me.fltProgramButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltProgramButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltProgramButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltProgramButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltProgramButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltProgramButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltProgramButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltProgramButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltProgramButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltProgramButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltProgramButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltProgramButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltProgramButton.FadingSpeed = 35
        Me.fltProgramButton.FlatAppearance.BorderSize = 0
        Me.fltProgramButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltProgramButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltProgramButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltProgramButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltProgramButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltProgramButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.Top
        Me.fltProgramButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.fltProgramButton.ImageOffset = 0
        Me.fltProgramButton.IsPressed = False
        Me.fltProgramButton.KeepPress = False
        Me.fltProgramButton.Location = New System.Drawing.Point(0, 112)
        Me.fltProgramButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltProgramButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltProgramButton.Name = "fltProgramButton"
        Me.fltProgramButton.Radius = 6
        Me.fltProgramButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltProgramButton.Size = New System.Drawing.Size(190, 30)
        Me.fltProgramButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Regular
        Me.fltProgramButton.SplitDistance = 0
        Me.fltProgramButton.TabIndex = 56
        Me.fltProgramButton.TabStop = False
        Me.fltProgramButton.Text = "Program"
        Me.fltProgramButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltProgramButton.Title = ""
        Me.fltProgramButton.UseVisualStyleBackColor = False
        Me.fltProgramButton.zcx = CType(0, Single)
        '
        'fltNazivProjektaPanel
        '
        Me.fltNazivProjektaPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltNazivProjektaPanel.Controls.Add(Me.FilterNazivProjektaComboBox)
        Me.fltNazivProjektaPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltNazivProjektaPanel.Location = New System.Drawing.Point(0, 86)
        Me.fltNazivProjektaPanel.Name = "fltNazivProjektaPanel"
        Me.fltNazivProjektaPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltNazivProjektaPanel.Size = New System.Drawing.Size(190, 26)
        Me.fltNazivProjektaPanel.TabIndex = 27
        Me.fltNazivProjektaPanel.Visible = False
        '
        'FilterNazivProjektaComboBox
        '
        Me.FilterNazivProjektaComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.FilterNazivProjektaComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FilterNazivProjektaComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterNazivProjektaComboBox.DisplayMember = "IDkontakta"
        Me.FilterNazivProjektaComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterNazivProjektaComboBox.FormattingEnabled = True
        Me.FilterNazivProjektaComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterNazivProjektaComboBox.Name = "FilterNazivProjektaComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterNazivProjektaComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterNazivProjektaComboBox, False)
        Me.FilterNazivProjektaComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterNazivProjektaComboBox.TabIndex = 29
        Me.FilterNazivProjektaComboBox.ValueMember = "IDkontakta"
        '
        'fltNazivProjektaButton
        '
        Me.fltNazivProjektaButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltNazivProjektaButton.BackColor = System.Drawing.Color.Transparent
        Me.fltNazivProjektaButton.CheckButton = True
        Me.fltNazivProjektaButton.Checked = False
        Me.fltNazivProjektaButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltNazivProjektaButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltNazivProjektaButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltNazivProjektaButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltNazivProjektaButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltNazivProjektaButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltNazivProjektaButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltNazivProjektaButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltNazivProjektaButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltNazivProjektaButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltNazivProjektaButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltNazivProjektaButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltNazivProjektaButton.FadingSpeed = 35
        Me.fltNazivProjektaButton.FlatAppearance.BorderSize = 0
        Me.fltNazivProjektaButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltNazivProjektaButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltNazivProjektaButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltNazivProjektaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltNazivProjektaButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltNazivProjektaButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.Top
        Me.fltNazivProjektaButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.fltNazivProjektaButton.ImageOffset = 0
        Me.fltNazivProjektaButton.IsPressed = False
        Me.fltNazivProjektaButton.KeepPress = False
        Me.fltNazivProjektaButton.Location = New System.Drawing.Point(0, 56)
        Me.fltNazivProjektaButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltNazivProjektaButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltNazivProjektaButton.Name = "fltNazivProjektaButton"
        Me.fltNazivProjektaButton.Radius = 6
        Me.fltNazivProjektaButton.ShowBase = Kontrole.ButtonFilter.e_showbase.Show
        Me.fltNazivProjektaButton.Size = New System.Drawing.Size(190, 30)
        Me.fltNazivProjektaButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Regular
        Me.fltNazivProjektaButton.SplitDistance = 20
        Me.fltNazivProjektaButton.TabIndex = 55
        Me.fltNazivProjektaButton.TabStop = False
        Me.fltNazivProjektaButton.Text = "NazivProjekta"
        Me.fltNazivProjektaButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltNazivProjektaButton.Title = ""
        Me.fltNazivProjektaButton.UseVisualStyleBackColor = False
        Me.fltNazivProjektaButton.zcx = CType(0, Single)
        '
        'fltIDKontaktaPanel
        '
        Me.fltIDKontaktaPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fltIDKontaktaPanel.Controls.Add(Me.fltIDkontaktaTextBox)
        Me.fltIDKontaktaPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltIDKontaktaPanel.Location = New System.Drawing.Point(0, 30)
        Me.fltIDKontaktaPanel.Name = "fltIDKontaktaPanel"
        Me.fltIDKontaktaPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.fltIDKontaktaPanel.Size = New System.Drawing.Size(190, 26)
        Me.fltIDKontaktaPanel.TabIndex = 1
        Me.fltIDKontaktaPanel.Visible = False
        '
        'fltIDkontaktaTextBox
        '
        Me.fltIDkontaktaTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.fltIDkontaktaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsKontakti, "IDkontakta", True))
        Me.fltIDkontaktaTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltIDkontaktaTextBox.Location = New System.Drawing.Point(2, 2)
        Me.fltIDkontaktaTextBox.Name = "fltIDkontaktaTextBox"
        Me.fltIDkontaktaTextBox.Size = New System.Drawing.Size(186, 20)
        Me.fltIDkontaktaTextBox.TabIndex = 52
        '
        'fltIDKontaktaButton
        '
        Me.fltIDKontaktaButton.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.fltIDKontaktaButton.BackColor = System.Drawing.Color.Transparent
        Me.fltIDKontaktaButton.CheckButton = True
        Me.fltIDKontaktaButton.Checked = False
        Me.fltIDKontaktaButton.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltIDKontaktaButton.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltIDKontaktaButton.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fltIDKontaktaButton.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.fltIDKontaktaButton.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltIDKontaktaButton.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.fltIDKontaktaButton.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltIDKontaktaButton.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltIDKontaktaButton.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fltIDKontaktaButton.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.fltIDKontaktaButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.fltIDKontaktaButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.fltIDKontaktaButton.FadingSpeed = 35
        Me.fltIDKontaktaButton.FlatAppearance.BorderSize = 0
        Me.fltIDKontaktaButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltIDKontaktaButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fltIDKontaktaButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fltIDKontaktaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fltIDKontaktaButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fltIDKontaktaButton.GroupPos = Kontrole.ButtonFilter.e_groupPos.Top
        Me.fltIDKontaktaButton.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.MiddleLeft
        Me.fltIDKontaktaButton.ImageOffset = 0
        Me.fltIDKontaktaButton.IsPressed = False
        Me.fltIDKontaktaButton.KeepPress = False
        Me.fltIDKontaktaButton.Location = New System.Drawing.Point(0, 0)
        Me.fltIDKontaktaButton.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.fltIDKontaktaButton.MenuPos = New System.Drawing.Point(0, 0)
        Me.fltIDKontaktaButton.Name = "fltIDKontaktaButton"
        Me.fltIDKontaktaButton.Radius = 6

    End Sub

End Class
