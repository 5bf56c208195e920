Public Class PopupTests
    Private Class Content
        Inherits UserControl
        Implements Popup.IPopupUserControl
        Public Accept As Boolean
        Public Function AcceptPopupClosing() As Boolean Implements Popup.IPopupUserControl.AcceptPopupClosing
            Return Accept
        End Function
    End Class

    ''' <summary>Focusing the owner again (what Sort's cancel does) closes the popup only once its content accepts.</summary>
    <Fact>
    Public Sub PopupClosesOnlyWhenItsContentAccepts()
        Dim owner As New Form, strip As New ToolStrip, button As New ToolStripButton("Sort")
        strip.Items.Add(button) : owner.Controls.Add(strip) : owner.Show()
        Dim content As New Content, pop As New Popup(content, button)
        pop.Show()
        content.ParentForm.Owner.Focus() : Application.DoEvents()
        Assert.True(pop.Visible)
        content.Accept = True
        content.Focus() : Application.DoEvents()
        content.ParentForm.Owner.Focus() : Application.DoEvents() : Application.DoEvents()
        Assert.True(pop.IsDisposed)
        owner.Close()
    End Sub
End Class
