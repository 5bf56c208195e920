''' <summary>
''' Shows a borderless dialog with a drop shadow, a painted bevelled edge and a helper that builds
''' rounded outlines. CreateParams asks DropShadowSupported whether the platform is new enough and,
''' if so, adds the shadow class style before the window is created. The Paint handler draws the
''' edge on every repaint. DrawArc reads _grouppos to decide which corners of the outline it adds to
''' a caller's path stay rounded and which become nearly square.
''' </summary>
Public Class PorukaDialog

    '''''''''''' CONSTANTS ''''''''''''''''
    Private Const CS_DROPSHADOW As Integer = &H20000

    ''' <summary>
    ''' Says where a shape sits within a group. DrawArc rounds only the corners on the outer side of
    ''' that position.
    ''' </summary>
    Public Enum e_groupPos
        None = 0
        Left = 1
        Center = 2
        Right = 3
        Top = 4
        Bottom = 5
    End Enum

    '''''''''''' DECLARES ''''''''''''''''
    Private _grouppos As e_groupPos

    '''''''''' FUNCTIONS '''''''''
    Public Shared Function DropShadowSupported() As Boolean
        ' we need Win XP or higher, currently:
        Dim osInfo As OperatingSystem
        osInfo = System.Environment.OSVersion
        ' The shadow is reported as supported only on the NT platform family at version 5.1 or
        ' higher. CompareTo returns a value of 0 or more for an equal or later version.
        If osInfo.Platform = System.PlatformID.Win32NT And _
            osInfo.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    '''''''''' OVERRIDES '''''''''
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Windows reads these parameters when it creates the window handle, so the shadow
            ' style applies from creation on.
            Dim cp As CreateParams = MyBase.CreateParams
            ' add our style only if we need it (also optional):
            If DropShadowSupported() Then
                cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            End If
            Return cp
        End Get
    End Property


    Private Sub PorukaDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Slika As System.Drawing.Image

        Slika = PictureBox1.Image

    End Sub


    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        With e.Graphics

            ' Draws a bevel. Translucent white lines (alpha 100, 2 px) go on the top and left, and
            ' translucent black lines go on the right and bottom. A solid 1 px black rectangle
            ' then marks the outer edge.
            Using penLight As New System.Drawing.Pen(Color.FromArgb(100, 255, 255, 255), 2), penDark As New System.Drawing.Pen(Color.FromArgb(100, 0, 0, 0), 2), penEdge As New Pen(Color.FromArgb(0, 0, 0), 1)
                ' Width - 1 and Height - 1 are the last pixel column and row, so the lines stay
                ' inside the form.
                .DrawLine(penLight, 1, 1, Me.Width - 1, 1)
                .DrawLine(penDark, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
                .DrawLine(penDark, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
                .DrawLine(penLight, 1, Me.Height - 1, 1, 1)
                .DrawRectangle(penEdge, 0, 0, Me.Width - 1, Me.Height - 1)
            End Using

        End With


    End Sub

    ''' <summary>
    ''' Adds a closed outline of re to pa using four corner arcs. The corners are top-left xLT,
    ''' top-right xRB, bottom-right yRR and bottom-left yLL. Each arc has a diameter of 6 by
    ''' default, or 1 for a corner that should look square.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As System.Drawing.Drawing2D.GraphicsPath)

        Dim xLT As Integer = 6
        Dim yLL As Integer = 6
        Dim xRB As Integer = 6
        Dim yRR As Integer = 6

        ' Left squares the right-hand corners and Right squares the left-hand ones. Center squares
        ' all four corners, Top squares the bottom pair and Bottom squares the top pair. None
        ' keeps all four rounded.
        Select Case _grouppos
            Case e_groupPos.Left
                xRB = 1
                yRR = 1
            Case e_groupPos.Center
                xLT = 1
                yLL = 1
                xRB = 1
                yRR = 1
            Case e_groupPos.Right
                xLT = 1
                yLL = 1
            Case e_groupPos.Top
                yLL = 1
                yRR = 1
            Case e_groupPos.Bottom
                xLT = 1
                xRB = 1

        End Select


        ' For example, with re = (0,0,100,20) and None, the arcs sit at (0,0), (94,0), (94,14) and
        ' (0,14), each 6×6, running clockwise from 180°.
        pa.AddArc(re.X, re.Y, xLT, xLT, 180, 90)
        pa.AddArc(re.Right - xRB, re.Y, xRB, xRB, 270, 90)
        pa.AddArc(re.Right - yRR, re.Bottom - yRR, yRR, yRR, 0, 90)
        pa.AddArc(re.X, re.Bottom - yLL, yLL, yLL, 90, 90)
        pa.CloseFigure()

    End Sub


    Private Sub Label1_AutoSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.AutoSizeChanged

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Label1.Text += "klkčllkl"
    End Sub

    Private Sub Navigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Navigator.RefreshItems

    End Sub

End Class
