<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHostBids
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHostBids))
        Me.but_Close = New System.Windows.Forms.Button
        Me.but_Delete = New System.Windows.Forms.Button
        Me.but_Start = New System.Windows.Forms.Button
        Me.panel_Host1 = New System.Windows.Forms.GroupBox
        Me.txt_City1 = New System.Windows.Forms.TextBox
        Me.lbl_City1 = New System.Windows.Forms.Label
        Me.lbl_Country1 = New System.Windows.Forms.Label
        Me.cbo_Country1 = New System.Windows.Forms.ComboBox
        Me.panel_Host2 = New System.Windows.Forms.GroupBox
        Me.txt_City2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbo_Country2 = New System.Windows.Forms.ComboBox
        Me.panel_Host3 = New System.Windows.Forms.GroupBox
        Me.txt_City3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbo_Country3 = New System.Windows.Forms.ComboBox
        Me.panel_Host4 = New System.Windows.Forms.GroupBox
        Me.txt_City4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Cbo_Country4 = New System.Windows.Forms.ComboBox
        Me.panel_Host1.SuspendLayout()
        Me.panel_Host2.SuspendLayout()
        Me.panel_Host3.SuspendLayout()
        Me.panel_Host4.SuspendLayout()
        Me.SuspendLayout()
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(407, 349)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(75, 23)
        Me.but_Close.TabIndex = 10
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_Delete
        '
        Me.but_Delete.Location = New System.Drawing.Point(283, 349)
        Me.but_Delete.Name = "but_Delete"
        Me.but_Delete.Size = New System.Drawing.Size(118, 23)
        Me.but_Delete.TabIndex = 9
        Me.but_Delete.Text = "Delete Tournament"
        Me.but_Delete.UseVisualStyleBackColor = True
        Me.but_Delete.Visible = False
        '
        'but_Start
        '
        Me.but_Start.Location = New System.Drawing.Point(488, 349)
        Me.but_Start.Name = "but_Start"
        Me.but_Start.Size = New System.Drawing.Size(90, 23)
        Me.but_Start.TabIndex = 11
        Me.but_Start.Text = "Start bidding"
        Me.but_Start.UseVisualStyleBackColor = True
        '
        'panel_Host1
        '
        Me.panel_Host1.Controls.Add(Me.txt_City1)
        Me.panel_Host1.Controls.Add(Me.lbl_City1)
        Me.panel_Host1.Controls.Add(Me.lbl_Country1)
        Me.panel_Host1.Controls.Add(Me.cbo_Country1)
        Me.panel_Host1.Location = New System.Drawing.Point(12, 12)
        Me.panel_Host1.Name = "panel_Host1"
        Me.panel_Host1.Size = New System.Drawing.Size(271, 148)
        Me.panel_Host1.TabIndex = 4
        Me.panel_Host1.TabStop = False
        Me.panel_Host1.Text = "Host No.1"
        '
        'txt_City1
        '
        Me.txt_City1.Location = New System.Drawing.Point(24, 93)
        Me.txt_City1.Name = "txt_City1"
        Me.txt_City1.Size = New System.Drawing.Size(221, 20)
        Me.txt_City1.TabIndex = 2
        '
        'lbl_City1
        '
        Me.lbl_City1.AutoSize = True
        Me.lbl_City1.Location = New System.Drawing.Point(25, 77)
        Me.lbl_City1.Name = "lbl_City1"
        Me.lbl_City1.Size = New System.Drawing.Size(24, 13)
        Me.lbl_City1.TabIndex = 2
        Me.lbl_City1.Text = "City"
        '
        'lbl_Country1
        '
        Me.lbl_Country1.AutoSize = True
        Me.lbl_Country1.Location = New System.Drawing.Point(21, 25)
        Me.lbl_Country1.Name = "lbl_Country1"
        Me.lbl_Country1.Size = New System.Drawing.Size(43, 13)
        Me.lbl_Country1.TabIndex = 1
        Me.lbl_Country1.Text = "Country"
        '
        'cbo_Country1
        '
        Me.cbo_Country1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Country1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Country1.FormattingEnabled = True
        Me.cbo_Country1.Location = New System.Drawing.Point(24, 41)
        Me.cbo_Country1.Name = "cbo_Country1"
        Me.cbo_Country1.Size = New System.Drawing.Size(221, 21)
        Me.cbo_Country1.TabIndex = 1
        '
        'panel_Host2
        '
        Me.panel_Host2.Controls.Add(Me.txt_City2)
        Me.panel_Host2.Controls.Add(Me.Label1)
        Me.panel_Host2.Controls.Add(Me.Label2)
        Me.panel_Host2.Controls.Add(Me.cbo_Country2)
        Me.panel_Host2.Location = New System.Drawing.Point(307, 12)
        Me.panel_Host2.Name = "panel_Host2"
        Me.panel_Host2.Size = New System.Drawing.Size(271, 148)
        Me.panel_Host2.TabIndex = 5
        Me.panel_Host2.TabStop = False
        Me.panel_Host2.Text = "Host No.2"
        '
        'txt_City2
        '
        Me.txt_City2.Location = New System.Drawing.Point(24, 93)
        Me.txt_City2.Name = "txt_City2"
        Me.txt_City2.Size = New System.Drawing.Size(221, 20)
        Me.txt_City2.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "City"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Country"
        '
        'cbo_Country2
        '
        Me.cbo_Country2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Country2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Country2.FormattingEnabled = True
        Me.cbo_Country2.Location = New System.Drawing.Point(24, 41)
        Me.cbo_Country2.Name = "cbo_Country2"
        Me.cbo_Country2.Size = New System.Drawing.Size(221, 21)
        Me.cbo_Country2.TabIndex = 3
        '
        'panel_Host3
        '
        Me.panel_Host3.Controls.Add(Me.txt_City3)
        Me.panel_Host3.Controls.Add(Me.Label3)
        Me.panel_Host3.Controls.Add(Me.Label4)
        Me.panel_Host3.Controls.Add(Me.cbo_Country3)
        Me.panel_Host3.Location = New System.Drawing.Point(12, 182)
        Me.panel_Host3.Name = "panel_Host3"
        Me.panel_Host3.Size = New System.Drawing.Size(271, 148)
        Me.panel_Host3.TabIndex = 6
        Me.panel_Host3.TabStop = False
        Me.panel_Host3.Text = "Host No.3"
        '
        'txt_City3
        '
        Me.txt_City3.Location = New System.Drawing.Point(24, 93)
        Me.txt_City3.Name = "txt_City3"
        Me.txt_City3.Size = New System.Drawing.Size(221, 20)
        Me.txt_City3.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "City"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Country"
        '
        'cbo_Country3
        '
        Me.cbo_Country3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Country3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Country3.FormattingEnabled = True
        Me.cbo_Country3.Location = New System.Drawing.Point(24, 41)
        Me.cbo_Country3.Name = "cbo_Country3"
        Me.cbo_Country3.Size = New System.Drawing.Size(221, 21)
        Me.cbo_Country3.TabIndex = 5
        '
        'panel_Host4
        '
        Me.panel_Host4.Controls.Add(Me.txt_City4)
        Me.panel_Host4.Controls.Add(Me.Label5)
        Me.panel_Host4.Controls.Add(Me.Label6)
        Me.panel_Host4.Controls.Add(Me.Cbo_Country4)
        Me.panel_Host4.Location = New System.Drawing.Point(307, 182)
        Me.panel_Host4.Name = "panel_Host4"
        Me.panel_Host4.Size = New System.Drawing.Size(271, 148)
        Me.panel_Host4.TabIndex = 7
        Me.panel_Host4.TabStop = False
        Me.panel_Host4.Text = "Host No.4"
        '
        'txt_City4
        '
        Me.txt_City4.Location = New System.Drawing.Point(24, 93)
        Me.txt_City4.Name = "txt_City4"
        Me.txt_City4.Size = New System.Drawing.Size(221, 20)
        Me.txt_City4.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "City"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Country"
        '
        'Cbo_Country4
        '
        Me.Cbo_Country4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Cbo_Country4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cbo_Country4.FormattingEnabled = True
        Me.Cbo_Country4.Location = New System.Drawing.Point(24, 41)
        Me.Cbo_Country4.Name = "Cbo_Country4"
        Me.Cbo_Country4.Size = New System.Drawing.Size(221, 21)
        Me.Cbo_Country4.TabIndex = 7
        '
        'frmHostBids
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 384)
        Me.Controls.Add(Me.panel_Host4)
        Me.Controls.Add(Me.panel_Host3)
        Me.Controls.Add(Me.panel_Host2)
        Me.Controls.Add(Me.panel_Host1)
        Me.Controls.Add(Me.but_Start)
        Me.Controls.Add(Me.but_Delete)
        Me.Controls.Add(Me.but_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHostBids"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Host bidding"
        Me.TopMost = True
        Me.panel_Host1.ResumeLayout(False)
        Me.panel_Host1.PerformLayout()
        Me.panel_Host2.ResumeLayout(False)
        Me.panel_Host2.PerformLayout()
        Me.panel_Host3.ResumeLayout(False)
        Me.panel_Host3.PerformLayout()
        Me.panel_Host4.ResumeLayout(False)
        Me.panel_Host4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_Delete As System.Windows.Forms.Button
    Friend WithEvents but_Start As System.Windows.Forms.Button
    Friend WithEvents panel_Host1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_Country1 As System.Windows.Forms.ComboBox
    Friend WithEvents txt_City1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_City1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Country1 As System.Windows.Forms.Label
    Friend WithEvents panel_Host2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_City2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbo_Country2 As System.Windows.Forms.ComboBox
    Friend WithEvents panel_Host3 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_City3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbo_Country3 As System.Windows.Forms.ComboBox
    Friend WithEvents panel_Host4 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_City4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Cbo_Country4 As System.Windows.Forms.ComboBox
End Class
