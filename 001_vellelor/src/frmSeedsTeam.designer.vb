<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeedsTeam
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeedsTeam))
        Me.but_Next = New System.Windows.Forms.Button
        Me.Worker = New System.ComponentModel.BackgroundWorker
        Me.lst_Seeds = New System.Windows.Forms.DataGridView
        Me.Seed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.Team = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MSFill = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lst_Groups = New System.Windows.Forms.DataGridView
        Me.GroupA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.but_Close = New System.Windows.Forms.Button
        CType(Me.lst_Seeds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_Groups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'but_Next
        '
        Me.but_Next.Location = New System.Drawing.Point(690, 483)
        Me.but_Next.Name = "but_Next"
        Me.but_Next.Size = New System.Drawing.Size(75, 23)
        Me.but_Next.TabIndex = 7
        Me.but_Next.Text = "Next >"
        Me.but_Next.UseVisualStyleBackColor = True
        '
        'Worker
        '
        '
        'lst_Seeds
        '
        Me.lst_Seeds.AllowUserToAddRows = False
        Me.lst_Seeds.AllowUserToDeleteRows = False
        Me.lst_Seeds.AllowUserToResizeColumns = False
        Me.lst_Seeds.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LavenderBlush
        Me.lst_Seeds.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lst_Seeds.BackgroundColor = System.Drawing.SystemColors.Window
        Me.lst_Seeds.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.lst_Seeds.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Seeds.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.lst_Seeds.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Seeds.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Seed, Me.MSFlag, Me.Team, Me.MSFill})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Seeds.DefaultCellStyle = DataGridViewCellStyle7
        Me.lst_Seeds.EnableHeadersVisualStyles = False
        Me.lst_Seeds.Location = New System.Drawing.Point(26, 37)
        Me.lst_Seeds.MultiSelect = False
        Me.lst_Seeds.Name = "lst_Seeds"
        Me.lst_Seeds.ReadOnly = True
        Me.lst_Seeds.RowHeadersWidth = 4
        Me.lst_Seeds.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Seeds.Size = New System.Drawing.Size(739, 274)
        Me.lst_Seeds.TabIndex = 8
        '
        'Seed
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Seed.DefaultCellStyle = DataGridViewCellStyle3
        Me.Seed.HeaderText = "Seed No"
        Me.Seed.Name = "Seed"
        Me.Seed.ReadOnly = True
        '
        'MSFlag
        '
        Me.MSFlag.HeaderText = "Flag"
        Me.MSFlag.Name = "MSFlag"
        Me.MSFlag.ReadOnly = True
        Me.MSFlag.Width = 66
        '
        'Team
        '
        Me.Team.FillWeight = 150.0!
        Me.Team.HeaderText = "Team"
        Me.Team.Name = "Team"
        Me.Team.ReadOnly = True
        Me.Team.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Team.Width = 400
        '
        'MSFill
        '
        Me.MSFill.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MSFill.FillWeight = 300.0!
        Me.MSFill.HeaderText = ""
        Me.MSFill.Name = "MSFill"
        Me.MSFill.ReadOnly = True
        '
        'lst_Groups
        '
        Me.lst_Groups.AllowUserToAddRows = False
        Me.lst_Groups.AllowUserToDeleteRows = False
        Me.lst_Groups.AllowUserToResizeColumns = False
        Me.lst_Groups.AllowUserToResizeRows = False
        Me.lst_Groups.BackgroundColor = System.Drawing.Color.White
        Me.lst_Groups.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Aquamarine
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Groups.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.lst_Groups.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Groups.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GroupA, Me.GroupB, Me.GroupC, Me.GroupD})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.MintCream
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.MintCream
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Groups.DefaultCellStyle = DataGridViewCellStyle5
        Me.lst_Groups.EnableHeadersVisualStyles = False
        Me.lst_Groups.Location = New System.Drawing.Point(26, 348)
        Me.lst_Groups.MultiSelect = False
        Me.lst_Groups.Name = "lst_Groups"
        Me.lst_Groups.ReadOnly = True
        Me.lst_Groups.RowHeadersWidth = 4
        Me.lst_Groups.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Groups.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lst_Groups.Size = New System.Drawing.Size(739, 84)
        Me.lst_Groups.TabIndex = 9
        '
        'GroupA
        '
        Me.GroupA.HeaderText = "Group A"
        Me.GroupA.Name = "GroupA"
        Me.GroupA.ReadOnly = True
        Me.GroupA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupA.Width = 185
        '
        'GroupB
        '
        Me.GroupB.FillWeight = 120.0!
        Me.GroupB.HeaderText = "Group B"
        Me.GroupB.Name = "GroupB"
        Me.GroupB.ReadOnly = True
        Me.GroupB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupB.Width = 185
        '
        'GroupC
        '
        Me.GroupC.HeaderText = "Group C"
        Me.GroupC.Name = "GroupC"
        Me.GroupC.ReadOnly = True
        Me.GroupC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupC.Width = 185
        '
        'GroupD
        '
        Me.GroupD.FillWeight = 120.0!
        Me.GroupD.HeaderText = "Group D"
        Me.GroupD.Name = "GroupD"
        Me.GroupD.ReadOnly = True
        Me.GroupD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupD.Width = 185
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(609, 483)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(75, 23)
        Me.but_Close.TabIndex = 10
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'frmSeedsTeam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 509)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.lst_Groups)
        Me.Controls.Add(Me.lst_Seeds)
        Me.Controls.Add(Me.but_Next)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeedsTeam"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSeedsTeam"
        CType(Me.lst_Seeds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_Groups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents but_Next As System.Windows.Forms.Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents lst_Seeds As System.Windows.Forms.DataGridView
    Friend WithEvents lst_Groups As System.Windows.Forms.DataGridView
    Friend WithEvents GroupA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Seed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Team As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSFill As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents but_Close As System.Windows.Forms.Button
End Class
