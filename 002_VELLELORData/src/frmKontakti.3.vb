' Adds a drop shadow to the form's window class on Windows NT 5.1 or later, paints a translucent
' bevel with a thin black outline, and clears VELLELOR_DatabaseDataSet.djeluj when the form
' closes.
Partial Class frmKontakti
    Inherits System.Windows.Forms.Form

#Region "Drop shadow"
    Public Shared Function DropShadowSupported() As Boolean
        Dim os As OperatingSystem = Environment.OSVersion
        Return os.Platform = PlatformID.Win32NT And os.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0
    End Function

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The class style is read when the window handle is created, so the shadow bit must be
            ' added here.
            Dim cp As CreateParams = MyBase.CreateParams
            If (DropShadowSupported()) Then
                cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            End If
            Return cp
        End Get
    End Property

    Private Sub frmKontakti_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        VELLELOR_DatabaseDataSet.djeluj = False
    End Sub
#End Region

    Private Sub FormKont_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Using lightPen As New System.Drawing.Pen(Color.FromArgb(100, 255, 255, 255), 2), darkPen As New System.Drawing.Pen(Color.FromArgb(100, 0, 0, 0), 2), borderPen As New System.Drawing.Pen(Color.FromArgb(0, 0, 0), 1)
            ' The top and right edges get the light pen, and the bottom and left edges get the
            ' dark pen.
            e.Graphics.DrawLine(lightPen, CInt(1), CInt(1), Me.Width - 1, CInt(1))
            e.Graphics.DrawLine(lightPen, CInt(Me.Width - 1), CInt(1), Me.Width - 1, Me.Height - 1)
            e.Graphics.DrawLine(darkPen, CInt(Me.Width - 1), Me.Height - 1, CInt(1), Me.Height - 1)
            e.Graphics.DrawLine(darkPen, CInt(1), Me.Height - 1, CInt(1), CInt(1))
            ' The border is drawn last, so it paints over the outer pixel of the two-pixel bevel
            ' lines.
            e.Graphics.DrawRectangle(borderPen, 0, 0, Me.Width - 1, Me.Height - 1) 'Use this instead for a thin,black border
        End Using
    End Sub

End Class
