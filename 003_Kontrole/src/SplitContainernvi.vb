''' <summary>
''' Relays mouse-button presses on PanelDrugi1 through the mousecap event, casting the sender to
''' Panel and passing the mouse arguments unchanged.
''' </summary>
Public Class SplitContainernvi

    Public Event mousecap(ByVal sender As Panel, ByVal e As MouseEventArgs)


    Private Sub PanelDrugi1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelDrugi1.MouseDown
        RaiseEvent mousecap(CType(sender, Panel), e)
    End Sub
End Class
