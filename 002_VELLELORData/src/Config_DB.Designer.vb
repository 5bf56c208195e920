<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Config_DB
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
        Me.cbNS_Instance = New System.Windows.Forms.ComboBox
        Me.StartMSSQL = New System.ServiceProcess.ServiceController
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbDatabase = New System.Windows.Forms.ComboBox
        Me.txtDBName = New VELLELOR.Controls.VELLELOR_TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtFolder = New System.Windows.Forms.TextBox
        Me.btnAttach = New System.Windows.Forms.Button
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.btnSetDefaultValues = New System.Windows.Forms.Button
        Me.bgw1 = New System.ComponentModel.BackgroundWorker
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.pbConvertFilesVELLELOR = New System.Windows.Forms.ProgressBar
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbNS_Instance
        '
        Me.cbNS_Instance.FormattingEnabled = True
        Me.cbNS_Instance.Location = New System.Drawing.Point(12, 82)
        Me.cbNS_Instance.Name = "cbNS_Instance"
        Me.cbNS_Instance.Size = New System.Drawing.Size(266, 21)
        Me.cbNS_Instance.TabIndex = 2
        '
        'StartMSSQL
        '
        Me.StartMSSQL.ServiceName = "MSSQLSERVER"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "SQL Instance:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.Controls.Add(Me.cbDatabase)
        Me.Panel1.Controls.Add(Me.txtDBName)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cbNS_Instance)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(308, 131)
        Me.Panel1.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Select SQL database path: "
        '
        'cbDatabase
        '
        Me.cbDatabase.FormattingEnabled = True
        Me.cbDatabase.Location = New System.Drawing.Point(12, 31)
        Me.cbDatabase.Name = "cbDatabase"
        Me.cbDatabase.Size = New System.Drawing.Size(266, 21)
        Me.cbDatabase.TabIndex = 10
        '
        'txtDBName
        '
        Me.txtDBName.Location = New System.Drawing.Point(12, 132)
        Me.txtDBName.Name = "txtDBName"
        Me.txtDBName.Pravo = True
        Me.txtDBName.Size = New System.Drawing.Size(266, 20)
        Me.txtDBName.TabIndex = 9
        Me.txtDBName.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Database name :"
        Me.Label3.Visible = False
        '
        'txtFolder
        '
        Me.txtFolder.Location = New System.Drawing.Point(12, 46)
        Me.txtFolder.Name = "txtFolder"
        Me.txtFolder.Size = New System.Drawing.Size(293, 20)
        Me.txtFolder.TabIndex = 14
        '
        'btnAttach
        '
        Me.btnAttach.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.btnAttach.Location = New System.Drawing.Point(197, 190)
        Me.btnAttach.Name = "btnAttach"
        Me.btnAttach.Size = New System.Drawing.Size(120, 23)
        Me.btnAttach.TabIndex = 15
        Me.btnAttach.Text = "Attach / Convert VELLELOR"
        Me.btnAttach.UseVisualStyleBackColor = False
        '
        'btnBrowse
        '
        Me.btnBrowse.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.btnBrowse.Location = New System.Drawing.Point(247, 160)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(73, 23)
        Me.btnBrowse.TabIndex = 16
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = False
        '
        'btnSetDefaultValues
        '
        Me.btnSetDefaultValues.Location = New System.Drawing.Point(12, 190)
        Me.btnSetDefaultValues.Name = "btnSetDefaultValues"
        Me.btnSetDefaultValues.Size = New System.Drawing.Size(120, 23)
        Me.btnSetDefaultValues.TabIndex = 18
        Me.btnSetDefaultValues.Text = "Set default Values"
        Me.btnSetDefaultValues.UseVisualStyleBackColor = True
        '
        'pbConvertFilesVELLELOR
        '
        Me.pbConvertFilesVELLELOR.Location = New System.Drawing.Point(12, 219)
        Me.pbConvertFilesVELLELOR.Name = "pbConvertFilesVELLELOR"
        Me.pbConvertFilesVELLELOR.Size = New System.Drawing.Size(308, 23)
        Me.pbConvertFilesVELLELOR.TabIndex = 19
        Me.pbConvertFilesVELLELOR.Visible = False
        '
        'Config_DB
        '
        Me.ClientSize = New System.Drawing.Size(323, 245)
        Me.Controls.Add(Me.pbConvertFilesVELLELOR)
        Me.Controls.Add(Me.btnSetDefaultValues)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.btnAttach)
        Me.Controls.Add(Me.txtFolder)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Config_DB"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Config_DB"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents cbNS_Instance As System.Windows.Forms.ComboBox
    Private WithEvents StartMSSQL As System.ServiceProcess.ServiceController
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents cbDatabase As System.Windows.Forms.ComboBox
    Private WithEvents txtDBName As VELLELOR.Controls.VELLELOR_TextBox
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents txtFolder As System.Windows.Forms.TextBox
    Private WithEvents btnAttach As System.Windows.Forms.Button
    Private WithEvents btnBrowse As System.Windows.Forms.Button
    Private WithEvents btnSetDefaultValues As System.Windows.Forms.Button
    Private WithEvents bgw1 As System.ComponentModel.BackgroundWorker
    Private WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Private WithEvents pbConvertFilesVELLELOR As System.Windows.Forms.ProgressBar
End Class
