''' <summary>The About box that the Help menu opens.</summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_Version.Text = "Version " & Application.ProductVersion
    End Sub

    Private Sub but_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_OK.Click
        Me.Close()
    End Sub
End Class
