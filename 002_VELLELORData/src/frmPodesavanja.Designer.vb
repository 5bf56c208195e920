<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPodesavanja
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Navigator = New System.Windows.Forms.ToolStrip()
        Me.bnLabel = New System.Windows.Forms.ToolStripLabel()
        Me.btnZatvori = New System.Windows.Forms.ToolStripButton()
        Me.btnSnimi = New System.Windows.Forms.ToolStripButton()
        Me.BorderGroup1 = New Kontrole.BorderGroup()
        Me.lblPozadina = New System.Windows.Forms.Label()
        Me.btnPozadina = New System.Windows.Forms.Button()
        Me.lblPocetna = New System.Windows.Forms.Label()
        Me.btnPocetna = New System.Windows.Forms.Button()
        Me.lblOkvir = New System.Windows.Forms.Label()
        Me.btnOkvir = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Navigator.SuspendLayout()
        Me.BorderGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Navigator
        '
        Me.Navigator.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Navigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bnLabel, Me.btnZatvori, Me.btnSnimi})
        Me.Navigator.Location = New System.Drawing.Point(1, 1)
        Me.Navigator.Name = "Navigator"
        Me.Navigator.Padding = New System.Windows.Forms.Padding(4, 0, 1, 0)
        Me.Navigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Navigator.Size = New System.Drawing.Size(264, 34)
        Me.Navigator.TabIndex = 1
        '
        'bnLabel
        '
        Me.bnLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.bnLabel.ForeColor = System.Drawing.Color.White
        Me.bnLabel.Name = "bnLabel"
        '
        'btnZatvori
        '
        Me.btnZatvori.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnZatvori.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnZatvori.Image = My.Resources.Resources.Critical
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(23, 31)
        '
        'btnSnimi
        '
        Me.btnSnimi.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSnimi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSnimi.Image = My.Resources.Resources.Save
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(23, 31)
        '
        'BorderGroup1
        '
        Me.BorderGroup1.Controls.Add(Me.lblPozadina)
        Me.BorderGroup1.Controls.Add(Me.btnPozadina)
        Me.BorderGroup1.Controls.Add(Me.lblPocetna)
        Me.BorderGroup1.Controls.Add(Me.btnPocetna)
        Me.BorderGroup1.Controls.Add(Me.lblOkvir)
        Me.BorderGroup1.Controls.Add(Me.btnOkvir)
        Me.BorderGroup1.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup1.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup1.Location = New System.Drawing.Point(12, 44)
        Me.BorderGroup1.Name = "BorderGroup1"
        Me.BorderGroup1.Size = New System.Drawing.Size(246, 128)
        Me.BorderGroup1.TabIndex = 0
        Me.BorderGroup1.Text = "Boje"
        '
        'lblPozadina
        '
        Me.lblPozadina.AutoSize = True
        Me.lblPozadina.ForeColor = System.Drawing.Color.Navy
        Me.lblPozadina.Location = New System.Drawing.Point(14, 28)
        Me.lblPozadina.Name = "lblPozadina"
        Me.lblPozadina.TabIndex = 0
        '
        'btnPozadina
        '
        Me.btnPozadina.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPozadina.Location = New System.Drawing.Point(176, 23)
        Me.btnPozadina.Name = "btnPozadina"
        Me.btnPozadina.Size = New System.Drawing.Size(60, 24)
        Me.btnPozadina.TabIndex = 1
        '
        'lblPocetna
        '
        Me.lblPocetna.AutoSize = True
        Me.lblPocetna.ForeColor = System.Drawing.Color.Navy
        Me.lblPocetna.Location = New System.Drawing.Point(14, 62)
        Me.lblPocetna.Name = "lblPocetna"
        Me.lblPocetna.TabIndex = 2
        '
        'btnPocetna
        '
        Me.btnPocetna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPocetna.Location = New System.Drawing.Point(176, 57)
        Me.btnPocetna.Name = "btnPocetna"
        Me.btnPocetna.Size = New System.Drawing.Size(60, 24)
        Me.btnPocetna.TabIndex = 3
        '
        'lblOkvir
        '
        Me.lblOkvir.AutoSize = True
        Me.lblOkvir.ForeColor = System.Drawing.Color.Navy
        Me.lblOkvir.Location = New System.Drawing.Point(14, 96)
        Me.lblOkvir.Name = "lblOkvir"
        Me.lblOkvir.TabIndex = 4
        '
        'btnOkvir
        '
        Me.btnOkvir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOkvir.Location = New System.Drawing.Point(176, 91)
        Me.btnOkvir.Name = "btnOkvir"
        Me.btnOkvir.Size = New System.Drawing.Size(60, 24)
        Me.btnOkvir.TabIndex = 5
        '
        'frmPodesavanja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(266, 184)
        Me.Controls.Add(Me.BorderGroup1)
        Me.Controls.Add(Me.Navigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPodesavanja"
        Me.Padding = New System.Windows.Forms.Padding(1, 1, 1, 2)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPodesavanja"
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        Me.BorderGroup1.ResumeLayout(False)
        Me.BorderGroup1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Navigator As System.Windows.Forms.ToolStrip
    Friend WithEvents bnLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnZatvori As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSnimi As System.Windows.Forms.ToolStripButton
    Friend WithEvents BorderGroup1 As Kontrole.BorderGroup
    Friend WithEvents lblPozadina As System.Windows.Forms.Label
    Friend WithEvents btnPozadina As System.Windows.Forms.Button
    Friend WithEvents lblPocetna As System.Windows.Forms.Label
    Friend WithEvents btnPocetna As System.Windows.Forms.Button
    Friend WithEvents lblOkvir As System.Windows.Forms.Label
    Friend WithEvents btnOkvir As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
