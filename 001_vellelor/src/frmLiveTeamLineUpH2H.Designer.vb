<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLiveTeamLineUpH2H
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLiveTeamLineUpH2H))
        Me.lbl_Country2 = New System.Windows.Forms.Label()
        Me.Pic_Country2 = New System.Windows.Forms.PictureBox()
        Me.lbl_PlayerName2 = New System.Windows.Forms.Label()
        Me.gbx_Picture2 = New System.Windows.Forms.GroupBox()
        Me.Pic_Player2 = New System.Windows.Forms.PictureBox()
        Me.lbl_Country1 = New System.Windows.Forms.Label()
        Me.Pic_Country1 = New System.Windows.Forms.PictureBox()
        Me.lbl_PlayerName1 = New System.Windows.Forms.Label()
        Me.gbx_Picture1 = New System.Windows.Forms.GroupBox()
        Me.Pic_Player1 = New System.Windows.Forms.PictureBox()
        Me.but_Close = New System.Windows.Forms.Button()
        Me.lst_H2H = New System.Windows.Forms.DataGridView()
        Me.TourNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TournamentName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Round = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Results = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flag = New System.Windows.Forms.DataGridViewImageColumn()
        Me.VS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture2.SuspendLayout()
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture1.SuspendLayout()
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_H2H, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Country2
        '
        Me.lbl_Country2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country2.Location = New System.Drawing.Point(461, 51)
        Me.lbl_Country2.Name = "lbl_Country2"
        Me.lbl_Country2.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country2.TabIndex = 53
        Me.lbl_Country2.Text = "Country Name"
        Me.lbl_Country2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_Country2
        '
        Me.Pic_Country2.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country2.Location = New System.Drawing.Point(592, 6)
        Me.Pic_Country2.Name = "Pic_Country2"
        Me.Pic_Country2.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country2.TabIndex = 52
        Me.Pic_Country2.TabStop = False
        '
        'lbl_PlayerName2
        '
        Me.lbl_PlayerName2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName2.Location = New System.Drawing.Point(437, 35)
        Me.lbl_PlayerName2.Name = "lbl_PlayerName2"
        Me.lbl_PlayerName2.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName2.TabIndex = 51
        Me.lbl_PlayerName2.Text = "Player Name"
        Me.lbl_PlayerName2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbx_Picture2
        '
        Me.gbx_Picture2.Controls.Add(Me.Pic_Player2)
        Me.gbx_Picture2.Location = New System.Drawing.Point(645, -4)
        Me.gbx_Picture2.Name = "gbx_Picture2"
        Me.gbx_Picture2.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture2.TabIndex = 50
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
        'lbl_Country1
        '
        Me.lbl_Country1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country1.Location = New System.Drawing.Point(151, 50)
        Me.lbl_Country1.Name = "lbl_Country1"
        Me.lbl_Country1.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country1.TabIndex = 48
        Me.lbl_Country1.Text = "Country Name"
        Me.lbl_Country1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Country1
        '
        Me.Pic_Country1.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country1.Location = New System.Drawing.Point(154, 5)
        Me.Pic_Country1.Name = "Pic_Country1"
        Me.Pic_Country1.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country1.TabIndex = 47
        Me.Pic_Country1.TabStop = False
        '
        'lbl_PlayerName1
        '
        Me.lbl_PlayerName1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName1.Location = New System.Drawing.Point(151, 34)
        Me.lbl_PlayerName1.Name = "lbl_PlayerName1"
        Me.lbl_PlayerName1.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName1.TabIndex = 46
        Me.lbl_PlayerName1.Text = "Player Name"
        Me.lbl_PlayerName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_Picture1
        '
        Me.gbx_Picture1.Controls.Add(Me.Pic_Player1)
        Me.gbx_Picture1.Location = New System.Drawing.Point(3, -4)
        Me.gbx_Picture1.Name = "gbx_Picture1"
        Me.gbx_Picture1.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture1.TabIndex = 45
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
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(724, 454)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(66, 24)
        Me.but_Close.TabIndex = 44
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'lst_H2H
        '
        Me.lst_H2H.AllowUserToAddRows = False
        Me.lst_H2H.AllowUserToDeleteRows = False
        Me.lst_H2H.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DarkSlateGray
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.lst_H2H.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lst_H2H.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_H2H.BackgroundColor = System.Drawing.Color.White
        Me.lst_H2H.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_H2H.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.MediumTurquoise
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_H2H.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.lst_H2H.ColumnHeadersHeight = 20
        Me.lst_H2H.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.lst_H2H.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TourNo, Me.TournamentName, Me.Round, Me.Results, Me.Flag, Me.VS, Me.Status})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.DarkSlateGray
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_H2H.DefaultCellStyle = DataGridViewCellStyle4
        Me.lst_H2H.EnableHeadersVisualStyles = False
        Me.lst_H2H.Location = New System.Drawing.Point(3, 165)
        Me.lst_H2H.MultiSelect = False
        Me.lst_H2H.Name = "lst_H2H"
        Me.lst_H2H.ReadOnly = True
        Me.lst_H2H.RowHeadersWidth = 4
        Me.lst_H2H.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_H2H.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_H2H.Size = New System.Drawing.Size(787, 283)
        Me.lst_H2H.TabIndex = 43
        '
        'TourNo
        '
        Me.TourNo.HeaderText = "No"
        Me.TourNo.Name = "TourNo"
        Me.TourNo.ReadOnly = True
        Me.TourNo.Width = 45
        '
        'TournamentName
        '
        Me.TournamentName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TournamentName.FillWeight = 150.0!
        Me.TournamentName.HeaderText = "Tournament Name"
        Me.TournamentName.Name = "TournamentName"
        Me.TournamentName.ReadOnly = True
        '
        'Round
        '
        Me.Round.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Round.HeaderText = "Round"
        Me.Round.Name = "Round"
        Me.Round.ReadOnly = True
        Me.Round.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Round.Width = 55
        '
        'Results
        '
        Me.Results.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Results.HeaderText = "Score"
        Me.Results.Name = "Results"
        Me.Results.ReadOnly = True
        Me.Results.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Results.Width = 150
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
        'VS
        '
        Me.VS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VS.FillWeight = 180.0!
        Me.VS.HeaderText = "VS"
        Me.VS.Name = "VS"
        Me.VS.ReadOnly = True
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Status.DefaultCellStyle = DataGridViewCellStyle3
        Me.Status.FillWeight = 50.0!
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 50
        '
        'frmLiveTeamLineUpH2H
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 480)
        Me.Controls.Add(Me.lbl_Country2)
        Me.Controls.Add(Me.Pic_Country2)
        Me.Controls.Add(Me.lbl_PlayerName2)
        Me.Controls.Add(Me.gbx_Picture2)
        Me.Controls.Add(Me.lbl_Country1)
        Me.Controls.Add(Me.Pic_Country1)
        Me.Controls.Add(Me.lbl_PlayerName1)
        Me.Controls.Add(Me.gbx_Picture1)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.lst_H2H)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLiveTeamLineUpH2H"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Line Up Head to Head"
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture2.ResumeLayout(False)
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture1.ResumeLayout(False)
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_H2H, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Country2 As System.Windows.Forms.Label
    Friend WithEvents Pic_Country2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName2 As System.Windows.Forms.Label
    Friend WithEvents gbx_Picture2 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Country1 As System.Windows.Forms.Label
    Friend WithEvents Pic_Country1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName1 As System.Windows.Forms.Label
    Friend WithEvents gbx_Picture1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player1 As System.Windows.Forms.PictureBox
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents lst_H2H As System.Windows.Forms.DataGridView
    Friend WithEvents TourNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TournamentName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Round As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Results As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents VS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
