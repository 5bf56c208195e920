<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGlavna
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
        Me.BorderGroup1 = New Kontrole.BorderGroup()
        Me.lblKorisnickoIme = New System.Windows.Forms.Label()
        Me.txtKorisnickoIme = New System.Windows.Forms.TextBox()
        Me.lblZaporka = New System.Windows.Forms.Label()
        Me.txtZaporka = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.BorderGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BorderGroup1
        '
        Me.BorderGroup1.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup1.Controls.Add(Me.lblKorisnickoIme)
        Me.BorderGroup1.Controls.Add(Me.txtKorisnickoIme)
        Me.BorderGroup1.Controls.Add(Me.lblZaporka)
        Me.BorderGroup1.Controls.Add(Me.txtZaporka)
        Me.BorderGroup1.ForeColor = System.Drawing.Color.Navy
        Me.BorderGroup1.Location = New System.Drawing.Point(12, 12)
        Me.BorderGroup1.Name = "BorderGroup1"
        Me.BorderGroup1.Size = New System.Drawing.Size(276, 104)
        Me.BorderGroup1.TabIndex = 0
        Me.BorderGroup1.Text = "Prijava"
        '
        'lblKorisnickoIme
        '
        Me.lblKorisnickoIme.AutoSize = True
        Me.lblKorisnickoIme.Location = New System.Drawing.Point(14, 32)
        Me.lblKorisnickoIme.Name = "lblKorisnickoIme"
        Me.lblKorisnickoIme.TabIndex = 0
        '
        'txtKorisnickoIme
        '
        Me.txtKorisnickoIme.Location = New System.Drawing.Point(112, 29)
        Me.txtKorisnickoIme.Name = "txtKorisnickoIme"
        Me.txtKorisnickoIme.Size = New System.Drawing.Size(148, 20)
        Me.txtKorisnickoIme.TabIndex = 1
        '
        'lblZaporka
        '
        Me.lblZaporka.AutoSize = True
        Me.lblZaporka.Location = New System.Drawing.Point(14, 66)
        Me.lblZaporka.Name = "lblZaporka"
        Me.lblZaporka.TabIndex = 2
        '
        'txtZaporka
        '
        Me.txtZaporka.Location = New System.Drawing.Point(112, 63)
        Me.txtZaporka.Name = "txtZaporka"
        Me.txtZaporka.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtZaporka.Size = New System.Drawing.Size(148, 20)
        Me.txtZaporka.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(122, 126)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 26)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(208, 126)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 26)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmGlavna
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(300, 164)
        Me.Controls.Add(Me.BorderGroup1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmGlavna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGlavna"
        Me.BorderGroup1.ResumeLayout(False)
        Me.BorderGroup1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BorderGroup1 As Kontrole.BorderGroup
    Friend WithEvents lblKorisnickoIme As System.Windows.Forms.Label
    Friend WithEvents txtKorisnickoIme As System.Windows.Forms.TextBox
    Friend WithEvents lblZaporka As System.Windows.Forms.Label
    Friend WithEvents txtZaporka As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
