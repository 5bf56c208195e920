''' <summary>
''' The modeless "please wait" window: callers set lbl_Description, Show it while work runs and
''' Close it when the work ends.
''' </summary>
Public Class frmInProgress

    ' Paints at once on Show, since callers keep the UI thread busy right after.
    Private Sub frmInProgress_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then Me.Refresh()
    End Sub
End Class
