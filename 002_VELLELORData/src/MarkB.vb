Imports System.Runtime.InteropServices

Public Class MarkB


    Private Sub MarkB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Me.KeyDown
        If e.KeyCode = Keys.F2 Then
            MsgBox("SAD")
            MsgBox("xx")
        End If


    End Sub


    Dim ime() As String

    Private Sub MarkB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The new-record handler is called directly with Nothing for sender and arguments, so it
        ' must not read them.
        btnNew_Click(Nothing, Nothing)
        Call oFont.Oboji(Me)
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
    End Sub


    Private Sub MarkB_Shoew() Handles MyBase.Shown
        ' Shown fires once, after the first display, and Activate brings the form to the
        ' foreground at that point.
        Me.Activate()
    End Sub
End Class
