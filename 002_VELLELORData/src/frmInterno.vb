' A form that lists application users from a database table, sorted by the Prezime column, with
' field captions, the title and navigator tooltips taken from the Jezik resources. Its window gets
' a drop shadow class style where the OS supports it, and each paint draws a bevelled border.
' DrawArc builds a rounded-rectangle path whose corners depend on the _grouppos setting.
Imports System.Drawing.Drawing2D

Public Class frmInterno
    Private Const CS_DROPSHADOW As Integer = &H20000

    Public Shared Function DropShadowSupported() As Boolean
        Dim version As OperatingSystem = Environment.OSVersion
        Return version.Platform = PlatformID.Win32NT And version.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0
    End Function

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' CreateParams is read when the window handle is created, so the shadow style only
            ' applies from then on. Or keeps the class style bits the base already set.
            Dim params As CreateParams = MyBase.CreateParams
            If DropShadowSupported() Then params.ClassStyle = params.ClassStyle Or CS_DROPSHADOW
            Return params
        End Get
    End Property

    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The light and dark pens are white and black at alpha 100 and 2 pixels wide, so they tint
        ' what is under them. The Using block disposes all three pens.
        Using lightPen As New System.Drawing.Pen(System.Drawing.Color.FromArgb(100, 255, 255, 255), 2), darkPen As New System.Drawing.Pen(System.Drawing.Color.FromArgb(100, 0, 0, 0), 2), outlinePen As New System.Drawing.Pen(System.Drawing.Color.FromArgb(0, 0, 0), 1)
            ' Light top and left edges with dark right and bottom edges give a raised look.
            e.Graphics.DrawLine(lightPen, 1, 1, Me.Width - 1, 1)
            e.Graphics.DrawLine(darkPen, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
            e.Graphics.DrawLine(darkPen, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
            e.Graphics.DrawLine(lightPen, 1, Me.Height - 1, 1, 1)
            ' The size is reduced by one because DrawRectangle covers width + 1 pixels. For a
            ' 300-wide form this draws x = 0 to 299.
            e.Graphics.DrawRectangle(outlinePen, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using
    End Sub

    'Property
    Private _grouppos As e_groupPos
#Region "Enum"
    Public Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum
#End Region

    ''' <summary>
    ''' Every corner arc is 6 pixels, and the side facing a neighbour is cut to 1. Right and bottom
    ''' arcs are placed from Right and Bottom. For example, 0,0,100,40 puts the top-right arc at
    ''' x = 94.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As GraphicsPath)
        Dim rLT As Integer = 6
        Dim rRT As Integer = 6
        Dim rRB As Integer = 6
        Dim rLB As Integer = 6

        ' None, and any other value, keeps all four corners at 6.
        Select Case _grouppos
            Case e_groupPos.Left
                rRT = 1
                rRB = 1
            Case e_groupPos.Center
                rLT = 1
                rLB = 1
                rRT = 1
                rRB = 1
            Case e_groupPos.Right
                rLT = 1
                rLB = 1
            Case e_groupPos.Top
                rLB = 1
                rRB = 1
            Case e_groupPos.Bottom
                rLT = 1
                rRT = 1
        End Select
        ' The arcs are added clockwise from the top-left. Each one starts where the previous sweep
        ' ended, so the path joins them with straight sides.
        pa.AddArc(re.X, re.Y, rLT, rLT, 180, 90)
        pa.AddArc(re.Right - rRT, re.Y, rRT, rRT, 270, 90)
        pa.AddArc(re.Right - rRB, re.Bottom - rRB, rRB, rRB, 0, 90)
        pa.AddArc(re.X, re.Bottom - rLB, rLB, rLB, 90, 90)
        ' Closes the figure with a line from the bottom-left arc back to the first arc.
        pa.CloseFigure()
    End Sub

    Private Sub frmInterno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Pripremi(Me, components)
        ' The table is filled before the sort is set on the binding source that reads from it.
        Me.TblAppUsersTableAdapter.FillImenik(Me.VELLELOR_DatabaseDataSet.tblAppUsers)
        BorderGroup1.Text = My.Resources.Jezik.Djelatnik
        BorderGroup2.Text = My.Resources.Jezik.email
        BorderGroup3.Text = My.Resources.Jezik.Telefon
        BorderGroup4.Text = My.Resources.Jezik.Mobitel
        ToolStripLabel1.Text = My.Resources.Jezik.AdresarDjelatnika

        ' Sorts ascending by the Prezime column, so the navigator moves through the records in
        ' that order.
        Me.TblAppUsersBindingSource.Sort = "Prezime"

        Me.BindingNavigatorMoveFirstItem.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        Me.BindingNavigatorMoveLastItem.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        Me.BindingNavigatorMoveNextItem.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        Me.BindingNavigatorMovePreviousItem.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        Me.BindingNavigatorPositionItem.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        Me.BindingNavigatorCountItem.ToolTipText = My.Resources.Jezik.ToolTipCount

        Me.ToolStripButton1.ToolTipText = My.Resources.Jezik.ToolTipZatvori
    End Sub

    Private Sub EmailBuisnessTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailBuisnessTextBox.TextChanged

    End Sub

    Private Sub ImePrezimeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImePrezimeTextBox.TextChanged

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler also handles Me.Paint, so on each paint both handlers run and draw the same
    ''' border twice.
    ''' </summary>
    Private Sub frmInterno_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Using lightPen As New System.Drawing.Pen(System.Drawing.Color.FromArgb(100, 255, 255, 255), 2), darkPen As New System.Drawing.Pen(System.Drawing.Color.FromArgb(100, 0, 0, 0), 2), outlinePen As New System.Drawing.Pen(System.Drawing.Color.FromArgb(0, 0, 0), 1)
            e.Graphics.DrawLine(lightPen, 1, 1, Me.Width - 1, 1)
            e.Graphics.DrawLine(darkPen, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
            e.Graphics.DrawLine(darkPen, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
            e.Graphics.DrawLine(lightPen, 1, Me.Height - 1, 1, 1)
            e.Graphics.DrawRectangle(outlinePen, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using
    End Sub
End Class
