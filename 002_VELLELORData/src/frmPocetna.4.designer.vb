Imports System.Data.SqlClient
Imports System.Data.Linq.SqlClient.SqlMethods
Imports Kontrole

Partial Public Class frmPocetna

    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPocetna))
        Me.fltIDKontaktaButton.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.fltIDKontaktaButton.Size = New System.Drawing.Size(190, 30)
        Me.fltIDKontaktaButton.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.fltIDKontaktaButton.SplitDistance = 0
        Me.fltIDKontaktaButton.TabIndex = 54
        Me.fltIDKontaktaButton.TabStop = False
        Me.fltIDKontaktaButton.Text = "ID Kontakta"
        Me.fltIDKontaktaButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fltIDKontaktaButton.Title = ""
        Me.fltIDKontaktaButton.UseVisualStyleBackColor = False
        Me.fltIDKontaktaButton.zcx = 0.0!
        '
        'pnlFilteriPartnera
        '
        Me.pnlFilteriPartnera.AutoScroll = True
        Me.pnlFilteriPartnera.Controls.Add(Me.pnlFltKupac)
        Me.pnlFilteriPartnera.Controls.Add(Me.btnFilterKupac)
        Me.pnlFilteriPartnera.Controls.Add(Me.pnlFltDobavljac)
        Me.pnlFilteriPartnera.Controls.Add(Me.btnFilterDobavljac)
        Me.pnlFilteriPartnera.Controls.Add(Me.pnlFltObrt)
        Me.pnlFilteriPartnera.Controls.Add(Me.btnFilterObrt)
        Me.pnlFilteriPartnera.Controls.Add(Me.pnlFltPostBroj)
        Me.pnlFilteriPartnera.Controls.Add(Me.btnFilterPostBroj)
        Me.pnlFilteriPartnera.Controls.Add(Me.pnlFltIDGrad)
        Me.pnlFilteriPartnera.Controls.Add(Me.btnFilterGrad)
        Me.pnlFilteriPartnera.Controls.Add(Me.pnlFltIDDrzava)
        Me.pnlFilteriPartnera.Controls.Add(Me.btnFilterDrzava)
        Me.pnlFilteriPartnera.Controls.Add(Me.pnlFltIDDjelatnost)
        Me.pnlFilteriPartnera.Controls.Add(Me.btnFilterDjelatnost)
        Me.pnlFilteriPartnera.Controls.Add(Me.pnlFltIDPartnera)
        Me.pnlFilteriPartnera.Controls.Add(Me.btnFilterIDPartnera)
        Me.pnlFilteriPartnera.Controls.Add(Me.Panel16)
        Me.pnlFilteriPartnera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFilteriPartnera.Location = New System.Drawing.Point(0, 0)
        Me.pnlFilteriPartnera.Name = "pnlFilteriPartnera"
        Me.pnlFilteriPartnera.Size = New System.Drawing.Size(207, 300)
        Me.pnlFilteriPartnera.TabIndex = 55
        '
        'pnlFltKupac
        '
        Me.pnlFltKupac.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlFltKupac.Controls.Add(Me.FilterKupacCheckBox)
        Me.pnlFltKupac.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFltKupac.Location = New System.Drawing.Point(0, 467)
        Me.pnlFltKupac.Name = "pnlFltKupac"
        Me.pnlFltKupac.Size = New System.Drawing.Size(190, 35)
        Me.pnlFltKupac.TabIndex = 35
        '
        'FilterKupacCheckBox
        '
        Me.FilterKupacCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.FilterKupacCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FilterKupacCheckBox.Location = New System.Drawing.Point(8, 2)
        Me.FilterKupacCheckBox.Name = "FilterKupacCheckBox"
        Me.FilterKupacCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.FilterKupacCheckBox.TabIndex = 0
        Me.FilterKupacCheckBox.TabStop = False
        Me.FilterKupacCheckBox.Text = "kupac"
        Me.FilterKupacCheckBox.UseVisualStyleBackColor = False
        '
        'btnFilterKupac
        '
        Me.btnFilterKupac.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnFilterKupac.BackColor = System.Drawing.Color.Transparent
        Me.btnFilterKupac.CheckButton = True
        Me.btnFilterKupac.Checked = False
        Me.btnFilterKupac.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterKupac.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterKupac.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnFilterKupac.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btnFilterKupac.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterKupac.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.btnFilterKupac.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterKupac.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterKupac.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterKupac.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterKupac.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFilterKupac.FadingSpeed = 35
        Me.btnFilterKupac.FlatAppearance.BorderSize = 0
        Me.btnFilterKupac.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterKupac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnFilterKupac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFilterKupac.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnFilterKupac.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.None
        Me.btnFilterKupac.ImageOffset = 0
        Me.btnFilterKupac.IsPressed = False
        Me.btnFilterKupac.KeepPress = False
        Me.btnFilterKupac.Location = New System.Drawing.Point(0, 437)
        Me.btnFilterKupac.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnFilterKupac.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFilterKupac.Name = "btnFilterKupac"
        Me.btnFilterKupac.Radius = 6
        Me.btnFilterKupac.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnFilterKupac.Size = New System.Drawing.Size(190, 30)
        Me.btnFilterKupac.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFilterKupac.SplitDistance = 0
        Me.btnFilterKupac.TabIndex = 67
        Me.btnFilterKupac.Text = "kupac"
        Me.btnFilterKupac.Title = ""
        Me.btnFilterKupac.UseVisualStyleBackColor = False
        Me.btnFilterKupac.zcx = 0.0!
        '
        'pnlFltDobavljac
        '
        Me.pnlFltDobavljac.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlFltDobavljac.Controls.Add(Me.FilterDobavljacCheckBox)
        Me.pnlFltDobavljac.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFltDobavljac.Location = New System.Drawing.Point(0, 405)
        Me.pnlFltDobavljac.Name = "pnlFltDobavljac"
        Me.pnlFltDobavljac.Size = New System.Drawing.Size(190, 32)
        Me.pnlFltDobavljac.TabIndex = 27
        '
        'FilterDobavljacCheckBox
        '
        Me.FilterDobavljacCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.FilterDobavljacCheckBox.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.FilterDobavljacCheckBox.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterDobavljacCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FilterDobavljacCheckBox.Location = New System.Drawing.Point(8, 2)
        Me.FilterDobavljacCheckBox.Name = "FilterDobavljacCheckBox"
        Me.FilterDobavljacCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.FilterDobavljacCheckBox.TabIndex = 0
        Me.FilterDobavljacCheckBox.TabStop = False
        Me.FilterDobavljacCheckBox.Text = "dobavljac"
        Me.FilterDobavljacCheckBox.UseVisualStyleBackColor = False
        '
        'btnFilterDobavljac
        '
        Me.btnFilterDobavljac.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnFilterDobavljac.BackColor = System.Drawing.Color.Transparent
        Me.btnFilterDobavljac.CheckButton = True
        Me.btnFilterDobavljac.Checked = False
        Me.btnFilterDobavljac.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterDobavljac.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterDobavljac.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnFilterDobavljac.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btnFilterDobavljac.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterDobavljac.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.btnFilterDobavljac.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterDobavljac.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterDobavljac.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterDobavljac.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterDobavljac.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFilterDobavljac.FadingSpeed = 35
        Me.btnFilterDobavljac.FlatAppearance.BorderSize = 0
        Me.btnFilterDobavljac.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterDobavljac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnFilterDobavljac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFilterDobavljac.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnFilterDobavljac.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.None
        Me.btnFilterDobavljac.ImageOffset = 0
        Me.btnFilterDobavljac.IsPressed = False
        Me.btnFilterDobavljac.KeepPress = False
        Me.btnFilterDobavljac.Location = New System.Drawing.Point(0, 375)
        Me.btnFilterDobavljac.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnFilterDobavljac.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFilterDobavljac.Name = "btnFilterDobavljac"
        Me.btnFilterDobavljac.Radius = 6
        Me.btnFilterDobavljac.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnFilterDobavljac.Size = New System.Drawing.Size(190, 30)
        Me.btnFilterDobavljac.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFilterDobavljac.SplitDistance = 0
        Me.btnFilterDobavljac.TabIndex = 66
        Me.btnFilterDobavljac.Text = "dobavljac"
        Me.btnFilterDobavljac.Title = ""
        Me.btnFilterDobavljac.UseVisualStyleBackColor = False
        Me.btnFilterDobavljac.zcx = 0.0!
        '
        'pnlFltObrt
        '
        Me.pnlFltObrt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlFltObrt.Controls.Add(Me.FilterObrtCheckBox)
        Me.pnlFltObrt.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFltObrt.Location = New System.Drawing.Point(0, 341)
        Me.pnlFltObrt.Name = "pnlFltObrt"
        Me.pnlFltObrt.Size = New System.Drawing.Size(190, 34)
        Me.pnlFltObrt.TabIndex = 27
        '
        'FilterObrtCheckBox
        '
        Me.FilterObrtCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.FilterObrtCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsPartner, "Obrt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FilterObrtCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FilterObrtCheckBox.Location = New System.Drawing.Point(8, 2)
        Me.FilterObrtCheckBox.Name = "FilterObrtCheckBox"
        Me.FilterObrtCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.FilterObrtCheckBox.TabIndex = 0
        Me.FilterObrtCheckBox.TabStop = False
        Me.FilterObrtCheckBox.Text = "obrt"
        Me.FilterObrtCheckBox.UseVisualStyleBackColor = False
        '
        'btnFilterObrt
        '
        Me.btnFilterObrt.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnFilterObrt.BackColor = System.Drawing.Color.Transparent
        Me.btnFilterObrt.CheckButton = True
        Me.btnFilterObrt.Checked = False
        Me.btnFilterObrt.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterObrt.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterObrt.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnFilterObrt.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btnFilterObrt.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterObrt.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.btnFilterObrt.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterObrt.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterObrt.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterObrt.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterObrt.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFilterObrt.FadingSpeed = 35
        Me.btnFilterObrt.FlatAppearance.BorderSize = 0
        Me.btnFilterObrt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterObrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnFilterObrt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFilterObrt.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnFilterObrt.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.None
        Me.btnFilterObrt.ImageOffset = 0
        Me.btnFilterObrt.IsPressed = False
        Me.btnFilterObrt.KeepPress = False
        Me.btnFilterObrt.Location = New System.Drawing.Point(0, 311)
        Me.btnFilterObrt.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnFilterObrt.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFilterObrt.Name = "btnFilterObrt"
        Me.btnFilterObrt.Radius = 6
        Me.btnFilterObrt.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnFilterObrt.Size = New System.Drawing.Size(190, 30)
        Me.btnFilterObrt.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFilterObrt.SplitDistance = 0
        Me.btnFilterObrt.TabIndex = 65
        Me.btnFilterObrt.Text = "obrt"
        Me.btnFilterObrt.Title = ""
        Me.btnFilterObrt.UseVisualStyleBackColor = False
        Me.btnFilterObrt.zcx = 0.0!
        '
        'pnlFltPostBroj
        '
        Me.pnlFltPostBroj.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlFltPostBroj.Controls.Add(Me.rbtExactPartPost)
        Me.pnlFltPostBroj.Controls.Add(Me.rbtLikePartPost)
        Me.pnlFltPostBroj.Controls.Add(Me.FilterPostanskiBrojPTextBox)
        Me.pnlFltPostBroj.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFltPostBroj.Location = New System.Drawing.Point(0, 254)
        Me.pnlFltPostBroj.Name = "pnlFltPostBroj"
        Me.pnlFltPostBroj.Padding = New System.Windows.Forms.Padding(2)
        Me.pnlFltPostBroj.Size = New System.Drawing.Size(190, 57)
        Me.pnlFltPostBroj.TabIndex = 27
        '
        'rbtExactPartPost
        '
        Me.rbtExactPartPost.AutoSize = True
        Me.rbtExactPartPost.Location = New System.Drawing.Point(104, 31)
        Me.rbtExactPartPost.Name = "rbtExactPartPost"
        Me.rbtExactPartPost.Size = New System.Drawing.Size(52, 17)
        Me.rbtExactPartPost.TabIndex = 41
        Me.rbtExactPartPost.Text = "Exact"
        Me.rbtExactPartPost.UseVisualStyleBackColor = True
        '
        'rbtLikePartPost
        '
        Me.rbtLikePartPost.AutoSize = True
        Me.rbtLikePartPost.Checked = True
        Me.rbtLikePartPost.Location = New System.Drawing.Point(8, 31)
        Me.rbtLikePartPost.Name = "rbtLikePartPost"
        Me.rbtLikePartPost.Size = New System.Drawing.Size(45, 17)
        Me.rbtLikePartPost.TabIndex = 40
        Me.rbtLikePartPost.TabStop = True
        Me.rbtLikePartPost.Text = "Like"
        Me.rbtLikePartPost.UseVisualStyleBackColor = True
        '
        'FilterPostanskiBrojPTextBox
        '
        Me.FilterPostanskiBrojPTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterPostanskiBrojPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPartner, "PostanskiBroj", True))
        Me.FilterPostanskiBrojPTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterPostanskiBrojPTextBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterPostanskiBrojPTextBox.Name = "FilterPostanskiBrojPTextBox"
        Me.FilterPostanskiBrojPTextBox.Size = New System.Drawing.Size(186, 20)
        Me.FilterPostanskiBrojPTextBox.TabIndex = 39
        '
        'btnFilterPostBroj
        '
        Me.btnFilterPostBroj.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnFilterPostBroj.BackColor = System.Drawing.Color.Transparent
        Me.btnFilterPostBroj.CheckButton = True
        Me.btnFilterPostBroj.Checked = False
        Me.btnFilterPostBroj.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterPostBroj.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterPostBroj.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnFilterPostBroj.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btnFilterPostBroj.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterPostBroj.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.btnFilterPostBroj.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterPostBroj.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterPostBroj.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterPostBroj.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterPostBroj.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFilterPostBroj.FadingSpeed = 35
        Me.btnFilterPostBroj.FlatAppearance.BorderSize = 0
        Me.btnFilterPostBroj.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterPostBroj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnFilterPostBroj.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFilterPostBroj.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnFilterPostBroj.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.None
        Me.btnFilterPostBroj.ImageOffset = 0
        Me.btnFilterPostBroj.IsPressed = False
        Me.btnFilterPostBroj.KeepPress = False
        Me.btnFilterPostBroj.Location = New System.Drawing.Point(0, 224)
        Me.btnFilterPostBroj.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnFilterPostBroj.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFilterPostBroj.Name = "btnFilterPostBroj"
        Me.btnFilterPostBroj.Radius = 6
        Me.btnFilterPostBroj.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnFilterPostBroj.Size = New System.Drawing.Size(190, 30)
        Me.btnFilterPostBroj.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFilterPostBroj.SplitDistance = 0
        Me.btnFilterPostBroj.TabIndex = 68
        Me.btnFilterPostBroj.Text = "PostanskiBroj"
        Me.btnFilterPostBroj.Title = ""
        Me.btnFilterPostBroj.UseVisualStyleBackColor = False
        Me.btnFilterPostBroj.zcx = 0.0!
        '
        'pnlFltIDGrad
        '
        Me.pnlFltIDGrad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlFltIDGrad.Controls.Add(Me.FilterGradPComboBox)
        Me.pnlFltIDGrad.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFltIDGrad.Location = New System.Drawing.Point(0, 198)
        Me.pnlFltIDGrad.Name = "pnlFltIDGrad"
        Me.pnlFltIDGrad.Padding = New System.Windows.Forms.Padding(2)
        Me.pnlFltIDGrad.Size = New System.Drawing.Size(190, 26)
        Me.pnlFltIDGrad.TabIndex = 27
        '
        'FilterGradPComboBox
        '
        Me.FilterGradPComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterGradPComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.fGradPBindingSource, "ID_Grad", True))
        Me.FilterGradPComboBox.DataSource = Me.fGradPBindingSource
        Me.FilterGradPComboBox.DisplayMember = "NazivGrada"
        Me.FilterGradPComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterGradPComboBox.FormattingEnabled = True
        Me.FilterGradPComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterGradPComboBox.Name = "FilterGradPComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterGradPComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterGradPComboBox, False)
        Me.FilterGradPComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterGradPComboBox.TabIndex = 38
        Me.FilterGradPComboBox.ValueMember = "ID_Grad"
        '
        'btnFilterGrad
        '
        Me.btnFilterGrad.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnFilterGrad.BackColor = System.Drawing.Color.Transparent
        Me.btnFilterGrad.CheckButton = True
        Me.btnFilterGrad.Checked = False
        Me.btnFilterGrad.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterGrad.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterGrad.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnFilterGrad.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btnFilterGrad.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterGrad.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.btnFilterGrad.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterGrad.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterGrad.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterGrad.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterGrad.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFilterGrad.FadingSpeed = 35
        Me.btnFilterGrad.FlatAppearance.BorderSize = 0
        Me.btnFilterGrad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterGrad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilterGrad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFilterGrad.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnFilterGrad.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.None
        Me.btnFilterGrad.ImageOffset = 0
        Me.btnFilterGrad.IsPressed = False
        Me.btnFilterGrad.KeepPress = False
        Me.btnFilterGrad.Location = New System.Drawing.Point(0, 168)
        Me.btnFilterGrad.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnFilterGrad.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFilterGrad.Name = "btnFilterGrad"
        Me.btnFilterGrad.Radius = 6
        Me.btnFilterGrad.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnFilterGrad.Size = New System.Drawing.Size(190, 30)
        Me.btnFilterGrad.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFilterGrad.SplitDistance = 0
        Me.btnFilterGrad.TabIndex = 64
        Me.btnFilterGrad.Text = "Grad"
        Me.btnFilterGrad.Title = ""
        Me.btnFilterGrad.UseVisualStyleBackColor = False
        Me.btnFilterGrad.zcx = 0.0!
        '
        'pnlFltIDDrzava
        '
        Me.pnlFltIDDrzava.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlFltIDDrzava.Controls.Add(Me.FilterDrzavaPComboBox)
        Me.pnlFltIDDrzava.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFltIDDrzava.Location = New System.Drawing.Point(0, 142)
        Me.pnlFltIDDrzava.Name = "pnlFltIDDrzava"
        Me.pnlFltIDDrzava.Padding = New System.Windows.Forms.Padding(2)
        Me.pnlFltIDDrzava.Size = New System.Drawing.Size(190, 26)
        Me.pnlFltIDDrzava.TabIndex = 27
        '
        'FilterDrzavaPComboBox
        '
        Me.FilterDrzavaPComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterDrzavaPComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.fDrzavaPBindingSource, "ID_Drzava", True))
        Me.FilterDrzavaPComboBox.DataSource = Me.fDrzavaPBindingSource
        Me.FilterDrzavaPComboBox.DisplayMember = "Drzava"
        Me.FilterDrzavaPComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterDrzavaPComboBox.FormattingEnabled = True
        Me.FilterDrzavaPComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterDrzavaPComboBox.Name = "FilterDrzavaPComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterDrzavaPComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterDrzavaPComboBox, False)
        Me.FilterDrzavaPComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterDrzavaPComboBox.TabIndex = 37
        Me.FilterDrzavaPComboBox.ValueMember = "ID_Drzava"
        '
        'btnFilterDrzava
        '
        Me.btnFilterDrzava.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnFilterDrzava.BackColor = System.Drawing.Color.Transparent
        Me.btnFilterDrzava.CheckButton = True
        Me.btnFilterDrzava.Checked = False
        Me.btnFilterDrzava.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterDrzava.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterDrzava.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnFilterDrzava.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btnFilterDrzava.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterDrzava.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.btnFilterDrzava.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterDrzava.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterDrzava.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterDrzava.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterDrzava.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFilterDrzava.FadingSpeed = 35
        Me.btnFilterDrzava.FlatAppearance.BorderSize = 0
        Me.btnFilterDrzava.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterDrzava.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnFilterDrzava.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFilterDrzava.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnFilterDrzava.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.None
        Me.btnFilterDrzava.ImageOffset = 0
        Me.btnFilterDrzava.IsPressed = False
        Me.btnFilterDrzava.KeepPress = False
        Me.btnFilterDrzava.Location = New System.Drawing.Point(0, 112)
        Me.btnFilterDrzava.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnFilterDrzava.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFilterDrzava.Name = "btnFilterDrzava"
        Me.btnFilterDrzava.Radius = 6
        Me.btnFilterDrzava.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnFilterDrzava.Size = New System.Drawing.Size(190, 30)
        Me.btnFilterDrzava.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFilterDrzava.SplitDistance = 0
        Me.btnFilterDrzava.TabIndex = 63
        Me.btnFilterDrzava.Text = "Drzava"
        Me.btnFilterDrzava.Title = ""
        Me.btnFilterDrzava.UseVisualStyleBackColor = False
        Me.btnFilterDrzava.zcx = 0.0!
        '
        'pnlFltIDDjelatnost
        '
        Me.pnlFltIDDjelatnost.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlFltIDDjelatnost.Controls.Add(Me.FilterDjelatnostPComboBox)
        Me.pnlFltIDDjelatnost.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFltIDDjelatnost.Location = New System.Drawing.Point(0, 86)
        Me.pnlFltIDDjelatnost.Name = "pnlFltIDDjelatnost"
        Me.pnlFltIDDjelatnost.Padding = New System.Windows.Forms.Padding(2)
        Me.pnlFltIDDjelatnost.Size = New System.Drawing.Size(190, 26)
        Me.pnlFltIDDjelatnost.TabIndex = 27
        '
        'FilterDjelatnostPComboBox
        '
        Me.FilterDjelatnostPComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterDjelatnostPComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.fDjelatnostiBindingSource, "ID_Djelatnost", True))
        Me.FilterDjelatnostPComboBox.DataSource = Me.fDjelatnostiBindingSource
        Me.FilterDjelatnostPComboBox.DisplayMember = "NazivDjelatnosti"
        Me.FilterDjelatnostPComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterDjelatnostPComboBox.FormattingEnabled = True
        Me.FilterDjelatnostPComboBox.Location = New System.Drawing.Point(2, 2)
        Me.FilterDjelatnostPComboBox.Name = "FilterDjelatnostPComboBox"
        Me.ReadOnlyComboProvider1.SetOrigDropDownStyle(Me.FilterDjelatnostPComboBox, System.Windows.Forms.ComboBoxStyle.DropDown)
        Me.ReadOnlyComboProvider1.SetReadOnly(Me.FilterDjelatnostPComboBox, False)
        Me.FilterDjelatnostPComboBox.Size = New System.Drawing.Size(186, 21)
        Me.FilterDjelatnostPComboBox.TabIndex = 43
        Me.FilterDjelatnostPComboBox.ValueMember = "ID_Djelatnost"
        '
        'btnFilterDjelatnost
        '
        Me.btnFilterDjelatnost.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnFilterDjelatnost.BackColor = System.Drawing.Color.Transparent
        Me.btnFilterDjelatnost.CheckButton = True
        Me.btnFilterDjelatnost.Checked = False
        Me.btnFilterDjelatnost.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterDjelatnost.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterDjelatnost.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnFilterDjelatnost.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btnFilterDjelatnost.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterDjelatnost.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.btnFilterDjelatnost.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterDjelatnost.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterDjelatnost.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterDjelatnost.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterDjelatnost.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFilterDjelatnost.FadingSpeed = 35
        Me.btnFilterDjelatnost.FlatAppearance.BorderSize = 0
        Me.btnFilterDjelatnost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterDjelatnost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnFilterDjelatnost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFilterDjelatnost.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnFilterDjelatnost.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.None
        Me.btnFilterDjelatnost.ImageOffset = 0
        Me.btnFilterDjelatnost.IsPressed = False
        Me.btnFilterDjelatnost.KeepPress = False
        Me.btnFilterDjelatnost.Location = New System.Drawing.Point(0, 56)
        Me.btnFilterDjelatnost.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnFilterDjelatnost.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFilterDjelatnost.Name = "btnFilterDjelatnost"
        Me.btnFilterDjelatnost.Radius = 6
        Me.btnFilterDjelatnost.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnFilterDjelatnost.Size = New System.Drawing.Size(190, 30)
        Me.btnFilterDjelatnost.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFilterDjelatnost.SplitDistance = 0
        Me.btnFilterDjelatnost.TabIndex = 62
        Me.btnFilterDjelatnost.Text = "DjeLatnost"
        Me.btnFilterDjelatnost.Title = ""
        Me.btnFilterDjelatnost.UseVisualStyleBackColor = False
        Me.btnFilterDjelatnost.zcx = 0.0!
        '
        'pnlFltIDPartnera
        '
        Me.pnlFltIDPartnera.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlFltIDPartnera.Controls.Add(Me.txtFltIDPartnera)
        Me.pnlFltIDPartnera.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFltIDPartnera.Location = New System.Drawing.Point(0, 30)
        Me.pnlFltIDPartnera.Name = "pnlFltIDPartnera"
        Me.pnlFltIDPartnera.Padding = New System.Windows.Forms.Padding(2)
        Me.pnlFltIDPartnera.Size = New System.Drawing.Size(190, 26)
        Me.pnlFltIDPartnera.TabIndex = 1
        '
        'txtFltIDPartnera
        '
        Me.txtFltIDPartnera.BackColor = System.Drawing.SystemColors.Window
        Me.txtFltIDPartnera.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPartner, "ID_Partner", True))
        Me.txtFltIDPartnera.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtFltIDPartnera.Location = New System.Drawing.Point(2, 2)
        Me.txtFltIDPartnera.Name = "txtFltIDPartnera"
        Me.txtFltIDPartnera.Size = New System.Drawing.Size(186, 20)
        Me.txtFltIDPartnera.TabIndex = 52
        '
        'btnFilterIDPartnera
        '
        Me.btnFilterIDPartnera.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnFilterIDPartnera.BackColor = System.Drawing.Color.Transparent
        Me.btnFilterIDPartnera.CheckButton = True
        Me.btnFilterIDPartnera.Checked = False
        Me.btnFilterIDPartnera.ColorBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterIDPartnera.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterIDPartnera.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnFilterIDPartnera.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.btnFilterIDPartnera.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterIDPartnera.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.btnFilterIDPartnera.ColorOn = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterIDPartnera.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterIDPartnera.ColorPress = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFilterIDPartnera.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFilterIDPartnera.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFilterIDPartnera.FadingSpeed = 35
        Me.btnFilterIDPartnera.FlatAppearance.BorderSize = 0
        Me.btnFilterIDPartnera.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterIDPartnera.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnFilterIDPartnera.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFilterIDPartnera.GroupPos = Kontrole.ButtonFilter.e_groupPos.Center
        Me.btnFilterIDPartnera.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.None
        Me.btnFilterIDPartnera.ImageOffset = 0
        Me.btnFilterIDPartnera.IsPressed = False
        Me.btnFilterIDPartnera.KeepPress = False
        Me.btnFilterIDPartnera.Location = New System.Drawing.Point(0, 0)
        Me.btnFilterIDPartnera.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnFilterIDPartnera.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFilterIDPartnera.Name = "btnFilterIDPartnera"
        Me.btnFilterIDPartnera.Radius = 6
        Me.btnFilterIDPartnera.ShowBase = Kontrole.ButtonFilter.e_showbase.All
        Me.btnFilterIDPartnera.Size = New System.Drawing.Size(190, 30)
        Me.btnFilterIDPartnera.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFilterIDPartnera.SplitDistance = 0
        Me.btnFilterIDPartnera.TabIndex = 47
        Me.btnFilterIDPartnera.Text = "IDPartner"
        Me.btnFilterIDPartnera.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFilterIDPartnera.Title = ""
        Me.btnFilterIDPartnera.UseVisualStyleBackColor = False
        Me.btnFilterIDPartnera.zcx = 0.0!
        '
        'Panel16
        '
        Me.Panel16.Location = New System.Drawing.Point(24, 19)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(151, 211)
        Me.Panel16.TabIndex = 52
        '
        'FilteriOstaloPanel
        '
        Me.FilteriOstaloPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilteriOstaloPanel.Location = New System.Drawing.Point(0, 0)
        Me.FilteriOstaloPanel.Name = "FilteriOstaloPanel"
        Me.FilteriOstaloPanel.Size = New System.Drawing.Size(207, 300)
        Me.FilteriOstaloPanel.TabIndex = 53
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ToolStrip1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(2, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(207, 31)
        Me.Panel3.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FIlteriNazivLabel, Me.UgasiSveFiltereButton, Me.FiltrirajButtonn})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(207, 31)
        Me.ToolStrip1.TabIndex = 52
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'FIlteriNazivLabel
        '
        Me.FIlteriNazivLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FIlteriNazivLabel.ForeColor = System.Drawing.Color.White
        Me.FIlteriNazivLabel.Margin = New System.Windows.Forms.Padding(4, 1, 0, 2)
        Me.FIlteriNazivLabel.Name = "FIlteriNazivLabel"
        Me.FIlteriNazivLabel.Size = New System.Drawing.Size(131, 28)
        Me.FIlteriNazivLabel.Tag = "s"
        Me.FIlteriNazivLabel.Text = "FILTERI KONTAKATA"
        '
        'UgasiSveFiltereButton
        '
        Me.UgasiSveFiltereButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.UgasiSveFiltereButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UgasiSveFiltereButton.Image = CType(resources.GetObject("UgasiSveFiltereButton.Image"), System.Drawing.Image)
        Me.UgasiSveFiltereButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UgasiSveFiltereButton.Name = "UgasiSveFiltereButton"
        Me.UgasiSveFiltereButton.Size = New System.Drawing.Size(23, 28)
        Me.UgasiSveFiltereButton.Text = "ToolStripButton2"
        '
        'FiltrirajButtonn
        '
        Me.FiltrirajButtonn.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.FiltrirajButtonn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FiltrirajButtonn.Image = CType(resources.GetObject("FiltrirajButtonn.Image"), System.Drawing.Image)
        Me.FiltrirajButtonn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FiltrirajButtonn.Name = "FiltrirajButtonn"
        Me.FiltrirajButtonn.Size = New System.Drawing.Size(23, 28)
        Me.FiltrirajButtonn.Text = "ToolStripButton1"
        '
        'BorderGroup22
        '
        Me.BorderGroup22.BorderColor = System.Drawing.Color.Transparent
        Me.BorderGroup22.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup22.Controls.Add(Me.TabControl)
        Me.BorderGroup22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderGroup22.Flash = False
        Me.BorderGroup22.Location = New System.Drawing.Point(223, 6)
        Me.BorderGroup22.Name = "BorderGroup22"
        Me.BorderGroup22.Padding = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.SetRowSpan(Me.BorderGroup22, 3)
        Me.BorderGroup22.Size = New System.Drawing.Size(764, 685)
        Me.BorderGroup22.TabIndex = 56
        Me.BorderGroup22.Text = Nothing
        '
        'TabControl
        '
        Me.TabControl.Arrow = Kontrole.TabExt.e_arrow.None
        Me.TabControl.CheckButton = False
        Me.TabControl.Checked = False
        Me.TabControl.colorDeselected = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControl.colorDeselectedOkvir = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.TabControl.colorHoover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabControl.colorSelected = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControl.colorSelectedOkvir = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControl.Controls.Add(Me.SlijedeKontaktiTabPage)
        Me.TabControl.Controls.Add(Me.PartneriTabPage)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl.FadingSpeed = 35
        Me.TabControl.GroupPos = Kontrole.TabExt.e_groupPos.None
        Me.TabControl.HeaderAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabControl.HeaderBackColor = System.Drawing.Color.DarkGray
        Me.TabControl.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabControl.HeaderHeight = 100
        Me.TabControl.HeaderSelectedBackColor = System.Drawing.Color.LightGray
        Me.TabControl.HeaderWidth = 25
        Me.TabControl.HotTrack = True
        Me.TabControl.Image = Nothing
        Me.TabControl.ImageLocation = Kontrole.TabExt.e_imagelocation.None
        Me.TabControl.ImageOffset = 0
        Me.TabControl.IsPressed = False
        Me.TabControl.ItemSize = New System.Drawing.Size(100, 25)
        Me.TabControl.KeepPress = False
        Me.TabControl.Location = New System.Drawing.Point(2, 2)
        Me.TabControl.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.TabControl.MenuPos = New System.Drawing.Point(0, 0)
        Me.TabControl.Multiline = True
        Me.TabControl.Name = "TabControl"
        Me.TabControl.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl.Radius = 12
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.ShowBase = Kontrole.TabExt.e_showbase.None
        Me.TabControl.ShowToolTips = True
        Me.TabControl.Size = New System.Drawing.Size(760, 681)
        Me.TabControl.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl.SplitButton = Kontrole.TabExt.e_splitbutton.None
        Me.TabControl.SplitDistance = 0
        Me.TabControl.TabIndex = 20
        Me.TabControl.Title = ""
        '
        'SlijedeKontaktiTabPage
        '
        Me.SlijedeKontaktiTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SlijedeKontaktiTabPage.Controls.Add(Me.TabControl1)
        Me.SlijedeKontaktiTabPage.Controls.Add(Me.PanelDrugi1)
        Me.SlijedeKontaktiTabPage.Location = New System.Drawing.Point(4, 29)
        Me.SlijedeKontaktiTabPage.Name = "SlijedeKontaktiTabPage"
        Me.SlijedeKontaktiTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SlijedeKontaktiTabPage.Size = New System.Drawing.Size(752, 648)
        Me.SlijedeKontaktiTabPage.TabIndex = 0
        Me.SlijedeKontaktiTabPage.Text = "SlijedeKontakti"
        '
        'TabControl1
        '
        Me.TabControl1.Arrow = Kontrole.TabExt.e_arrow.None
        Me.TabControl1.CheckButton = False
        Me.TabControl1.Checked = False
        Me.TabControl1.colorDeselected = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControl1.colorDeselectedOkvir = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.TabControl1.colorHoover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabControl1.colorSelected = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControl1.colorSelectedOkvir = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControl1.Controls.Add(Me.tbpSlijedeKontakti)
        Me.TabControl1.Controls.Add(Me.tbpKontakti)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.FadingSpeed = 35
        Me.TabControl1.GroupPos = Kontrole.TabExt.e_groupPos.None
        Me.TabControl1.HeaderAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabControl1.HeaderBackColor = System.Drawing.Color.DarkGray
        Me.TabControl1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabControl1.HeaderHeight = 100
        Me.TabControl1.HeaderSelectedBackColor = System.Drawing.Color.LightGray
        Me.TabControl1.HeaderWidth = 24
        Me.TabControl1.Image = Nothing
        Me.TabControl1.ImageLocation = Kontrole.TabExt.e_imagelocation.None
        Me.TabControl1.ImageOffset = 0
        Me.TabControl1.IsPressed = False
        Me.TabControl1.ItemSize = New System.Drawing.Size(100, 24)
        Me.TabControl1.KeepPress = False
        Me.TabControl1.Location = New System.Drawing.Point(3, 40)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(14, 3, 3, 3)
        Me.TabControl1.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.TabControl1.MenuPos = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Radius = 12
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowBase = Kontrole.TabExt.e_showbase.None
        Me.TabControl1.Size = New System.Drawing.Size(746, 601)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.SplitButton = Kontrole.TabExt.e_splitbutton.None
        Me.TabControl1.SplitDistance = 0
        Me.TabControl1.TabIndex = 48
        Me.TabControl1.Title = ""
        '
        'tbpSlijedeKontakti
        '
        Me.tbpSlijedeKontakti.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbpSlijedeKontakti.Controls.Add(Me.TableLayoutPanel2)
        Me.tbpSlijedeKontakti.Controls.Add(Me.dgvKontakti)
        Me.tbpSlijedeKontakti.Location = New System.Drawing.Point(4, 28)
        Me.tbpSlijedeKontakti.Name = "tbpSlijedeKontakti"
        Me.tbpSlijedeKontakti.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpSlijedeKontakti.Size = New System.Drawing.Size(738, 569)
        Me.tbpSlijedeKontakti.TabIndex = 0
        Me.tbpSlijedeKontakti.Text = "TabPage1"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 143.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
    End Sub

End Class
