<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reports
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reports))
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.VelleLor_DatabaseDataSet1 = New VELLELOR.Data.VELLELOR_DatabaseDataSet()
        Me.ViewAdresarPartneraTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewAdresarPartneraTableAdapter()
        Me.ViewKontaktiUperiodu1TableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktiUperiodu1TableAdapter()
        Me.ViewNeobavljeniKontakti1TableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewNeobavljeniKontakti1TableAdapter()
        Me.ViewAdresarKontakOsobePartnerTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewAdresarKontakOsobePartnerTableAdapter()
        Me.TblVELLELOROsnovnoTableAdapter2 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewPopisKontakata3GlavniTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewPopisKontakata3GlavniTableAdapter()
        Me.ViewPopisKontakata3BiljeskeTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewPopisKontakata3BiljeskeTableAdapter()
        Me.adresarPartneraReport11 = New VELLELOR.Data.AdresarPartneraReport1()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnExport = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.btnFirst = New System.Windows.Forms.ToolStripButton()
        Me.btnPrevious = New System.Windows.Forms.ToolStripButton()
        Me.txtPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.lblCount = New System.Windows.Forms.ToolStripLabel()
        Me.btnNext = New System.Windows.Forms.ToolStripButton()
        Me.btnLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtSearch = New System.Windows.Forms.ToolStripTextBox()
        Me.btnSearch = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cbxZoom = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPreviousBlok = New System.Windows.Forms.ToolStripButton()
        Me.lblBlok = New System.Windows.Forms.ToolStripLabel()
        Me.btnNextBlok = New System.Windows.Forms.ToolStripButton()
        Me.ViewKontaktiTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktiTableAdapter()
        Me.TbkBiljeskeKontaktiTableAdapter1 = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tbkBiljeskeKontaktiTableAdapter()
        CType(Me.VelleLor_DatabaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.DisplayToolbar = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(635, 506)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'VelleLor_DatabaseDataSet1
        '
        Me.VelleLor_DatabaseDataSet1.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VelleLor_DatabaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewAdresarPartneraTableAdapter1
        '
        Me.ViewAdresarPartneraTableAdapter1.ClearBeforeFill = True
        '
        'ViewKontaktiUperiodu1TableAdapter1
        '
        Me.ViewKontaktiUperiodu1TableAdapter1.ClearBeforeFill = True
        '
        'ViewNeobavljeniKontakti1TableAdapter1
        '
        Me.ViewNeobavljeniKontakti1TableAdapter1.ClearBeforeFill = True
        '
        'ViewAdresarKontakOsobePartnerTableAdapter1
        '
        Me.ViewAdresarKontakOsobePartnerTableAdapter1.ClearBeforeFill = True
        '
        'TblVELLELOROsnovnoTableAdapter2
        '
        Me.TblVELLELOROsnovnoTableAdapter2.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "tblDrzava"
        Me.BindingSource1.DataSource = Me.VelleLor_DatabaseDataSet1
        '
        'ViewPopisKontakata3GlavniTableAdapter1
        '
        Me.ViewPopisKontakata3GlavniTableAdapter1.ClearBeforeFill = True
        '
        'ViewPopisKontakata3BiljeskeTableAdapter1
        '
        Me.ViewPopisKontakata3BiljeskeTableAdapter1.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExport, Me.btnPrint, Me.btnRefresh, Me.btnFirst, Me.btnPrevious, Me.txtPosition, Me.lblCount, Me.btnNext, Me.btnLast, Me.ToolStripButton8, Me.txtSearch, Me.btnSearch, Me.ToolStripSeparator2, Me.cbxZoom, Me.ToolStripSeparator1, Me.btnPreviousBlok, Me.lblBlok, Me.btnNextBlok})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(635, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnExport
        '
        Me.btnExport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExport.Image = CType(resources.GetObject("btnExport.Image"), System.Drawing.Image)
        Me.btnExport.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(23, 22)
        Me.btnExport.Text = "ToolStripButton1"
        Me.btnExport.ToolTipText = "Export report"
        '
        'btnPrint
        '
        Me.btnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(23, 22)
        Me.btnPrint.Text = "ToolStripButton2"
        Me.btnPrint.ToolTipText = "Print report"
        '
        'btnRefresh
        '
        Me.btnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(23, 22)
        Me.btnRefresh.Text = "ToolStripButton3"
        Me.btnRefresh.ToolTipText = "Refresh report"
        '
        'btnFirst
        '
        Me.btnFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFirst.Image = My.Resources.Resources.MoveFirst
        Me.btnFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(23, 22)
        Me.btnFirst.Text = "ToolStripButton4"
        Me.btnFirst.ToolTipText = "First page"
        '
        'btnPrevious
        '
        Me.btnPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrevious.Image = My.Resources.Resources.MovePrevious
        Me.btnPrevious.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(23, 22)
        Me.btnPrevious.Text = "ToolStripButton5"
        Me.btnPrevious.ToolTipText = "Previous page"
        '
        'txtPosition
        '
        Me.txtPosition.AutoSize = False
        Me.txtPosition.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPosition.MaxLength = 5
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Size = New System.Drawing.Size(40, 21)
        Me.txtPosition.Text = "0"
        Me.txtPosition.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPosition.ToolTipText = "Page number"
        '
        'lblCount
        '
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(17, 22)
        Me.lblCount.Text = "/0"
        '
        'btnNext
        '
        Me.btnNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNext.Image = My.Resources.Resources.MoveNext
        Me.btnNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(23, 22)
        Me.btnNext.Text = "ToolStripButton6"
        Me.btnNext.ToolTipText = "Next page"
        '
        'btnLast
        '
        Me.btnLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLast.Image = My.Resources.Resources.MoveLast
        Me.btnLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(23, 22)
        Me.btnLast.Text = "ToolStripButton7"
        Me.btnLast.ToolTipText = "Last page"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(6, 25)
        '
        'txtSearch
        '
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(100, 25)
        Me.txtSearch.ToolTipText = "Find String"
        '
        'btnSearch
        '
        Me.btnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(23, 22)
        Me.btnSearch.Text = "ToolStripButton9"
        Me.btnSearch.ToolTipText = "Find String"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'cbxZoom
        '
        Me.cbxZoom.Items.AddRange(New Object() {"400%", "200%", "100%", "50%", "25%", "Fit to screen"})
        Me.cbxZoom.Name = "cbxZoom"
        Me.cbxZoom.Size = New System.Drawing.Size(75, 25)
        Me.cbxZoom.ToolTipText = "Zoom factor"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnPreviousBlok
        '
        Me.btnPreviousBlok.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviousBlok.Image = My.Resources.Resources.MovePrevious
        Me.btnPreviousBlok.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPreviousBlok.Name = "btnPreviousBlok"
        Me.btnPreviousBlok.Size = New System.Drawing.Size(23, 22)
        Me.btnPreviousBlok.Text = "ToolStripButton10"
        '
        'lblBlok
        '
        Me.lblBlok.Name = "lblBlok"
        Me.lblBlok.Size = New System.Drawing.Size(36, 22)
        Me.lblBlok.Text = "lblBlok"
        '
        'btnNextBlok
        '
        Me.btnNextBlok.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNextBlok.Image = My.Resources.Resources.MoveNext
        Me.btnNextBlok.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNextBlok.Name = "btnNextBlok"
        Me.btnNextBlok.Size = New System.Drawing.Size(23, 22)
        Me.btnNextBlok.Text = "ToolStripButton11"
        '
        'ViewKontaktiTableAdapter1
        '
        Me.ViewKontaktiTableAdapter1.ClearBeforeFill = True
        '
        'TbkBiljeskeKontaktiTableAdapter1
        '
        Me.TbkBiljeskeKontaktiTableAdapter1.ClearBeforeFill = True
        '
        'Reports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 506)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.KeyPreview = True
        Me.Name = "Reports"
        Me.Text = "Reports"
        CType(Me.VelleLor_DatabaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents adresarPartneraReport11 As AdresarPartneraReport1
    Private WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Private WithEvents VelleLor_DatabaseDataSet1 As VELLELOR_DatabaseDataSet
    Private WithEvents ViewAdresarPartneraTableAdapter1 As VELLELOR_DatabaseDataSetTableAdapters.viewAdresarPartneraTableAdapter
    Private WithEvents ViewKontaktiUperiodu1TableAdapter1 As VELLELOR_DatabaseDataSetTableAdapters.viewKontaktiUperiodu1TableAdapter
    Private WithEvents ViewNeobavljeniKontakti1TableAdapter1 As VELLELOR_DatabaseDataSetTableAdapters.viewNeobavljeniKontakti1TableAdapter
    Private WithEvents ViewAdresarKontakOsobePartnerTableAdapter1 As VELLELOR_DatabaseDataSetTableAdapters.viewAdresarKontakOsobePartnerTableAdapter
    Private WithEvents TblVELLELOROsnovnoTableAdapter2 As VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
    Private WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Private WithEvents ViewPopisKontakata3GlavniTableAdapter1 As VELLELOR_DatabaseDataSetTableAdapters.viewPopisKontakata3GlavniTableAdapter
    Private WithEvents ViewPopisKontakata3BiljeskeTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewPopisKontakata3BiljeskeTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents cbxZoom As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPreviousBlok As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblBlok As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnNextBlok As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewKontaktiTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktiTableAdapter
    Friend WithEvents TbkBiljeskeKontaktiTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tbkBiljeskeKontaktiTableAdapter
    Friend WithEvents lblCount As System.Windows.Forms.ToolStripLabel
End Class
