Imports System.Reflection

' Drives the forms as a user would: clicks a control, and answers the modal windows (dialogs and
' message boxes) that a job opens, in the order they open.
Friend Class Drive
    Implements IDisposable

    Private ReadOnly _timer As New Timer With {.Interval = 30}
    Private ReadOnly _answers As New Queue(Of Action(Of Form))
    Private ReadOnly _seen As New HashSet(Of Form)
    Private _failure As Exception
    ' The text of each message box answered, in order.
    Friend ReadOnly Messages As New List(Of String)

    Friend Sub New(ParamArray answers() As Action(Of Form))
        For Each f As Form In Application.OpenForms
            _seen.Add(f)
        Next
        For Each a In answers
            _answers.Enqueue(a)
        Next
        AddHandler _timer.Tick, AddressOf Tick
        _timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Visible AndAlso f.Modal AndAlso _seen.Add(f) Then
                If f.GetType().Name = "MessageBoxForm" Then
                    Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                End If
                If _answers.Count = 0 Then
                    _failure = If(_failure, New InvalidOperationException("unexpected window " & f.Text))
                    f.Close()
                    Exit For
                End If
                ' Answered after this tick returns: an answer may open the next window and wait on it,
                ' and the timer does not tick again while a tick runs.
                Dim answer = _answers.Dequeue()
                f.BeginInvoke(Sub()
                                  Try
                                      answer(f)
                                  Catch ex As Exception
                                      ' A failed answer closes its window, and the job's test fails.
                                      _failure = If(_failure, ex)
                                      f.Close()
                                  End Try
                              End Sub)
                Exit For
            End If
        Next
    End Sub

    ' Answers a message box with the button of that text ("OK", "Yes", "No").
    Friend Shared Function Answer(button As String) As Action(Of Form)
        Return Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
    End Function

    ' Answers an open-file dialog with that file.
    Friend Shared Function OpenFile(file As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox)().Single(Function(c) c.Items.Count = 0 OrElse c.DropDownStyle = ComboBoxStyle.DropDown AndAlso Not c.Text.Contains("*")).Text = file
                   f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open").PerformClick()
               End Sub
    End Function

    ' Answers the calendar picker with that date.
    Friend Shared Function PickDate(day As Date) As Action(Of Form)
        Return Sub(f)
                   Dim calendar = CType(f, vellelor.frmCalendarPicker).CalendarPicker
                   calendar.SetDate(day)
                   Raise(calendar, "OnDateSelected", New DateRangeEventArgs(day, day))
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
        If _failure IsNot Nothing Then Throw New InvalidOperationException("answering a window failed", _failure)
        If _answers.Count > 0 Then Throw New InvalidOperationException(_answers.Count & " window(s) expected did not open")
    End Sub
End Class
