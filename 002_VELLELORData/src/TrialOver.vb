' Builds a license dialog whose labels and buttons take their text from localized resources, with
' a toolstrip drawn by a custom renderer. The buy button either opens a purchase address found in
' the registry or shows a separate buy form, and the other button opens a code-entry form modally.
' Its exit item sets a private flag before closing, and the FormClosing handler reads that flag to
' decide whether to end the whole application. The form also adds a drop-shadow window style and
' paints a bevelled border, and it contains a helper that traces a rounded rectangle into a
' GraphicsPath.
Imports System.Windows.Forms.ToolStripRenderer
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices


Public Class TrialOver
    Private Sub DialogBuy_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only the close button sets appclose, so any other way of closing this form dismisses it
        ' without ending the application. It is cleared first: Mono's Exit closes this form again.
        If appclose = True Then
            appclose = False
            Application.Exit()
        End If
    End Sub

    Private Sub PorukaDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' ToolStripManager.Renderer is shared by the whole application, so every toolstrip in
        ' ManagerRenderMode uses MyRender from now on, not only Navigator.
        ToolStripManager.Renderer = New MyRender
        Me.Navigator.RenderMode = ToolStripRenderMode.ManagerRenderMode

        Label1.Text = My.Resources.Jezik.TrialPokretanjeGotovo
        NavigatorLabel.Text = My.Resources.Jezik.License
        btnBuy.Text = My.Resources.Jezik.BuyProgram
        btnEnter.Text = My.Resources.Jezik.EnterRegNO
        NavigatorCancel.ToolTipText = My.Resources.Jezik.Izlaz

    End Sub


#Region "rounded form"
    Private Const CS_DROPSHADOW As Integer = &H20000

    Public Shared Function DropShadowSupported() As Boolean
        ' XP or later.
        Dim OS = System.Environment.OSVersion
        ' The version must be at least 5.1. For example, a system that reports 6.1 compares as
        ' greater and passes, while 5.0 fails.
        Return (OS.Platform = PlatformID.Win32NT) And (OS.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0)
    End Function

    'CreateParams property to add the drop shadow effect to the user control
    ' When we instantiate CreateParams, the cs_DropShadow style is enabled if drop shadow is supported by the operating system.

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' WinForms reads this when the window handle is created, so the shadow class style
            ' takes effect only for handles created after this point.
            Dim Result As CreateParams = MyBase.CreateParams
            If (DropShadowSupported()) Then Result.ClassStyle = Result.ClassStyle Or CS_DROPSHADOW
            Return Result
        End Get
    End Property

    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' These lines draw a bevel: semi-transparent white along the top and left,
        ' semi-transparent black along the right and bottom. Width-1 and Height-1 keep the lines
        ' on the last visible pixel.
        e.Graphics.DrawLine(New Pen(Color.FromArgb(100, 255, 255, 255), 2.0!), 1, 1, Me.Width - 1, 1)
        e.Graphics.DrawLine(New Pen(Color.FromArgb(100, 0, 0, 0), 2.0!), Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawLine(New Pen(Color.FromArgb(100, 0, 0, 0), 2.0!), Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
        e.Graphics.DrawLine(New Pen(Color.FromArgb(100, 255, 255, 255), 2.0!), 1, Me.Height - 1, 1, 1)
        ' A 1-pixel black outline goes around the bevel.
        e.Graphics.DrawRectangle(New Pen(Color.FromArgb(0, 0, 0), 1.0!), 0, 0, Me.Width - 1, Me.Height - 1)
    End Sub

    Private _grouppos As e_groupPos
    Public Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum

    ''' <summary>
    ''' Each corner's arc diameter starts at 6 and drops to 1 on the sides that face a neighbour in
    ''' the group. For example, Left keeps rounded left corners and makes the right corners nearly
    ''' square.
    ''' </summary>
    Public Sub DrawArc(ByVal re As System.Drawing.Rectangle, ByVal pa As GraphicsPath)
        Dim UL As Integer = 6
        Dim BL As Integer = 6
        Dim UR As Integer = 6
        Dim BR As Integer = 6

        Select Case _grouppos
            Case e_groupPos.Left
                UR = 1
                BR = 1
            Case e_groupPos.Center
                UL = 1
                BL = 1
                UR = 1
                BR = 1
            Case e_groupPos.Right
                UL = 1
                BL = 1
            Case e_groupPos.Top
                BL = 1
                BR = 1
            Case e_groupPos.Bottom
                UL = 1
                UR = 1
        End Select

        ' The arcs are added clockwise from the top-left corner at 180°, and CloseFigure joins
        ' them with straight edges.
        pa.AddArc(re.X, re.Y, UL, UL, 180, 90) ' ugao
        pa.AddArc(re.Width - UR, re.Y, UR, UR, 270, 90)
        pa.AddArc(re.Width - BR, re.Height - BR, BR, BR, 0, 90)
        pa.AddArc(re.X, re.Height - BL, BL, BL, 90, 90)
        pa.CloseFigure()
    End Sub

#End Region

    Private Sub Label1_AutoSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.AutoSizeChanged

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Label1.Text = Label1.Text & "klkčllkl"
    End Sub

    Private Sub Navigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Navigator.RefreshItems

    End Sub

    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        ' ShowDialog blocks until the code-entry form closes, and this dialog stays open
        ' afterwards.
        Dim dlgUpisKoda As New frmUpisKoda
        dlgUpisKoda.ShowDialog()
    End Sub

    Public Function regGetBuyURL(ByVal publisher As String, _
                             ByVal appName As String, _
                             ByVal appVer As String) As String

        Dim regKey As String
        regKey = "\SOFTWARE\Digital River\SoftwarePassport\" _
                & publisher & "\" _
                & appName & "\" _
                & appVer

        ' HKEY_LOCAL_MACHINE is tried first and HKEY_CURRENT_USER only when that returns Nothing.
        ' For publisher P, app A and version 0, the key is HKEY_LOCAL_MACHINE\SOFTWARE\...\P\A\0.
        regGetBuyURL = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE" _
                                          & regKey, "BuyURL", Nothing)
        If regGetBuyURL Is Nothing Then
            regGetBuyURL = My.Computer.Registry.GetValue("HKEY_CURRENT_USER" _
                                          & regKey, "BuyURL", Nothing)
        End If
    End Function

    Private Sub btnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuy.Click
        If frmPocetna.DrugaVerzija = True Then
            Dim s As Object
            s = regGetBuyURL("VALVAVIA Business Solutions Ltd.", "VALVAVIA Business Contact Manager 7", "0")
            ' If neither registry hive holds a BuyURL value, a fixed web address is used instead.
            If s Is Nothing Then s = "www.valvavia.hr/VELLELOR_files/kupi.asp"
            WinAPI.ShellExecute(s)

        Else
            ' Without the DrugaVerzija flag, purchase goes through the in-app buy form, shown
            ' modally.
            Dim dlgBuy As New frmBuy
            dlgBuy.ShowDialog()
        End If
    End Sub

    Private Sub NavigatorCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorCancel.Click
        appclose = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' This flag is false by default and is set only by NavigatorCancel_Click, so only that exit
    ''' item leads FormClosing to end the application.
    ''' </summary>
    Private appclose As Boolean = False
End Class
