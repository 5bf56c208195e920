<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProvjeraRegNo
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
        Me.btnOk = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtShortCheckSum = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDateTime = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtClientCode = New System.Windows.Forms.TextBox
        Me.txtRegNo2 = New System.Windows.Forms.TextBox
        Me.txtRegNo5 = New System.Windows.Forms.TextBox
        Me.txtRegNo4 = New System.Windows.Forms.TextBox
        Me.txtRegNo3 = New System.Windows.Forms.TextBox
        Me.txtRegNo1 = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(311, 170)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(61, 23)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ShortCheckSum"
        '
        'txtShortCheckSum
        '
        Me.txtShortCheckSum.Location = New System.Drawing.Point(12, 144)
        Me.txtShortCheckSum.Name = "txtShortCheckSum"
        Me.txtShortCheckSum.Size = New System.Drawing.Size(149, 20)
        Me.txtShortCheckSum.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(182, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Date Time Codes"
        '
        'txtDateTime
        '
        Me.txtDateTime.Location = New System.Drawing.Point(180, 143)
        Me.txtDateTime.Name = "txtDateTime"
        Me.txtDateTime.Size = New System.Drawing.Size(192, 20)
        Me.txtDateTime.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Client Codes"
        '
        'txtClientCode
        '
        Me.txtClientCode.Location = New System.Drawing.Point(12, 111)
        Me.txtClientCode.Name = "txtClientCode"
        Me.txtClientCode.Size = New System.Drawing.Size(149, 20)
        Me.txtClientCode.TabIndex = 6
        '
        'txtRegNo2
        '
        Me.txtRegNo2.Location = New System.Drawing.Point(66, 65)
        Me.txtRegNo2.MaxLength = 5
        Me.txtRegNo2.Name = "txtRegNo2"
        Me.txtRegNo2.Size = New System.Drawing.Size(48, 20)
        Me.txtRegNo2.TabIndex = 8
        '
        'txtRegNo5
        '
        Me.txtRegNo5.Location = New System.Drawing.Point(308, 65)
        Me.txtRegNo5.MaxLength = 5
        Me.txtRegNo5.Name = "txtRegNo5"
        Me.txtRegNo5.Size = New System.Drawing.Size(48, 20)
        Me.txtRegNo5.TabIndex = 9
        '
        'txtRegNo4
        '
        Me.txtRegNo4.Location = New System.Drawing.Point(248, 65)
        Me.txtRegNo4.MaxLength = 5
        Me.txtRegNo4.Name = "txtRegNo4"
        Me.txtRegNo4.Size = New System.Drawing.Size(48, 20)
        Me.txtRegNo4.TabIndex = 10
        '
        'txtRegNo3
        '
        Me.txtRegNo3.Location = New System.Drawing.Point(189, 65)
        Me.txtRegNo3.MaxLength = 5
        Me.txtRegNo3.Name = "txtRegNo3"
        Me.txtRegNo3.Size = New System.Drawing.Size(48, 20)
        Me.txtRegNo3.TabIndex = 11
        '
        'txtRegNo1
        '
        Me.txtRegNo1.Location = New System.Drawing.Point(7, 65)
        Me.txtRegNo1.MaxLength = 5
        Me.txtRegNo1.Name = "txtRegNo1"
        Me.txtRegNo1.Size = New System.Drawing.Size(48, 20)
        Me.txtRegNo1.TabIndex = 7
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(180, 170)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(61, 23)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'ProvjeraRegNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 205)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtRegNo3)
        Me.Controls.Add(Me.txtRegNo4)
        Me.Controls.Add(Me.txtRegNo5)
        Me.Controls.Add(Me.txtRegNo2)
        Me.Controls.Add(Me.txtRegNo1)
        Me.Controls.Add(Me.txtClientCode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtDateTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtShortCheckSum)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOk)
        Me.Name = "ProvjeraRegNo"
        Me.Text = "Provjera "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnOk As System.Windows.Forms.Button
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents txtShortCheckSum As System.Windows.Forms.TextBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents txtDateTime As System.Windows.Forms.TextBox
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents txtClientCode As System.Windows.Forms.TextBox

    Private WithEvents txtRegNo2 As System.Windows.Forms.TextBox
    Private WithEvents txtRegNo5 As System.Windows.Forms.TextBox
    Private WithEvents txtRegNo4 As System.Windows.Forms.TextBox
    Private WithEvents txtRegNo3 As System.Windows.Forms.TextBox
    Private WithEvents txtRegNo1 As System.Windows.Forms.TextBox
    Private WithEvents btnCancel As System.Windows.Forms.Button
End Class
