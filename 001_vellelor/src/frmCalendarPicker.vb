''' <summary>
''' Dialog that returns the user's choice in PickDate, as the start of the selected calendar range
''' converted to text, or the literal "Cancel" or "Clear" from the buttons. Each handler sets
''' PickDate and then closes the form.
''' </summary>
Public Class frmCalendarPicker
    Public PickDate As String

    Private Sub CalendarPicker_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles CalendarPicker.DateSelected
        Me.PickDate = Me.CalendarPicker.SelectionRange.Start.ToString()
        Me.Close()
    End Sub

    Private Sub frmCalendarPicker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub but_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Cancel.Click
        Me.PickDate = "Cancel"
        Me.Close()
    End Sub

    Private Sub but_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Clear.Click
        Me.PickDate = "Clear"
        Me.Close()
    End Sub
End Class
