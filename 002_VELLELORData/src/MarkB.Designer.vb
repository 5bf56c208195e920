<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MarkB
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnNew = New System.Windows.Forms.Button
        Me.txtBroj = New System.Windows.Forms.TextBox
        Me.txtSifra = New System.Windows.Forms.TextBox
        Me.txtNaslov = New System.Windows.Forms.TextBox
        Me.cbOKcenter = New System.Windows.Forms.CheckBox
        Me.cbOKclose = New System.Windows.Forms.CheckBox
        Me.rich = New System.Windows.Forms.RichTextBox
        Me.Richeditx1 = New StringControlsx.RichEditx
        Me.SuspendLayout()
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(721, 12)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(91, 31)
        Me.btnNew.TabIndex = 0
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'txtBroj
        '
        Me.txtBroj.Location = New System.Drawing.Point(12, 12)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Size = New System.Drawing.Size(88, 20)
        Me.txtBroj.TabIndex = 1
        '
        'txtSifra
        '
        Me.txtSifra.Location = New System.Drawing.Point(12, 38)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Size = New System.Drawing.Size(88, 20)
        Me.txtSifra.TabIndex = 2
        '
        'txtNaslov
        '
        Me.txtNaslov.Location = New System.Drawing.Point(106, 12)
        Me.txtNaslov.Name = "txtNaslov"
        Me.txtNaslov.Size = New System.Drawing.Size(438, 20)
        Me.txtNaslov.TabIndex = 3
        '
        'cbOKcenter
        '
        Me.cbOKcenter.AutoSize = True
        Me.cbOKcenter.Location = New System.Drawing.Point(568, 11)
        Me.cbOKcenter.Name = "cbOKcenter"
        Me.cbOKcenter.Size = New System.Drawing.Size(107, 17)
        Me.cbOKcenter.TabIndex = 4
        Me.cbOKcenter.Text = "Center selection"
        Me.cbOKcenter.UseVisualStyleBackColor = True
        '
        'cbOKclose
        '
        Me.cbOKclose.AutoSize = True
        Me.cbOKclose.Location = New System.Drawing.Point(568, 36)
        Me.cbOKclose.Name = "cbOKclose"
        Me.cbOKclose.Size = New System.Drawing.Size(81, 17)
        Me.cbOKclose.TabIndex = 5
        Me.cbOKclose.Text = "Close form"
        Me.cbOKclose.UseVisualStyleBackColor = True
        '
        'rich
        '
        Me.rich.Location = New System.Drawing.Point(106, 307)
        Me.rich.Name = "rich"
        Me.rich.Size = New System.Drawing.Size(531, 187)
        Me.rich.TabIndex = 10
        Me.rich.Text = ""
        '
        'Richeditx1
        '
        Me.Richeditx1.FontStyleCorrect = False
        Me.Richeditx1.FormatColor = False
        Me.Richeditx1.FormatFont = False
        Me.Richeditx1.Location = New System.Drawing.Point(12, 64)
        Me.Richeditx1.Name = "Richeditx1"
        Me.Richeditx1.Size = New System.Drawing.Size(800, 608)
        Me.Richeditx1.TabIndex = 8
        Me.Richeditx1.ToolBarEnabled = True
        '
        'MarkB
        '
        Me.ClientSize = New System.Drawing.Size(824, 684)
        Me.Controls.Add(Me.rich)
        Me.Controls.Add(Me.Richeditx1)
        Me.Controls.Add(Me.cbOKclose)
        Me.Controls.Add(Me.cbOKcenter)
        Me.Controls.Add(Me.txtNaslov)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.txtBroj)
        Me.Controls.Add(Me.btnNew)
        Me.Name = "MarkB"
        Me.Text = "MarkB"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents txtBroj As System.Windows.Forms.TextBox
    Friend WithEvents txtSifra As System.Windows.Forms.TextBox
    Friend WithEvents txtNaslov As System.Windows.Forms.TextBox
    Friend WithEvents cbOKcenter As System.Windows.Forms.CheckBox
    Friend WithEvents cbOKclose As System.Windows.Forms.CheckBox
    Friend WithEvents Richeditx1 As StringControlsx.RichEditx
    Friend WithEvents rich As System.Windows.Forms.RichTextBox
End Class
