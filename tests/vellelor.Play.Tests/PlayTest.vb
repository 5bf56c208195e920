Imports vellelor

' Each test plays on its own copy of the shipped database (ShippedCopyTest). A timer answers the
' modal windows that a job opens, as a user would: message boxes with OK or Yes, every other window
' with the test's Answer.
Public MustInherit Class PlayTest
    Inherits ShippedCopyTest

    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _answered As New HashSet(Of Form)
    Protected ReadOnly Messages As New List(Of String)
    Protected Answer As Action(Of Form) = Sub(f) Throw New InvalidOperationException("unexpected window " & f.Text)

    Protected Sub New()
        AddHandler _timer.Tick, AddressOf Tick
        _timer.Start()
    End Sub

    Public Overrides Sub Dispose()
        _timer.Dispose()
        MyBase.Dispose()
    End Sub

    ' Answered after the tick returns: an answer may open the next window and wait on it. A window
    ' shown again is answered again.
    Private Sub Tick(sender As Object, e As EventArgs)
        Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal AndAlso Not _answered.Contains(x))
        If f Is Nothing Then Return
        _answered.Add(f)
        AddHandler f.VisibleChanged, Sub() If Not f.Visible Then _answered.Remove(f)
        If f.GetType().Name = "MessageBoxForm" Then
            Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            f.BeginInvoke(Sub() f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "OK" OrElse b.Text.Replace("&", "") = "Yes").PerformClick())
        Else
            f.BeginInvoke(Sub() Answer(f))
        End If
    End Sub

    Protected Shared Sub SelectItem(combo As ComboBox, name As String)
        combo.SelectedIndex = Enumerable.Range(0, combo.Items.Count).First(Function(i) combo.Items(i).Name = name)
    End Sub

    Protected Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim until = Date.Now.AddMinutes(2)
        Do Until condition() OrElse Date.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Class
