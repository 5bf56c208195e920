Imports System.Windows.Forms

Partial Public Class BorderGroup
    Inherits Panel

    Private components As System.ComponentModel.IContainer
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'BorderGroup
        '
        Me.ResumeLayout(False)

    End Sub

End Class
