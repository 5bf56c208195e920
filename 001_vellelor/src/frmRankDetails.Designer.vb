<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRankDetails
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRankDetails))
        Me.lst_RankDetails = New System.Windows.Forms.DataGridView
        Me.but_Close = New System.Windows.Forms.Button
        Me.lbl_CurrentRanking1 = New System.Windows.Forms.Label
        Me.lbl_Country1 = New System.Windows.Forms.Label
        Me.Pic_Country1 = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName1 = New System.Windows.Forms.Label
        Me.gbx_Picture1 = New System.Windows.Forms.GroupBox
        Me.Pic_Player1 = New System.Windows.Forms.PictureBox
        Me.lbl_Country2 = New System.Windows.Forms.Label
        Me.Pic_Country2 = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName2 = New System.Windows.Forms.Label
        Me.gbx_Picture2 = New System.Windows.Forms.GroupBox
        Me.Pic_Player2 = New System.Windows.Forms.PictureBox
        Me.TourNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.TournamentName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Host = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Round = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Results = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.lst_RankDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture1.SuspendLayout()
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture2.SuspendLayout()
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lst_RankDetails
        '
        Me.lst_RankDetails.AllowUserToAddRows = False
        Me.lst_RankDetails.AllowUserToDeleteRows = False
        Me.lst_RankDetails.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.MintCream
        Me.lst_RankDetails.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lst_RankDetails.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_RankDetails.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_RankDetails.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_RankDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_RankDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TourNo, Me.Flag, Me.TournamentName, Me.Host, Me.Round, Me.Results})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_RankDetails.DefaultCellStyle = DataGridViewCellStyle4
        Me.lst_RankDetails.Location = New System.Drawing.Point(8, 168)
        Me.lst_RankDetails.MultiSelect = False
        Me.lst_RankDetails.Name = "lst_RankDetails"
        Me.lst_RankDetails.ReadOnly = True
        Me.lst_RankDetails.RowHeadersWidth = 4
        Me.lst_RankDetails.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_RankDetails.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_RankDetails.Size = New System.Drawing.Size(778, 420)
        Me.lst_RankDetails.TabIndex = 5
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(720, 594)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(66, 24)
        Me.but_Close.TabIndex = 6
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'lbl_CurrentRanking1
        '
        Me.lbl_CurrentRanking1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_CurrentRanking1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_CurrentRanking1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_CurrentRanking1.Location = New System.Drawing.Point(159, 144)
        Me.lbl_CurrentRanking1.Name = "lbl_CurrentRanking1"
        Me.lbl_CurrentRanking1.Size = New System.Drawing.Size(464, 18)
        Me.lbl_CurrentRanking1.TabIndex = 38
        Me.lbl_CurrentRanking1.Text = "Current Ranking : 3"
        Me.lbl_CurrentRanking1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Country1
        '
        Me.lbl_Country1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country1.Location = New System.Drawing.Point(156, 53)
        Me.lbl_Country1.Name = "lbl_Country1"
        Me.lbl_Country1.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country1.TabIndex = 37
        Me.lbl_Country1.Text = "Country Name"
        Me.lbl_Country1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Country1
        '
        Me.Pic_Country1.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country1.Location = New System.Drawing.Point(159, 8)
        Me.Pic_Country1.Name = "Pic_Country1"
        Me.Pic_Country1.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country1.TabIndex = 36
        Me.Pic_Country1.TabStop = False
        '
        'lbl_PlayerName1
        '
        Me.lbl_PlayerName1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName1.Location = New System.Drawing.Point(156, 37)
        Me.lbl_PlayerName1.Name = "lbl_PlayerName1"
        Me.lbl_PlayerName1.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName1.TabIndex = 35
        Me.lbl_PlayerName1.Text = "Player Name"
        Me.lbl_PlayerName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_Picture1
        '
        Me.gbx_Picture1.Controls.Add(Me.Pic_Player1)
        Me.gbx_Picture1.Location = New System.Drawing.Point(8, -1)
        Me.gbx_Picture1.Name = "gbx_Picture1"
        Me.gbx_Picture1.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture1.TabIndex = 34
        Me.gbx_Picture1.TabStop = False
        '
        'Pic_Player1
        '
        Me.Pic_Player1.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player1.Name = "Pic_Player1"
        Me.Pic_Player1.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player1.TabIndex = 1
        Me.Pic_Player1.TabStop = False
        '
        'lbl_Country2
        '
        Me.lbl_Country2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country2.Location = New System.Drawing.Point(457, 54)
        Me.lbl_Country2.Name = "lbl_Country2"
        Me.lbl_Country2.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country2.TabIndex = 42
        Me.lbl_Country2.Text = "Country Name"
        Me.lbl_Country2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_Country2
        '
        Me.Pic_Country2.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country2.Location = New System.Drawing.Point(588, 9)
        Me.Pic_Country2.Name = "Pic_Country2"
        Me.Pic_Country2.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country2.TabIndex = 41
        Me.Pic_Country2.TabStop = False
        '
        'lbl_PlayerName2
        '
        Me.lbl_PlayerName2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName2.Location = New System.Drawing.Point(433, 38)
        Me.lbl_PlayerName2.Name = "lbl_PlayerName2"
        Me.lbl_PlayerName2.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName2.TabIndex = 40
        Me.lbl_PlayerName2.Text = "Player Name"
        Me.lbl_PlayerName2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbx_Picture2
        '
        Me.gbx_Picture2.Controls.Add(Me.Pic_Player2)
        Me.gbx_Picture2.Location = New System.Drawing.Point(641, -1)
        Me.gbx_Picture2.Name = "gbx_Picture2"
        Me.gbx_Picture2.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture2.TabIndex = 39
        Me.gbx_Picture2.TabStop = False
        '
        'Pic_Player2
        '
        Me.Pic_Player2.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player2.Name = "Pic_Player2"
        Me.Pic_Player2.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player2.TabIndex = 1
        Me.Pic_Player2.TabStop = False
        '
        'TourNo
        '
        Me.TourNo.HeaderText = "No"
        Me.TourNo.Name = "TourNo"
        Me.TourNo.ReadOnly = True
        Me.TourNo.Width = 46
        '
        'Flag
        '
        Me.Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Flag.HeaderText = ""
        Me.Flag.Name = "Flag"
        Me.Flag.ReadOnly = True
        Me.Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Flag.Width = 33
        '
        'TournamentName
        '
        Me.TournamentName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TournamentName.FillWeight = 300.0!
        Me.TournamentName.HeaderText = "Tournament Name"
        Me.TournamentName.Name = "TournamentName"
        Me.TournamentName.ReadOnly = True
        '
        'Host
        '
        Me.Host.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Host.FillWeight = 120.0!
        Me.Host.HeaderText = "Date"
        Me.Host.Name = "Host"
        Me.Host.ReadOnly = True
        '
        'Round
        '
        Me.Round.HeaderText = "Round"
        Me.Round.Name = "Round"
        Me.Round.ReadOnly = True
        Me.Round.Width = 64
        '
        'Results
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Results.DefaultCellStyle = DataGridViewCellStyle3
        Me.Results.HeaderText = "Points"
        Me.Results.Name = "Results"
        Me.Results.ReadOnly = True
        Me.Results.Width = 61
        '
        'frmRankDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 621)
        Me.Controls.Add(Me.lbl_Country2)
        Me.Controls.Add(Me.Pic_Country2)
        Me.Controls.Add(Me.lbl_PlayerName2)
        Me.Controls.Add(Me.gbx_Picture2)
        Me.Controls.Add(Me.lbl_CurrentRanking1)
        Me.Controls.Add(Me.lbl_Country1)
        Me.Controls.Add(Me.Pic_Country1)
        Me.Controls.Add(Me.lbl_PlayerName1)
        Me.Controls.Add(Me.gbx_Picture1)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.lst_RankDetails)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRankDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ranking Details"
        CType(Me.lst_RankDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture1.ResumeLayout(False)
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture2.ResumeLayout(False)
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lst_RankDetails As System.Windows.Forms.DataGridView
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents lbl_CurrentRanking1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Country1 As System.Windows.Forms.Label
    Friend WithEvents Pic_Country1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName1 As System.Windows.Forms.Label
    Friend WithEvents gbx_Picture1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Country2 As System.Windows.Forms.Label
    Friend WithEvents Pic_Country2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName2 As System.Windows.Forms.Label
    Friend WithEvents gbx_Picture2 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player2 As System.Windows.Forms.PictureBox
    Friend WithEvents TourNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TournamentName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Host As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Round As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Results As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
