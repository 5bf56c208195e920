<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuy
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
        Me.lblTekst = New System.Windows.Forms.Label()
        Me.lblKorisnik = New System.Windows.Forms.Label()
        Me.lnkProdavac = New System.Windows.Forms.LinkLabel()
        Me.btnZatvori = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTekst
        '
        Me.lblTekst.ForeColor = System.Drawing.Color.Navy
        Me.lblTekst.Location = New System.Drawing.Point(12, 12)
        Me.lblTekst.Name = "lblTekst"
        Me.lblTekst.Size = New System.Drawing.Size(356, 64)
        Me.lblTekst.TabIndex = 0
        '
        'lblKorisnik
        '
        Me.lblKorisnik.AutoSize = True
        Me.lblKorisnik.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKorisnik.ForeColor = System.Drawing.Color.Navy
        Me.lblKorisnik.Location = New System.Drawing.Point(12, 80)
        Me.lblKorisnik.Name = "lblKorisnik"
        Me.lblKorisnik.TabIndex = 1
        '
        'lnkProdavac
        '
        Me.lnkProdavac.AutoSize = True
        Me.lnkProdavac.Location = New System.Drawing.Point(12, 102)
        Me.lnkProdavac.Name = "lnkProdavac"
        Me.lnkProdavac.TabIndex = 2
        Me.lnkProdavac.TabStop = True
        Me.lnkProdavac.Text = "www.developer-site.example"
        '
        'btnZatvori
        '
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Location = New System.Drawing.Point(288, 126)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(80, 26)
        Me.btnZatvori.TabIndex = 3
        Me.btnZatvori.UseVisualStyleBackColor = True
        '
        'frmBuy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CancelButton = Me.btnZatvori
        Me.ClientSize = New System.Drawing.Size(380, 164)
        Me.Controls.Add(Me.lblTekst)
        Me.Controls.Add(Me.lblKorisnik)
        Me.Controls.Add(Me.lnkProdavac)
        Me.Controls.Add(Me.btnZatvori)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuy"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBuy"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTekst As System.Windows.Forms.Label
    Friend WithEvents lblKorisnik As System.Windows.Forms.Label
    Friend WithEvents lnkProdavac As System.Windows.Forms.LinkLabel
    Friend WithEvents btnZatvori As System.Windows.Forms.Button
End Class
