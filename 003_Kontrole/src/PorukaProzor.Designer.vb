<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PorukaProzor
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TekstLabel = New System.Windows.Forms.Label()
        Me.NazivLabel = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TekstLabel
        '
        Me.TekstLabel.AutoSize = True
        Me.TekstLabel.Location = New System.Drawing.Point(36, 30)
        Me.TekstLabel.Name = "TekstLabel"
        Me.TekstLabel.Size = New System.Drawing.Size(39, 13)
        Me.TekstLabel.TabIndex = 0
        Me.TekstLabel.Text = "Label1"
        '
        'NazivLabel
        '
        Me.NazivLabel.AutoSize = True
        Me.NazivLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NazivLabel.Location = New System.Drawing.Point(36, 3)
        Me.NazivLabel.Name = "NazivLabel"
        Me.NazivLabel.Size = New System.Drawing.Size(45, 13)
        Me.NazivLabel.TabIndex = 1
        Me.NazivLabel.Text = "Label2"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 23)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'PorukaProzor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.NazivLabel)
        Me.Controls.Add(Me.TekstLabel)
        Me.Name = "PorukaProzor"
        Me.Size = New System.Drawing.Size(90, 51)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TekstLabel As System.Windows.Forms.Label
    Friend WithEvents NazivLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
