<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectControl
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
        Me.Group1 = New System.Windows.Forms.GroupBox
        Me.lbl_Country1a = New System.Windows.Forms.Label
        Me.Pic_Country1a = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName1a = New System.Windows.Forms.Label
        Me.lbl_Country1b = New System.Windows.Forms.Label
        Me.Pic_Country1b = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName1b = New System.Windows.Forms.Label
        Me.lbl_description = New System.Windows.Forms.Label
        Me.but_Pick1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.but_Pick2 = New System.Windows.Forms.Button
        Me.lbl_Country2b = New System.Windows.Forms.Label
        Me.Pic_Country2b = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName2b = New System.Windows.Forms.Label
        Me.lbl_Country2a = New System.Windows.Forms.Label
        Me.Pic_Country2a = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName2a = New System.Windows.Forms.Label
        Me.Group1.SuspendLayout()
        CType(Me.Pic_Country1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Country1b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic_Country2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Country2a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Group1
        '
        Me.Group1.Controls.Add(Me.but_Pick1)
        Me.Group1.Controls.Add(Me.lbl_Country1b)
        Me.Group1.Controls.Add(Me.Pic_Country1b)
        Me.Group1.Controls.Add(Me.lbl_PlayerName1b)
        Me.Group1.Controls.Add(Me.lbl_Country1a)
        Me.Group1.Controls.Add(Me.Pic_Country1a)
        Me.Group1.Controls.Add(Me.lbl_PlayerName1a)
        Me.Group1.Location = New System.Drawing.Point(12, 44)
        Me.Group1.Name = "Group1"
        Me.Group1.Size = New System.Drawing.Size(393, 111)
        Me.Group1.TabIndex = 0
        Me.Group1.TabStop = False
        '
        'lbl_Country1a
        '
        Me.lbl_Country1a.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Country1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country1a.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country1a.Location = New System.Drawing.Point(70, 38)
        Me.lbl_Country1a.Name = "lbl_Country1a"
        Me.lbl_Country1a.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country1a.TabIndex = 20
        Me.lbl_Country1a.Text = "Country Name"
        Me.lbl_Country1a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Country1a
        '
        Me.Pic_Country1a.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country1a.Location = New System.Drawing.Point(17, 19)
        Me.Pic_Country1a.Name = "Pic_Country1a"
        Me.Pic_Country1a.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country1a.TabIndex = 19
        Me.Pic_Country1a.TabStop = False
        '
        'lbl_PlayerName1a
        '
        Me.lbl_PlayerName1a.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PlayerName1a.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName1a.Location = New System.Drawing.Point(70, 19)
        Me.lbl_PlayerName1a.Name = "lbl_PlayerName1a"
        Me.lbl_PlayerName1a.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName1a.TabIndex = 18
        Me.lbl_PlayerName1a.Text = "Player Name"
        Me.lbl_PlayerName1a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Country1b
        '
        Me.lbl_Country1b.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Country1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country1b.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country1b.Location = New System.Drawing.Point(70, 81)
        Me.lbl_Country1b.Name = "lbl_Country1b"
        Me.lbl_Country1b.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country1b.TabIndex = 23
        Me.lbl_Country1b.Text = "Country Name"
        Me.lbl_Country1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Country1b
        '
        Me.Pic_Country1b.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country1b.Location = New System.Drawing.Point(17, 62)
        Me.Pic_Country1b.Name = "Pic_Country1b"
        Me.Pic_Country1b.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country1b.TabIndex = 22
        Me.Pic_Country1b.TabStop = False
        '
        'lbl_PlayerName1b
        '
        Me.lbl_PlayerName1b.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PlayerName1b.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName1b.Location = New System.Drawing.Point(70, 62)
        Me.lbl_PlayerName1b.Name = "lbl_PlayerName1b"
        Me.lbl_PlayerName1b.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName1b.TabIndex = 21
        Me.lbl_PlayerName1b.Text = "Player Name"
        Me.lbl_PlayerName1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_description
        '
        Me.lbl_description.Location = New System.Drawing.Point(12, 9)
        Me.lbl_description.Name = "lbl_description"
        Me.lbl_description.Size = New System.Drawing.Size(393, 32)
        Me.lbl_description.TabIndex = 1
        Me.lbl_description.Text = "Unfortunately, both player / pair are user control, and now they meet each other," & _
            " you can take control only one of them."
        '
        'but_Pick1
        '
        Me.but_Pick1.Location = New System.Drawing.Point(296, 76)
        Me.but_Pick1.Name = "but_Pick1"
        Me.but_Pick1.Size = New System.Drawing.Size(75, 23)
        Me.but_Pick1.TabIndex = 24
        Me.but_Pick1.Text = "Pick"
        Me.but_Pick1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.but_Pick2)
        Me.GroupBox1.Controls.Add(Me.lbl_Country2b)
        Me.GroupBox1.Controls.Add(Me.Pic_Country2b)
        Me.GroupBox1.Controls.Add(Me.lbl_PlayerName2b)
        Me.GroupBox1.Controls.Add(Me.lbl_Country2a)
        Me.GroupBox1.Controls.Add(Me.Pic_Country2a)
        Me.GroupBox1.Controls.Add(Me.lbl_PlayerName2a)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 161)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(393, 111)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'but_Pick2
        '
        Me.but_Pick2.Location = New System.Drawing.Point(296, 76)
        Me.but_Pick2.Name = "but_Pick2"
        Me.but_Pick2.Size = New System.Drawing.Size(75, 23)
        Me.but_Pick2.TabIndex = 24
        Me.but_Pick2.Text = "Pick"
        Me.but_Pick2.UseVisualStyleBackColor = True
        '
        'lbl_Country2b
        '
        Me.lbl_Country2b.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Country2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country2b.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country2b.Location = New System.Drawing.Point(70, 81)
        Me.lbl_Country2b.Name = "lbl_Country2b"
        Me.lbl_Country2b.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country2b.TabIndex = 23
        Me.lbl_Country2b.Text = "Country Name"
        Me.lbl_Country2b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Country2b
        '
        Me.Pic_Country2b.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country2b.Location = New System.Drawing.Point(17, 62)
        Me.Pic_Country2b.Name = "Pic_Country2b"
        Me.Pic_Country2b.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country2b.TabIndex = 22
        Me.Pic_Country2b.TabStop = False
        '
        'lbl_PlayerName2b
        '
        Me.lbl_PlayerName2b.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PlayerName2b.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName2b.Location = New System.Drawing.Point(70, 62)
        Me.lbl_PlayerName2b.Name = "lbl_PlayerName2b"
        Me.lbl_PlayerName2b.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName2b.TabIndex = 21
        Me.lbl_PlayerName2b.Text = "Player Name"
        Me.lbl_PlayerName2b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Country2a
        '
        Me.lbl_Country2a.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Country2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country2a.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country2a.Location = New System.Drawing.Point(70, 38)
        Me.lbl_Country2a.Name = "lbl_Country2a"
        Me.lbl_Country2a.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country2a.TabIndex = 20
        Me.lbl_Country2a.Text = "Country Name"
        Me.lbl_Country2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Country2a
        '
        Me.Pic_Country2a.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country2a.Location = New System.Drawing.Point(17, 19)
        Me.Pic_Country2a.Name = "Pic_Country2a"
        Me.Pic_Country2a.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country2a.TabIndex = 19
        Me.Pic_Country2a.TabStop = False
        '
        'lbl_PlayerName2a
        '
        Me.lbl_PlayerName2a.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PlayerName2a.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName2a.Location = New System.Drawing.Point(70, 19)
        Me.lbl_PlayerName2a.Name = "lbl_PlayerName2a"
        Me.lbl_PlayerName2a.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName2a.TabIndex = 18
        Me.lbl_PlayerName2a.Text = "Player Name"
        Me.lbl_PlayerName2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSelectControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 290)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lbl_description)
        Me.Controls.Add(Me.Group1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectControl"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select User Control"
        Me.Group1.ResumeLayout(False)
        CType(Me.Pic_Country1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Country1b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Pic_Country2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Country2a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Group1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_Country1a As System.Windows.Forms.Label
    Friend WithEvents Pic_Country1a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName1a As System.Windows.Forms.Label
    Friend WithEvents lbl_Country1b As System.Windows.Forms.Label
    Friend WithEvents Pic_Country1b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName1b As System.Windows.Forms.Label
    Friend WithEvents but_Pick1 As System.Windows.Forms.Button
    Friend WithEvents lbl_description As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents but_Pick2 As System.Windows.Forms.Button
    Friend WithEvents lbl_Country2b As System.Windows.Forms.Label
    Friend WithEvents Pic_Country2b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName2b As System.Windows.Forms.Label
    Friend WithEvents lbl_Country2a As System.Windows.Forms.Label
    Friend WithEvents Pic_Country2a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName2a As System.Windows.Forms.Label
End Class
