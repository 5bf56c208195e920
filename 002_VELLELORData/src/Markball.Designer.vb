<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Markball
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txtSifra = New System.Windows.Forms.TextBox
        Me.txtNaziv = New System.Windows.Forms.TextBox
        Me.lblSif = New System.Windows.Forms.Label
        Me.lblNaz = New System.Windows.Forms.Label
        Me.dataMark = New System.Windows.Forms.DataGridView
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SIFRA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NAZIV = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dataMark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSifra
        '
        Me.txtSifra.Location = New System.Drawing.Point(10, 35)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Size = New System.Drawing.Size(157, 20)
        Me.txtSifra.TabIndex = 17
        '
        'txtNaziv
        '
        Me.txtNaziv.Location = New System.Drawing.Point(4, 73)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Size = New System.Drawing.Size(171, 20)
        Me.txtNaziv.TabIndex = 16
        '
        'lblSif
        '
        Me.lblSif.AutoSize = True
        Me.lblSif.Location = New System.Drawing.Point(12, 20)
        Me.lblSif.Name = "lblSif"
        Me.lblSif.Size = New System.Drawing.Size(28, 13)
        Me.lblSif.TabIndex = 19
        Me.lblSif.Text = "Šifra"
        '
        'lblNaz
        '
        Me.lblNaz.AutoSize = True
        Me.lblNaz.Location = New System.Drawing.Point(3, 57)
        Me.lblNaz.Name = "lblNaz"
        Me.lblNaz.Size = New System.Drawing.Size(35, 13)
        Me.lblNaz.TabIndex = 18
        Me.lblNaz.Text = "Naziv"
        '
        'dataMark
        '
        Me.dataMark.AllowUserToAddRows = False
        Me.dataMark.AllowUserToDeleteRows = False
        Me.dataMark.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.True
        Me.dataMark.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dataMark.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id, Me.SIFRA, Me.NAZIV})
        Me.dataMark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dataMark.Location = New System.Drawing.Point(0, 0)
        Me.dataMark.MultiSelect = False
        Me.dataMark.Name = "dataMark"
        Me.dataMark.ReadOnly = True
        Me.dataMark.RowHeadersVisible = False
        Me.dataMark.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dataMark.Size = New System.Drawing.Size(278, 430)
        Me.dataMark.TabIndex = 20
        '
        'Id
        '
        Me.Id.HeaderText = "ID"
        Me.Id.Name = "Id"
        Me.Id.ReadOnly = True
        Me.Id.Visible = False
        '
        'SIFRA
        '
        Me.SIFRA.DataPropertyName = "SIFRA"
        Me.SIFRA.FillWeight = 27.92079!
        Me.SIFRA.HeaderText = "ŠIFRA"
        Me.SIFRA.Name = "SIFRA"
        Me.SIFRA.ReadOnly = True
        '
        'NAZIV
        '
        Me.NAZIV.DataPropertyName = "NAZIV"
        Me.NAZIV.FillWeight = 40.59406!
        Me.NAZIV.HeaderText = "POZIV NA BROJ"
        Me.NAZIV.Name = "NAZIV"
        Me.NAZIV.ReadOnly = True
        '
        'Markball
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(278, 430)
        Me.Controls.Add(Me.dataMark)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.txtNaziv)
        Me.Controls.Add(Me.lblSif)
        Me.Controls.Add(Me.lblNaz)
        Me.Name = "Markball"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pozivi na broj"
        CType(Me.dataMark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSifra As System.Windows.Forms.TextBox
    Friend WithEvents txtNaziv As System.Windows.Forms.TextBox
    Friend WithEvents lblSif As System.Windows.Forms.Label
    Friend WithEvents lblNaz As System.Windows.Forms.Label
    Friend WithEvents dataMark As System.Windows.Forms.DataGridView
    Friend WithEvents Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SIFRA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NAZIV As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
