<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoader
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoader))
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.VelleLor_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet
        Me.TblDrzavaTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDrzavaTableAdapter
        Me.TblKategorijaKontaktiTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
        Me.TblDjelatnostTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDjelatnostTableAdapter
        Me.TblOsobeKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblOsobeKontaktiTableAdapter
        Me.TblPartnerTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerTableAdapter
        Me.TblAppUsersTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
        Me.TblKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKontaktiTableAdapter
        Me.TblPartnerKontaktOsobaTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerKontaktOsobaTableAdapter
        Me.TblProgramiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter
        Me.TblVELLELOROsnovnoTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
        Me.TblGradTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblGradTableAdapter
        Me.TbkBiljeskeKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tbkBiljeskeKontaktiTableAdapter
        Me.TblKategorijaKontaktiTableAdapter = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.TblUserGroupsTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
        Me.ViewKontaktPartnerListTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerListTableAdapter
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.BorderGroup2 = New Kontrole.BorderGroup
        Me.BorderGroup1 = New Kontrole.BorderGroup
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.VelleLor_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BorderGroup2.SuspendLayout()
        Me.BorderGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 26)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Loading..."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 64)
        Me.ProgressBar1.MarqueeAnimationSpeed = 50
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(219, 15)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 2
        '
        'Timer1
        '
        Me.Timer1.Interval = 2
        '
        'Timer2
        '
        Me.Timer2.Interval = 2
        '
        'VelleLor_DatabaseDataSet
        '
        Me.VelleLor_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VelleLor_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblDrzavaTableAdapter
        '
        Me.TblDrzavaTableAdapter.ClearBeforeFill = True
        '
        'TblKategorijaKontaktiTableAdapter1
        '
        Me.TblKategorijaKontaktiTableAdapter1.ClearBeforeFill = True
        '
        'TblDjelatnostTableAdapter
        '
        Me.TblDjelatnostTableAdapter.ClearBeforeFill = True
        '
        'TblOsobeKontaktiTableAdapter
        '
        Me.TblOsobeKontaktiTableAdapter.ClearBeforeFill = True
        '
        'TblPartnerTableAdapter
        '
        Me.TblPartnerTableAdapter.ClearBeforeFill = True
        '
        'TblAppUsersTableAdapter
        '
        Me.TblAppUsersTableAdapter.ClearBeforeFill = True
        '
        'TblKontaktiTableAdapter
        '
        Me.TblKontaktiTableAdapter.ClearBeforeFill = True
        '
        'TblPartnerKontaktOsobaTableAdapter
        '
        Me.TblPartnerKontaktOsobaTableAdapter.ClearBeforeFill = True
        '
        'TblProgramiTableAdapter
        '
        Me.TblProgramiTableAdapter.ClearBeforeFill = True
        '
        'TblVELLELOROsnovnoTableAdapter
        '
        Me.TblVELLELOROsnovnoTableAdapter.ClearBeforeFill = True
        '
        'TblGradTableAdapter
        '
        Me.TblGradTableAdapter.ClearBeforeFill = True
        '
        'TbkBiljeskeKontaktiTableAdapter
        '
        Me.TbkBiljeskeKontaktiTableAdapter.ClearBeforeFill = True
        '
        'TblKategorijaKontaktiTableAdapter
        '
        Me.TblKategorijaKontaktiTableAdapter.ClearBeforeFill = True
        '
        'BackgroundWorker1
        '
        '
        'TblUserGroupsTableAdapter1
        '
        Me.TblUserGroupsTableAdapter1.ClearBeforeFill = True
        '
        'ViewKontaktPartnerListTableAdapter1
        '
        Me.ViewKontaktPartnerListTableAdapter1.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(483, 81)
        Me.Panel2.TabIndex = 26
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 208)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(483, 41)
        Me.Panel3.TabIndex = 27
        '
        'BorderGroup2
        '
        Me.BorderGroup2.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup2.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup2.Controls.Add(Me.Label2)
        Me.BorderGroup2.Controls.Add(Me.ProgressBar1)
        Me.BorderGroup2.Flash = False
        Me.BorderGroup2.Location = New System.Drawing.Point(244, 92)
        Me.BorderGroup2.Name = "BorderGroup2"
        Me.BorderGroup2.Size = New System.Drawing.Size(234, 106)
        Me.BorderGroup2.TabIndex = 29
        Me.BorderGroup2.Text = "Process"
        '
        'BorderGroup1
        '
        Me.BorderGroup1.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup1.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup1.Controls.Add(Me.Label4)
        Me.BorderGroup1.Controls.Add(Me.Label3)
        Me.BorderGroup1.Controls.Add(Me.Label1)
        Me.BorderGroup1.Flash = False
        Me.BorderGroup1.Location = New System.Drawing.Point(6, 92)
        Me.BorderGroup1.Name = "BorderGroup1"
        Me.BorderGroup1.Size = New System.Drawing.Size(232, 106)
        Me.BorderGroup1.TabIndex = 24
        Me.BorderGroup1.Text = "Registred to"
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(6, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(223, 36)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Label3"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(6, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(223, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Label3"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(6, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'frmLoader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(483, 249)
        Me.ControlBox = False
        Me.Controls.Add(Me.BorderGroup1)
        Me.Controls.Add(Me.BorderGroup2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoader"
        Me.Opacity = 0
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.VelleLor_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BorderGroup2.ResumeLayout(False)
        Me.BorderGroup2.PerformLayout()
        Me.BorderGroup1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents VelleLor_DatabaseDataSet As VELLELOR.Data.VELLELOR_DatabaseDataSet
    Friend WithEvents TblDrzavaTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDrzavaTableAdapter
    Friend WithEvents TblKategorijaKontaktiTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
    Friend WithEvents TblDjelatnostTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDjelatnostTableAdapter
    Friend WithEvents TblOsobeKontaktiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblOsobeKontaktiTableAdapter
    Friend WithEvents TblPartnerTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerTableAdapter
    Friend WithEvents TblAppUsersTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
    Friend WithEvents TblKontaktiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKontaktiTableAdapter
    Friend WithEvents TblPartnerKontaktOsobaTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerKontaktOsobaTableAdapter
    Friend WithEvents TblProgramiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter
    Friend WithEvents TblVELLELOROsnovnoTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
    Friend WithEvents TblGradTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblGradTableAdapter
    Friend WithEvents TbkBiljeskeKontaktiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tbkBiljeskeKontaktiTableAdapter
    Friend WithEvents TblKategorijaKontaktiTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TblUserGroupsTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
    Friend WithEvents ViewKontaktPartnerListTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerListTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BorderGroup2 As Kontrole.BorderGroup
    Friend WithEvents BorderGroup1 As Kontrole.BorderGroup
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
