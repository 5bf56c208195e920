' Stand-in for the outside Popup library (not available here): a borderless window that shows a
' user control below the toolbar item that opened it, and closes only when the control accepts.
' It lives in the global namespace, as its callers use it: "As Popup", "Popup.IPopupUserControl"
' and "Imports Popup". The opening animation is not reproduced; AnimationSpeed is kept.

''' <summary>
''' Shows a content control in its own window, placed below its owner item and owned by that
''' item's form. The window closes when the owner form is activated or focused again (as the
''' content's own cancel does with ParentForm.Owner.Focus()), or when Close is called, but only
''' if the content's AcceptPopupClosing returns True.
''' </summary>
Public Class Popup
    Inherits Form

    ''' <summary>A control shown in a Popup implements this to say whether it may close.</summary>
    Public Interface IPopupUserControl
        Function AcceptPopupClosing() As Boolean
    End Interface

    Private ReadOnly _content As Control
    Private ReadOnly _ownerItem As ToolStripItem

    Public Sub New(ByVal content As Control, ByVal ownerItem As ToolStripItem)
        _content = content
        _ownerItem = ownerItem
        FormBorderStyle = FormBorderStyle.None
        ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        Padding = New Padding(1)
        BorderColor = SystemColors.WindowFrame
        ClientSize = New Size(content.Width + 2, content.Height + 2)
        content.Dock = DockStyle.Fill
        Controls.Add(content)
    End Sub

    ''' <summary>Milliseconds per step of the opening animation (not animated here).</summary>
    Public Property AnimationSpeed As Integer

    ''' <summary>Colour of the one-pixel frame drawn around the content (not the window's, which
    ''' the content would take).</summary>
    Public Property BorderColor As Color

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using pen As New Pen(BorderColor)
            e.Graphics.DrawRectangle(pen, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
        End Using
    End Sub

    ''' <summary>Shows the window below the owner item, owned by the item's form.</summary>
    Public Shadows Sub Show()
        Dim strip As ToolStrip = If(_ownerItem Is Nothing, Nothing, _ownerItem.Owner)
        Dim ownerForm As Form = If(strip Is Nothing, Nothing, strip.FindForm())
        If strip IsNot Nothing Then
            Location = strip.PointToScreen(New Point(_ownerItem.Bounds.Left, _ownerItem.Bounds.Bottom))
        End If
        If ownerForm IsNot Nothing Then
            Owner = ownerForm
            AddHandler ownerForm.Activated, AddressOf OwnerActivated
            AddHandler ownerForm.GotFocus, AddressOf OwnerActivated
        End If
        MyBase.Show()
        Activate()
    End Sub

    Private Sub OwnerActivated(ByVal sender As Object, ByVal e As EventArgs)
        Close()
    End Sub

    ''' <summary>A close asked by the user or the owner's activation waits for the content's consent.</summary>
    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        Dim accepting As IPopupUserControl = TryCast(_content, IPopupUserControl)
        If accepting IsNot Nothing AndAlso (e.CloseReason = CloseReason.UserClosing OrElse e.CloseReason = CloseReason.None) Then
            e.Cancel = Not accepting.AcceptPopupClosing()
        End If
        MyBase.OnFormClosing(e)
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        If Owner IsNot Nothing Then
            RemoveHandler Owner.Activated, AddressOf OwnerActivated
            RemoveHandler Owner.GotFocus, AddressOf OwnerActivated
        End If
        MyBase.OnFormClosed(e)
    End Sub
End Class
