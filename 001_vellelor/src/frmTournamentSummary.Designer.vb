<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTournamentSummary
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTournamentSummary))
        Me.lst_Tournament = New System.Windows.Forms.DataGridView
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tournament = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MS_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.MS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MD_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.MD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WS_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.WS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WD_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.WD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.XD_Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.MX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Host = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.lst_Tournament, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lst_Tournament
        '
        Me.lst_Tournament.AllowUserToAddRows = False
        Me.lst_Tournament.AllowUserToDeleteRows = False
        Me.lst_Tournament.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Cornsilk
        Me.lst_Tournament.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.lst_Tournament.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.lst_Tournament.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_Tournament.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_Tournament.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.lst_Tournament.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, Me.Tournament, Me.MS_Flag, Me.MS, Me.MD_Flag, Me.MD, Me.WS_Flag, Me.WS, Me.WD_Flag, Me.WD, Me.XD_Flag, Me.MX, Me.Host, Me.Status})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Tournament.DefaultCellStyle = DataGridViewCellStyle1
        Me.lst_Tournament.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_Tournament.Location = New System.Drawing.Point(0, 0)
        Me.lst_Tournament.MultiSelect = False
        Me.lst_Tournament.Name = "lst_Tournament"
        Me.lst_Tournament.ReadOnly = True
        Me.lst_Tournament.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_Tournament.RowHeadersWidth = 4
        Me.lst_Tournament.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Tournament.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Tournament.ShowEditingIcon = False
        Me.lst_Tournament.Size = New System.Drawing.Size(816, 469)
        Me.lst_Tournament.TabIndex = 1
        '
        'StartDate
        '
        Me.StartDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.StartDate.HeaderText = "Date"
        Me.StartDate.Name = "StartDate"
        Me.StartDate.ReadOnly = True
        Me.StartDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StartDate.Width = 75
        '
        'Tournament
        '
        Me.Tournament.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Tournament.FillWeight = 20.0!
        Me.Tournament.HeaderText = "Tournament"
        Me.Tournament.Name = "Tournament"
        Me.Tournament.ReadOnly = True
        Me.Tournament.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Tournament.Width = 150
        '
        'MS_Flag
        '
        Me.MS_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.MS_Flag.HeaderText = ""
        Me.MS_Flag.Name = "MS_Flag"
        Me.MS_Flag.ReadOnly = True
        Me.MS_Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MS_Flag.Width = 33
        '
        'MS
        '
        Me.MS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MS.DefaultCellStyle = DataGridViewCellStyle2
        Me.MS.FillWeight = 63.36775!
        Me.MS.HeaderText = "Men Single"
        Me.MS.MinimumWidth = 60
        Me.MS.Name = "MS"
        Me.MS.ReadOnly = True
        Me.MS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MS.Width = 150
        '
        'MD_Flag
        '
        Me.MD_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.MD_Flag.HeaderText = ""
        Me.MD_Flag.Name = "MD_Flag"
        Me.MD_Flag.ReadOnly = True
        Me.MD_Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MD_Flag.Width = 33
        '
        'MD
        '
        Me.MD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MD.DefaultCellStyle = DataGridViewCellStyle3
        Me.MD.FillWeight = 63.08611!
        Me.MD.HeaderText = "Men Double"
        Me.MD.Name = "MD"
        Me.MD.ReadOnly = True
        Me.MD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MD.Width = 150
        '
        'WS_Flag
        '
        Me.WS_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WS_Flag.HeaderText = ""
        Me.WS_Flag.Name = "WS_Flag"
        Me.WS_Flag.ReadOnly = True
        Me.WS_Flag.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WS_Flag.Width = 33
        '
        'WS
        '
        Me.WS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WS.FillWeight = 63.36775!
        Me.WS.HeaderText = "Women Single"
        Me.WS.Name = "WS"
        Me.WS.ReadOnly = True
        Me.WS.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WS.Width = 150
        '
        'WD_Flag
        '
        Me.WD_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WD_Flag.HeaderText = ""
        Me.WD_Flag.Name = "WD_Flag"
        Me.WD_Flag.ReadOnly = True
        Me.WD_Flag.Width = 33
        '
        'WD
        '
        Me.WD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WD.DefaultCellStyle = DataGridViewCellStyle4
        Me.WD.FillWeight = 63.08611!
        Me.WD.HeaderText = "Women Double"
        Me.WD.Name = "WD"
        Me.WD.ReadOnly = True
        Me.WD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WD.Width = 150
        '
        'XD_Flag
        '
        Me.XD_Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.XD_Flag.HeaderText = ""
        Me.XD_Flag.Name = "XD_Flag"
        Me.XD_Flag.ReadOnly = True
        Me.XD_Flag.Width = 33
        '
        'MX
        '
        Me.MX.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MX.DefaultCellStyle = DataGridViewCellStyle5
        Me.MX.FillWeight = 63.08611!
        Me.MX.HeaderText = "Mix Double"
        Me.MX.Name = "MX"
        Me.MX.ReadOnly = True
        Me.MX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MX.Width = 150
        '
        'Host
        '
        Me.Host.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Host.DefaultCellStyle = DataGridViewCellStyle6
        Me.Host.FillWeight = 44.50617!
        Me.Host.HeaderText = "Host"
        Me.Host.Name = "Host"
        Me.Host.ReadOnly = True
        Me.Host.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Host.Width = 80
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Status.Width = 76
        '
        'frmTournamentSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 469)
        Me.Controls.Add(Me.lst_Tournament)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTournamentSummary"
        Me.Text = "frmTournamentSummary"
        CType(Me.lst_Tournament, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lst_Tournament As System.Windows.Forms.DataGridView
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tournament As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MS_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MD_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WS_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents WS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WD_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents WD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XD_Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Host As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
