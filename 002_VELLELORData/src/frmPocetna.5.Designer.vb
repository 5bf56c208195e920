Partial Class frmPocetna
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPocetna))
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKSviNepl, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKDjelKont, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKSviNeob, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKNeobavljeni, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKNeplanirani, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKPeriod, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKSviDjelatnici, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKDjelNepl, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKDjelatnik, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKSviKont, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKDjelNeob, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSKPratiKontakt, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(64, 289)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(571, 158)
        Me.TableLayoutPanel2.TabIndex = 47
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Controls.Add(Me.ButtonFilter2)
        Me.Panel2.Controls.Add(Me.ComboBox2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(428, 91)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(142, 32)
        Me.Panel2.TabIndex = 50
        '
        'ButtonFilter2
        '
        Me.ButtonFilter2.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.ButtonFilter2.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFilter2.CheckButton = False
        Me.ButtonFilter2.Checked = False
        Me.ButtonFilter2.ColorBase = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter2.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter2.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter2.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter2.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ButtonFilter2.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter2.ColorOn = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter2.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonFilter2.ColorPress = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter2.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonFilter2.FadingSpeed = 35
        Me.ButtonFilter2.FlatAppearance.BorderSize = 0
        Me.ButtonFilter2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFilter2.GroupPos = Kontrole.ButtonFilter.e_groupPos.Mid
        Me.ButtonFilter2.Image = CType(resources.GetObject("ButtonFilter2.Image"), System.Drawing.Image)
        Me.ButtonFilter2.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Center
        Me.ButtonFilter2.ImageOffset = 2
        Me.ButtonFilter2.IsPressed = False
        Me.ButtonFilter2.KeepPress = False
        Me.ButtonFilter2.Location = New System.Drawing.Point(115, 6)
        Me.ButtonFilter2.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.ButtonFilter2.MaximumSize = New System.Drawing.Size(26, 20)
        Me.ButtonFilter2.MenuPos = New System.Drawing.Point(0, 0)
        Me.ButtonFilter2.Name = "ButtonFilter2"
        Me.ButtonFilter2.Radius = 6
        Me.ButtonFilter2.ShowBase = Kontrole.ButtonFilter.e_showbase.IsOn
        Me.ButtonFilter2.Size = New System.Drawing.Size(26, 20)
        Me.ButtonFilter2.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Base
        Me.ButtonFilter2.SplitDistance = 0
        Me.ButtonFilter2.TabIndex = 48
        Me.ButtonFilter2.Title = ""
        Me.ButtonFilter2.UseVisualStyleBackColor = True
        Me.ButtonFilter2.zcx = 0.0!
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(3, 6)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.ComboBox2, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.ComboBox2, False)
        Me.ComboBox2.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox2.TabIndex = 50
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.ButtonFilter3)
        Me.Panel4.Controls.Add(Me.ComboBox3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(428, 125)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(142, 32)
        Me.Panel4.TabIndex = 51
        '
        'ButtonFilter3
        '
        Me.ButtonFilter3.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.ButtonFilter3.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFilter3.CheckButton = False
        Me.ButtonFilter3.Checked = False
        Me.ButtonFilter3.ColorBase = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter3.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter3.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter3.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter3.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ButtonFilter3.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter3.ColorOn = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter3.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonFilter3.ColorPress = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter3.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonFilter3.FadingSpeed = 35
        Me.ButtonFilter3.FlatAppearance.BorderSize = 0
        Me.ButtonFilter3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFilter3.GroupPos = Kontrole.ButtonFilter.e_groupPos.Mid
        Me.ButtonFilter3.Image = CType(resources.GetObject("ButtonFilter3.Image"), System.Drawing.Image)
        Me.ButtonFilter3.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Center
        Me.ButtonFilter3.ImageOffset = 2
        Me.ButtonFilter3.IsPressed = False
        Me.ButtonFilter3.KeepPress = False
        Me.ButtonFilter3.Location = New System.Drawing.Point(115, 6)
        Me.ButtonFilter3.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.ButtonFilter3.MaximumSize = New System.Drawing.Size(26, 20)
        Me.ButtonFilter3.MenuPos = New System.Drawing.Point(0, 0)
        Me.ButtonFilter3.Name = "ButtonFilter3"
        Me.ButtonFilter3.Radius = 6
        Me.ButtonFilter3.ShowBase = Kontrole.ButtonFilter.e_showbase.IsOn
        Me.ButtonFilter3.Size = New System.Drawing.Size(26, 20)
        Me.ButtonFilter3.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Base
        Me.ButtonFilter3.SplitDistance = 0
        Me.ButtonFilter3.TabIndex = 48
        Me.ButtonFilter3.Title = ""
        Me.ButtonFilter3.UseVisualStyleBackColor = True
        Me.ButtonFilter3.zcx = 0.0!
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(3, 6)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.ComboBox3, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.ComboBox3, False)
        Me.ComboBox3.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox3.TabIndex = 51
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ButtonFilter1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(428, 57)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(142, 32)
        Me.Panel1.TabIndex = 49
        '
        'ButtonFilter1
        '
        Me.ButtonFilter1.Arrow = Kontrole.ButtonFilter.e_arrow.Down
        Me.ButtonFilter1.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFilter1.CheckButton = False
        Me.ButtonFilter1.Checked = False
        Me.ButtonFilter1.ColorBase = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter1.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter1.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter1.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter1.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ButtonFilter1.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter1.ColorOn = System.Drawing.Color.Blue
        Me.ButtonFilter1.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.ButtonFilter1.ColorPress = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonFilter1.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonFilter1.FadingSpeed = 35
        Me.ButtonFilter1.FlatAppearance.BorderSize = 0
        Me.ButtonFilter1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFilter1.GroupPos = Kontrole.ButtonFilter.e_groupPos.Mid
        Me.ButtonFilter1.Image = CType(resources.GetObject("ButtonFilter1.Image"), System.Drawing.Image)
        Me.ButtonFilter1.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Center
        Me.ButtonFilter1.ImageOffset = 2
        Me.ButtonFilter1.IsPressed = False
        Me.ButtonFilter1.KeepPress = False
        Me.ButtonFilter1.Location = New System.Drawing.Point(115, 8)
        Me.ButtonFilter1.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.ButtonFilter1.MaximumSize = New System.Drawing.Size(26, 20)
        Me.ButtonFilter1.MenuPos = New System.Drawing.Point(0, 0)
        Me.ButtonFilter1.Name = "ButtonFilter1"
        Me.ButtonFilter1.Radius = 6
        Me.ButtonFilter1.ShowBase = Kontrole.ButtonFilter.e_showbase.IsOn
        Me.ButtonFilter1.Size = New System.Drawing.Size(24, 20)
        Me.ButtonFilter1.SplitButton = Kontrole.ButtonFilter.e_splitbutton.Base
        Me.ButtonFilter1.SplitDistance = 0
        Me.ButtonFilter1.TabIndex = 48
        Me.ButtonFilter1.Title = ""
        Me.ButtonFilter1.UseVisualStyleBackColor = True
        Me.ButtonFilter1.zcx = 0.0!
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(3, 7)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.ComboBox1, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.ComboBox1, False)
        Me.ComboBox1.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox1.TabIndex = 49
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(428, 29)
        Me.Label3.Margin = New System.Windows.Forms.Padding(1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 26)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "FiltriraniDjelatnici"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSKSviNepl
        '
        Me.lblSKSviNepl.AutoSize = True
        Me.lblSKSviNepl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSKSviNepl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKSviNepl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKSviNepl.Location = New System.Drawing.Point(285, 91)
        Me.lblSKSviNepl.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKSviNepl.Name = "lblSKSviNepl"
        Me.lblSKSviNepl.Size = New System.Drawing.Size(141, 32)
        Me.lblSKSviNepl.TabIndex = 42
        Me.lblSKSviNepl.Text = "SVI"
        Me.lblSKSviNepl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSKDjelKont
        '
        Me.lblSKDjelKont.AutoSize = True
        Me.lblSKDjelKont.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSKDjelKont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKDjelKont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKDjelKont.Location = New System.Drawing.Point(143, 125)
        Me.lblSKDjelKont.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKDjelKont.Name = "lblSKDjelKont"
        Me.lblSKDjelKont.Size = New System.Drawing.Size(140, 32)
        Me.lblSKDjelKont.TabIndex = 43
        Me.lblSKDjelKont.Text = "SVI"
        Me.lblSKDjelKont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSKSviNeob
        '
        Me.lblSKSviNeob.AutoSize = True
        Me.lblSKSviNeob.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSKSviNeob.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKSviNeob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKSviNeob.Location = New System.Drawing.Point(285, 57)
        Me.lblSKSviNeob.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKSviNeob.Name = "lblSKSviNeob"
        Me.lblSKSviNeob.Size = New System.Drawing.Size(141, 32)
        Me.lblSKSviNeob.TabIndex = 40
        Me.lblSKSviNeob.Text = "SVI"
        Me.lblSKSviNeob.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSKNeobavljeni
        '
        Me.lblSKNeobavljeni.AutoSize = True
        Me.lblSKNeobavljeni.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSKNeobavljeni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKNeobavljeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKNeobavljeni.Location = New System.Drawing.Point(1, 57)
        Me.lblSKNeobavljeni.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKNeobavljeni.Name = "lblSKNeobavljeni"
        Me.lblSKNeobavljeni.Size = New System.Drawing.Size(140, 32)
        Me.lblSKNeobavljeni.TabIndex = 35
        Me.lblSKNeobavljeni.Text = "NeobavljeniKontakti:"
        Me.lblSKNeobavljeni.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(285, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 26)
        Me.Label2.TabIndex = 46
        '
        'lblSKNeplanirani
        '
        Me.lblSKNeplanirani.AutoSize = True
        Me.lblSKNeplanirani.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSKNeplanirani.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKNeplanirani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKNeplanirani.Location = New System.Drawing.Point(1, 91)
        Me.lblSKNeplanirani.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKNeplanirani.Name = "lblSKNeplanirani"
        Me.lblSKNeplanirani.Size = New System.Drawing.Size(140, 32)
        Me.lblSKNeplanirani.TabIndex = 36
        Me.lblSKNeplanirani.Text = "NeplaniraniKontakti: jkl jkhkjh kjhkjhj"
        Me.lblSKNeplanirani.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSKPeriod
        '
        Me.lblSKPeriod.AutoSize = True
        Me.lblSKPeriod.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSKPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKPeriod.Location = New System.Drawing.Point(1, 125)
        Me.lblSKPeriod.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKPeriod.Name = "lblSKPeriod"
        Me.lblSKPeriod.Size = New System.Drawing.Size(140, 32)
        Me.lblSKPeriod.TabIndex = 37
        Me.lblSKPeriod.Text = "Slijedi kontakata u periodu:"
        Me.lblSKPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSKSviDjelatnici
        '
        Me.lblSKSviDjelatnici.AutoSize = True
        Me.lblSKSviDjelatnici.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSKSviDjelatnici.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKSviDjelatnici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKSviDjelatnici.Location = New System.Drawing.Point(285, 29)
        Me.lblSKSviDjelatnici.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKSviDjelatnici.Name = "lblSKSviDjelatnici"
        Me.lblSKSviDjelatnici.Size = New System.Drawing.Size(141, 26)
        Me.lblSKSviDjelatnici.TabIndex = 45
        Me.lblSKSviDjelatnici.Text = "SVI"
        Me.lblSKSviDjelatnici.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSKDjelNepl
        '
        Me.lblSKDjelNepl.AutoSize = True
        Me.lblSKDjelNepl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSKDjelNepl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKDjelNepl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKDjelNepl.Location = New System.Drawing.Point(143, 91)
        Me.lblSKDjelNepl.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKDjelNepl.Name = "lblSKDjelNepl"
        Me.lblSKDjelNepl.Size = New System.Drawing.Size(140, 32)
        Me.lblSKDjelNepl.TabIndex = 41
        Me.lblSKDjelNepl.Text = "SVI"
        Me.lblSKDjelNepl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSKDjelatnik
        '
        Me.lblSKDjelatnik.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSKDjelatnik.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKDjelatnik.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKDjelatnik.Location = New System.Drawing.Point(143, 29)
        Me.lblSKDjelatnik.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKDjelatnik.Name = "lblSKDjelatnik"
        Me.lblSKDjelatnik.Size = New System.Drawing.Size(140, 26)
        Me.lblSKDjelatnik.TabIndex = 38
        Me.lblSKDjelatnik.Text = "Prati Kontakt:"
        Me.lblSKDjelatnik.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSKSviKont
        '
        Me.lblSKSviKont.AutoSize = True
        Me.lblSKSviKont.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSKSviKont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKSviKont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKSviKont.Location = New System.Drawing.Point(285, 125)
        Me.lblSKSviKont.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKSviKont.Name = "lblSKSviKont"
        Me.lblSKSviKont.Size = New System.Drawing.Size(141, 32)
        Me.lblSKSviKont.TabIndex = 44
        Me.lblSKSviKont.Text = "SVI"
        Me.lblSKSviKont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSKDjelNeob
        '
        Me.lblSKDjelNeob.AutoEllipsis = True
        Me.lblSKDjelNeob.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSKDjelNeob.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKDjelNeob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKDjelNeob.Location = New System.Drawing.Point(143, 57)
        Me.lblSKDjelNeob.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKDjelNeob.Name = "lblSKDjelNeob"
        Me.lblSKDjelNeob.Size = New System.Drawing.Size(140, 32)
        Me.lblSKDjelNeob.TabIndex = 39
        Me.lblSKDjelNeob.Text = "SVI"
        Me.lblSKDjelNeob.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSKPratiKontakt
        '
        Me.lblSKPratiKontakt.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSKPratiKontakt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSKPratiKontakt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSKPratiKontakt.Location = New System.Drawing.Point(143, 1)
        Me.lblSKPratiKontakt.Margin = New System.Windows.Forms.Padding(1)
        Me.lblSKPratiKontakt.Name = "lblSKPratiKontakt"
        Me.lblSKPratiKontakt.Size = New System.Drawing.Size(140, 26)
        Me.lblSKPratiKontakt.TabIndex = 33
        Me.lblSKPratiKontakt.Text = "PratiKontakt:"
        Me.lblSKPratiKontakt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(428, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 26)
        Me.Label1.TabIndex = 52
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel5.Name = "Panel5"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel5, 2)
        Me.Panel5.Size = New System.Drawing.Size(140, 54)
        Me.Panel5.TabIndex = 53
        '
        'dgvKontakti
        '
        Me.dgvKontakti.AllowUserToAddRows = False
        Me.dgvKontakti.AllowUserToDeleteRows = False
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.White
        Me.dgvKontakti.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle41
        Me.dgvKontakti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKontakti.AutoGenerateColumns = False
        Me.dgvKontakti.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvKontakti.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvKontakti.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvKontakti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.dgvKontakti.ColumnHeadersHeight = 45
        Me.dgvKontakti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvID, Me.dgvNazivProjekta, Me.dgvPartner, Me.dgvDSK, Me.dvgDanaDo})
        Me.dgvKontakti.DataSource = Me.bsKontakti
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKontakti.DefaultCellStyle = DataGridViewCellStyle43
        Me.dgvKontakti.EnableHeadersVisualStyles = False
        Me.dgvKontakti.GridColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.dgvKontakti.Location = New System.Drawing.Point(6, 6)
        Me.dgvKontakti.MultiSelect = False
        Me.dgvKontakti.Name = "dgvKontakti"
        Me.dgvKontakti.ReadOnly = True
        Me.dgvKontakti.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvKontakti.RowHeadersDefaultCellStyle = DataGridViewCellStyle44
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.White
        Me.dgvKontakti.RowsDefaultCellStyle = DataGridViewCellStyle45
        Me.dgvKontakti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKontakti.Size = New System.Drawing.Size(726, 270)
        Me.dgvKontakti.TabIndex = 45
        '
        'dgvID
        '
        Me.dgvID.DataPropertyName = "IDkontakta"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvID.DefaultCellStyle = DataGridViewCellStyle46
        Me.dgvID.HeaderText = "IDkontakta"
        Me.dgvID.Name = "dgvID"
        Me.dgvID.ReadOnly = True
        Me.dgvID.Width = 60
        '
        'dgvNazivProjekta
        '
        Me.dgvNazivProjekta.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.dgvNazivProjekta.DataPropertyName = "NazivProjekta"
        Me.dgvNazivProjekta.HeaderText = "Naziv Projekta"
        Me.dgvNazivProjekta.Name = "dgvNazivProjekta"
        Me.dgvNazivProjekta.ReadOnly = True
        '
        'dgvPartner
        '
        Me.dgvPartner.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.dgvPartner.DataPropertyName = "PartnerID"
        Me.dgvPartner.DataSource = Me.ViewKontaktPartnerListBindingSource
        Me.dgvPartner.DisplayMember = "NazivFirme"
        Me.dgvPartner.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.dgvPartner.HeaderText = "PartnerID"
        Me.dgvPartner.Name = "dgvPartner"
        Me.dgvPartner.ReadOnly = True
        Me.dgvPartner.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPartner.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dgvPartner.ValueMember = "ID_Partner"
        '
        'ViewKontaktPartnerListBindingSource
        '
        Me.ViewKontaktPartnerListBindingSource.DataMember = "viewKontaktPartnerList"
        Me.ViewKontaktPartnerListBindingSource.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'dgvDSK
        '
        Me.dgvDSK.DataPropertyName = "DatumSljedecegKontakta"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvDSK.DefaultCellStyle = DataGridViewCellStyle47
        Me.dgvDSK.HeaderText = "DatumSljedecegKontakta"
        Me.dgvDSK.Name = "dgvDSK"
        Me.dgvDSK.ReadOnly = True
        Me.dgvDSK.Width = 70
        '
        'dvgDanaDo
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dvgDanaDo.DefaultCellStyle = DataGridViewCellStyle48
        Me.dvgDanaDo.HeaderText = "DanaDo"
        Me.dvgDanaDo.Name = "dvgDanaDo"
        Me.dvgDanaDo.ReadOnly = True
        '
        'tbpKontakti
        '
        Me.tbpKontakti.AutoScroll = True
        Me.tbpKontakti.AutoScrollMinSize = New System.Drawing.Size(738, 1)
        Me.tbpKontakti.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbpKontakti.Controls.Add(Me.TableLayoutPanel6)
        Me.tbpKontakti.Controls.Add(Me.TableLayoutPanel7)
        Me.tbpKontakti.Controls.Add(Me.TableLayoutPanel3)
        Me.tbpKontakti.Location = New System.Drawing.Point(4, 28)
        Me.tbpKontakti.Name = "tbpKontakti"
        Me.tbpKontakti.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpKontakti.Size = New System.Drawing.Size(738, 569)
        Me.tbpKontakti.TabIndex = 1
        Me.tbpKontakti.Text = "TabPage2"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 159.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.navBiljeske, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.BorderGroup16, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.FilterBiljeskePanel, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.BorderGroup17, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.BorderGroup18, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 358)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(738, 171)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'navBiljeske
        '
        Me.navBiljeske.AddNewItem = Nothing
        Me.navBiljeske.BindingSource = Me.bsBiljeske
        Me.TableLayoutPanel6.SetColumnSpan(Me.navBiljeske, 3)
        Me.navBiljeske.CountItem = Me.navBiljeske_lblCount
        Me.navBiljeske.CountItemFormat = "/ {0}"
        Me.navBiljeske.DeleteItem = Nothing
        Me.navBiljeske.Dock = System.Windows.Forms.DockStyle.Fill
        Me.navBiljeske.GripMargin = New System.Windows.Forms.Padding(0)
        Me.navBiljeske.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navBiljeske.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navBiljeske_lblBiljeske, Me.navBiljeske_btnMoveFirst, Me.navBiljeske_btnMovePrevious, Me.navBiljeske_Separator1, Me.navBiljeske_txtPosition, Me.navBiljeske_lblCount, Me.navBiljeske_Separator2, Me.navBiljeske_btnMoveNext, Me.navBiljeske_btnMoveLast, Me.navBiljeske_Separator3, Me.navBiljeskeEdit, Me.navBiljeske_btnAddNew, Me.navBiljeskeDelete, Me.navBiljeskeSeparator4, Me.navBiljeske_cbxFilter})
        Me.navBiljeske.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.navBiljeske.Location = New System.Drawing.Point(0, 0)
        Me.navBiljeske.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.navBiljeske.MoveFirstItem = Me.navBiljeske_btnMoveFirst
        Me.navBiljeske.MoveLastItem = Me.navBiljeske_btnMoveLast
        Me.navBiljeske.MoveNextItem = Me.navBiljeske_btnMoveNext
        Me.navBiljeske.MovePreviousItem = Me.navBiljeske_btnMovePrevious
        Me.navBiljeske.Name = "navBiljeske"
        Me.navBiljeske.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.navBiljeske.PositionItem = Me.navBiljeske_txtPosition
        Me.navBiljeske.Size = New System.Drawing.Size(735, 35)
        Me.navBiljeske.TabIndex = 0
        Me.navBiljeske.Text = "BindingNavigator1"
        '
        'bsBiljeske
        '
        Me.bsBiljeske.DataSource = Me.bsKontakti
        '
        'navBiljeske_lblCount
        '
        Me.navBiljeske_lblCount.Name = "navBiljeske_lblCount"
        Me.navBiljeske_lblCount.Size = New System.Drawing.Size(29, 32)
        Me.navBiljeske_lblCount.Text = "/ {0}"
        Me.navBiljeske_lblCount.ToolTipText = "Total number of items"
        '
        'navBiljeske_lblBiljeske
        '
        Me.navBiljeske_lblBiljeske.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.navBiljeske_lblBiljeske.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.navBiljeske_lblBiljeske.Name = "navBiljeske_lblBiljeske"
        Me.navBiljeske_lblBiljeske.Size = New System.Drawing.Size(109, 32)
        Me.navBiljeske_lblBiljeske.Text = "BiljeskeKontakta"
        '
        'navBiljeske_btnMoveFirst
        '
        Me.navBiljeske_btnMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeske_btnMoveFirst.Image = CType(resources.GetObject("navBiljeske_btnMoveFirst.Image"), System.Drawing.Image)
        Me.navBiljeske_btnMoveFirst.Name = "navBiljeske_btnMoveFirst"
        Me.navBiljeske_btnMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navBiljeske_btnMoveFirst.Size = New System.Drawing.Size(23, 32)
        Me.navBiljeske_btnMoveFirst.Text = "Move first"
        '
        'navBiljeske_btnMovePrevious
        '
        Me.navBiljeske_btnMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeske_btnMovePrevious.Image = CType(resources.GetObject("navBiljeske_btnMovePrevious.Image"), System.Drawing.Image)
        Me.navBiljeske_btnMovePrevious.Name = "navBiljeske_btnMovePrevious"
        Me.navBiljeske_btnMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navBiljeske_btnMovePrevious.Size = New System.Drawing.Size(23, 32)
        Me.navBiljeske_btnMovePrevious.Text = "Move previous"
        '
        'navBiljeske_Separator1
        '
        Me.navBiljeske_Separator1.Name = "navBiljeske_Separator1"
        Me.navBiljeske_Separator1.Size = New System.Drawing.Size(6, 35)
        '
        'navBiljeske_txtPosition
        '
        Me.navBiljeske_txtPosition.AccessibleName = "Position"
        Me.navBiljeske_txtPosition.AutoSize = False
        Me.navBiljeske_txtPosition.Name = "navBiljeske_txtPosition"
        Me.navBiljeske_txtPosition.Size = New System.Drawing.Size(50, 21)
        Me.navBiljeske_txtPosition.Text = "0"
        Me.navBiljeske_txtPosition.ToolTipText = "Current position"
        '
        'navBiljeske_Separator2
        '
        Me.navBiljeske_Separator2.Name = "navBiljeske_Separator2"
        Me.navBiljeske_Separator2.Size = New System.Drawing.Size(6, 35)
        '
        'navBiljeske_btnMoveNext
        '
        Me.navBiljeske_btnMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeske_btnMoveNext.Image = CType(resources.GetObject("navBiljeske_btnMoveNext.Image"), System.Drawing.Image)
        Me.navBiljeske_btnMoveNext.Name = "navBiljeske_btnMoveNext"
        Me.navBiljeske_btnMoveNext.RightToLeftAutoMirrorImage = True
        Me.navBiljeske_btnMoveNext.Size = New System.Drawing.Size(23, 32)
        Me.navBiljeske_btnMoveNext.Text = "Move next"
        '
        'navBiljeske_btnMoveLast
        '
        Me.navBiljeske_btnMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeske_btnMoveLast.Image = CType(resources.GetObject("navBiljeske_btnMoveLast.Image"), System.Drawing.Image)
        Me.navBiljeske_btnMoveLast.Name = "navBiljeske_btnMoveLast"
        Me.navBiljeske_btnMoveLast.RightToLeftAutoMirrorImage = True
        Me.navBiljeske_btnMoveLast.Size = New System.Drawing.Size(23, 32)
        Me.navBiljeske_btnMoveLast.Text = "Move last"
        '
        'navBiljeske_Separator3
        '
        Me.navBiljeske_Separator3.Name = "navBiljeske_Separator3"
        Me.navBiljeske_Separator3.Size = New System.Drawing.Size(6, 35)
        '
        'navBiljeskeEdit
        '
        Me.navBiljeskeEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeskeEdit.Image = My.Resources.Resources.edit2_16
        Me.navBiljeskeEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navBiljeskeEdit.Name = "navBiljeskeEdit"
        Me.navBiljeskeEdit.Size = New System.Drawing.Size(23, 32)
        Me.navBiljeskeEdit.Text = "ToolStripButton1"
        '
        'navBiljeske_btnAddNew
        '
        Me.navBiljeske_btnAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeske_btnAddNew.Image = My.Resources.Resources.add3
        Me.navBiljeske_btnAddNew.Name = "navBiljeske_btnAddNew"
        Me.navBiljeske_btnAddNew.RightToLeftAutoMirrorImage = True
        Me.navBiljeske_btnAddNew.Size = New System.Drawing.Size(23, 32)
        Me.navBiljeske_btnAddNew.Text = "Add new"
        '
        'navBiljeskeDelete
        '
        Me.navBiljeskeDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeskeDelete.Image = CType(resources.GetObject("navBiljeskeDelete.Image"), System.Drawing.Image)
        Me.navBiljeskeDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navBiljeskeDelete.Name = "navBiljeskeDelete"
        Me.navBiljeskeDelete.Size = New System.Drawing.Size(23, 32)
        Me.navBiljeskeDelete.Text = "ToolStripButton3"
        '
        'navBiljeskeSeparator4
        '
        Me.navBiljeskeSeparator4.Name = "navBiljeskeSeparator4"
        Me.navBiljeskeSeparator4.Size = New System.Drawing.Size(6, 35)
        '
        'navBiljeske_cbxFilter
        '
        Me.navBiljeske_cbxFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navBiljeske_cbxFilter.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navBiljeskeDatumBiljeskeKontaktaFilter})
        Me.navBiljeske_cbxFilter.Image = CType(resources.GetObject("navBiljeske_cbxFilter.Image"), System.Drawing.Image)
        Me.navBiljeske_cbxFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.navBiljeske_cbxFilter.Name = "navBiljeske_cbxFilter"
        Me.navBiljeske_cbxFilter.Size = New System.Drawing.Size(32, 32)
        Me.navBiljeske_cbxFilter.Text = "Filter"
        '
        'navBiljeskeDatumBiljeskeKontaktaFilter
        '
        Me.navBiljeskeDatumBiljeskeKontaktaFilter.CheckOnClick = True
        Me.navBiljeskeDatumBiljeskeKontaktaFilter.Name = "navBiljeskeDatumBiljeskeKontaktaFilter"
        Me.navBiljeskeDatumBiljeskeKontaktaFilter.Size = New System.Drawing.Size(196, 22)
        Me.navBiljeskeDatumBiljeskeKontaktaFilter.Text = "DatumBiljeskeKontakta"
        '
        'BorderGroup16
        '
        Me.BorderGroup16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup16.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup16.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup16.Controls.Add(Me.txtBiljeskaKontakta)
        Me.BorderGroup16.Curvature = 3
        Me.BorderGroup16.CurveMode = Kontrole.CornerCurveMode.OnlyLT_BR
        Me.BorderGroup16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup16.Flash = False
        Me.BorderGroup16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BorderGroup16.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup16.Location = New System.Drawing.Point(281, 38)
        Me.BorderGroup16.Name = "BorderGroup16"
        Me.BorderGroup16.Padding = New System.Windows.Forms.Padding(6, 3, 3, 6)
        Me.TableLayoutPanel6.SetRowSpan(Me.BorderGroup16, 2)
        Me.BorderGroup16.Size = New System.Drawing.Size(454, 130)
        Me.BorderGroup16.TabIndex = 85
        Me.BorderGroup16.Text = "nap"
        '
        'txtBiljeskaKontakta
        '
        Me.txtBiljeskaKontakta.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.txtBiljeskaKontakta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBiljeskaKontakta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBiljeske, "BiljeskaKontakta", True))
        Me.txtBiljeskaKontakta.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtBiljeskaKontakta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBiljeskaKontakta.Location = New System.Drawing.Point(6, 15)
        Me.txtBiljeskaKontakta.MaxLength = 2000
        Me.txtBiljeskaKontakta.Multiline = True
        Me.txtBiljeskaKontakta.Name = "txtBiljeskaKontakta"
        Me.txtBiljeskaKontakta.ReadOnly = True
        Me.txtBiljeskaKontakta.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBiljeskaKontakta.Size = New System.Drawing.Size(445, 109)
        Me.txtBiljeskaKontakta.TabIndex = 2
        '
        'FilterBiljeskePanel
        '
        Me.FilterBiljeskePanel.Controls.Add(Me.KrajnjiDateTimePickerEx)
        Me.FilterBiljeskePanel.Controls.Add(Me.PocetniDateTimePickerEx)
        Me.FilterBiljeskePanel.Controls.Add(Me.DanaKComboBox)
        Me.FilterBiljeskePanel.ForeColor = System.Drawing.Color.Navy
        Me.FilterBiljeskePanel.Location = New System.Drawing.Point(122, 77)
        Me.FilterBiljeskePanel.Name = "FilterBiljeskePanel"
        Me.FilterBiljeskePanel.Size = New System.Drawing.Size(153, 89)
        Me.FilterBiljeskePanel.TabIndex = 13
        '
        'KrajnjiDateTimePickerEx
        '
        Me.KrajnjiDateTimePickerEx.BojaSelektiranogDana = System.Drawing.Color.Aqua
        Me.KrajnjiDateTimePickerEx.BojaSlova2Kalendara = System.Drawing.Color.LightGray
        Me.KrajnjiDateTimePickerEx.BojaSlovaDana = System.Drawing.Color.Black
        Me.KrajnjiDateTimePickerEx.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.KrajnjiDateTimePickerEx.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.KrajnjiDateTimePickerEx.CitajSamo = False
        Me.KrajnjiDateTimePickerEx.DataMember = Nothing
        Me.KrajnjiDateTimePickerEx.DataSourcee = Nothing
        Me.KrajnjiDateTimePickerEx.Datum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.KrajnjiDateTimePickerEx.Gdje = 10
        Me.KrajnjiDateTimePickerEx.KojiMj = 0
        Me.KrajnjiDateTimePickerEx.Location = New System.Drawing.Point(3, 59)
        Me.KrajnjiDateTimePickerEx.Name = "KrajnjiDateTimePickerEx"
        Me.KrajnjiDateTimePickerEx.NullVrijednost = False
        Me.KrajnjiDateTimePickerEx.PozadinaDana = System.Drawing.Color.DarkGray
        Me.KrajnjiDateTimePickerEx.PozadinaKalendara = System.Drawing.Color.Gray
        Me.KrajnjiDateTimePickerEx.PozadinaMjeseca = System.Drawing.Color.Gray
        Me.KrajnjiDateTimePickerEx.PozadinaTextBox = System.Drawing.Color.White
        Me.KrajnjiDateTimePickerEx.SelectDatum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.KrajnjiDateTimePickerEx.Size = New System.Drawing.Size(141, 22)
        Me.KrajnjiDateTimePickerEx.TabIndex = 5
        Me.KrajnjiDateTimePickerEx.TextAligment = System.Windows.Forms.HorizontalAlignment.Center
        Me.KrajnjiDateTimePickerEx.ToolTip = Nothing
        Me.KrajnjiDateTimePickerEx.Value = "29.7.2010."
        '
        'PocetniDateTimePickerEx
        '
        Me.PocetniDateTimePickerEx.BojaSelektiranogDana = System.Drawing.Color.Aqua
        Me.PocetniDateTimePickerEx.BojaSlova2Kalendara = System.Drawing.Color.LightGray
        Me.PocetniDateTimePickerEx.BojaSlovaDana = System.Drawing.Color.Black
        Me.PocetniDateTimePickerEx.BojaSlovaKalendara = System.Drawing.Color.Black
        Me.PocetniDateTimePickerEx.BojaSlovaMjeseca = System.Drawing.Color.Black
        Me.PocetniDateTimePickerEx.CitajSamo = False
        Me.PocetniDateTimePickerEx.DataMember = Nothing
        Me.PocetniDateTimePickerEx.DataSourcee = Nothing
        Me.PocetniDateTimePickerEx.Datum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.PocetniDateTimePickerEx.Gdje = 10
        Me.PocetniDateTimePickerEx.KojiMj = 0
        Me.PocetniDateTimePickerEx.Location = New System.Drawing.Point(3, 4)
        Me.PocetniDateTimePickerEx.Name = "PocetniDateTimePickerEx"
        Me.PocetniDateTimePickerEx.NullVrijednost = False
        Me.PocetniDateTimePickerEx.PozadinaDana = System.Drawing.Color.DarkGray
        Me.PocetniDateTimePickerEx.PozadinaKalendara = System.Drawing.Color.Gray
        Me.PocetniDateTimePickerEx.PozadinaMjeseca = System.Drawing.Color.Gray
        Me.PocetniDateTimePickerEx.PozadinaTextBox = System.Drawing.Color.White
        Me.PocetniDateTimePickerEx.SelectDatum = New Date(2010, 7, 29, 0, 0, 0, 0)
        Me.PocetniDateTimePickerEx.Size = New System.Drawing.Size(141, 22)
        Me.PocetniDateTimePickerEx.TabIndex = 3
    End Sub

End Class
