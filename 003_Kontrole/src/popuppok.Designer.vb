<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class popuppok
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(popuppok))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Numgodina = New System.Windows.Forms.NumericUpDown
        CType(Me.Numgodina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "DataContainer_MovePreviousHS.png")
        Me.ImageList1.Images.SetKeyName(1, "DataContainer_MoveNextHS.png")
        '
        'Numgodina
        '
        Me.Numgodina.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Numgodina.Location = New System.Drawing.Point(101, 46)
        Me.Numgodina.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.Numgodina.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Numgodina.Name = "Numgodina"
        Me.Numgodina.Size = New System.Drawing.Size(66, 16)
        Me.Numgodina.TabIndex = 4
        Me.Numgodina.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Numgodina.Visible = False
        '
        'popuppok
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.Controls.Add(Me.Numgodina)
        Me.Name = "popuppok"
        Me.Size = New System.Drawing.Size(244, 294)
        CType(Me.Numgodina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Numgodina As System.Windows.Forms.NumericUpDown

End Class
