<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEditPlayer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEditPlayer))
        Me.lbl_PlayerName = New System.Windows.Forms.Label
        Me.txt_PlayerName = New System.Windows.Forms.TextBox
        Me.GroupBoxGender = New System.Windows.Forms.GroupBox
        Me.rdo_Female = New System.Windows.Forms.RadioButton
        Me.rdo_Male = New System.Windows.Forms.RadioButton
        Me.lbl_Gender = New System.Windows.Forms.Label
        Me.lbl_Birthday = New System.Windows.Forms.Label
        Me.lbl_Country = New System.Windows.Forms.Label
        Me.cbo_Country = New System.Windows.Forms.ComboBox
        Me.lbl_Picture = New System.Windows.Forms.Label
        Me.but_attach = New System.Windows.Forms.Button
        Me.gbx_Picture = New System.Windows.Forms.GroupBox
        Me.Pic_Player = New System.Windows.Forms.PictureBox
        Me.but_Close = New System.Windows.Forms.Button
        Me.but_Save = New System.Windows.Forms.Button
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog
        Me.Pic_CalendarIcon = New System.Windows.Forms.PictureBox
        Me.txt_Birthday = New System.Windows.Forms.Label
        Me.chk_Injured = New System.Windows.Forms.CheckBox
        Me.chk_retired = New System.Windows.Forms.CheckBox
        Me.lbl_PhotoSize = New System.Windows.Forms.Label
        Me.GroupBoxGender.SuspendLayout()
        Me.gbx_Picture.SuspendLayout()
        CType(Me.Pic_Player, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_CalendarIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_PlayerName
        '
        Me.lbl_PlayerName.AutoSize = True
        Me.lbl_PlayerName.Location = New System.Drawing.Point(12, 9)
        Me.lbl_PlayerName.Name = "lbl_PlayerName"
        Me.lbl_PlayerName.Size = New System.Drawing.Size(67, 13)
        Me.lbl_PlayerName.TabIndex = 0
        Me.lbl_PlayerName.Text = "Player Name"
        '
        'txt_PlayerName
        '
        Me.txt_PlayerName.Location = New System.Drawing.Point(85, 6)
        Me.txt_PlayerName.Name = "txt_PlayerName"
        Me.txt_PlayerName.Size = New System.Drawing.Size(265, 20)
        Me.txt_PlayerName.TabIndex = 1
        '
        'GroupBoxGender
        '
        Me.GroupBoxGender.Controls.Add(Me.rdo_Female)
        Me.GroupBoxGender.Controls.Add(Me.rdo_Male)
        Me.GroupBoxGender.Location = New System.Drawing.Point(85, 32)
        Me.GroupBoxGender.Name = "GroupBoxGender"
        Me.GroupBoxGender.Size = New System.Drawing.Size(161, 39)
        Me.GroupBoxGender.TabIndex = 2
        Me.GroupBoxGender.TabStop = False
        '
        'rdo_Female
        '
        Me.rdo_Female.AutoSize = True
        Me.rdo_Female.Location = New System.Drawing.Point(83, 14)
        Me.rdo_Female.Name = "rdo_Female"
        Me.rdo_Female.Size = New System.Drawing.Size(59, 17)
        Me.rdo_Female.TabIndex = 3
        Me.rdo_Female.TabStop = True
        Me.rdo_Female.Text = "Female"
        Me.rdo_Female.UseVisualStyleBackColor = True
        '
        'rdo_Male
        '
        Me.rdo_Male.AutoSize = True
        Me.rdo_Male.Checked = True
        Me.rdo_Male.Location = New System.Drawing.Point(17, 14)
        Me.rdo_Male.Name = "rdo_Male"
        Me.rdo_Male.Size = New System.Drawing.Size(48, 17)
        Me.rdo_Male.TabIndex = 2
        Me.rdo_Male.TabStop = True
        Me.rdo_Male.Text = "Male"
        Me.rdo_Male.UseVisualStyleBackColor = True
        '
        'lbl_Gender
        '
        Me.lbl_Gender.AutoSize = True
        Me.lbl_Gender.Location = New System.Drawing.Point(12, 41)
        Me.lbl_Gender.Name = "lbl_Gender"
        Me.lbl_Gender.Size = New System.Drawing.Size(42, 13)
        Me.lbl_Gender.TabIndex = 3
        Me.lbl_Gender.Text = "Gender"
        '
        'lbl_Birthday
        '
        Me.lbl_Birthday.AutoSize = True
        Me.lbl_Birthday.Location = New System.Drawing.Point(12, 87)
        Me.lbl_Birthday.Name = "lbl_Birthday"
        Me.lbl_Birthday.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Birthday.TabIndex = 4
        Me.lbl_Birthday.Text = "Birthday"
        '
        'lbl_Country
        '
        Me.lbl_Country.AutoSize = True
        Me.lbl_Country.Location = New System.Drawing.Point(12, 118)
        Me.lbl_Country.Name = "lbl_Country"
        Me.lbl_Country.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Country.TabIndex = 8
        Me.lbl_Country.Text = "Nationality"
        '
        'cbo_Country
        '
        Me.cbo_Country.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Country.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Country.FormattingEnabled = True
        Me.cbo_Country.Location = New System.Drawing.Point(85, 118)
        Me.cbo_Country.Name = "cbo_Country"
        Me.cbo_Country.Size = New System.Drawing.Size(265, 21)
        Me.cbo_Country.TabIndex = 4
        '
        'lbl_Picture
        '
        Me.lbl_Picture.AutoSize = True
        Me.lbl_Picture.Location = New System.Drawing.Point(12, 153)
        Me.lbl_Picture.Name = "lbl_Picture"
        Me.lbl_Picture.Size = New System.Drawing.Size(40, 13)
        Me.lbl_Picture.TabIndex = 10
        Me.lbl_Picture.Text = "Picture"
        '
        'but_attach
        '
        Me.but_attach.Location = New System.Drawing.Point(85, 153)
        Me.but_attach.Name = "but_attach"
        Me.but_attach.Size = New System.Drawing.Size(101, 23)
        Me.but_attach.TabIndex = 5
        Me.but_attach.Text = "Attach Picture"
        Me.but_attach.UseVisualStyleBackColor = True
        '
        'gbx_Picture
        '
        Me.gbx_Picture.Controls.Add(Me.Pic_Player)
        Me.gbx_Picture.Location = New System.Drawing.Point(197, 148)
        Me.gbx_Picture.Name = "gbx_Picture"
        Me.gbx_Picture.Size = New System.Drawing.Size(153, 173)
        Me.gbx_Picture.TabIndex = 12
        Me.gbx_Picture.TabStop = False
        '
        'Pic_Player
        '
        Me.Pic_Player.Location = New System.Drawing.Point(13, 19)
        Me.Pic_Player.Name = "Pic_Player"
        Me.Pic_Player.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player.TabIndex = 0
        Me.Pic_Player.TabStop = False
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(284, 336)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(66, 23)
        Me.but_Close.TabIndex = 7
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_Save
        '
        Me.but_Save.Location = New System.Drawing.Point(212, 336)
        Me.but_Save.Name = "but_Save"
        Me.but_Save.Size = New System.Drawing.Size(66, 23)
        Me.but_Save.TabIndex = 6
        Me.but_Save.Text = "Save"
        Me.but_Save.UseVisualStyleBackColor = True
        '
        'FileDialog
        '
        Me.FileDialog.FileName = "OpenFileDialog1"
        '
        'Pic_CalendarIcon
        '
        Me.Pic_CalendarIcon.Image = CType(resources.GetObject("Pic_CalendarIcon.Image"), System.Drawing.Image)
        Me.Pic_CalendarIcon.Location = New System.Drawing.Point(252, 87)
        Me.Pic_CalendarIcon.Name = "Pic_CalendarIcon"
        Me.Pic_CalendarIcon.Size = New System.Drawing.Size(16, 15)
        Me.Pic_CalendarIcon.TabIndex = 13
        Me.Pic_CalendarIcon.TabStop = False
        '
        'txt_Birthday
        '
        Me.txt_Birthday.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Birthday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Birthday.Location = New System.Drawing.Point(85, 86)
        Me.txt_Birthday.Name = "txt_Birthday"
        Me.txt_Birthday.Size = New System.Drawing.Size(161, 21)
        Me.txt_Birthday.TabIndex = 14
        Me.txt_Birthday.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chk_Injured
        '
        Me.chk_Injured.AutoSize = True
        Me.chk_Injured.Location = New System.Drawing.Point(15, 281)
        Me.chk_Injured.Name = "chk_Injured"
        Me.chk_Injured.Size = New System.Drawing.Size(58, 17)
        Me.chk_Injured.TabIndex = 15
        Me.chk_Injured.Text = "Injured"
        Me.chk_Injured.UseVisualStyleBackColor = True
        '
        'chk_retired
        '
        Me.chk_retired.AutoSize = True
        Me.chk_retired.Location = New System.Drawing.Point(15, 304)
        Me.chk_retired.Name = "chk_retired"
        Me.chk_retired.Size = New System.Drawing.Size(60, 17)
        Me.chk_retired.TabIndex = 16
        Me.chk_retired.Text = "Retired"
        Me.chk_retired.UseVisualStyleBackColor = True
        '
        'lbl_PhotoSize
        '
        Me.lbl_PhotoSize.AutoSize = True
        Me.lbl_PhotoSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PhotoSize.ForeColor = System.Drawing.Color.Red
        Me.lbl_PhotoSize.Location = New System.Drawing.Point(76, 179)
        Me.lbl_PhotoSize.Name = "lbl_PhotoSize"
        Me.lbl_PhotoSize.Size = New System.Drawing.Size(115, 12)
        Me.lbl_PhotoSize.TabIndex = 17
        Me.lbl_PhotoSize.Text = "(Size must be 126x145 jpg)"
        '
        'frmAddEditPlayer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(365, 364)
        Me.Controls.Add(Me.lbl_PhotoSize)
        Me.Controls.Add(Me.chk_retired)
        Me.Controls.Add(Me.chk_Injured)
        Me.Controls.Add(Me.txt_Birthday)
        Me.Controls.Add(Me.Pic_CalendarIcon)
        Me.Controls.Add(Me.but_Save)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.gbx_Picture)
        Me.Controls.Add(Me.but_attach)
        Me.Controls.Add(Me.lbl_Picture)
        Me.Controls.Add(Me.cbo_Country)
        Me.Controls.Add(Me.lbl_Country)
        Me.Controls.Add(Me.lbl_Birthday)
        Me.Controls.Add(Me.lbl_Gender)
        Me.Controls.Add(Me.GroupBoxGender)
        Me.Controls.Add(Me.txt_PlayerName)
        Me.Controls.Add(Me.lbl_PlayerName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddEditPlayer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add / Edit Player"
        Me.GroupBoxGender.ResumeLayout(False)
        Me.GroupBoxGender.PerformLayout()
        Me.gbx_Picture.ResumeLayout(False)
        CType(Me.Pic_Player, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_CalendarIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_PlayerName As System.Windows.Forms.Label
    Friend WithEvents txt_PlayerName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxGender As System.Windows.Forms.GroupBox
    Friend WithEvents rdo_Female As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_Male As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Gender As System.Windows.Forms.Label
    Friend WithEvents lbl_Birthday As System.Windows.Forms.Label
    Friend WithEvents lbl_Country As System.Windows.Forms.Label
    Friend WithEvents cbo_Country As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Picture As System.Windows.Forms.Label
    Friend WithEvents but_attach As System.Windows.Forms.Button
    Friend WithEvents gbx_Picture As System.Windows.Forms.GroupBox
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_Save As System.Windows.Forms.Button
    Friend WithEvents Pic_Player As System.Windows.Forms.PictureBox
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Pic_CalendarIcon As System.Windows.Forms.PictureBox
    Friend WithEvents txt_Birthday As System.Windows.Forms.Label
    Friend WithEvents chk_Injured As System.Windows.Forms.CheckBox
    Friend WithEvents chk_retired As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_PhotoSize As System.Windows.Forms.Label
End Class
