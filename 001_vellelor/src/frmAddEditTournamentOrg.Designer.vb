<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEditTournamentOrg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEditTournamentOrg))
        Me.lbl_TournamentName = New System.Windows.Forms.Label()
        Me.txt_TournamentName = New System.Windows.Forms.TextBox()
        Me.lbl_HostCountry = New System.Windows.Forms.Label()
        Me.cbo_Country = New System.Windows.Forms.ComboBox()
        Me.lbl_Grade = New System.Windows.Forms.Label()
        Me.lbl_Description = New System.Windows.Forms.Label()
        Me.txt_Description = New System.Windows.Forms.TextBox()
        Me.but_Close = New System.Windows.Forms.Button()
        Me.but_Save = New System.Windows.Forms.Button()
        Me.rdo_Permenant = New System.Windows.Forms.RadioButton()
        Me.rdo_Bids = New System.Windows.Forms.RadioButton()
        Me.cbo_Level = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'lbl_TournamentName
        '
        Me.lbl_TournamentName.AutoSize = True
        Me.lbl_TournamentName.Location = New System.Drawing.Point(12, 9)
        Me.lbl_TournamentName.Name = "lbl_TournamentName"
        Me.lbl_TournamentName.Size = New System.Drawing.Size(95, 13)
        Me.lbl_TournamentName.TabIndex = 0
        Me.lbl_TournamentName.Text = "Tournament Name"
        '
        'txt_TournamentName
        '
        Me.txt_TournamentName.Location = New System.Drawing.Point(113, 6)
        Me.txt_TournamentName.Name = "txt_TournamentName"
        Me.txt_TournamentName.Size = New System.Drawing.Size(331, 20)
        Me.txt_TournamentName.TabIndex = 1
        '
        'lbl_HostCountry
        '
        Me.lbl_HostCountry.AutoSize = True
        Me.lbl_HostCountry.Location = New System.Drawing.Point(12, 31)
        Me.lbl_HostCountry.Name = "lbl_HostCountry"
        Me.lbl_HostCountry.Size = New System.Drawing.Size(68, 13)
        Me.lbl_HostCountry.TabIndex = 2
        Me.lbl_HostCountry.Text = "Host Country"
        '
        'cbo_Country
        '
        Me.cbo_Country.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Country.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Country.FormattingEnabled = True
        Me.cbo_Country.Location = New System.Drawing.Point(113, 54)
        Me.cbo_Country.Name = "cbo_Country"
        Me.cbo_Country.Size = New System.Drawing.Size(229, 21)
        Me.cbo_Country.TabIndex = 4
        '
        'lbl_Grade
        '
        Me.lbl_Grade.AutoSize = True
        Me.lbl_Grade.Location = New System.Drawing.Point(12, 83)
        Me.lbl_Grade.Name = "lbl_Grade"
        Me.lbl_Grade.Size = New System.Drawing.Size(33, 13)
        Me.lbl_Grade.TabIndex = 6
        Me.lbl_Grade.Text = "Level"
        '
        'lbl_Description
        '
        Me.lbl_Description.AutoSize = True
        Me.lbl_Description.Location = New System.Drawing.Point(12, 113)
        Me.lbl_Description.Name = "lbl_Description"
        Me.lbl_Description.Size = New System.Drawing.Size(60, 13)
        Me.lbl_Description.TabIndex = 9
        Me.lbl_Description.Text = "Description"
        '
        'txt_Description
        '
        Me.txt_Description.Location = New System.Drawing.Point(115, 113)
        Me.txt_Description.Multiline = True
        Me.txt_Description.Name = "txt_Description"
        Me.txt_Description.Size = New System.Drawing.Size(329, 53)
        Me.txt_Description.TabIndex = 6
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(378, 188)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(66, 23)
        Me.but_Close.TabIndex = 8
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'but_Save
        '
        Me.but_Save.Location = New System.Drawing.Point(306, 188)
        Me.but_Save.Name = "but_Save"
        Me.but_Save.Size = New System.Drawing.Size(66, 23)
        Me.but_Save.TabIndex = 7
        Me.but_Save.Text = "Save"
        Me.but_Save.UseVisualStyleBackColor = True
        '
        'rdo_Permenant
        '
        Me.rdo_Permenant.AutoSize = True
        Me.rdo_Permenant.Checked = True
        Me.rdo_Permenant.Location = New System.Drawing.Point(115, 31)
        Me.rdo_Permenant.Name = "rdo_Permenant"
        Me.rdo_Permenant.Size = New System.Drawing.Size(101, 17)
        Me.rdo_Permenant.TabIndex = 2
        Me.rdo_Permenant.TabStop = True
        Me.rdo_Permenant.Text = "Permenant Host"
        Me.rdo_Permenant.UseVisualStyleBackColor = True
        '
        'rdo_Bids
        '
        Me.rdo_Bids.AutoSize = True
        Me.rdo_Bids.Location = New System.Drawing.Point(243, 31)
        Me.rdo_Bids.Name = "rdo_Bids"
        Me.rdo_Bids.Size = New System.Drawing.Size(99, 17)
        Me.rdo_Bids.TabIndex = 3
        Me.rdo_Bids.Text = "Bids / Elections"
        Me.rdo_Bids.UseVisualStyleBackColor = True
        '
        'cbo_Level
        '
        Me.cbo_Level.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Level.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Level.FormattingEnabled = True
        Me.cbo_Level.Location = New System.Drawing.Point(113, 83)
        Me.cbo_Level.Name = "cbo_Level"
        Me.cbo_Level.Size = New System.Drawing.Size(229, 21)
        Me.cbo_Level.TabIndex = 5
        '
        'frmAddEditTournamentOrg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(461, 216)
        Me.Controls.Add(Me.cbo_Level)
        Me.Controls.Add(Me.rdo_Bids)
        Me.Controls.Add(Me.rdo_Permenant)
        Me.Controls.Add(Me.but_Save)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.txt_Description)
        Me.Controls.Add(Me.lbl_Description)
        Me.Controls.Add(Me.lbl_Grade)
        Me.Controls.Add(Me.cbo_Country)
        Me.Controls.Add(Me.lbl_HostCountry)
        Me.Controls.Add(Me.txt_TournamentName)
        Me.Controls.Add(Me.lbl_TournamentName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddEditTournamentOrg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Tournament"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_TournamentName As System.Windows.Forms.Label
    Friend WithEvents txt_TournamentName As System.Windows.Forms.TextBox
    Friend WithEvents lbl_HostCountry As System.Windows.Forms.Label
    Friend WithEvents cbo_Country As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Grade As System.Windows.Forms.Label
    Friend WithEvents lbl_Description As System.Windows.Forms.Label
    Friend WithEvents txt_Description As System.Windows.Forms.TextBox
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents but_Save As System.Windows.Forms.Button
    Friend WithEvents rdo_Permenant As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_Bids As System.Windows.Forms.RadioButton
    Friend WithEvents cbo_Level As System.Windows.Forms.ComboBox
End Class
