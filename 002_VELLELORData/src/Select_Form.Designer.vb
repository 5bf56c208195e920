<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Select_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Select_Form))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataSet_GLOBAL = New System.Data.DataSet
        Me.DTsifraForm = New System.Data.DataTable
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DTpodSifraForm = New System.Data.DataTable
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DTsifraDOK = New System.Data.DataTable
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DTsifraKomitente = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DTpodacid = New System.Data.DataTable
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DTpotsifra = New System.Data.DataTable
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.txtId = New System.Windows.Forms.TextBox
        Me.txtSifra = New System.Windows.Forms.TextBox
        Me.txtNaziv = New System.Windows.Forms.TextBox
        Me.lblSif = New System.Windows.Forms.Label
        Me.lblNaz = New System.Windows.Forms.Label
        Me.PODACI = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataSet_GLOBAL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTsifraForm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTpodSifraForm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTsifraDOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTsifraKomitente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTpodacid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTpotsifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PODACI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet_GLOBAL
        '
        Me.DataSet_GLOBAL.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DataSet_GLOBAL.Tables.AddRange(New System.Data.DataTable() {Me.DTsifraForm, Me.DTpodSifraForm, Me.DTsifraDOK, Me.DTsifraKomitente, Me.DTpodacid, Me.DTpotsifra})
        '
        'DTsifraForm
        '
        Me.DTsifraForm.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2, Me.DataColumn3, Me.DataColumn4})
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "id"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "sifra"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "naziv"
        '
        'DTpodSifraForm
        '
        Me.DTpodSifraForm.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5, Me.DataColumn6, Me.DataColumn8, Me.DataColumn9})
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Naziv"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "Sifra"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "Default"
        Me.DataColumn8.DataType = GetType(Boolean)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "Slot"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DTsifraDOK
        '
        Me.DTsifraDOK.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn7, Me.DataColumn10})
        Me.DTsifraDOK.TableName = "Table1"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "Column1"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "Column2"
        '
        'DTsifraKomitente
        '
        Me.DTsifraKomitente.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15})
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ID"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "SIFRA"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "FIRSTNAME"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "LASTNAME"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "COMPANY"
        Me.DataColumn14.DataType = GetType(Boolean)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PARTHER"
        '
        'DTpodacid
        '
        Me.DTpodacid.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn16, Me.DataColumn17})
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "id"
        Me.DataColumn16.DataType = GetType(Integer)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "naziv"
        '
        'DTpotsifra
        '
        Me.DTpotsifra.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn18, Me.DataColumn19})
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "naziv"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "sifra"
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(1044, 3)
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New System.Drawing.Size(2, 20)
        Me.txtId.TabIndex = 0
        Me.txtId.Visible = False
        '
        'txtSifra
        '
        Me.txtSifra.Location = New System.Drawing.Point(7, 37)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Size = New System.Drawing.Size(112, 20)
        Me.txtSifra.TabIndex = 17
        '
        'txtNaziv
        '
        Me.txtNaziv.Location = New System.Drawing.Point(7, 76)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Size = New System.Drawing.Size(255, 20)
        Me.txtNaziv.TabIndex = 16
        '
        'lblSif
        '
        Me.lblSif.AutoSize = True
        Me.lblSif.Location = New System.Drawing.Point(4, 21)
        Me.lblSif.Name = "lblSif"
        Me.lblSif.Size = New System.Drawing.Size(28, 13)
        Me.lblSif.TabIndex = 19
        Me.lblSif.Text = "Šifra"
        '
        'lblNaz
        '
        Me.lblNaz.AutoSize = True
        Me.lblNaz.Location = New System.Drawing.Point(5, 60)
        Me.lblNaz.Name = "lblNaz"
        Me.lblNaz.Size = New System.Drawing.Size(35, 13)
        Me.lblNaz.TabIndex = 18
        Me.lblNaz.Text = "Naziv"
        '
        'PODACI
        '
        Me.PODACI.AllowUserToAddRows = False
        Me.PODACI.AllowUserToDeleteRows = False
        Me.PODACI.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.True
        Me.PODACI.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PODACI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.PODACI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PODACI.Location = New System.Drawing.Point(0, 0)
        Me.PODACI.MultiSelect = False
        Me.PODACI.Name = "PODACI"
        Me.PODACI.ReadOnly = True
        Me.PODACI.RowHeadersVisible = False
        Me.PODACI.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PODACI.Size = New System.Drawing.Size(275, 430)
        Me.PODACI.TabIndex = 20
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SIFRA"
        Me.DataGridViewTextBoxColumn2.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "ŠIFRA"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NAZIV"
        Me.DataGridViewTextBoxColumn3.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "NAZIV"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Select_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(275, 430)
        Me.Controls.Add(Me.PODACI)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.txtNaziv)
        Me.Controls.Add(Me.lblSif)
        Me.Controls.Add(Me.lblNaz)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Select_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select"
        CType(Me.DataSet_GLOBAL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTsifraForm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTpodSifraForm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTsifraDOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTsifraKomitente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTpodacid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTpotsifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PODACI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents txtSifra As System.Windows.Forms.TextBox
    Friend WithEvents txtNaziv As System.Windows.Forms.TextBox
    Friend WithEvents lblSif As System.Windows.Forms.Label
    Friend WithEvents lblNaz As System.Windows.Forms.Label
    Friend WithEvents PODACI As System.Windows.Forms.DataGridView
    Private WithEvents DataSet_GLOBAL As System.Data.DataSet
    Private WithEvents DTsifraForm As System.Data.DataTable
    Private WithEvents DataColumn2 As System.Data.DataColumn
    Private WithEvents DataColumn3 As System.Data.DataColumn
    Private WithEvents DTsifraDOK As System.Data.DataTable
    Private WithEvents DataColumn7 As System.Data.DataColumn
    Private WithEvents DataColumn10 As System.Data.DataColumn
    Private WithEvents DataColumn1 As System.Data.DataColumn
    Private WithEvents DTsifraKomitente As System.Data.DataTable
    Private WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents DTpodacid As System.Data.DataTable
    Private WithEvents DataColumn16 As System.Data.DataColumn
    Private WithEvents DataColumn17 As System.Data.DataColumn
    Private WithEvents DataColumn11 As System.Data.DataColumn
    Private WithEvents DataColumn12 As System.Data.DataColumn
    Private WithEvents DataColumn13 As System.Data.DataColumn
    Private WithEvents DataColumn14 As System.Data.DataColumn
    Private WithEvents DataColumn15 As System.Data.DataColumn
    Private WithEvents DataColumn4 As System.Data.DataColumn
    Private WithEvents DTpodSifraForm As System.Data.DataTable
    Private WithEvents DataColumn5 As System.Data.DataColumn
    Private WithEvents DataColumn6 As System.Data.DataColumn
    Private WithEvents DataColumn8 As System.Data.DataColumn
    Private WithEvents DataColumn9 As System.Data.DataColumn
    Private WithEvents DTpotsifra As System.Data.DataTable
    Private WithEvents DataColumn18 As System.Data.DataColumn
    Private WithEvents DataColumn19 As System.Data.DataColumn
End Class
