<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectTeams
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectTeams))
        Me.but_Close = New System.Windows.Forms.Button
        Me.but_Next = New System.Windows.Forms.Button
        Me.lst_Country = New System.Windows.Forms.DataGridView
        Me.TeamFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.TeamCountry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamRegion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.lst_Selected = New System.Windows.Forms.DataGridView
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel_Map = New System.Windows.Forms.Panel
        Me.lbl_HostChampions = New System.Windows.Forms.Label
        Me.lbl_Black = New System.Windows.Forms.Label
        Me.lbl_Americas = New System.Windows.Forms.Label
        Me.lbl_Oceania = New System.Windows.Forms.Label
        Me.lbl_Europe = New System.Windows.Forms.Label
        Me.lbl_Asia = New System.Windows.Forms.Label
        Me.lbl_Africa = New System.Windows.Forms.Label
        Me.lbl_Blue = New System.Windows.Forms.Label
        Me.lbl_Purple = New System.Windows.Forms.Label
        Me.lbl_Yellow = New System.Windows.Forms.Label
        Me.lbl_Red = New System.Windows.Forms.Label
        Me.lbl_Green = New System.Windows.Forms.Label
        Me.pic_Map = New System.Windows.Forms.PictureBox
        Me.Worker = New System.ComponentModel.BackgroundWorker
        CType(Me.lst_Country, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_Selected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Map.SuspendLayout()
        CType(Me.pic_Map, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(616, 477)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(75, 23)
        Me.but_Close.TabIndex = 5
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_Next
        '
        Me.but_Next.Location = New System.Drawing.Point(697, 477)
        Me.but_Next.Name = "but_Next"
        Me.but_Next.Size = New System.Drawing.Size(75, 23)
        Me.but_Next.TabIndex = 4
        Me.but_Next.Text = "Next >"
        Me.but_Next.UseVisualStyleBackColor = True
        '
        'lst_Country
        '
        Me.lst_Country.AllowUserToAddRows = False
        Me.lst_Country.AllowUserToDeleteRows = False
        Me.lst_Country.AllowUserToResizeColumns = False
        Me.lst_Country.AllowUserToResizeRows = False
        Me.lst_Country.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.lst_Country.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_Country.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Country.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TeamFlag, Me.TeamCountry, Me.TeamRegion, Me.TeamSelect})
        Me.lst_Country.Location = New System.Drawing.Point(12, 122)
        Me.lst_Country.MultiSelect = False
        Me.lst_Country.Name = "lst_Country"
        Me.lst_Country.RowHeadersVisible = False
        Me.lst_Country.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Country.Size = New System.Drawing.Size(375, 349)
        Me.lst_Country.TabIndex = 6
        '
        'TeamFlag
        '
        Me.TeamFlag.FillWeight = 32.0!
        Me.TeamFlag.HeaderText = "Flag"
        Me.TeamFlag.Name = "TeamFlag"
        Me.TeamFlag.Width = 32
        '
        'TeamCountry
        '
        Me.TeamCountry.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TeamCountry.FillWeight = 165.4545!
        Me.TeamCountry.HeaderText = "Country"
        Me.TeamCountry.Name = "TeamCountry"
        '
        'TeamRegion
        '
        Me.TeamRegion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TeamRegion.FillWeight = 94.54546!
        Me.TeamRegion.HeaderText = "Region"
        Me.TeamRegion.Name = "TeamRegion"
        Me.TeamRegion.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'TeamSelect
        '
        Me.TeamSelect.HeaderText = "Select"
        Me.TeamSelect.Name = "TeamSelect"
        Me.TeamSelect.Width = 50
        '
        'lst_Selected
        '
        Me.lst_Selected.AllowUserToAddRows = False
        Me.lst_Selected.AllowUserToDeleteRows = False
        Me.lst_Selected.AllowUserToResizeColumns = False
        Me.lst_Selected.AllowUserToResizeRows = False
        Me.lst_Selected.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.lst_Selected.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.lst_Selected.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Selected.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.lst_Selected.Location = New System.Drawing.Point(402, 122)
        Me.lst_Selected.MultiSelect = False
        Me.lst_Selected.Name = "lst_Selected"
        Me.lst_Selected.ReadOnly = True
        Me.lst_Selected.RowHeadersVisible = False
        Me.lst_Selected.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Selected.Size = New System.Drawing.Size(370, 349)
        Me.lst_Selected.TabIndex = 7
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.FillWeight = 32.0!
        Me.DataGridViewImageColumn1.HeaderText = "Flag"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 32
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.FillWeight = 165.4545!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.FillWeight = 94.54546!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Region"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Panel_Map
        '
        Me.Panel_Map.BackColor = System.Drawing.Color.White
        Me.Panel_Map.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Map.Controls.Add(Me.lbl_HostChampions)
        Me.Panel_Map.Controls.Add(Me.lbl_Black)
        Me.Panel_Map.Controls.Add(Me.lbl_Americas)
        Me.Panel_Map.Controls.Add(Me.lbl_Oceania)
        Me.Panel_Map.Controls.Add(Me.lbl_Europe)
        Me.Panel_Map.Controls.Add(Me.lbl_Asia)
        Me.Panel_Map.Controls.Add(Me.lbl_Africa)
        Me.Panel_Map.Controls.Add(Me.lbl_Blue)
        Me.Panel_Map.Controls.Add(Me.lbl_Purple)
        Me.Panel_Map.Controls.Add(Me.lbl_Yellow)
        Me.Panel_Map.Controls.Add(Me.lbl_Red)
        Me.Panel_Map.Controls.Add(Me.lbl_Green)
        Me.Panel_Map.Controls.Add(Me.pic_Map)
        Me.Panel_Map.Location = New System.Drawing.Point(12, 12)
        Me.Panel_Map.Name = "Panel_Map"
        Me.Panel_Map.Size = New System.Drawing.Size(760, 104)
        Me.Panel_Map.TabIndex = 8
        '
        'lbl_HostChampions
        '
        Me.lbl_HostChampions.AutoSize = True
        Me.lbl_HostChampions.Location = New System.Drawing.Point(512, 71)
        Me.lbl_HostChampions.Name = "lbl_HostChampions"
        Me.lbl_HostChampions.Size = New System.Drawing.Size(140, 13)
        Me.lbl_HostChampions.TabIndex = 12
        Me.lbl_HostChampions.Text = "Host / Retaining Champions"
        '
        'lbl_Black
        '
        Me.lbl_Black.BackColor = System.Drawing.Color.Black
        Me.lbl_Black.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Black.Location = New System.Drawing.Point(489, 71)
        Me.lbl_Black.Name = "lbl_Black"
        Me.lbl_Black.Size = New System.Drawing.Size(20, 20)
        Me.lbl_Black.TabIndex = 11
        '
        'lbl_Americas
        '
        Me.lbl_Americas.AutoSize = True
        Me.lbl_Americas.Location = New System.Drawing.Point(512, 42)
        Me.lbl_Americas.Name = "lbl_Americas"
        Me.lbl_Americas.Size = New System.Drawing.Size(202, 13)
        Me.lbl_Americas.TabIndex = 10
        Me.lbl_Americas.Text = "Americas: BPA – Pan Am Championships "
        '
        'lbl_Oceania
        '
        Me.lbl_Oceania.AutoSize = True
        Me.lbl_Oceania.Location = New System.Drawing.Point(512, 10)
        Me.lbl_Oceania.Name = "lbl_Oceania"
        Me.lbl_Oceania.Size = New System.Drawing.Size(196, 13)
        Me.lbl_Oceania.TabIndex = 9
        Me.lbl_Oceania.Text = "Oceania: BO – Oceania Championships "
        '
        'lbl_Europe
        '
        Me.lbl_Europe.AutoSize = True
        Me.lbl_Europe.Location = New System.Drawing.Point(292, 72)
        Me.lbl_Europe.Name = "lbl_Europe"
        Me.lbl_Europe.Size = New System.Drawing.Size(195, 13)
        Me.lbl_Europe.TabIndex = 8
        Me.lbl_Europe.Text = "Europe: BE – European Championships "
        '
        'lbl_Asia
        '
        Me.lbl_Asia.AutoSize = True
        Me.lbl_Asia.Location = New System.Drawing.Point(292, 42)
        Me.lbl_Asia.Name = "lbl_Asia"
        Me.lbl_Asia.Size = New System.Drawing.Size(159, 13)
        Me.lbl_Asia.TabIndex = 7
        Me.lbl_Asia.Text = "Asia: BAC – Asia Championships"
        '
        'lbl_Africa
        '
        Me.lbl_Africa.AutoSize = True
        Me.lbl_Africa.Location = New System.Drawing.Point(292, 11)
        Me.lbl_Africa.Name = "lbl_Africa"
        Me.lbl_Africa.Size = New System.Drawing.Size(178, 13)
        Me.lbl_Africa.TabIndex = 6
        Me.lbl_Africa.Text = "Africa: ABF – African Championships"
        '
        'lbl_Blue
        '
        Me.lbl_Blue.BackColor = System.Drawing.Color.Blue
        Me.lbl_Blue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Blue.Location = New System.Drawing.Point(489, 42)
        Me.lbl_Blue.Name = "lbl_Blue"
        Me.lbl_Blue.Size = New System.Drawing.Size(20, 20)
        Me.lbl_Blue.TabIndex = 5
        '
        'lbl_Purple
        '
        Me.lbl_Purple.BackColor = System.Drawing.Color.BlueViolet
        Me.lbl_Purple.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Purple.Location = New System.Drawing.Point(489, 10)
        Me.lbl_Purple.Name = "lbl_Purple"
        Me.lbl_Purple.Size = New System.Drawing.Size(20, 20)
        Me.lbl_Purple.TabIndex = 4
        '
        'lbl_Yellow
        '
        Me.lbl_Yellow.BackColor = System.Drawing.Color.Gold
        Me.lbl_Yellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Yellow.Location = New System.Drawing.Point(269, 72)
        Me.lbl_Yellow.Name = "lbl_Yellow"
        Me.lbl_Yellow.Size = New System.Drawing.Size(20, 20)
        Me.lbl_Yellow.TabIndex = 3
        '
        'lbl_Red
        '
        Me.lbl_Red.BackColor = System.Drawing.Color.Red
        Me.lbl_Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Red.Location = New System.Drawing.Point(269, 42)
        Me.lbl_Red.Name = "lbl_Red"
        Me.lbl_Red.Size = New System.Drawing.Size(20, 20)
        Me.lbl_Red.TabIndex = 2
        '
        'lbl_Green
        '
        Me.lbl_Green.BackColor = System.Drawing.Color.ForestGreen
        Me.lbl_Green.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Green.Location = New System.Drawing.Point(269, 10)
        Me.lbl_Green.Name = "lbl_Green"
        Me.lbl_Green.Size = New System.Drawing.Size(20, 20)
        Me.lbl_Green.TabIndex = 1
        '
        'pic_Map
        '
        Me.pic_Map.Image = My.Resources.Resources.BWF_Member
        Me.pic_Map.Location = New System.Drawing.Point(-1, -1)
        Me.pic_Map.Name = "pic_Map"
        Me.pic_Map.Size = New System.Drawing.Size(254, 104)
        Me.pic_Map.TabIndex = 0
        Me.pic_Map.TabStop = False
        '
        'Worker
        '
        '
        'frmSelectTeams
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 503)
        Me.Controls.Add(Me.Panel_Map)
        Me.Controls.Add(Me.lst_Selected)
        Me.Controls.Add(Me.lst_Country)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.but_Next)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectTeams"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSelectTeams"
        CType(Me.lst_Country, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_Selected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Map.ResumeLayout(False)
        Me.Panel_Map.PerformLayout()
        CType(Me.pic_Map, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_Next As System.Windows.Forms.Button
    Friend WithEvents lst_Country As System.Windows.Forms.DataGridView
    Friend WithEvents TeamFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TeamCountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeamRegion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeamSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lst_Selected As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel_Map As System.Windows.Forms.Panel
    Friend WithEvents pic_Map As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Yellow As System.Windows.Forms.Label
    Friend WithEvents lbl_Red As System.Windows.Forms.Label
    Friend WithEvents lbl_Green As System.Windows.Forms.Label
    Friend WithEvents lbl_Purple As System.Windows.Forms.Label
    Friend WithEvents lbl_Blue As System.Windows.Forms.Label
    Friend WithEvents lbl_Africa As System.Windows.Forms.Label
    Friend WithEvents lbl_Asia As System.Windows.Forms.Label
    Friend WithEvents lbl_Europe As System.Windows.Forms.Label
    Friend WithEvents lbl_Oceania As System.Windows.Forms.Label
    Friend WithEvents lbl_Americas As System.Windows.Forms.Label
    Friend WithEvents lbl_HostChampions As System.Windows.Forms.Label
    Friend WithEvents lbl_Black As System.Windows.Forms.Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
End Class
