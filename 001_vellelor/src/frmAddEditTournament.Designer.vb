<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEditTournament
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEditTournament))
        Me.lbl_TournamentOrg = New System.Windows.Forms.Label
        Me.cbo_TournamentOrg = New System.Windows.Forms.ComboBox
        Me.lbl_StartDate = New System.Windows.Forms.Label
        Me.txt_StartDate = New System.Windows.Forms.Label
        Me.Pic_CalendarIcon = New System.Windows.Forms.PictureBox
        Me.lbl_Events = New System.Windows.Forms.Label
        Me.chk_MS = New System.Windows.Forms.CheckBox
        Me.chk_MD = New System.Windows.Forms.CheckBox
        Me.chk_WS = New System.Windows.Forms.CheckBox
        Me.chk_WD = New System.Windows.Forms.CheckBox
        Me.chk_XD = New System.Windows.Forms.CheckBox
        Me.lbl_HostCountry = New System.Windows.Forms.Label
        Me.lbl_HostCity = New System.Windows.Forms.Label
        Me.txt_HostCity = New System.Windows.Forms.TextBox
        Me.but_Close = New System.Windows.Forms.Button
        Me.but_Save = New System.Windows.Forms.Button
        Me.but_delete = New System.Windows.Forms.Button
        Me.but_bidding = New DevComponents.DotNetBar.PanelEx
        Me.cbo_HostCountry = New System.Windows.Forms.ComboBox
        Me.Pic_BWFMember = New System.Windows.Forms.PictureBox
        CType(Me.Pic_CalendarIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_BWFMember, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_TournamentOrg
        '
        Me.lbl_TournamentOrg.AutoSize = True
        Me.lbl_TournamentOrg.Location = New System.Drawing.Point(12, 9)
        Me.lbl_TournamentOrg.Name = "lbl_TournamentOrg"
        Me.lbl_TournamentOrg.Size = New System.Drawing.Size(64, 13)
        Me.lbl_TournamentOrg.TabIndex = 0
        Me.lbl_TournamentOrg.Text = "Tournament"
        '
        'cbo_TournamentOrg
        '
        Me.cbo_TournamentOrg.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_TournamentOrg.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_TournamentOrg.FormattingEnabled = True
        Me.cbo_TournamentOrg.Location = New System.Drawing.Point(97, 6)
        Me.cbo_TournamentOrg.Name = "cbo_TournamentOrg"
        Me.cbo_TournamentOrg.Size = New System.Drawing.Size(256, 21)
        Me.cbo_TournamentOrg.TabIndex = 1
        '
        'lbl_StartDate
        '
        Me.lbl_StartDate.AutoSize = True
        Me.lbl_StartDate.Location = New System.Drawing.Point(12, 36)
        Me.lbl_StartDate.Name = "lbl_StartDate"
        Me.lbl_StartDate.Size = New System.Drawing.Size(55, 13)
        Me.lbl_StartDate.TabIndex = 2
        Me.lbl_StartDate.Text = "Start Date"
        '
        'txt_StartDate
        '
        Me.txt_StartDate.BackColor = System.Drawing.SystemColors.Window
        Me.txt_StartDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_StartDate.Location = New System.Drawing.Point(97, 32)
        Me.txt_StartDate.Name = "txt_StartDate"
        Me.txt_StartDate.Size = New System.Drawing.Size(161, 21)
        Me.txt_StartDate.TabIndex = 2
        Me.txt_StartDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_CalendarIcon
        '
        Me.Pic_CalendarIcon.Image = CType(resources.GetObject("Pic_CalendarIcon.Image"), System.Drawing.Image)
        Me.Pic_CalendarIcon.Location = New System.Drawing.Point(264, 33)
        Me.Pic_CalendarIcon.Name = "Pic_CalendarIcon"
        Me.Pic_CalendarIcon.Size = New System.Drawing.Size(16, 15)
        Me.Pic_CalendarIcon.TabIndex = 15
        Me.Pic_CalendarIcon.TabStop = False
        '
        'lbl_Events
        '
        Me.lbl_Events.AutoSize = True
        Me.lbl_Events.Location = New System.Drawing.Point(12, 60)
        Me.lbl_Events.Name = "lbl_Events"
        Me.lbl_Events.Size = New System.Drawing.Size(40, 13)
        Me.lbl_Events.TabIndex = 17
        Me.lbl_Events.Text = "Events"
        '
        'chk_MS
        '
        Me.chk_MS.AutoSize = True
        Me.chk_MS.Location = New System.Drawing.Point(97, 59)
        Me.chk_MS.Name = "chk_MS"
        Me.chk_MS.Size = New System.Drawing.Size(79, 17)
        Me.chk_MS.TabIndex = 3
        Me.chk_MS.Text = "Men Single"
        Me.chk_MS.UseVisualStyleBackColor = True
        '
        'chk_MD
        '
        Me.chk_MD.AutoSize = True
        Me.chk_MD.Location = New System.Drawing.Point(97, 82)
        Me.chk_MD.Name = "chk_MD"
        Me.chk_MD.Size = New System.Drawing.Size(84, 17)
        Me.chk_MD.TabIndex = 4
        Me.chk_MD.Text = "Men Double"
        Me.chk_MD.UseVisualStyleBackColor = True
        '
        'chk_WS
        '
        Me.chk_WS.AutoSize = True
        Me.chk_WS.Location = New System.Drawing.Point(97, 105)
        Me.chk_WS.Name = "chk_WS"
        Me.chk_WS.Size = New System.Drawing.Size(95, 17)
        Me.chk_WS.TabIndex = 5
        Me.chk_WS.Text = "Women Single"
        Me.chk_WS.UseVisualStyleBackColor = True
        '
        'chk_WD
        '
        Me.chk_WD.AutoSize = True
        Me.chk_WD.Location = New System.Drawing.Point(97, 128)
        Me.chk_WD.Name = "chk_WD"
        Me.chk_WD.Size = New System.Drawing.Size(100, 17)
        Me.chk_WD.TabIndex = 6
        Me.chk_WD.Text = "Women Double"
        Me.chk_WD.UseVisualStyleBackColor = True
        '
        'chk_XD
        '
        Me.chk_XD.AutoSize = True
        Me.chk_XD.Location = New System.Drawing.Point(97, 151)
        Me.chk_XD.Name = "chk_XD"
        Me.chk_XD.Size = New System.Drawing.Size(79, 17)
        Me.chk_XD.TabIndex = 7
        Me.chk_XD.Text = "Mix Double"
        Me.chk_XD.UseVisualStyleBackColor = True
        '
        'lbl_HostCountry
        '
        Me.lbl_HostCountry.AutoSize = True
        Me.lbl_HostCountry.Location = New System.Drawing.Point(12, 175)
        Me.lbl_HostCountry.Name = "lbl_HostCountry"
        Me.lbl_HostCountry.Size = New System.Drawing.Size(68, 13)
        Me.lbl_HostCountry.TabIndex = 23
        Me.lbl_HostCountry.Text = "Host Country"
        '
        'lbl_HostCity
        '
        Me.lbl_HostCity.AutoSize = True
        Me.lbl_HostCity.Location = New System.Drawing.Point(12, 200)
        Me.lbl_HostCity.Name = "lbl_HostCity"
        Me.lbl_HostCity.Size = New System.Drawing.Size(49, 13)
        Me.lbl_HostCity.TabIndex = 25
        Me.lbl_HostCity.Text = "Host City"
        '
        'txt_HostCity
        '
        Me.txt_HostCity.Location = New System.Drawing.Point(97, 197)
        Me.txt_HostCity.Name = "txt_HostCity"
        Me.txt_HostCity.Size = New System.Drawing.Size(184, 20)
        Me.txt_HostCity.TabIndex = 9
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(287, 238)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(66, 23)
        Me.but_Close.TabIndex = 11
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_Save
        '
        Me.but_Save.Location = New System.Drawing.Point(215, 238)
        Me.but_Save.Name = "but_Save"
        Me.but_Save.Size = New System.Drawing.Size(66, 23)
        Me.but_Save.TabIndex = 10
        Me.but_Save.Text = "Save"
        Me.but_Save.UseVisualStyleBackColor = True
        '
        'but_delete
        '
        Me.but_delete.Location = New System.Drawing.Point(143, 238)
        Me.but_delete.Name = "but_delete"
        Me.but_delete.Size = New System.Drawing.Size(66, 23)
        Me.but_delete.TabIndex = 12
        Me.but_delete.Text = "Delete"
        Me.but_delete.UseVisualStyleBackColor = True
        '
        'but_bidding
        '
        Me.but_bidding.Location = New System.Drawing.Point(287, 176)
        Me.but_bidding.Name = "but_bidding"
        Me.but_bidding.Size = New System.Drawing.Size(66, 20)
        Me.but_bidding.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_bidding.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.but_bidding.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.but_bidding.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_bidding.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_bidding.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.but_bidding.Style.GradientAngle = 90
        Me.but_bidding.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_bidding.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_bidding.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_bidding.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_bidding.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_bidding.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_bidding.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_bidding.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_bidding.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_bidding.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_bidding.TabIndex = 26
        Me.but_bidding.Text = "Bidding"
        Me.but_bidding.Visible = False
        '
        'cbo_HostCountry
        '
        Me.cbo_HostCountry.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_HostCountry.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_HostCountry.FormattingEnabled = True
        Me.cbo_HostCountry.Location = New System.Drawing.Point(97, 175)
        Me.cbo_HostCountry.Name = "cbo_HostCountry"
        Me.cbo_HostCountry.Size = New System.Drawing.Size(184, 21)
        Me.cbo_HostCountry.TabIndex = 8
        '
        'Pic_BWFMember
        '
        Me.Pic_BWFMember.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_BWFMember.Image = CType(resources.GetObject("Pic_BWFMember.Image"), System.Drawing.Image)
        Me.Pic_BWFMember.Location = New System.Drawing.Point(97, 60)
        Me.Pic_BWFMember.Name = "Pic_BWFMember"
        Me.Pic_BWFMember.Size = New System.Drawing.Size(222, 106)
        Me.Pic_BWFMember.TabIndex = 28
        Me.Pic_BWFMember.TabStop = False
        Me.Pic_BWFMember.Visible = False
        '
        'frmAddEditTournament
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(373, 266)
        Me.Controls.Add(Me.cbo_HostCountry)
        Me.Controls.Add(Me.but_bidding)
        Me.Controls.Add(Me.but_delete)
        Me.Controls.Add(Me.but_Save)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.txt_HostCity)
        Me.Controls.Add(Me.lbl_HostCity)
        Me.Controls.Add(Me.lbl_HostCountry)
        Me.Controls.Add(Me.chk_XD)
        Me.Controls.Add(Me.chk_WD)
        Me.Controls.Add(Me.chk_WS)
        Me.Controls.Add(Me.chk_MD)
        Me.Controls.Add(Me.chk_MS)
        Me.Controls.Add(Me.lbl_Events)
        Me.Controls.Add(Me.txt_StartDate)
        Me.Controls.Add(Me.Pic_CalendarIcon)
        Me.Controls.Add(Me.lbl_StartDate)
        Me.Controls.Add(Me.cbo_TournamentOrg)
        Me.Controls.Add(Me.lbl_TournamentOrg)
        Me.Controls.Add(Me.Pic_BWFMember)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddEditTournament"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Tournament Events"
        CType(Me.Pic_CalendarIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_BWFMember, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_TournamentOrg As System.Windows.Forms.Label
    Friend WithEvents cbo_TournamentOrg As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_StartDate As System.Windows.Forms.Label
    Friend WithEvents txt_StartDate As System.Windows.Forms.Label
    Friend WithEvents Pic_CalendarIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Events As System.Windows.Forms.Label
    Friend WithEvents chk_MS As System.Windows.Forms.CheckBox
    Friend WithEvents chk_MD As System.Windows.Forms.CheckBox
    Friend WithEvents chk_WS As System.Windows.Forms.CheckBox
    Friend WithEvents chk_WD As System.Windows.Forms.CheckBox
    Friend WithEvents chk_XD As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_HostCountry As System.Windows.Forms.Label
    Friend WithEvents lbl_HostCity As System.Windows.Forms.Label
    Friend WithEvents txt_HostCity As System.Windows.Forms.TextBox
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_Save As System.Windows.Forms.Button
    Friend WithEvents but_delete As System.Windows.Forms.Button
    Friend WithEvents but_bidding As DevComponents.DotNetBar.PanelEx
    Friend WithEvents cbo_HostCountry As System.Windows.Forms.ComboBox
    Friend WithEvents Pic_BWFMember As System.Windows.Forms.PictureBox
End Class
