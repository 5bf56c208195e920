<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectControlTeam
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectControlTeam))
        Me.lst_Country = New System.Windows.Forms.DataGridView
        Me.TeamFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.TeamCountry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamRegion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.but_Close = New System.Windows.Forms.Button
        Me.but_Next = New System.Windows.Forms.Button
        Me.but_Delete = New System.Windows.Forms.Button
        Me.lbl_Country = New System.Windows.Forms.Label
        Me.Pic_Country = New System.Windows.Forms.PictureBox
        Me.lbl_Region = New System.Windows.Forms.Label
        Me.lst_Players = New System.Windows.Forms.DataGridView
        Me.PlayerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerSingleRanking = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerDoubleRanking = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayMixRanking = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PlayerPlayInSingle = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PlayerPlayInDouble = New System.Windows.Forms.DataGridViewCheckBoxColumn
        CType(Me.lst_Country, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_Players, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lst_Country
        '
        Me.lst_Country.AllowUserToAddRows = False
        Me.lst_Country.AllowUserToDeleteRows = False
        Me.lst_Country.AllowUserToResizeColumns = False
        Me.lst_Country.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lst_Country.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.lst_Country.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.lst_Country.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_Country.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_Country.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Country.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TeamFlag, Me.TeamCountry, Me.TeamRegion})
        Me.lst_Country.Location = New System.Drawing.Point(12, 21)
        Me.lst_Country.MultiSelect = False
        Me.lst_Country.Name = "lst_Country"
        Me.lst_Country.ReadOnly = True
        Me.lst_Country.RowHeadersVisible = False
        Me.lst_Country.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Country.Size = New System.Drawing.Size(263, 443)
        Me.lst_Country.TabIndex = 0
        '
        'TeamFlag
        '
        Me.TeamFlag.FillWeight = 32.0!
        Me.TeamFlag.HeaderText = "Flag"
        Me.TeamFlag.Name = "TeamFlag"
        Me.TeamFlag.ReadOnly = True
        Me.TeamFlag.Width = 32
        '
        'TeamCountry
        '
        Me.TeamCountry.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TeamCountry.FillWeight = 165.4545!
        Me.TeamCountry.HeaderText = "Country"
        Me.TeamCountry.Name = "TeamCountry"
        Me.TeamCountry.ReadOnly = True
        '
        'TeamRegion
        '
        Me.TeamRegion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TeamRegion.FillWeight = 94.54546!
        Me.TeamRegion.HeaderText = "Region"
        Me.TeamRegion.Name = "TeamRegion"
        Me.TeamRegion.ReadOnly = True
        Me.TeamRegion.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(622, 483)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(75, 23)
        Me.but_Close.TabIndex = 3
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_Next
        '
        Me.but_Next.Location = New System.Drawing.Point(703, 483)
        Me.but_Next.Name = "but_Next"
        Me.but_Next.Size = New System.Drawing.Size(75, 23)
        Me.but_Next.TabIndex = 2
        Me.but_Next.Text = "Next >"
        Me.but_Next.UseVisualStyleBackColor = True
        '
        'but_Delete
        '
        Me.but_Delete.Location = New System.Drawing.Point(502, 483)
        Me.but_Delete.Name = "but_Delete"
        Me.but_Delete.Size = New System.Drawing.Size(114, 23)
        Me.but_Delete.TabIndex = 5
        Me.but_Delete.Text = "Delete Tournament"
        Me.but_Delete.UseVisualStyleBackColor = True
        Me.but_Delete.Visible = False
        '
        'lbl_Country
        '
        Me.lbl_Country.AutoSize = True
        Me.lbl_Country.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country.Location = New System.Drawing.Point(346, 16)
        Me.lbl_Country.Name = "lbl_Country"
        Me.lbl_Country.Size = New System.Drawing.Size(122, 20)
        Me.lbl_Country.TabIndex = 24
        Me.lbl_Country.Text = "Country Name"
        Me.lbl_Country.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Country
        '
        Me.Pic_Country.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country.Location = New System.Drawing.Point(293, 21)
        Me.Pic_Country.Name = "Pic_Country"
        Me.Pic_Country.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country.TabIndex = 23
        Me.Pic_Country.TabStop = False
        '
        'lbl_Region
        '
        Me.lbl_Region.AutoSize = True
        Me.lbl_Region.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Region.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Region.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_Region.Location = New System.Drawing.Point(346, 36)
        Me.lbl_Region.Name = "lbl_Region"
        Me.lbl_Region.Size = New System.Drawing.Size(46, 13)
        Me.lbl_Region.TabIndex = 25
        Me.lbl_Region.Text = "(Asian)"
        Me.lbl_Region.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_Players
        '
        Me.lst_Players.AllowUserToAddRows = False
        Me.lst_Players.AllowUserToDeleteRows = False
        Me.lst_Players.AllowUserToResizeColumns = False
        Me.lst_Players.AllowUserToResizeRows = False
        Me.lst_Players.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.lst_Players.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.MediumAquamarine
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.MediumAquamarine
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Players.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.lst_Players.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Players.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlayerNo, Me.PlayerName, Me.PlayerSingleRanking, Me.PlayerDoubleRanking, Me.PlayMixRanking, Me.PlayerSelect, Me.PlayerPlayInSingle, Me.PlayerPlayInDouble})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.MintCream
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Aquamarine
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Players.DefaultCellStyle = DataGridViewCellStyle12
        Me.lst_Players.EnableHeadersVisualStyles = False
        Me.lst_Players.Location = New System.Drawing.Point(293, 55)
        Me.lst_Players.MultiSelect = False
        Me.lst_Players.Name = "lst_Players"
        Me.lst_Players.RowHeadersVisible = False
        Me.lst_Players.RowHeadersWidth = 4
        Me.lst_Players.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Players.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Players.Size = New System.Drawing.Size(485, 409)
        Me.lst_Players.TabIndex = 26
        '
        'PlayerNo
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PlayerNo.DefaultCellStyle = DataGridViewCellStyle1
        Me.PlayerNo.HeaderText = "No"
        Me.PlayerNo.Name = "PlayerNo"
        Me.PlayerNo.ReadOnly = True
        Me.PlayerNo.Width = 32
        '
        'PlayerName
        '
        Me.PlayerName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PlayerName.HeaderText = "Player Name"
        Me.PlayerName.Name = "PlayerName"
        Me.PlayerName.ReadOnly = True
        '
        'PlayerSingleRanking
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PlayerSingleRanking.DefaultCellStyle = DataGridViewCellStyle2
        Me.PlayerSingleRanking.HeaderText = "Single Ranking"
        Me.PlayerSingleRanking.Name = "PlayerSingleRanking"
        Me.PlayerSingleRanking.ReadOnly = True
        Me.PlayerSingleRanking.Width = 57
        '
        'PlayerDoubleRanking
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PlayerDoubleRanking.DefaultCellStyle = DataGridViewCellStyle3
        Me.PlayerDoubleRanking.HeaderText = "Double Ranking"
        Me.PlayerDoubleRanking.Name = "PlayerDoubleRanking"
        Me.PlayerDoubleRanking.ReadOnly = True
        Me.PlayerDoubleRanking.Width = 57
        '
        'PlayMixRanking
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PlayMixRanking.DefaultCellStyle = DataGridViewCellStyle5
        Me.PlayMixRanking.HeaderText = "X Double Ranking"
        Me.PlayMixRanking.Name = "PlayMixRanking"
        Me.PlayMixRanking.ReadOnly = True
        Me.PlayMixRanking.Width = 58
        '
        'PlayerSelect
        '
        Me.PlayerSelect.HeaderText = "Select"
        Me.PlayerSelect.Name = "PlayerSelect"
        Me.PlayerSelect.Width = 42
        '
        'PlayerPlayInSingle
        '
        Me.PlayerPlayInSingle.HeaderText = "Play In Single"
        Me.PlayerPlayInSingle.Name = "PlayerPlayInSingle"
        Me.PlayerPlayInSingle.Width = 49
        '
        'PlayerPlayInDouble
        '
        Me.PlayerPlayInDouble.HeaderText = "Play In Double"
        Me.PlayerPlayInDouble.Name = "PlayerPlayInDouble"
        Me.PlayerPlayInDouble.Width = 49
        '
        'frmSelectControlTeam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 509)
        Me.Controls.Add(Me.lst_Players)
        Me.Controls.Add(Me.lbl_Region)
        Me.Controls.Add(Me.lbl_Country)
        Me.Controls.Add(Me.Pic_Country)
        Me.Controls.Add(Me.but_Delete)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.but_Next)
        Me.Controls.Add(Me.lst_Country)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectControlTeam"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select User Control Team"
        CType(Me.lst_Country, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_Players, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lst_Country As System.Windows.Forms.DataGridView
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_Next As System.Windows.Forms.Button
    Friend WithEvents but_Delete As System.Windows.Forms.Button
    Friend WithEvents TeamFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TeamCountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeamRegion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_Country As System.Windows.Forms.Label
    Friend WithEvents Pic_Country As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Region As System.Windows.Forms.Label
    Friend WithEvents lst_Players As System.Windows.Forms.DataGridView
    Friend WithEvents PlayerNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerSingleRanking As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerDoubleRanking As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayMixRanking As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PlayerPlayInSingle As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PlayerPlayInDouble As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
