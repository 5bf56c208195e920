<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintZaglavljex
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintZaglavljex))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbFORMAT = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cbAreaPrint = New System.Windows.Forms.ComboBox
        Me.Labelx22 = New System.Windows.Forms.Label
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.opNaL = New System.Windows.Forms.RadioButton
        Me.opNaP = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.txtH = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnPrintOFF = New System.Windows.Forms.Button
        Me.RichTextBoxHEADER = New System.Windows.Forms.RichTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnSnimi = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PreviewDialog
        '
        Me.PreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PreviewDialog.Document = Me.PrintDocument1
        Me.PreviewDialog.Enabled = True
        Me.PreviewDialog.Icon = CType(resources.GetObject("PreviewDialog.Icon"), System.Drawing.Icon)
        Me.PreviewDialog.Name = "PreviewDialog"
        Me.PreviewDialog.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "FORMAT :"
        '
        'cbFORMAT
        '
        Me.cbFORMAT.Items.AddRange(New Object() {"A4", "A5 P", "A5 L", "EJS P", "EJS L"})
        Me.cbFORMAT.Location = New System.Drawing.Point(96, 16)
        Me.cbFORMAT.Name = "cbFORMAT"
        Me.cbFORMAT.Size = New System.Drawing.Size(161, 21)
        Me.cbFORMAT.TabIndex = 17
        Me.cbFORMAT.Text = "EJS P"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbAreaPrint)
        Me.GroupBox1.Controls.Add(Me.Labelx22)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 249)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 54)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "AREA PRINT"
        '
        'cbAreaPrint
        '
        Me.cbAreaPrint.Items.AddRange(New Object() {"Seller", "Buyer", "Other"})
        Me.cbAreaPrint.Location = New System.Drawing.Point(131, 20)
        Me.cbAreaPrint.Name = "cbAreaPrint"
        Me.cbAreaPrint.Size = New System.Drawing.Size(113, 21)
        Me.cbAreaPrint.TabIndex = 14
        '
        'Labelx22
        '
        Me.Labelx22.AutoSize = True
        Me.Labelx22.Location = New System.Drawing.Point(6, 23)
        Me.Labelx22.Name = "Labelx22"
        Me.Labelx22.Size = New System.Drawing.Size(63, 13)
        Me.Labelx22.TabIndex = 13
        Me.Labelx22.Text = "SELECT AS:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.opNaL)
        Me.GroupBox2.Controls.Add(Me.opNaP)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 43)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(261, 52)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "EJS ORIENTATION"
        '
        'opNaL
        '
        Me.opNaL.AutoSize = True
        Me.opNaL.Location = New System.Drawing.Point(140, 20)
        Me.opNaL.Name = "opNaL"
        Me.opNaL.Size = New System.Drawing.Size(104, 17)
        Me.opNaL.TabIndex = 1
        Me.opNaL.Text = "LANDSCAPE A4"
        Me.opNaL.UseVisualStyleBackColor = True
        '
        'opNaP
        '
        Me.opNaP.AutoSize = True
        Me.opNaP.Checked = True
        Me.opNaP.Location = New System.Drawing.Point(11, 20)
        Me.opNaP.Name = "opNaP"
        Me.opNaP.Size = New System.Drawing.Size(99, 17)
        Me.opNaP.TabIndex = 0
        Me.opNaP.TabStop = True
        Me.opNaP.Text = "PORTRAIT A4"
        Me.opNaP.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtWidth)
        Me.GroupBox3.Controls.Add(Me.txtH)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 111)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(262, 66)
        Me.GroupBox3.TabIndex = 38
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "MARGIN (mm)"
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(7, 15)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(91, 20)
        Me.txtWidth.TabIndex = 15
        '
        'txtH
        '
        Me.txtH.Location = New System.Drawing.Point(7, 41)
        Me.txtH.Name = "txtH"
        Me.txtH.Size = New System.Drawing.Size(91, 20)
        Me.txtH.TabIndex = 16
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnPrintOFF)
        Me.GroupBox4.Controls.Add(Me.RichTextBoxHEADER)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(519, 640)
        Me.GroupBox4.TabIndex = 39
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "HEADER TEXT"
        '
        'btnPrintOFF
        '
        Me.btnPrintOFF.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPrintOFF.ForeColor = System.Drawing.Color.White
        Me.btnPrintOFF.Location = New System.Drawing.Point(449, 611)
        Me.btnPrintOFF.Name = "btnPrintOFF"
        Me.btnPrintOFF.Size = New System.Drawing.Size(66, 23)
        Me.btnPrintOFF.TabIndex = 4
        Me.btnPrintOFF.Text = "ADAPT"
        Me.btnPrintOFF.UseVisualStyleBackColor = False
        '
        'RichTextBoxHEADER
        '
        Me.RichTextBoxHEADER.Location = New System.Drawing.Point(17, 19)
        Me.RichTextBoxHEADER.Name = "RichTextBoxHEADER"
        Me.RichTextBoxHEADER.Size = New System.Drawing.Size(498, 602)
        Me.RichTextBoxHEADER.TabIndex = 1
        Me.RichTextBoxHEADER.Text = ""
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Panel1.Controls.Add(Me.btnSnimi)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(524, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(300, 642)
        Me.Panel1.TabIndex = 40
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.cbFORMAT)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(300, 313)
        Me.Panel2.TabIndex = 0
        '
        'btnSnimi
        '
        Me.btnSnimi.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSnimi.ForeColor = System.Drawing.Color.White
        Me.btnSnimi.Location = New System.Drawing.Point(213, 579)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(66, 23)
        Me.btnSnimi.TabIndex = 5
        Me.btnSnimi.Text = "SAVE"
        Me.btnSnimi.UseVisualStyleBackColor = False
        '
        'PrintZaglavljex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 640)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox4)
        Me.MaximizeBox = False
        Me.Name = "PrintZaglavljex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PRINT HEADER"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Private WithEvents PreviewDialog As System.Windows.Forms.PrintPreviewDialog

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbFORMAT As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbAreaPrint As System.Windows.Forms.ComboBox
    Friend WithEvents Labelx22 As System.Windows.Forms.Label
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents opNaL As System.Windows.Forms.RadioButton
    Friend WithEvents opNaP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtH As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrintOFF As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxHEADER As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnSnimi As System.Windows.Forms.Button
End Class
