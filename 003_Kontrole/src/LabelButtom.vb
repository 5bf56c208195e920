' Draws a Label as a two-band gradient button whose look follows the mouse and an optional checked
' state. The mouse overrides and the Checked and CheckedButton setters pick one of three painters:
' Normal, Over and CheckPaintNormal. These share the same geometry and differ only in which four
' colour fields they read. Each painter opens its own Graphics with CreateGraphics, fills the
' upper half from GetPath and the lower half from GetPath2, writes Tekst at (2,2) and disposes
' what it made. OnPaint and OnPaintBackground redraw the resting look, so a system repaint while
' hovering replaces the Over colours until the mouse enters again.
Imports System.Drawing
Imports System.Drawing.Drawing2D
''' <summary>
''' Inherits Label for text, font and layout, while the visible face is painted over it by the
''' methods below.
''' </summary>
Public Class LabelButtom
    Inherits System.Windows.Forms.Label

    ''' <summary>
    ''' Each state owns four colours: Top and TopMiddle are the start and end of the upper band's
    ''' gradient, BottomTop and Bottom those of the lower band; this Over set is read only by Over.
    ''' </summary>
    Private _BackColourOverTop As Color = SystemColors.MenuBar
    Private _BackColourOverTopMiddle As Color = SystemColors.Window
    Private _BackColourOverBottomTop As Color = SystemColors.InactiveCaptionText
    Private _BackColourOverBottom As Color = SystemColors.WindowFrame
    ''' <summary>
    ''' Normal set, read only by Normal, which is the resting look for plain buttons and unchecked
    ''' check buttons.
    ''' </summary>
    Private _BackColourNormalTop As Color = SystemColors.MenuBar
    Private _BackColourNormalTopMiddle As Color = SystemColors.Window
    Private _BackColourNormalBottomTop As Color = SystemColors.InactiveCaptionText
    Private _BackColourNormalBottom As Color = SystemColors.WindowFrame
    ''' <summary>
    ''' Press set, read only by CheckPaintNormal, which paints while the mouse is down and while a
    ''' check button is checked; all three sets start with the same system colours, so the states
    ''' look alike until these are changed.
    ''' </summary>
    Private _BackColourPressTop As Color = SystemColors.MenuBar
    Private _BackColourPressTopMiddle As Color = SystemColors.Window
    Private _BackColourPressBottomTop As Color = SystemColors.InactiveCaptionText
    Private _BackColourPressBottom As Color = SystemColors.WindowFrame
    ''' <summary>
    ''' When this is None every painter falls back to a vertical gradient; any other value is cast
    ''' to the System.Drawing.Drawing2D mode.
    ''' </summary>
    Private _GradientMode As LinearGradientMode = LinearGradientMode.Vertical
    ''' <summary>
    ''' Only FixedSingle draws a border, with _BorderColour and _BorderWidth; None and Fixed3D draw
    ''' nothing.
    ''' </summary>
    Private _BorderStyle As BorderStyle = BorderStyle.None
    Private _BorderColour As Color = SystemColors.WindowFrame
    Private _BorderWidth As Integer = 1
    Private _Curvature As Integer = 0
    Private _CurveMode As CornerCurveMode = CornerCurveMode.All

    ''' <summary>
    ''' _Checked changes on mouse down or through Checked, but painting looks at it only when
    ''' _CheckedButton is True.
    ''' </summary>
    Private _Checked As Boolean
    Private _CheckedButton As Boolean
    ''' <summary>
    ''' The painters draw this string, not Label.Text.
    ''' </summary>
    Private _Tekst As String

    Private flat As FlatButtonAppearance

    '***
    '*** Events
    '***
    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
        ' Painted regardless of the checked state, so a checked button also shows the Over colours
        ' while hovered.
        Over()
    End Sub
    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        ' Leaving restores the resting look: Press colours for a checked check button, Normal
        ' otherwise.
        If (_CheckedButton = True) Then
            If (_Checked = True) Then
                CheckPaintNormal()
            Else : Normal()
            End If
        Else
            Normal()
        End If
    End Sub
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' Painted before the toggle, so every press shows the Press colours whatever the state.
        CheckPaintNormal()
        If (_CheckedButton = True) Then
            ' Example with CheckedButton True and Checked False: down paints pressed and sets
            ' Checked True, up keeps pressed, leave keeps pressed; the next click sets Checked
            ' False, up shows Over and leave shows Normal.
            _Checked = Not (_Checked)
        End If
    End Sub
    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Runs after the toggle in OnMouseDown: a check button that has just become checked keeps
        ' the pressed look, while one just unchecked and any plain button get the hover look.
        If (_CheckedButton = True) Then
            If (_Checked = True) Then
                CheckPaintNormal()
            Else : Over()
            End If
        Else
            Over()
        End If
    End Sub


    '***
    '*** Public Properties
    '***

    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourPressTop() As Color
        Get
            Return _BackColourPressTop
        End Get
        Set(ByVal Value As Color)
            _BackColourPressTop = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourPressTopMiddle() As Color
        Get
            Return _BackColourPressTopMiddle
        End Get
        Set(ByVal Value As Color)
            _BackColourPressTopMiddle = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourPressBottomTop() As Color
        Get
            Return _BackColourPressBottomTop
        End Get
        Set(ByVal Value As Color)
            _BackColourPressBottomTop = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourPressBottom() As Color
        Get
            Return _BackColourPressBottom
        End Get
        Set(ByVal Value As Color)
            _BackColourPressBottom = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourNormalTop() As Color
        Get
            Return _BackColourNormalTop
        End Get
        Set(ByVal Value As Color)
            _BackColourNormalTop = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourNormalTopMiddle() As Color
        Get
            Return _BackColourNormalTopMiddle
        End Get
        Set(ByVal Value As Color)
            _BackColourNormalTopMiddle = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourNormalBottomTop() As Color
        Get
            Return _BackColourNormalBottomTop
        End Get
        Set(ByVal Value As Color)
            _BackColourNormalBottomTop = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourNormalBottom() As Color
        Get
            Return _BackColourNormalBottom
        End Get
        Set(ByVal Value As Color)
            _BackColourNormalBottom = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourOverTop() As Color
        Get
            Return _BackColourOverTop
        End Get
        Set(ByVal Value As Color)
            _BackColourOverTop = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourOverTopMiddle() As Color
        Get
            Return _BackColourOverTopMiddle
        End Get
        Set(ByVal Value As Color)
            _BackColourOverTopMiddle = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourOverBottomTop() As Color
        Get
            Return _BackColourOverBottomTop
        End Get
        Set(ByVal Value As Color)
            _BackColourOverBottomTop = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance - CustomColors")> _
    Public Property BackColourOverBottom() As Color
        Get
            Return _BackColourOverBottom
        End Get
        Set(ByVal Value As Color)
            _BackColourOverBottom = Value
        End Set
    End Property

    Public Property Checked() As Boolean
        Get
            Return _Checked
        End Get
        Set(ByVal Value As Boolean)
            ' Repaints at once only for a check button; for a plain button the value is stored and
            ' painting ignores it.
            _Checked = Value
            If (_CheckedButton = True) Then
                If (_Checked = True) Then
                    CheckPaintNormal()
                Else : Normal()
                End If
            End If
        End Set
    End Property

    Public Property CheckedButton() As Boolean
        Get
            Return _CheckedButton
        End Get
        Set(ByVal Value As Boolean)
            ' Turning the mode on repaints to match _Checked; turning it off repaints nothing, so
            ' the old look stays until the next paint or mouse event.
            _CheckedButton = Value
            If (_CheckedButton = True) Then
                If (_Checked = True) Then
                    CheckPaintNormal()
                Else : Normal()
                End If
            End If
        End Set
    End Property

    Public Property Tekst() As String
        Get
            Return _Tekst
        End Get
        Set(ByVal Value As String)
            _Tekst = Value
        End Set
    End Property


    '***
    '*** Overrides
    '***
    Protected Overrides Sub OnBackColorChanged(ByVal e As EventArgs)
        MyBase.OnBackColorChanged(e)
    End Sub
    Protected Overrides Sub OnPaint(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        ' Base painting runs first, then the painter draws over it through its own Graphics rather
        ' than pevent.Graphics, choosing the look by the same rule as OnMouseLeave.
        MyBase.OnPaint(pevent)
        If (_CheckedButton = True) Then
            If (_Checked = True) Then
                CheckPaintNormal()
            Else : Normal()
            End If
        Else
            Normal()
        End If
    End Sub
    Protected Overrides Sub OnLayout(ByVal levent As System.Windows.Forms.LayoutEventArgs)
        MyBase.OnLayout(levent)
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        ' Same choice as OnPaint; with AllPaintingInWmPaint off, background and foreground are
        ' separate passes and each redraws the full face.
        MyBase.OnPaintBackground(pevent)
        If (_CheckedButton = True) Then
            If (_Checked = True) Then
                CheckPaintNormal()
            Else : Normal()
            End If
        Else
            Normal()
        End If
    End Sub

    '***
    '*** Custom Initialisation
    '***
    Private Sub SetDefaultControlStyles()
        ' AllPaintingInWmPaint is False, so OnPaintBackground runs as its own step;
        ' SupportsTransparentBackColor lets customInitialisation set a transparent BackColor,
        ' which Control otherwise rejects.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, False)
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

    End Sub
    Private Sub customInitialisation()
        Me.SuspendLayout()
        MyBase.BackColor = Color.Transparent

        Me.ResumeLayout(False)
    End Sub

    '***
    '*** Constructor
    '***
    Public Sub New()
        MyBase.New()
        ' Styles go first because the transparent BackColor set in customInitialisation depends on
        ' them.
        SetDefaultControlStyles()
        customInitialisation()
    End Sub

    '***
    '*** Methods
    '***
    Protected Function GetPath2() As GraphicsPath

        ' Builds the lower-band path: a rectangle starting at the vertical midpoint that keeps the
        ' full client height, so it reaches past the bottom edge, where drawing on the control is
        ' clipped. Example: height 25 gives Y = CInt(12.5) = 12 and a band covering 12 to 37.
        Dim d As GraphicsPath = New GraphicsPath

        Try
            Dim curvature As Integer = 0
            Dim r As Rectangle
            Dim rLeft As Integer
            r = Me.ClientRectangle
            ' A zero height becomes 1 so the path is not empty; Y then stays 0.
            If Me.ClientRectangle.Height = 0 Then
                r.Height = r.Height + 1
            Else : r.Y = CInt(r.Height / 2)
            End If

            rLeft = 0

            If curvature = 0 Then
                d.AddRectangle(Rectangle.Inflate(r, -rLeft, -rLeft))
            Else
                Dim right As Integer = r.Width - 1 - rLeft
                Dim bottom As Integer = r.Height - 1 - rLeft
                Dim curveSize As Integer = 1

                'Top right corner
                d.AddArc(right - curveSize, rLeft, curveSize, curveSize, 270, 90)
                'Bottom right corner
                d.AddArc(right - curveSize, bottom - curveSize, curveSize, curveSize, 0, 90)
                'Bottom left corner
                d.AddArc(rLeft, bottom - curveSize, curveSize, curveSize, 90, 90)
                'Top left corner
                d.AddArc(rLeft, rLeft, curveSize, curveSize, 180, 90)

                d.CloseFigure()
            End If
        Catch ex As Exception
            ' Any failure while building falls back to the whole client area, so callers still
            ' receive a path to fill.
            d.AddRectangle(Me.ClientRectangle)
        End Try

        Return d
    End Function

    Protected Function GetPath() As GraphicsPath

        ' Builds the upper-band path from the client rectangle cut to half height. Example: height
        ' 25 gives CInt(12.5) = 12 and height 27 gives CInt(13.5) = 14, because CInt rounds halves
        ' to even. Since GetPath2 uses the same expression for its Y, the two bands meet exactly.
        Dim d As GraphicsPath = New GraphicsPath

        Try
            Dim curvature As Integer = 0
            Dim r As Rectangle
            Dim rLeft As Integer
            r = Me.ClientRectangle
            If Me.ClientRectangle.Height = 0 Then
                r.Height = r.Height + 1
            Else : r.Height = CInt(r.Height / 2)
            End If

            rLeft = 0

            If curvature = 0 Then
                d.AddRectangle(Rectangle.Inflate(r, -rLeft, -rLeft))
            Else
                Dim right As Integer = r.Width - 1 - rLeft
                Dim bottom As Integer = r.Height - 1 - rLeft
                Dim curveSize As Integer = 1

                'Top right corner
                d.AddArc(right - curveSize, rLeft, curveSize, curveSize, 270, 90)
                'Bottom right corner
                d.AddArc(right - curveSize, bottom - curveSize, curveSize, curveSize, 0, 90)
                'Bottom left corner
                d.AddArc(rLeft, bottom - curveSize, curveSize, curveSize, 90, 90)
                'Top left corner
                d.AddArc(rLeft, rLeft, curveSize, curveSize, 180, 90)

                d.CloseFigure()
            End If
        Catch ex As Exception
            d.AddRectangle(Me.ClientRectangle)
        End Try

        Return d
    End Function

    Private Sub CheckPaintNormal()
        ' Paints the pressed look with the Press colours; Over and Normal repeat these steps with
        ' their own colour sets, so any change to geometry, text or border has to be made in all
        ' three.
        Dim g As Graphics = Me.CreateGraphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim drawPath As GraphicsPath = GetPath()
        Dim drawPath2 As GraphicsPath = GetPath2()

        Dim r As Rectangle = Me.ClientRectangle
        ' LinearGradientBrush throws on a zero width or height, so an empty client area is widened
        ' to 1.
        If Me.ClientRectangle.Width = 0 Then
            r.Width = r.Width + 1
        End If
        ' Height 25 gives a top brush rectangle of height 12; height 0 gives 1, which the second
        ' step below raises to 2.
        If Me.ClientRectangle.Height = 0 Then
            r.Height = r.Height + 1
        Else : r.Height = CInt(r.Height / 2)
        End If
        Dim topBrush As LinearGradientBrush
        If _GradientMode = LinearGradientMode.None Then
            topBrush = New LinearGradientBrush(r, _BackColourPressTop, _BackColourPressTopMiddle, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        Else
            topBrush = New LinearGradientBrush(r, _BackColourPressTop, _BackColourPressTopMiddle, CType(_GradientMode, System.Drawing.Drawing2D.LinearGradientMode))
        End If

        ' The halved height is kept and only Y moves, so the bottom brush rectangle sits directly
        ' under the top one (height 25: Y 12, height 12).
        If Me.ClientRectangle.Height = 0 Then
            r.Height = r.Height + 1
        Else : r.Y = r.Height
        End If
        Dim bottomBrush As LinearGradientBrush
        If _GradientMode = LinearGradientMode.None Then
            bottomBrush = New LinearGradientBrush(r, _BackColourPressBottomTop, _BackColourPressBottom, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        Else
            bottomBrush = New LinearGradientBrush(r, _BackColourPressBottomTop, _BackColourPressBottom, CType(_GradientMode, System.Drawing.Drawing2D.LinearGradientMode))
        End If

        g.FillPath(topBrush, drawPath)
        g.FillPath(bottomBrush, drawPath2)

        ' Text is drawn in black after both fills so it stays on top; the Label's ForeColor and
        ' TextAlign are not used here.
        g.DrawString( _
            Tekst, Font, Brushes.Black, _
            2, 2)

        topBrush.Dispose()

        Select Case _BorderStyle
            Case BorderStyle.FixedSingle
                Dim borderPen As New Pen(_BorderColour, _BorderWidth)
                g.DrawPath(borderPen, drawPath)
                borderPen.Dispose()

            Case Windows.Forms.BorderStyle.None
            Case Windows.Forms.BorderStyle.Fixed3D
        End Select

        ' Every brush, path and the Graphics from CreateGraphics are disposed here, since each
        ' call creates new ones.
        bottomBrush.Dispose()
        drawPath.Dispose()
        drawPath2.Dispose()
        g.Dispose()
    End Sub
    Private Sub Over()
        ' Hover look: the same steps as CheckPaintNormal with the Over colours.
        Dim g As Graphics = Me.CreateGraphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim drawPath As GraphicsPath = GetPath()
        Dim drawPath2 As GraphicsPath = GetPath2()

        Dim r As Rectangle = Me.ClientRectangle
        If Me.ClientRectangle.Width = 0 Then
            r.Width = r.Width + 1
        End If
        If Me.ClientRectangle.Height = 0 Then
            r.Height = r.Height + 1
        Else : r.Height = CInt(r.Height / 2)
        End If
        Dim topBrush As LinearGradientBrush
        If _GradientMode = LinearGradientMode.None Then
            topBrush = New LinearGradientBrush(r, _BackColourOverTop, _BackColourOverTopMiddle, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        Else
            topBrush = New LinearGradientBrush(r, _BackColourOverTop, _BackColourOverTopMiddle, CType(_GradientMode, System.Drawing.Drawing2D.LinearGradientMode))
        End If

        If Me.ClientRectangle.Height = 0 Then
            r.Height = r.Height + 1
        Else : r.Y = r.Height
        End If
        Dim bottomBrush As LinearGradientBrush
        If _GradientMode = LinearGradientMode.None Then
            bottomBrush = New LinearGradientBrush(r, _BackColourOverBottomTop, _BackColourOverBottom, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        Else
            bottomBrush = New LinearGradientBrush(r, _BackColourOverBottomTop, _BackColourOverBottom, CType(_GradientMode, System.Drawing.Drawing2D.LinearGradientMode))
        End If

        g.FillPath(topBrush, drawPath)
        g.FillPath(bottomBrush, drawPath2)

        g.DrawString( _
            Tekst, Font, Brushes.Black, _
            2, 2)

        topBrush.Dispose()

        Select Case _BorderStyle
            Case BorderStyle.FixedSingle
                Dim borderPen As New Pen(_BorderColour, _BorderWidth)
                g.DrawPath(borderPen, drawPath)
                borderPen.Dispose()

            Case Windows.Forms.BorderStyle.None
            Case Windows.Forms.BorderStyle.Fixed3D
        End Select

        bottomBrush.Dispose()
        drawPath.Dispose()
        drawPath2.Dispose()
        g.Dispose()
    End Sub
    Private Sub Normal()
        ' Resting look: the same steps with the Normal colours; OnPaint draws it for plain buttons
        ' and unchecked check buttons.
        Dim g As Graphics = Me.CreateGraphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim drawPath As GraphicsPath = GetPath()
        Dim drawPath2 As GraphicsPath = GetPath2()

        Dim r As Rectangle = Me.ClientRectangle
        If Me.ClientRectangle.Width = 0 Then
            r.Width = r.Width + 1
        End If
        If Me.ClientRectangle.Height = 0 Then
            r.Height = r.Height + 1
        Else : r.Height = CInt(r.Height / 2)
        End If
        Dim topBrush As LinearGradientBrush
        If _GradientMode = LinearGradientMode.None Then
            topBrush = New LinearGradientBrush(r, _BackColourNormalTop, _BackColourNormalTopMiddle, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        Else
            topBrush = New LinearGradientBrush(r, _BackColourNormalTop, _BackColourNormalTopMiddle, CType(_GradientMode, System.Drawing.Drawing2D.LinearGradientMode))
        End If

        If Me.ClientRectangle.Height = 0 Then
            r.Height = r.Height + 1
        Else : r.Y = r.Height
        End If
        Dim bottomBrush As LinearGradientBrush
        If _GradientMode = LinearGradientMode.None Then
            bottomBrush = New LinearGradientBrush(r, _BackColourNormalBottomTop, _BackColourNormalBottom, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        Else
            bottomBrush = New LinearGradientBrush(r, _BackColourNormalBottomTop, _BackColourNormalBottom, CType(_GradientMode, System.Drawing.Drawing2D.LinearGradientMode))
        End If

        g.FillPath(topBrush, drawPath)
        g.FillPath(bottomBrush, drawPath2)

        g.DrawString( _
            Tekst, Font, Brushes.Black, _
            2, 2)

        topBrush.Dispose()

        Select Case _BorderStyle
            Case BorderStyle.FixedSingle
                Dim borderPen As New Pen(_BorderColour, _BorderWidth)
                g.DrawPath(borderPen, drawPath)
                borderPen.Dispose()

            Case Windows.Forms.BorderStyle.None
            Case Windows.Forms.BorderStyle.Fixed3D
        End Select

        bottomBrush.Dispose()
        drawPath.Dispose()
        drawPath2.Dispose()
        g.Dispose()
    End Sub
End Class
