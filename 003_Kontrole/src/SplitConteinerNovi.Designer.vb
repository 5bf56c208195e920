Partial Class SplitConteinerNovi
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'SplitConteinerNovi
        '
        Me.ResumeLayout(False)
    End Sub
End Class
