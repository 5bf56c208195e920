<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRankingSystem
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRankingSystem))
        Me.lst_RankSystem = New System.Windows.Forms.DataGridView
        Me.Level = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Round1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Round2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSTournaments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Quarter = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Semi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RunnerUp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Winner = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.lst_RankSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lst_RankSystem
        '
        Me.lst_RankSystem.AllowUserToAddRows = False
        Me.lst_RankSystem.AllowUserToDeleteRows = False
        Me.lst_RankSystem.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lst_RankSystem.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lst_RankSystem.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_RankSystem.BackgroundColor = System.Drawing.Color.White
        Me.lst_RankSystem.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_RankSystem.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_RankSystem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_RankSystem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Level, Me.Round1, Me.Round2, Me.MSTournaments, Me.Quarter, Me.Semi, Me.RunnerUp, Me.Winner})
        Me.lst_RankSystem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_RankSystem.Location = New System.Drawing.Point(0, 0)
        Me.lst_RankSystem.MultiSelect = False
        Me.lst_RankSystem.Name = "lst_RankSystem"
        Me.lst_RankSystem.ReadOnly = True
        Me.lst_RankSystem.RowHeadersVisible = False
        Me.lst_RankSystem.RowHeadersWidth = 50
        Me.lst_RankSystem.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_RankSystem.Size = New System.Drawing.Size(801, 500)
        Me.lst_RankSystem.TabIndex = 5
        '
        'Level
        '
        Me.Level.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Level.DefaultCellStyle = DataGridViewCellStyle2
        Me.Level.FillWeight = 120.0!
        Me.Level.HeaderText = "Level"
        Me.Level.Name = "Level"
        Me.Level.ReadOnly = True
        '
        'Round1
        '
        Me.Round1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Round1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Round1.FillWeight = 240.0!
        Me.Round1.HeaderText = "Round 1"
        Me.Round1.Name = "Round1"
        Me.Round1.ReadOnly = True
        Me.Round1.Width = 80
        '
        'Round2
        '
        Me.Round2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Round2.DefaultCellStyle = DataGridViewCellStyle4
        Me.Round2.FillWeight = 200.0!
        Me.Round2.HeaderText = "Round 2"
        Me.Round2.Name = "Round2"
        Me.Round2.ReadOnly = True
        Me.Round2.Width = 80
        '
        'MSTournaments
        '
        Me.MSTournaments.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.MSTournaments.DefaultCellStyle = DataGridViewCellStyle5
        Me.MSTournaments.FillWeight = 80.0!
        Me.MSTournaments.HeaderText = "Round 3"
        Me.MSTournaments.Name = "MSTournaments"
        Me.MSTournaments.ReadOnly = True
        Me.MSTournaments.Width = 80
        '
        'Quarter
        '
        Me.Quarter.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Quarter.DefaultCellStyle = DataGridViewCellStyle6
        Me.Quarter.HeaderText = "Quarter"
        Me.Quarter.Name = "Quarter"
        Me.Quarter.ReadOnly = True
        Me.Quarter.Width = 80
        '
        'Semi
        '
        Me.Semi.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Semi.DefaultCellStyle = DataGridViewCellStyle7
        Me.Semi.HeaderText = "Semi"
        Me.Semi.Name = "Semi"
        Me.Semi.ReadOnly = True
        Me.Semi.Width = 80
        '
        'RunnerUp
        '
        Me.RunnerUp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.RunnerUp.DefaultCellStyle = DataGridViewCellStyle8
        Me.RunnerUp.HeaderText = "RunnerUp"
        Me.RunnerUp.Name = "RunnerUp"
        Me.RunnerUp.ReadOnly = True
        Me.RunnerUp.Width = 80
        '
        'Winner
        '
        Me.Winner.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Winner.DefaultCellStyle = DataGridViewCellStyle9
        Me.Winner.HeaderText = "Winner"
        Me.Winner.Name = "Winner"
        Me.Winner.ReadOnly = True
        Me.Winner.Width = 80
        '
        'frmRankingSystem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(801, 500)
        Me.Controls.Add(Me.lst_RankSystem)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRankingSystem"
        Me.Text = "Ranking System"
        CType(Me.lst_RankSystem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lst_RankSystem As System.Windows.Forms.DataGridView
    Friend WithEvents Level As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Round1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Round2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTournaments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quarter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Semi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RunnerUp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Winner As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
