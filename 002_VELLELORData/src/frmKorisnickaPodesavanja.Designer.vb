Imports Kontrole
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKorisnickaPodesavanja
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKorisnickaPodesavanja))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelDrugi1 = New Kontrole.PanelDrugi()
        Me.VELLELOROsnovnoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bnLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.BorderGroup1 = New Kontrole.BorderGroup()
        Me.lblDana = New System.Windows.Forms.Label()
        Me.txtDana = New System.Windows.Forms.TextBox()
        Me.chkNeobavljeni = New System.Windows.Forms.CheckBox()
        Me.chkNeplanirani = New System.Windows.Forms.CheckBox()
        Me.chkDSK = New System.Windows.Forms.CheckBox()
        Me.chkDjelatnik = New System.Windows.Forms.CheckBox()
        Me.PanelDrugi1.SuspendLayout()
        CType(Me.VELLELOROsnovnoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VELLELOROsnovnoBindingNavigator.SuspendLayout()
        Me.BorderGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelDrugi1
        '
        Me.PanelDrugi1.Arrow = Kontrole.PanelDrugi.e_arrow.Nema
        Me.PanelDrugi1.BackColor = System.Drawing.Color.Transparent
        Me.PanelDrugi1.CheckButton = False
        Me.PanelDrugi1.Checked = False
        Me.PanelDrugi1.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelDrugi1.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelDrugi1.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.PanelDrugi1.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.PanelDrugi1.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.PanelDrugi1.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.PanelDrugi1.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.PanelDrugi1.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.PanelDrugi1.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelDrugi1.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelDrugi1.Controls.Add(Me.VELLELOROsnovnoBindingNavigator)
        Me.PanelDrugi1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelDrugi1.FadingSpeed = 35
        Me.PanelDrugi1.GroupPos = Kontrole.PanelDrugi.e_groupPos.Top
        Me.PanelDrugi1.ImageLocation = Kontrole.PanelDrugi.e_imagelocation.Desno
        Me.PanelDrugi1.ImageOffset = 0
        Me.PanelDrugi1.IsPressed = False
        Me.PanelDrugi1.KeepPress = False
        Me.PanelDrugi1.Location = New System.Drawing.Point(1, 1)
        Me.PanelDrugi1.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.PanelDrugi1.MenuPos = New System.Drawing.Point(0, 0)
        Me.PanelDrugi1.Name = "PanelDrugi1"
        Me.PanelDrugi1.Radius = 2
        Me.PanelDrugi1.ShowBase = Kontrole.PanelDrugi.e_showbase.Nikad
        Me.PanelDrugi1.Size = New System.Drawing.Size(284, 37)
        Me.PanelDrugi1.SplitButton = Kontrole.PanelDrugi.e_splitbutton.Nema_dugme
        Me.PanelDrugi1.SplitDistance = 0
        Me.PanelDrugi1.TabIndex = 52
        Me.PanelDrugi1.Text = Nothing
        Me.PanelDrugi1.Title = ""
        '
        'VELLELOROsnovnoBindingNavigator
        '
        Me.VELLELOROsnovnoBindingNavigator.AddNewItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VELLELOROsnovnoBindingNavigator.CountItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.DeleteItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VELLELOROsnovnoBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.VELLELOROsnovnoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bnLabel, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButton1})
        Me.VELLELOROsnovnoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VELLELOROsnovnoBindingNavigator.MoveFirstItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.MoveLastItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.MoveNextItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.MovePreviousItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.Name = "VELLELOROsnovnoBindingNavigator"
        Me.VELLELOROsnovnoBindingNavigator.Padding = New System.Windows.Forms.Padding(4, 0, 1, 0)
        Me.VELLELOROsnovnoBindingNavigator.PositionItem = Nothing
        Me.VELLELOROsnovnoBindingNavigator.Size = New System.Drawing.Size(284, 37)
        Me.VELLELOROsnovnoBindingNavigator.TabIndex = 31
        Me.VELLELOROsnovnoBindingNavigator.Tag = "top"
        Me.VELLELOROsnovnoBindingNavigator.Text = "BindingNavigator1"
        '
        'bnLabel
        '
        Me.bnLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.bnLabel.ForeColor = System.Drawing.Color.White
        Me.bnLabel.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.bnLabel.Name = "bnLabel"
        Me.bnLabel.Size = New System.Drawing.Size(103, 33)
        Me.bnLabel.Tag = "s"
        Me.bnLabel.Text = "ToolStripLabel1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 34)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Margin = New System.Windows.Forms.Padding(15, 1, 0, 2)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 34)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'BorderGroup1
        '
        Me.BorderGroup1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderGroup1.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup1.BorderColorDisabled = System.Drawing.Color.Green
        Me.BorderGroup1.Controls.Add(Me.lblDana)
        Me.BorderGroup1.Controls.Add(Me.txtDana)
        Me.BorderGroup1.Controls.Add(Me.chkNeobavljeni)
        Me.BorderGroup1.Controls.Add(Me.chkNeplanirani)
        Me.BorderGroup1.Controls.Add(Me.chkDSK)
        Me.BorderGroup1.Controls.Add(Me.chkDjelatnik)
        Me.BorderGroup1.Flash = False
        Me.BorderGroup1.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup1.Location = New System.Drawing.Point(22, 48)
        Me.BorderGroup1.Name = "BorderGroup1"
        Me.BorderGroup1.Size = New System.Drawing.Size(243, 190)
        Me.BorderGroup1.TabIndex = 0
        Me.BorderGroup1.Text = "Filteri"
        '
        'lblDana
        '
        Me.lblDana.AutoSize = True
        Me.lblDana.Location = New System.Drawing.Point(48, 62)
        Me.lblDana.Name = "lblDana"
        Me.lblDana.Size = New System.Drawing.Size(91, 13)
        Me.lblDana.TabIndex = 7
        Me.lblDana.Text = "BrojdanaFIltriranja"
        '
        'txtDana
        '
        Me.txtDana.Location = New System.Drawing.Point(51, 77)
        Me.txtDana.Name = "txtDana"
        Me.txtDana.Size = New System.Drawing.Size(73, 20)
        Me.txtDana.TabIndex = 6
        '
        'chkNeobavljeni
        '
        Me.chkNeobavljeni.AutoSize = True
        Me.chkNeobavljeni.ForeColor = System.Drawing.Color.Navy
        Me.chkNeobavljeni.Location = New System.Drawing.Point(20, 144)
        Me.chkNeobavljeni.Name = "chkNeobavljeni"
        Me.chkNeobavljeni.Size = New System.Drawing.Size(82, 17)
        Me.chkNeobavljeni.TabIndex = 5
        Me.chkNeobavljeni.Text = "Neobavljeni"
        Me.chkNeobavljeni.UseVisualStyleBackColor = True
        '
        'chkNeplanirani
        '
        Me.chkNeplanirani.AutoSize = True
        Me.chkNeplanirani.ForeColor = System.Drawing.Color.Navy
        Me.chkNeplanirani.Location = New System.Drawing.Point(20, 121)
        Me.chkNeplanirani.Name = "chkNeplanirani"
        Me.chkNeplanirani.Size = New System.Drawing.Size(79, 17)
        Me.chkNeplanirani.TabIndex = 4
        Me.chkNeplanirani.Text = "Neplanirani"
        Me.chkNeplanirani.UseVisualStyleBackColor = True
        '
        'chkDSK
        '
        Me.chkDSK.AutoSize = True
        Me.chkDSK.ForeColor = System.Drawing.Color.Navy
        Me.chkDSK.Location = New System.Drawing.Point(20, 42)
        Me.chkDSK.Name = "chkDSK"
        Me.chkDSK.Size = New System.Drawing.Size(123, 17)
        Me.chkDSK.TabIndex = 3
        Me.chkDSK.Text = "DatumSljedKontakta"
        Me.chkDSK.UseVisualStyleBackColor = True
        '
        'chkDjelatnik
        '
        Me.chkDjelatnik.AutoSize = True
        Me.chkDjelatnik.ForeColor = System.Drawing.Color.Navy
        Me.chkDjelatnik.Location = New System.Drawing.Point(20, 19)
        Me.chkDjelatnik.Name = "chkDjelatnik"
        Me.chkDjelatnik.Size = New System.Drawing.Size(67, 17)
        Me.chkDjelatnik.TabIndex = 0
        Me.chkDjelatnik.Text = "Djelatnik"
        Me.chkDjelatnik.UseVisualStyleBackColor = True
        '
        'frmKorisnickaPodesavanja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(286, 258)
        Me.Controls.Add(Me.PanelDrugi1)
        Me.Controls.Add(Me.BorderGroup1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmKorisnickaPodesavanja"
        Me.Padding = New System.Windows.Forms.Padding(1, 1, 1, 2)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmKorisnickaPodesavanja"
        Me.PanelDrugi1.ResumeLayout(False)
        Me.PanelDrugi1.PerformLayout()
        CType(Me.VELLELOROsnovnoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VELLELOROsnovnoBindingNavigator.ResumeLayout(False)
        Me.VELLELOROsnovnoBindingNavigator.PerformLayout()
        Me.BorderGroup1.ResumeLayout(False)
        Me.BorderGroup1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BorderGroup1 As Kontrole.BorderGroup
    Friend WithEvents chkNeplanirani As System.Windows.Forms.CheckBox
    Friend WithEvents chkDSK As System.Windows.Forms.CheckBox
    Friend WithEvents chkDjelatnik As System.Windows.Forms.CheckBox
    Friend WithEvents txtDana As System.Windows.Forms.TextBox
    Friend WithEvents chkNeobavljeni As System.Windows.Forms.CheckBox
    Friend WithEvents lblDana As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents VELLELOROsnovnoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents bnLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PanelDrugi1 As Kontrole.PanelDrugi
End Class
