<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDrzava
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDrzava))
        Me.lblID_Drzava = New System.Windows.Forms.Label
        Me.lblDrzava = New System.Windows.Forms.Label
        Me.lblDrzavaSkraceno = New System.Windows.Forms.Label
        Me.lblPozivniBroj = New System.Windows.Forms.Label
        Me.lblID_Grad = New System.Windows.Forms.Label
        Me.lblNazivGrada = New System.Windows.Forms.Label
        Me.lblGradPozivniBroj = New System.Windows.Forms.Label
        Me.VELLELOR_DatabaseDataSet = New VELLELOR.Data.VELLELOR_DatabaseDataSet
        Me.bsDrzava = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpDrzava = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDrzavaTableAdapter
        Me.navDrzava = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.navDrzavaCount = New System.Windows.Forms.ToolStripLabel
        Me.navDrzavaLabel = New System.Windows.Forms.ToolStripLabel
        Me.navDrzavaMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.navDrzavarMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.navDrzavaSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.navDrzavaPosition = New System.Windows.Forms.ToolStripTextBox
        Me.navDrzavaSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.navDrzavaMoveNext = New System.Windows.Forms.ToolStripButton
        Me.navDrzavaMoveLast = New System.Windows.Forms.ToolStripButton
        Me.navDrzavaSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.navDrzavaAddNew = New System.Windows.Forms.ToolStripButton
        Me.navDrzavaDelete = New System.Windows.Forms.ToolStripButton
        Me.txtID_Drzava = New System.Windows.Forms.TextBox
        Me.txtDrzava = New System.Windows.Forms.TextBox
        Me.txtDrzavaSkraceno = New System.Windows.Forms.TextBox
        Me.txtPozivniBroj = New System.Windows.Forms.TextBox
        Me.bsGrad = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.adpGrad = New VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblGradTableAdapter
        Me.txtID_Grad = New System.Windows.Forms.TextBox
        Me.txtNazivGrada = New System.Windows.Forms.TextBox
        Me.txtGradPozivniBroj = New System.Windows.Forms.TextBox
        Me.lbxDrzava = New System.Windows.Forms.ListBox
        Me.lbxGrad = New System.Windows.Forms.ListBox
        Me.navGrad = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.navGradCount = New System.Windows.Forms.ToolStripLabel
        Me.navGradLabel = New System.Windows.Forms.ToolStripLabel
        Me.navGradMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.navGradMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.navGradSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.navGradPosition = New System.Windows.Forms.ToolStripTextBox
        Me.navGradSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.navGradMoveNext = New System.Windows.Forms.ToolStripButton
        Me.navGradMoveLast = New System.Windows.Forms.ToolStripButton
        Me.navGradSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.navGradAddNew = New System.Windows.Forms.ToolStripButton
        Me.navGradDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PorukaToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlDrzava = New System.Windows.Forms.Panel
        Me.pnlGrad = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ErrorProviderDrzava = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDrzava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navDrzava, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navDrzava.SuspendLayout()
        CType(Me.bsGrad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navGrad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navGrad.SuspendLayout()
        Me.pnlDrzava.SuspendLayout()
        Me.pnlGrad.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ErrorProviderDrzava, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblID_Drzava
        '
        Me.lblID_Drzava.AutoSize = True
        Me.lblID_Drzava.Location = New System.Drawing.Point(165, 2)
        Me.lblID_Drzava.Name = "lblID_Drzava"
        Me.lblID_Drzava.Size = New System.Drawing.Size(18, 13)
        Me.lblID_Drzava.TabIndex = 1
        Me.lblID_Drzava.Text = "ID"
        '
        'lblDrzava
        '
        Me.lblDrzava.AutoSize = True
        Me.lblDrzava.Location = New System.Drawing.Point(165, 43)
        Me.lblDrzava.Name = "lblDrzava"
        Me.lblDrzava.Size = New System.Drawing.Size(48, 13)
        Me.lblDrzava.TabIndex = 3
        Me.lblDrzava.Text = "Drćčava"
        '
        'lblDrzavaSkraceno
        '
        Me.lblDrzavaSkraceno.AutoSize = True
        Me.lblDrzavaSkraceno.Location = New System.Drawing.Point(165, 85)
        Me.lblDrzavaSkraceno.Name = "lblDrzavaSkraceno"
        Me.lblDrzavaSkraceno.Size = New System.Drawing.Size(93, 13)
        Me.lblDrzavaSkraceno.TabIndex = 5
        Me.lblDrzavaSkraceno.Text = "Drzava Skraceno:"
        '
        'lblPozivniBroj
        '
        Me.lblPozivniBroj.AutoSize = True
        Me.lblPozivniBroj.Location = New System.Drawing.Point(165, 128)
        Me.lblPozivniBroj.Name = "lblPozivniBroj"
        Me.lblPozivniBroj.Size = New System.Drawing.Size(65, 13)
        Me.lblPozivniBroj.TabIndex = 7
        Me.lblPozivniBroj.Text = "Pozivni Broj:"
        '
        'lblID_Grad
        '
        Me.lblID_Grad.AutoSize = True
        Me.lblID_Grad.Location = New System.Drawing.Point(170, 9)
        Me.lblID_Grad.Name = "lblID_Grad"
        Me.lblID_Grad.Size = New System.Drawing.Size(18, 13)
        Me.lblID_Grad.TabIndex = 4
        Me.lblID_Grad.Text = "ID"
        '
        'lblNazivGrada
        '
        Me.lblNazivGrada.AutoSize = True
        Me.lblNazivGrada.BackColor = System.Drawing.Color.Transparent
        Me.lblNazivGrada.Location = New System.Drawing.Point(170, 51)
        Me.lblNazivGrada.Name = "lblNazivGrada"
        Me.lblNazivGrada.Size = New System.Drawing.Size(69, 13)
        Me.lblNazivGrada.TabIndex = 0
        Me.lblNazivGrada.Text = "Naziv Grada:"
        '
        'lblGradPozivniBroj
        '
        Me.lblGradPozivniBroj.AutoSize = True
        Me.lblGradPozivniBroj.Location = New System.Drawing.Point(170, 90)
        Me.lblGradPozivniBroj.Name = "lblGradPozivniBroj"
        Me.lblGradPozivniBroj.Size = New System.Drawing.Size(65, 13)
        Me.lblGradPozivniBroj.TabIndex = 2
        Me.lblGradPozivniBroj.Text = "Pozivni Broj:"
        '
        'VELLELOR_DatabaseDataSet
        '
        Me.VELLELOR_DatabaseDataSet.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.VELLELOR_DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsDrzava
        '
        Me.bsDrzava.DataMember = "tblDrzava"
        Me.bsDrzava.DataSource = Me.VELLELOR_DatabaseDataSet
        '
        'adpDrzava
        '
        Me.adpDrzava.ClearBeforeFill = True
        '
        'navDrzava
        '
        Me.navDrzava.AddNewItem = Nothing
        Me.navDrzava.AutoSize = False
        Me.navDrzava.BindingSource = Me.bsDrzava
        Me.navDrzava.CountItem = Me.navDrzavaCount
        Me.navDrzava.CountItemFormat = "/ {0}"
        Me.navDrzava.DeleteItem = Nothing
        Me.navDrzava.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navDrzava.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navDrzavaLabel, Me.navDrzavaMoveFirst, Me.navDrzavarMovePrevious, Me.navDrzavaSeparator, Me.navDrzavaPosition, Me.navDrzavaCount, Me.navDrzavaSeparator1, Me.navDrzavaMoveNext, Me.navDrzavaMoveLast, Me.navDrzavaSeparator2, Me.navDrzavaAddNew, Me.navDrzavaDelete})
        Me.navDrzava.Location = New System.Drawing.Point(10, 10)
        Me.navDrzava.MoveFirstItem = Me.navDrzavaMoveFirst
        Me.navDrzava.MoveLastItem = Me.navDrzavaMoveLast
        Me.navDrzava.MoveNextItem = Me.navDrzavaMoveNext
        Me.navDrzava.MovePreviousItem = Me.navDrzavarMovePrevious
        Me.navDrzava.Name = "navDrzava"
        Me.navDrzava.Padding = New System.Windows.Forms.Padding(4, 0, 1, 0)
        Me.navDrzava.PositionItem = Me.navDrzavaPosition
        Me.navDrzava.Size = New System.Drawing.Size(384, 32)
        Me.navDrzava.TabIndex = 0
        Me.navDrzava.Text = "BindingNavigator1"
        '
        'navDrzavaCount
        '
        Me.navDrzavaCount.Name = "navDrzavaCount"
        Me.navDrzavaCount.Size = New System.Drawing.Size(30, 29)
        Me.navDrzavaCount.Text = "/ {0}"
        Me.navDrzavaCount.ToolTipText = "Total number of items"
        '
        'navDrzavaLabel
        '
        Me.navDrzavaLabel.Name = "navDrzavaLabel"
        Me.navDrzavaLabel.Size = New System.Drawing.Size(80, 29)
        Me.navDrzavaLabel.Text = "ToolStripLabel1"
        '
        'navDrzavaMoveFirst
        '
        Me.navDrzavaMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navDrzavaMoveFirst.Image = CType(resources.GetObject("navDrzavaMoveFirst.Image"), System.Drawing.Image)
        Me.navDrzavaMoveFirst.Name = "navDrzavaMoveFirst"
        Me.navDrzavaMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navDrzavaMoveFirst.Size = New System.Drawing.Size(23, 29)
        Me.navDrzavaMoveFirst.Text = "Move first"
        '
        'navDrzavarMovePrevious
        '
        Me.navDrzavarMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navDrzavarMovePrevious.Image = CType(resources.GetObject("navDrzavarMovePrevious.Image"), System.Drawing.Image)
        Me.navDrzavarMovePrevious.Name = "navDrzavarMovePrevious"
        Me.navDrzavarMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navDrzavarMovePrevious.Size = New System.Drawing.Size(23, 29)
        Me.navDrzavarMovePrevious.Text = "Move previous"
        '
        'navDrzavaSeparator
        '
        Me.navDrzavaSeparator.Name = "navDrzavaSeparator"
        Me.navDrzavaSeparator.Size = New System.Drawing.Size(6, 32)
        '
        'navDrzavaPosition
        '
        Me.navDrzavaPosition.AccessibleName = "Position"
        Me.navDrzavaPosition.AutoSize = False
        Me.navDrzavaPosition.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.navDrzavaPosition.Name = "navDrzavaPosition"
        Me.navDrzavaPosition.Size = New System.Drawing.Size(50, 14)
        Me.navDrzavaPosition.Text = "0"
        Me.navDrzavaPosition.ToolTipText = "Current position"
        '
        'navDrzavaSeparator1
        '
        Me.navDrzavaSeparator1.Name = "navDrzavaSeparator1"
        Me.navDrzavaSeparator1.Size = New System.Drawing.Size(6, 32)
        '
        'navDrzavaMoveNext
        '
        Me.navDrzavaMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navDrzavaMoveNext.Image = CType(resources.GetObject("navDrzavaMoveNext.Image"), System.Drawing.Image)
        Me.navDrzavaMoveNext.Name = "navDrzavaMoveNext"
        Me.navDrzavaMoveNext.RightToLeftAutoMirrorImage = True
        Me.navDrzavaMoveNext.Size = New System.Drawing.Size(23, 29)
        Me.navDrzavaMoveNext.Text = "Move next"
        '
        'navDrzavaMoveLast
        '
        Me.navDrzavaMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navDrzavaMoveLast.Image = CType(resources.GetObject("navDrzavaMoveLast.Image"), System.Drawing.Image)
        Me.navDrzavaMoveLast.Name = "navDrzavaMoveLast"
        Me.navDrzavaMoveLast.RightToLeftAutoMirrorImage = True
        Me.navDrzavaMoveLast.Size = New System.Drawing.Size(23, 29)
        Me.navDrzavaMoveLast.Text = "Move last"
        '
        'navDrzavaSeparator2
        '
        Me.navDrzavaSeparator2.Name = "navDrzavaSeparator2"
        Me.navDrzavaSeparator2.Size = New System.Drawing.Size(6, 32)
        '
        'navDrzavaAddNew
        '
        Me.navDrzavaAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navDrzavaAddNew.Image = CType(resources.GetObject("navDrzavaAddNew.Image"), System.Drawing.Image)
        Me.navDrzavaAddNew.Name = "navDrzavaAddNew"
        Me.navDrzavaAddNew.RightToLeftAutoMirrorImage = True
        Me.navDrzavaAddNew.Size = New System.Drawing.Size(23, 29)
        Me.navDrzavaAddNew.Text = "Add new"
        '
        'navDrzavaDelete
        '
        Me.navDrzavaDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navDrzavaDelete.Image = CType(resources.GetObject("navDrzavaDelete.Image"), System.Drawing.Image)
        Me.navDrzavaDelete.Name = "navDrzavaDelete"
        Me.navDrzavaDelete.RightToLeftAutoMirrorImage = True
        Me.navDrzavaDelete.Size = New System.Drawing.Size(23, 29)
        Me.navDrzavaDelete.Text = "Delete"
        '
        'txtID_Drzava
        '
        Me.txtID_Drzava.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsDrzava, "ID_Drzava", True))
        Me.txtID_Drzava.Location = New System.Drawing.Point(168, 18)
        Me.txtID_Drzava.Name = "txtID_Drzava"
        Me.txtID_Drzava.ReadOnly = True
        Me.txtID_Drzava.Size = New System.Drawing.Size(52, 20)
        Me.txtID_Drzava.TabIndex = 2
        Me.txtID_Drzava.TabStop = False
        '
        'txtDrzava
        '
        Me.txtDrzava.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtDrzava.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtDrzava.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsDrzava, "Drzava", True))
        Me.ErrorProviderDrzava.SetIconAlignment(Me.txtDrzava, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.txtDrzava.Location = New System.Drawing.Point(168, 59)
        Me.txtDrzava.MaxLength = 100
        Me.txtDrzava.Name = "txtDrzava"
        Me.txtDrzava.Size = New System.Drawing.Size(209, 20)
        Me.txtDrzava.TabIndex = 4
        '
        'txtDrzavaSkraceno
        '
        Me.txtDrzavaSkraceno.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtDrzavaSkraceno.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtDrzavaSkraceno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsDrzava, "DrzavaSkraceno", True))
        Me.txtDrzavaSkraceno.Location = New System.Drawing.Point(168, 101)
        Me.txtDrzavaSkraceno.MaxLength = 3
        Me.txtDrzavaSkraceno.Name = "txtDrzavaSkraceno"
        Me.txtDrzavaSkraceno.Size = New System.Drawing.Size(100, 20)
        Me.txtDrzavaSkraceno.TabIndex = 6
        '
        'txtPozivniBroj
        '
        Me.txtPozivniBroj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsDrzava, "PozivniBroj", True))
        Me.txtPozivniBroj.Location = New System.Drawing.Point(168, 144)
        Me.txtPozivniBroj.MaxLength = 4
        Me.txtPozivniBroj.Name = "txtPozivniBroj"
        Me.txtPozivniBroj.Size = New System.Drawing.Size(100, 20)
        Me.txtPozivniBroj.TabIndex = 8
        '
        'bsGrad
        '
        Me.bsGrad.DataSource = Me.BindingSource1
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.bsDrzava
        '
        'adpGrad
        '
        Me.adpGrad.ClearBeforeFill = True
        '
        'txtID_Grad
        '
        Me.txtID_Grad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsGrad, "ID_Grad", True))
        Me.txtID_Grad.Location = New System.Drawing.Point(173, 24)
        Me.txtID_Grad.Name = "txtID_Grad"
        Me.txtID_Grad.ReadOnly = True
        Me.txtID_Grad.Size = New System.Drawing.Size(71, 20)
        Me.txtID_Grad.TabIndex = 5
        Me.txtID_Grad.TabStop = False
        '
        'txtNazivGrada
        '
        Me.txtNazivGrada.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtNazivGrada.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNazivGrada.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsGrad, "NazivGrada", True))
        Me.ErrorProviderDrzava.SetIconAlignment(Me.txtNazivGrada, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.txtNazivGrada.Location = New System.Drawing.Point(173, 67)
        Me.txtNazivGrada.MaxLength = 100
        Me.txtNazivGrada.Name = "txtNazivGrada"
        Me.txtNazivGrada.Size = New System.Drawing.Size(206, 20)
        Me.txtNazivGrada.TabIndex = 1
        '
        'txtGradPozivniBroj
        '
        Me.txtGradPozivniBroj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsGrad, "PozivniBroj", True))
        Me.txtGradPozivniBroj.Location = New System.Drawing.Point(173, 106)
        Me.txtGradPozivniBroj.MaxLength = 5
        Me.txtGradPozivniBroj.Name = "txtGradPozivniBroj"
        Me.txtGradPozivniBroj.Size = New System.Drawing.Size(100, 20)
        Me.txtGradPozivniBroj.TabIndex = 3
        '
        'lbxDrzava
        '
        Me.lbxDrzava.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsDrzava, "ID_Drzava", True))
        Me.lbxDrzava.DataSource = Me.bsDrzava
        Me.lbxDrzava.DisplayMember = "Drzava"
        Me.lbxDrzava.FormattingEnabled = True
        Me.lbxDrzava.Location = New System.Drawing.Point(8, 6)
        Me.lbxDrzava.Name = "lbxDrzava"
        Me.lbxDrzava.Size = New System.Drawing.Size(135, 160)
        Me.lbxDrzava.TabIndex = 17
        Me.lbxDrzava.TabStop = False
        Me.lbxDrzava.ValueMember = "ID_Drzava"
        '
        'lbxGrad
        '
        Me.lbxGrad.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsGrad, "ID_Grad", True))
        Me.lbxGrad.DataSource = Me.bsGrad
        Me.lbxGrad.DisplayMember = "NazivGrada"
        Me.lbxGrad.FormattingEnabled = True
        Me.lbxGrad.Location = New System.Drawing.Point(4, 0)
        Me.lbxGrad.Name = "lbxGrad"
        Me.lbxGrad.Size = New System.Drawing.Size(135, 121)
        Me.lbxGrad.TabIndex = 6
        Me.lbxGrad.TabStop = False
        Me.lbxGrad.ValueMember = "ID_Grad"
        '
        'navGrad
        '
        Me.navGrad.AddNewItem = Nothing
        Me.navGrad.AutoSize = False
        Me.navGrad.BindingSource = Me.bsGrad
        Me.navGrad.CountItem = Me.navGradCount
        Me.navGrad.CountItemFormat = "/ {0}"
        Me.navGrad.DeleteItem = Nothing
        Me.navGrad.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navGrad.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.navGradLabel, Me.navGradMoveFirst, Me.navGradMovePrevious, Me.navGradSeparator3, Me.navGradPosition, Me.navGradCount, Me.navGradSeparator4, Me.navGradMoveNext, Me.navGradMoveLast, Me.navGradSeparator5, Me.navGradAddNew, Me.navGradDelete})
        Me.navGrad.Location = New System.Drawing.Point(5, 5)
        Me.navGrad.MoveFirstItem = Me.navGradMoveFirst
        Me.navGrad.MoveLastItem = Me.navGradMoveLast
        Me.navGrad.MoveNextItem = Me.navGradMoveNext
        Me.navGrad.MovePreviousItem = Me.navGradMovePrevious
        Me.navGrad.Name = "navGrad"
        Me.navGrad.Padding = New System.Windows.Forms.Padding(4, 0, 1, 0)
        Me.navGrad.PositionItem = Me.navGradPosition
        Me.navGrad.Size = New System.Drawing.Size(394, 32)
        Me.navGrad.Stretch = True
        Me.navGrad.TabIndex = 0
        '
        'navGradCount
        '
        Me.navGradCount.Name = "navGradCount"
        Me.navGradCount.Size = New System.Drawing.Size(30, 29)
        Me.navGradCount.Text = "/ {0}"
        Me.navGradCount.ToolTipText = "Total number of items"
        '
        'navGradLabel
        '
        Me.navGradLabel.Name = "navGradLabel"
        Me.navGradLabel.Size = New System.Drawing.Size(80, 29)
        Me.navGradLabel.Text = "ToolStripLabel1"
        '
        'navGradMoveFirst
        '
        Me.navGradMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navGradMoveFirst.Image = CType(resources.GetObject("navGradMoveFirst.Image"), System.Drawing.Image)
        Me.navGradMoveFirst.Name = "navGradMoveFirst"
        Me.navGradMoveFirst.RightToLeftAutoMirrorImage = True
        Me.navGradMoveFirst.Size = New System.Drawing.Size(23, 29)
        Me.navGradMoveFirst.Text = "Move first"
        '
        'navGradMovePrevious
        '
        Me.navGradMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navGradMovePrevious.Image = CType(resources.GetObject("navGradMovePrevious.Image"), System.Drawing.Image)
        Me.navGradMovePrevious.Name = "navGradMovePrevious"
        Me.navGradMovePrevious.RightToLeftAutoMirrorImage = True
        Me.navGradMovePrevious.Size = New System.Drawing.Size(23, 29)
        Me.navGradMovePrevious.Text = "Move previous"
        '
        'navGradSeparator3
        '
        Me.navGradSeparator3.Name = "navGradSeparator3"
        Me.navGradSeparator3.Size = New System.Drawing.Size(6, 32)
        '
        'navGradPosition
        '
        Me.navGradPosition.AccessibleName = "Position"
        Me.navGradPosition.AutoSize = False
        Me.navGradPosition.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.navGradPosition.Name = "navGradPosition"
        Me.navGradPosition.Size = New System.Drawing.Size(50, 14)
        Me.navGradPosition.Text = "0"
        Me.navGradPosition.ToolTipText = "Current position"
        '
        'navGradSeparator4
        '
        Me.navGradSeparator4.Name = "navGradSeparator4"
        Me.navGradSeparator4.Size = New System.Drawing.Size(6, 32)
        '
        'navGradMoveNext
        '
        Me.navGradMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navGradMoveNext.Image = CType(resources.GetObject("navGradMoveNext.Image"), System.Drawing.Image)
        Me.navGradMoveNext.Name = "navGradMoveNext"
        Me.navGradMoveNext.RightToLeftAutoMirrorImage = True
        Me.navGradMoveNext.Size = New System.Drawing.Size(23, 29)
        Me.navGradMoveNext.Text = "Move next"
        '
        'navGradMoveLast
        '
        Me.navGradMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navGradMoveLast.Image = CType(resources.GetObject("navGradMoveLast.Image"), System.Drawing.Image)
        Me.navGradMoveLast.Name = "navGradMoveLast"
        Me.navGradMoveLast.RightToLeftAutoMirrorImage = True
        Me.navGradMoveLast.Size = New System.Drawing.Size(23, 29)
        Me.navGradMoveLast.Text = "Move last"
        '
        'navGradSeparator5
        '
        Me.navGradSeparator5.Name = "navGradSeparator5"
        Me.navGradSeparator5.Size = New System.Drawing.Size(6, 32)
        '
        'navGradAddNew
        '
        Me.navGradAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navGradAddNew.Image = CType(resources.GetObject("navGradAddNew.Image"), System.Drawing.Image)
        Me.navGradAddNew.Name = "navGradAddNew"
        Me.navGradAddNew.RightToLeftAutoMirrorImage = True
        Me.navGradAddNew.Size = New System.Drawing.Size(23, 29)
        Me.navGradAddNew.Text = "Add new"
        '
        'navGradDelete
        '
        Me.navGradDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.navGradDelete.Image = CType(resources.GetObject("navGradDelete.Image"), System.Drawing.Image)
        Me.navGradDelete.Name = "navGradDelete"
        Me.navGradDelete.RightToLeftAutoMirrorImage = True
        Me.navGradDelete.Size = New System.Drawing.Size(23, 29)
        Me.navGradDelete.Text = "Delete"
        '
        'pnlDrzava
        '
        Me.pnlDrzava.Controls.Add(Me.lbxDrzava)
        Me.pnlDrzava.Controls.Add(Me.txtPozivniBroj)
        Me.pnlDrzava.Controls.Add(Me.lblPozivniBroj)
        Me.pnlDrzava.Controls.Add(Me.txtDrzavaSkraceno)
        Me.pnlDrzava.Controls.Add(Me.lblID_Drzava)
        Me.pnlDrzava.Controls.Add(Me.lblDrzavaSkraceno)
        Me.pnlDrzava.Controls.Add(Me.txtID_Drzava)
        Me.pnlDrzava.Controls.Add(Me.txtDrzava)
        Me.pnlDrzava.Controls.Add(Me.lblDrzava)
        Me.pnlDrzava.Location = New System.Drawing.Point(0, 40)
        Me.pnlDrzava.Name = "pnlDrzava"
        Me.pnlDrzava.Size = New System.Drawing.Size(386, 166)
        Me.pnlDrzava.TabIndex = 20
        '
        'pnlGrad
        '
        Me.pnlGrad.Controls.Add(Me.lbxGrad)
        Me.pnlGrad.Controls.Add(Me.txtID_Grad)
        Me.pnlGrad.Controls.Add(Me.lblNazivGrada)
        Me.pnlGrad.Controls.Add(Me.txtGradPozivniBroj)
        Me.pnlGrad.Controls.Add(Me.txtNazivGrada)
        Me.pnlGrad.Controls.Add(Me.lblID_Grad)
        Me.pnlGrad.Controls.Add(Me.lblGradPozivniBroj)
        Me.pnlGrad.Location = New System.Drawing.Point(3, 40)
        Me.pnlGrad.Name = "pnlGrad"
        Me.pnlGrad.Size = New System.Drawing.Size(390, 130)
        Me.pnlGrad.TabIndex = 18
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pnlGrad)
        Me.Panel1.Controls.Add(Me.navGrad)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 252)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(404, 184)
        Me.Panel1.TabIndex = 53
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.navDrzava)
        Me.Panel2.Controls.Add(Me.pnlDrzava)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(404, 215)
        Me.Panel2.TabIndex = 54
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton2, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(1, 1)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ToolStrip1.Size = New System.Drawing.Size(404, 36)
        Me.ToolStrip1.TabIndex = 56
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 27)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 30)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 27)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.LinkColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(103, 27)
        Me.ToolStripLabel1.Tag = "s"
        Me.ToolStripLabel1.Text = "ToolStripLabel1"
        '
        'ErrorProviderDrzava
        '
        Me.ErrorProviderDrzava.ContainerControl = Me
        '
        'frmDrzava
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(406, 434)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(406, 100)
        Me.Name = "frmDrzava"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDrzava"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        CType(Me.VELLELOR_DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDrzava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navDrzava, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navDrzava.ResumeLayout(False)
        Me.navDrzava.PerformLayout()
        CType(Me.bsGrad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navGrad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navGrad.ResumeLayout(False)
        Me.navGrad.PerformLayout()
        Me.pnlDrzava.ResumeLayout(False)
        Me.pnlDrzava.PerformLayout()
        Me.pnlGrad.ResumeLayout(False)
        Me.pnlGrad.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ErrorProviderDrzava, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource makes its list only at EndInit, and a sort given before that throws.
        Me.bsDrzava.Sort = "Drzava"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VELLELOR_DatabaseDataSet As VELLELOR.Data.VELLELOR_DatabaseDataSet
    Friend WithEvents bsDrzava As System.Windows.Forms.BindingSource
    Friend WithEvents adpDrzava As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblDrzavaTableAdapter
    Friend WithEvents navDrzava As System.Windows.Forms.BindingNavigator
    Friend WithEvents navDrzavaAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents navDrzavaCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navDrzavaDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents navDrzavaMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents navDrzavarMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents navDrzavaSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navDrzavaPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents navDrzavaSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navDrzavaMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents navDrzavaMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents navDrzavaSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtID_Drzava As System.Windows.Forms.TextBox
    Friend WithEvents txtDrzava As System.Windows.Forms.TextBox
    Friend WithEvents txtDrzavaSkraceno As System.Windows.Forms.TextBox
    Friend WithEvents txtPozivniBroj As System.Windows.Forms.TextBox
    Friend WithEvents bsGrad As System.Windows.Forms.BindingSource
    Friend WithEvents adpGrad As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblGradTableAdapter
    Friend WithEvents txtID_Grad As System.Windows.Forms.TextBox
    Friend WithEvents txtNazivGrada As System.Windows.Forms.TextBox
    Friend WithEvents txtGradPozivniBroj As System.Windows.Forms.TextBox
    Friend WithEvents lbxDrzava As System.Windows.Forms.ListBox
    Friend WithEvents navGrad As System.Windows.Forms.BindingNavigator
    Friend WithEvents navGradAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents navGradCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navGradDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents navGradMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents navGradMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents navGradSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navGradPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents navGradSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navGradMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents navGradMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents navGradSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lbxGrad As System.Windows.Forms.ListBox
    Friend WithEvents lblID_Drzava As System.Windows.Forms.Label
    Friend WithEvents lblDrzava As System.Windows.Forms.Label
    Friend WithEvents lblDrzavaSkraceno As System.Windows.Forms.Label
    Friend WithEvents lblPozivniBroj As System.Windows.Forms.Label
    Friend WithEvents lblID_Grad As System.Windows.Forms.Label
    Friend WithEvents lblNazivGrada As System.Windows.Forms.Label
    Friend WithEvents lblGradPozivniBroj As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PorukaToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents pnlDrzava As System.Windows.Forms.Panel
    Friend WithEvents pnlGrad As System.Windows.Forms.Panel
    Friend WithEvents navDrzavaLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navGradLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ErrorProviderDrzava As System.Windows.Forms.ErrorProvider
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
End Class
