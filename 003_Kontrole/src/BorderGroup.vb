' Draws a group-style frame: a border outline, optionally with rounded corners, whose top edge
' sits at half the text height, and the Text painted over that edge on a patch of BackColor near
' the top-left. All drawing happens in OnPaintBackground, which gets its outline from GetPath, and
' GetPath sizes the corners through adjustedCurve. BorderCol holds the colour actually painted.
' The BorderColor and BorderColorDisabled setters and OnEnabledChanged choose it from the Enabled
' state. Setting Flash starts a timer whose ticks swap the border and text between BackColor and
' saved colours through the BorderColor and ForeColor setters, so each tick repaints.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Text

Partial Public Class BorderGroup
    Private BorderCol As Color
    Public Sub New()
        MyBase.New()
        ' ResizeRedraw matters here because corner clamping and arc positions depend on the
        ' current client size, so the whole frame must be redrawn after every resize.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, False)

        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BorderCol = Me.BorderColor
        ' Black stays the painted colour until a colour setter or an Enabled change picks one;
        ' design mode paints with _borderColor instead.
        BorderCol = Color.Black
        ' VB runs field initializers, timer1 included, right after MyBase.New, so the timer
        ' already exists here. Each tick toggles once, so a full on/off flash cycle takes two
        ' ticks, one second.
        timer1.Interval = 500
        ' The control owns the timer, so it is disposed along with the control.
        AddHandler Me.Disposed, Sub() timer1.Dispose()
        ' This matches the designer default of 1 declared on Curvature. A radius of 0 is
        ' drawn the same as a radius of 1.
        _Curvature = 1
    End Sub
    Private _BorderColorDisabled As Color
    Public Property BorderColorDisabled() As Color
        Get
            Return _BorderColorDisabled
        End Get
        Set(ByVal value As Color)
            _BorderColorDisabled = value
            ' Recomputing BorderCol here makes a new disabled colour show at once on a control
            ' that is already disabled.
            If Me.Enabled Then
                BorderCol = _borderColor
            Else
                BorderCol = _BorderColorDisabled
            End If
            Me.Invalidate()
        End Set
    End Property

    Private _borderColor As Color = Color.Blue

    Public Property BorderColor() As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal value As Color)
            _borderColor = value
            If Me.Enabled Then
                BorderCol = _borderColor
            Else
                BorderCol = _BorderColorDisabled
            End If
            Me.Invalidate()
        End Set
    End Property
    Private _Curvature As Integer = 0
    <Category("Appearance"), DefaultValue(GetType(Integer), "1"), Description("The radius of the curve used to paint the corners of the control.")> _
     Public Property Curvature() As Integer
        Get
            Return _Curvature
        End Get
        Set(ByVal Value As Integer)
            _Curvature = Value
            Me.Invalidate()
        End Set
    End Property
    Private _CurveMode As CornerCurveMode = CornerCurveMode.All
    <Description("The style of the curves to be drawn on the control."), Category("Appearance"), DefaultValue(GetType(CornerCurveMode), "All")> _
    Public Property CurveMode() As CornerCurveMode
        Get
            Return _CurveMode
        End Get
        Set(ByVal Value As CornerCurveMode)
            _CurveMode = Value
            Me.Invalidate()
        End Set
    End Property
    Private _BorderWidth As Integer = 1
    <Category("Appearance"), DefaultValue(GetType(Integer), "1"), Description("The width of the border used to paint the control.")> _
    Public Property BorderWidth() As Integer
        Get
            Return _BorderWidth
        End Get
        Set(ByVal Value As Integer)
            _BorderWidth = Value
            Me.Invalidate()
        End Set
    End Property

    Private _Flash As Boolean = False
    Private _flashColor As Color = _borderColor
    Public Property Flash() As Boolean
        Get
            Return _Flash
        End Get
        Set(ByVal Value As Boolean)
            ' Acting only on a real change keeps a repeated True from attaching the Tick handler
            ' twice.
            If _Flash <> Value Then
                _Flash = Value
                If _Flash Then
                    ' These snapshots are what the ticks flip back to; any colour assigned later
                    ' while flashing is overwritten on the next restoring tick.
                    _flashColor = _borderColor
                    _flashFontColor = Me.ForeColor

                    AddHandler timer1.Tick, AddressOf Timer1_Tick
                    timer1.Start()
                Else
                    ' The colours are restored only while the timer is still running. A border
                    ' colour set while flashing stays.
                    If timer1.Enabled Then
                        If _borderColor = Me.BackColor Then Me.BorderColor = _flashColor
                        Me.ForeColor = _flashFontColor
                    End If
                    RemoveHandler timer1.Tick, AddressOf Timer1_Tick
                    timer1.Stop()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gives the corner radius clamped to half the client width and half the client height. It is 0
    ''' when CurveMode is None. Example: width 30, height 20, Curvature 20 gives 20 &gt; 15, so 15,
    ''' then 15 &gt; 10, so 10.
    ''' </summary>
    Private ReadOnly Property adjustedCurve() As Integer
        Get
            Dim _adjustedCurve As Integer = 0
            If _CurveMode <> CornerCurveMode.None Then
                'don't let curvature exceed size of control
                If _Curvature > Me.ClientRectangle.Width / 2.0 Then _adjustedCurve = DoubleToInt(Me.ClientRectangle.Width / 2.0) _
                Else _adjustedCurve = _Curvature
                If _adjustedCurve > Me.ClientRectangle.Height / 2.0 Then _adjustedCurve = DoubleToInt(Me.ClientRectangle.Height / 2.0)
            End If


            Return _adjustedCurve
        End Get
    End Property
    Public Overloads Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As Color)
            MyBase.ForeColor = Value
            Me.Invalidate()
        End Set
    End Property
    Private _text As String
    <Browsable(True)> Public Overrides Property Text() As String

        Get
            Return If(_text, "")
        End Get
        Set(ByVal Value As String)
            _text = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Floors toward negative infinity, so 15.5 gives 15 and -0.5 gives -1. ToString and Parse both
    ''' use the current culture, so the text converts back unchanged.
    ''' </summary>
    Shared Function DoubleToInt(ByVal value As Double) As Integer
        'the  decimal.parse converts the string value, which uses localization if set. else value.toinit fails on some machines
        Return Decimal.ToInt32(Decimal.Floor(Decimal.Parse(value.ToString())))
    End Function
    Protected Function GetPath() As Drawing2D.GraphicsPath
        Dim rec As Rectangle, radius As Integer
        Dim org_y As Integer
        Dim org_x As Integer

        Dim sizeMeasure = TextRenderer.MeasureText(Text, Font)
        Dim ret As New Drawing2D.GraphicsPath
        Try
            radius = 0

            rec = ClientRectangle
            org_x = 0
            ' Math.Max keeps the radius at least 1, so the branch below always runs. With
            ' CurveMode None, every corner gets a 1-pixel arc, which draws as a square corner.
            radius = Math.Max(adjustedCurve, 1)

            ' Assigning the Double to an Integer rounds half to even, so a text height of 15 gives
            ' 8 and a height of 13 gives 6.
            org_y = rec.Y + sizeMeasure.Height / 2

            If radius <> 0 Then
                Dim newHeight As Integer
                ' The right and bottom edges sit at Width-1 and Height-1 so the last pixel column
                ' and row fall inside the client area. org_x is 0, so subtracting it changes
                ' nothing.
                Dim newX As Integer = rec.Width - 1 - org_x
                newHeight = rec.Height - 1 - org_x
                Dim newWidth As Integer = 1
                If CInt(Me._CurveMode And CornerCurveMode.TopRight) <> 0 Then
                    newWidth = radius * 2
                Else : newWidth = 1
                End If
                ' Corners are added clockwise, starting at the top-right at 270°. GraphicsPath
                ' joins consecutive arcs with straight lines, and those joins form the edges.
                ' Example: width 100, height 60, radius 10, org_y 7 puts this arc in the box from
                ' (79,7) to (99,27).
                ret.AddArc(newX - newWidth, org_y, newWidth, newWidth, 270, 90)

                If CInt(Me._CurveMode And CornerCurveMode.BottomRight) <> 0 Then
                    newWidth = radius * 2
                Else : newWidth = 1
                End If
                ret.AddArc(newX - newWidth, newHeight - newWidth, newWidth, newWidth, 0, 90)

                If CInt(Me._CurveMode And CornerCurveMode.BottomLeft) <> 0 Then
                    newWidth = radius * 2
                Else : newWidth = 1
                End If
                ret.AddArc(org_x, newHeight - newWidth, newWidth, newWidth, 90, 90)

                If CInt(Me._CurveMode And CornerCurveMode.TopLeft) <> 0 Then
                    newWidth = radius * 2
                Else : newWidth = 1
                End If
                ret.AddArc(org_x, org_y, newWidth, newWidth, 180, 90)
                ' Closing the figure adds the left edge from the top-left arc back to the start.
                ret.CloseFigure()

            End If
        Catch ex As Exception
            ' On any exception a rectangle of the whole client area is added, so a border is still
            ' drawn.
            ret.AddRectangle(Me.ClientRectangle)
        End Try

        Return ret
    End Function
    ''' <summary>
    ''' Disabling saves the current ForeColor in forcol and paints both the border and the text in
    ''' the disabled colour. Enabling puts both back. The base call comes last, so EnabledChanged
    ''' handlers already see the new colours.
    ''' </summary>
    Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        If Me.Enabled Then
            BorderCol = _borderColor
            Me.ForeColor = forcol
        Else
            forcol = Me.ForeColor

            BorderCol = _BorderColorDisabled
            Me.ForeColor = _BorderColorDisabled
        End If

        MyBase.OnEnabledChanged(e)
    End Sub
    Dim forcol As Color
    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaintBackground(pevent)

        Dim sizeMeasure = TextRenderer.MeasureText(Text, Font)
        ' With nothing measured, a fixed fallback height still pushes the border's top edge down
        ' from the control's top.
        If sizeMeasure.Height = 0 Then sizeMeasure.Height = 26
        Dim rect As Rectangle = Me.ClientRectangle

        Dim newRect As Rectangle = Me.ClientRectangle

        ' The caption box starts 6 px in and gets 6 px of padding when the text has width. A
        ' single space gives zero width, so no gap is cut into the border. Example: text measuring
        ' 50×15 gives the box (6, 0, 56, 15).
        newRect.X = newRect.X + 6

        If Text = " " Then
            newRect.Width = 0
        Else
            newRect.Width = sizeMeasure.Width + IIf(sizeMeasure.Width > 0, 6, 0)
        End If

        newRect.Height = sizeMeasure.Height



        pevent.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        Dim borderpath As GraphicsPath = Me.GetPath
        Dim DrawingClipRectangle As Rectangle = pevent.ClipRectangle
        DrawingClipRectangle.Y = CDbl(rect.Y) + sizeMeasure.Height / 2

        If Me.ClientRectangle.Width = 0 Then DrawingClipRectangle.Width += 1
        If Me.ClientRectangle.Height = 0 Then
            DrawingClipRectangle.Height += 1
            DrawingClipRectangle.Height = CDbl(DrawingClipRectangle.Height) - sizeMeasure.Height / 2
        End If
        ' The designer always shows the enabled border colour, whatever the Enabled or flash
        ' state.
        If Me.DesignMode Then
            BorderCol = Me._borderColor
        End If
        Dim DrawingPen As Pen = New Pen(BorderCol, Me._BorderWidth)

        pevent.Graphics.DrawPath(DrawingPen, borderpath)
        DrawingPen.Dispose()
        ' The caption box is filled with BackColor after the border is drawn. This hides the
        ' border under the text, so the caption appears set into the frame.
        Using backBrush As New SolidBrush(Me.BackColor), textBrush As New SolidBrush(Me.ForeColor)
            pevent.Graphics.FillRectangle(backBrush, newRect)
            pevent.Graphics.DrawString(Me.Text, Me.Font, textBrush, newRect)
        End Using
        borderpath.Dispose()
    End Sub

    Private timer1 As New Timer
    Private _flashFontColor As System.Drawing.Color
    ''' <summary>
    ''' The phase is read from the current border: if it already equals BackColor, the saved colour
    ''' comes back, otherwise both border and text are blanked to BackColor. Each setter
    ''' invalidates, so every tick repaints.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If _borderColor = Me.BackColor Then
            Me.BorderColor = _flashColor
            Me.ForeColor = _flashColor
        Else
            Me.BorderColor = Me.BackColor
            Me.ForeColor = Me.BackColor
        End If
    End Sub

End Class
