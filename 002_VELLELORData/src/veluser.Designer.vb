<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class veluser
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
        Me.bgw1 = New System.ComponentModel.BackgroundWorker
        Me.btnSag = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnSag
        '
        Me.btnSag.Location = New System.Drawing.Point(195, 144)
        Me.btnSag.Name = "btnSag"
        Me.btnSag.Size = New System.Drawing.Size(162, 72)
        Me.btnSag.TabIndex = 0
        Me.btnSag.Text = "Sag"
        Me.btnSag.UseVisualStyleBackColor = True
        '
        'veluser
        '
        Me.ClientSize = New System.Drawing.Size(426, 325)
        Me.Controls.Add(Me.btnSag)
        Me.MaximizeBox = True
        Me.Name = "veluser"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents bgw1 As System.ComponentModel.BackgroundWorker
    Private WithEvents btnSag As System.Windows.Forms.Button
End Class
