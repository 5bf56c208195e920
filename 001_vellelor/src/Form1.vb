''' <summary>
''' Shows "no records" and closes itself unless Passdata sets a nonzero id before the form loads.
''' </summary>
Public Class Form1

    Private lid As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If lid = 0 Then

            MsgBox("no records")
            Me.Close()
        End If


    End Sub


    Sub Passdata(ByVal id As Integer)

        lid = id

        If lid = 0 Then

            ' With id 0, a borderless 1x1 window keeps the form nearly invisible until Load closes
            ' it.
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Me.Width = 1
            Me.Height = 1

        End If

    End Sub

End Class
