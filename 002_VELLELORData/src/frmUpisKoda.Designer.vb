<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpisKoda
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
        Me.lblKod = New System.Windows.Forms.Label()
        Me.txtKod1 = New System.Windows.Forms.TextBox()
        Me.txtKod2 = New System.Windows.Forms.TextBox()
        Me.txtKod3 = New System.Windows.Forms.TextBox()
        Me.txtKod4 = New System.Windows.Forms.TextBox()
        Me.txtKod5 = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblKod
        '
        Me.lblKod.AutoSize = True
        Me.lblKod.ForeColor = System.Drawing.Color.Navy
        Me.lblKod.Location = New System.Drawing.Point(12, 14)
        Me.lblKod.Name = "lblKod"
        Me.lblKod.TabIndex = 0
        '
        'txtKod1
        '
        Me.txtKod1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKod1.Font = New System.Drawing.Font("Courier New", 11.0!)
        Me.txtKod1.Location = New System.Drawing.Point(14, 40)
        Me.txtKod1.MaxLength = 4
        Me.txtKod1.Name = "txtKod1"
        Me.txtKod1.Size = New System.Drawing.Size(56, 24)
        Me.txtKod1.TabIndex = 1
        '
        'txtKod2
        '
        Me.txtKod2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKod2.Font = New System.Drawing.Font("Courier New", 11.0!)
        Me.txtKod2.Location = New System.Drawing.Point(84, 40)
        Me.txtKod2.MaxLength = 4
        Me.txtKod2.Name = "txtKod2"
        Me.txtKod2.Size = New System.Drawing.Size(56, 24)
        Me.txtKod2.TabIndex = 2
        '
        'txtKod3
        '
        Me.txtKod3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKod3.Font = New System.Drawing.Font("Courier New", 11.0!)
        Me.txtKod3.Location = New System.Drawing.Point(154, 40)
        Me.txtKod3.MaxLength = 4
        Me.txtKod3.Name = "txtKod3"
        Me.txtKod3.Size = New System.Drawing.Size(56, 24)
        Me.txtKod3.TabIndex = 3
        '
        'txtKod4
        '
        Me.txtKod4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKod4.Font = New System.Drawing.Font("Courier New", 11.0!)
        Me.txtKod4.Location = New System.Drawing.Point(224, 40)
        Me.txtKod4.MaxLength = 4
        Me.txtKod4.Name = "txtKod4"
        Me.txtKod4.Size = New System.Drawing.Size(56, 24)
        Me.txtKod4.TabIndex = 4
        '
        'txtKod5
        '
        Me.txtKod5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKod5.Font = New System.Drawing.Font("Courier New", 11.0!)
        Me.txtKod5.Location = New System.Drawing.Point(294, 40)
        Me.txtKod5.MaxLength = 4
        Me.txtKod5.Name = "txtKod5"
        Me.txtKod5.Size = New System.Drawing.Size(56, 24)
        Me.txtKod5.TabIndex = 5
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(194, 84)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 26)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(280, 84)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 26)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmUpisKoda
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(374, 124)
        Me.Controls.Add(Me.lblKod)
        Me.Controls.Add(Me.txtKod1)
        Me.Controls.Add(Me.txtKod2)
        Me.Controls.Add(Me.txtKod3)
        Me.Controls.Add(Me.txtKod4)
        Me.Controls.Add(Me.txtKod5)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpisKoda"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmUpisKoda"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblKod As System.Windows.Forms.Label
    Friend WithEvents txtKod1 As System.Windows.Forms.TextBox
    Friend WithEvents txtKod2 As System.Windows.Forms.TextBox
    Friend WithEvents txtKod3 As System.Windows.Forms.TextBox
    Friend WithEvents txtKod4 As System.Windows.Forms.TextBox
    Friend WithEvents txtKod5 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
