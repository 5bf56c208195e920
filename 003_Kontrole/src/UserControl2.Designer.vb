<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl2
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.KalendarPanel = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.UserControl11 = New Kontrole.UserControl1
        Me.KalendarPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'KalendarPanel
        '
        Me.KalendarPanel.Controls.Add(Me.UserControl11)
        Me.KalendarPanel.Location = New System.Drawing.Point(2, 2)
        Me.KalendarPanel.Name = "KalendarPanel"
        Me.KalendarPanel.Size = New System.Drawing.Size(249, 169)
        Me.KalendarPanel.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.minus
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(0, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(14, 12)
        Me.Button2.TabIndex = 1
        Me.Button2.TabStop = False
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.minus
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(199, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(14, 12)
        Me.Button4.TabIndex = 3
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.plus
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(0, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(14, 12)
        Me.Button3.TabIndex = 2
        Me.Button3.TabStop = False
        Me.Button3.Text = "-"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.plus
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(14, 12)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BrojMjeseci = 0
        Me.UserControl11.DataMember = Nothing
        Me.UserControl11.DataSourcee = Nothing
        Me.UserControl11.Datum = New Date(2006, 10, 7, 16, 15, 37, 328)
        Me.UserControl11.Gdje = 0
        Me.UserControl11.Location = New System.Drawing.Point(0, 0)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.OznakaBuducegDana = System.Drawing.Color.Empty
        Me.UserControl11.OznakaDanasnjegDana = System.Drawing.Color.Empty
        Me.UserControl11.OznakaProteklogDana = System.Drawing.Color.Empty
        Me.UserControl11.PozadinaDana = System.Drawing.Color.Empty
        Me.UserControl11.PozadinaKalendara = System.Drawing.Color.Empty
        Me.UserControl11.PozadinaMjeseca = System.Drawing.Color.Empty
        Me.UserControl11.Size = New System.Drawing.Size(249, 169)
        Me.UserControl11.TabIndex = 0
        '
        'UserControl2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.KalendarPanel)
        Me.MinimumSize = New System.Drawing.Size(253, 173)
        Me.Name = "UserControl2"
        Me.Size = New System.Drawing.Size(259, 173)
        Me.KalendarPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UserControl11 As Kontrole.UserControl1
    Friend WithEvents KalendarPanel As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
