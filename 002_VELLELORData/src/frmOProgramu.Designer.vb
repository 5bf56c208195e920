<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOProgramu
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOProgramu))
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TimerSplash = New System.Windows.Forms.Timer(Me.components)
        Me.Timerlogin = New System.Windows.Forms.Timer(Me.components)
        Me.PorukaToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ServiceController1 = New System.ServiceProcess.ServiceController()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.ServiceController2 = New System.ServiceProcess.ServiceController()
        Me.TblAppUsersTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter()
        Me.VelleLor_DatabaseDataSet1 = New VELLELOR.Data.VELLELOR_DatabaseDataSet()
        Me.TblUserGroupsTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.BorderGroup1 = New Kontrole.BorderGroup()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnOK = New Kontrole.ButtonFilter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BorderGroup2 = New Kontrole.BorderGroup()
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.LabelCompanyName = New System.Windows.Forms.Label()
        Me.TblVELLELOROsnovnoTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.VelleLor_DatabaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BorderGroup1.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.BorderGroup2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TimerSplash
        '
        Me.TimerSplash.Interval = 5
        '
        'Timerlogin
        '
        Me.Timerlogin.Interval = 1
        '
        'ServiceController1
        '
        '
        'BackgroundWorker2
        '
        Me.BackgroundWorker2.WorkerSupportsCancellation = True
        '
        'ServiceController2
        '
        '
        'TblAppUsersTableAdapter1
        '
        Me.TblAppUsersTableAdapter1.ClearBeforeFill = True
        '
        'VelleLor_DatabaseDataSet1
        '
        Me.VelleLor_DatabaseDataSet1.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VelleLor_DatabaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblUserGroupsTableAdapter1
        '
        Me.TblUserGroupsTableAdapter1.ClearBeforeFill = True
        '
        'BorderGroup1
        '
        Me.BorderGroup1.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup1.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup1.Controls.Add(Me.Label1)
        Me.BorderGroup1.Controls.Add(Me.Label4)
        Me.BorderGroup1.Controls.Add(Me.Label3)
        Me.BorderGroup1.Controls.Add(Me.Label2)
        Me.BorderGroup1.Flash = False
        resources.ApplyResources(Me.BorderGroup1, "BorderGroup1")
        Me.BorderGroup1.Name = "BorderGroup1"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KratkiNazivFirme", True))
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "tblVELLELOROsnovno"
        Me.BindingSource1.DataSource = Me.VelleLor_DatabaseDataSet1
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Name = "Panel1"
        '
        'btnOK
        '
        Me.btnOK.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.btnOK.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.CheckButton = False
        Me.btnOK.Checked = False
        Me.btnOK.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOK.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOK.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnOK.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOK.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnOK.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOK.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOK.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOK.ColorPress = System.Drawing.Color.Blue
        Me.btnOK.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnOK.FadingSpeed = 10
        Me.btnOK.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOK.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnOK.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Left
        Me.btnOK.ImageOffset = 0
        Me.btnOK.IsPressed = False
        Me.btnOK.KeepPress = False
        Me.btnOK.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.btnOK.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Radius = 6
        Me.btnOK.ShowBase = Kontrole.ButtonFilter.e_showbase.Normal
        Me.btnOK.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnOK.SplitDistance = 0
        Me.btnOK.Title = ""
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.zcx = 0!
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'BorderGroup2
        '
        Me.BorderGroup2.BorderColor = System.Drawing.Color.Navy
        Me.BorderGroup2.BorderColorDisabled = System.Drawing.Color.Empty
        Me.BorderGroup2.Controls.Add(Me.LinkLabel2)
        Me.BorderGroup2.Controls.Add(Me.LinkLabel1)
        Me.BorderGroup2.Controls.Add(Me.LabelProductName)
        Me.BorderGroup2.Controls.Add(Me.LabelCopyright)
        Me.BorderGroup2.Controls.Add(Me.LabelCompanyName)
        Me.BorderGroup2.Flash = False
        resources.ApplyResources(Me.BorderGroup2, "BorderGroup2")
        Me.BorderGroup2.Name = "BorderGroup2"
        Me.BorderGroup2.TabStop = True
        '
        'LabelProductName
        '
        resources.ApplyResources(Me.LabelProductName, "LabelProductName")
        Me.LabelProductName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelProductName.Name = "LabelProductName"
        '
        'LabelCopyright
        '
        resources.ApplyResources(Me.LabelCopyright, "LabelCopyright")
        Me.LabelCopyright.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelCopyright.Name = "LabelCopyright"
        '
        'LabelCompanyName
        '
        resources.ApplyResources(Me.LabelCompanyName, "LabelCompanyName")
        Me.LabelCompanyName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelCompanyName.Name = "LabelCompanyName"
        '
        'TblVELLELOROsnovnoTableAdapter1
        '
        Me.TblVELLELOROsnovnoTableAdapter1.ClearBeforeFill = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.BorderGroup1)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.BorderGroup2)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'frmOProgramu
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOProgramu"
        Me.Opacity = 0.0R
        CType(Me.VelleLor_DatabaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BorderGroup1.ResumeLayout(False)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.BorderGroup2.ResumeLayout(False)
        Me.BorderGroup2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TimerSplash As System.Windows.Forms.Timer
    Friend WithEvents Timerlogin As System.Windows.Forms.Timer
    Friend WithEvents TblAppUsersTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
    Friend WithEvents VelleLor_DatabaseDataSet1 As VELLELOR.Data.VELLELOR_DatabaseDataSet
    Friend WithEvents PorukaToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ServiceController1 As System.ServiceProcess.ServiceController
    Friend WithEvents TblUserGroupsTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ServiceController2 As System.ServiceProcess.ServiceController
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents BorderGroup1 As Kontrole.BorderGroup
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BorderGroup2 As Kontrole.BorderGroup
    Friend WithEvents TblVELLELOROsnovnoTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents btnOK As Kontrole.ButtonFilter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
