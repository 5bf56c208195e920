' Extends SplitContainer to paint its own border: an outline with rounded corners whose top edge
' runs through the middle of a text label drawn near the top-left corner. The color properties set
' BorderCol, the color the paint methods actually use, and pick the enabled or disabled color by
' Enabled. OnEnabledChanged switches both the border color and the text color when the state
' changes. GetPath builds the outline from Curvature, CurveMode and the text height, and OnPaint
' and OnPaintBackground each stroke it and then draw the label over it. Flash starts a 500 ms
' timer whose ticks swap the border and text between their saved color and BackColor.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Partial Public Class SplitConteinerNovi
Inherits SplitContainer
    ''' <summary>
    ''' Color actually used to stroke the border; the color setters and OnEnabledChanged keep it in
    ''' step with _borderColor or _BorderColorDisabled.
    ''' </summary>
    Private BorderCol As Color
    Private _borderColor As Color = Color.Blue
    Private _BorderColorDisabled As Color
    Private _Curvature As Int32 = 0
    Private _CurveMode As CornerCurveMode = CornerCurveMode.All
    Private _BorderWidth As Int32 = 1
    Private _Flash As Boolean = False
    ''' <summary>
    ''' Field initializers run in declaration order, so this starts as Blue; Flash overwrites it
    ''' with the current border color each time flashing starts.
    ''' </summary>
    Private _flashColor As Color = _borderColor
    Private _flashFontColor As Color
    Private timer1 As New Timer
    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, False)
        SetStyle(ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.UserPaint, True)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            ' BorderCol ends as Black while _borderColor is Blue, so outside design mode the
            ' border paints black until BorderColor, BorderColorDisabled or Enabled changes.
            BorderCol = BorderColor
            BorderCol = Color.Black
            timer1.Interval = 500
            ' The timer belongs to this control and is disposed with it, which also stops any
            ' flashing.
            AddHandler Me.Disposed, Sub() timer1.Dispose()
            ' Matches the DefaultValue of 1 declared on Curvature, so the designer sees a new
            ' control's value as the default.
            _Curvature = 1
    End Sub

    Public Property Flash As Boolean
        Get
            Return _Flash
        End Get
        Set(ByVal value As Boolean)
            ' Only a real change acts, so AddHandler runs once per switch-on and the timer never
            ' gets a second Tick handler.
            If _Flash <> value Then
                _Flash = value
                If _Flash Then
                    ' Ticks return the border to the color saved here, but they set the text to
                    ' this border color too, so _flashFontColor only comes back when Flash is
                    ' turned off.
                    _flashColor = _borderColor
                    _flashFontColor = ForeColor
                    AddHandler timer1.Tick, AddressOf Timer1_Tick
                    timer1.Start()
                Else
                    ' Restores the saved colors only while the timer runs. A border color set
                    ' while flashing stays.
                    If timer1.Enabled Then
                        If _borderColor = Me.BackColor Then BorderColor = _flashColor
                        ForeColor = _flashFontColor
                    End If
                    RemoveHandler timer1.Tick, AddressOf Timer1_Tick
                    timer1.Stop()
                End If
            End If
        End Set
    End Property

    Public Property BorderColorDisabled() As Color
        Get
            Return _BorderColorDisabled
        End Get
        Set(ByVal value As Color)
            _BorderColorDisabled = value
            ' Picks the painting color from the current state, so a disabled color set while
            ' enabled shows only after the control is disabled.
            If Enabled Then
                BorderCol = _borderColor
            Else
                BorderCol = _BorderColorDisabled
            End If
            Invalidate()
        End Set
    End Property
  Public Property BorderColor() As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal Value As Color)
            _borderColor = Value
            If Enabled Then
                BorderCol = _borderColor
            Else
                BorderCol = _BorderColorDisabled
            End If
            Invalidate()
        End Set
    End Property
    <System.ComponentModel.Description("The radius of the curve used to paint the corners of the control.")> _
    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.DefaultValue(GetType(Int32), "1")> _
    Public Property Curvature() As Int32
        Get
            Return _Curvature
        End Get
        Set(ByVal Value As Int32)
            ' Not clamped here; adjustedCurve limits the value to the client size at paint time.
            _Curvature = Value
            Invalidate()
        End Set
    End Property
    <System.ComponentModel.Description("The style of the curves to be drawn on the control.")> _
<System.ComponentModel.Category("Appearance")> _
<System.ComponentModel.DefaultValue(GetType(CornerCurveMode), "All")> _
Public Property CurveMode() As CornerCurveMode
        Get
            Return _CurveMode
        End Get
        Set(ByVal Value As CornerCurveMode)
            _CurveMode = Value
            Invalidate()
        End Set
    End Property
    <System.ComponentModel.Description("The width of the border used to paint the control.")> _
<System.ComponentModel.Category("Appearance")> _
<System.ComponentModel.DefaultValue(GetType(Int32), "1")> _
Public Property BorderWidth() As Int32
        Get
            Return _BorderWidth
        End Get
        Set(ByVal Value As Int32)
            _BorderWidth = Value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Radius actually drawn: 0 for CurveMode None, otherwise Curvature capped at half the client
    ''' width and then at half the height.
    ''' </summary>
    Private ReadOnly Property adjustedCurve() As Int32
        Get
            Dim _curve As Int32 = 0
            If _CurveMode = CornerCurveMode.None Then
                Return _curve
            End If
            ' Example: client 31x30 with Curvature 20 gives 20 > 15.5, so 15, then 15 is not above
            ' 15, so 15 stays.
            If _Curvature > ((Me.ClientRectangle.Width) / 2) Then
                _curve = DoubleToInt(Me.ClientRectangle.Width / 2)
            Else
                _curve = _Curvature
            End If
            If _curve > ((Me.ClientRectangle.Height) / 2) Then
                _curve = DoubleToInt(Me.ClientRectangle.Height / 2)
            End If
            Return _curve
        End Get
    End Property
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.ForeColor = Value
            Invalidate()
        End Set
    End Property
    <Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            Return If(_text, "")
        End Get
        Set(ByVal Value As String)
            _text = Value
            Invalidate()
        End Set
    End Property
    Private _text As String
    ' Create a utility function to convert
    ' a double to an int by flooring the double 
    Public Shared Function DoubleToInt(ByVal value As Double) As Int32
        Return Decimal.ToInt32(System.Decimal.Floor(Decimal.Parse(value.ToString())))
    End Function
    ' Create a function for retrieving a shape
    ' represented by a GraphicsPath
    Protected Function GetPath() As GraphicsPath
        ' When the measured height is 0, the top edge sits at y 0, while the paint methods use 26
        ' for the label box in that case.
        Dim _labelSize As Size = TextRenderer.MeasureText(Text, Font)
        Dim _path As New GraphicsPath()
        Try
            Dim _curve As Int32 = 0
            Dim _startX As Int32
            Dim _startY As Int32 = 0
            Dim _width As Int32 = 0
            Dim _height As Int32 = 0
            Dim _arcSize As Int32 = 0
            Dim _rect As Rectangle = Me.ClientRectangle
            _startX = 0
            _curve = Math.Max(adjustedCurve, 1)
            ' Assigning the Double quotient to Int32 rounds half to even: a label height of 15
            ' gives 7.5 and a top edge at y 8, and a height of 13 gives 6.5 and y 6.
            _startY = _rect.Y + _labelSize.Height / 2
            ' A radius of 0 (CurveMode None, Curvature 0 or a tiny client area) is drawn the same
            ' as a radius of 1.
            If _curve <> Nothing Then
                _width = _rect.Width - 1 - _startX
                _height = _rect.Height - 1 - _startX
                _arcSize = 1
                ' CornerCurveMode is tested as bit flags. A corner that is not included gets a
                ' 1-pixel arc, which draws as a square corner. The arcs go clockwise from the
                ' top-right at 270 degrees, AddArc joins each arc to the previous one with a
                ' straight side, and CloseFigure adds the top side.
                If ((_CurveMode And CornerCurveMode.TopRight) <> 0) Then
                    _arcSize = _curve * 2
                Else
                    _arcSize = 1
                End If
                ' Example: a client width of 100 gives _width 99, and a curve of 10 puts a
                ' 20-pixel arc box at x 79, so its right side touches x 99.
                _path.AddArc(_width - _arcSize, _startY, _arcSize, _arcSize, 270, 90)
                If ((_CurveMode And CornerCurveMode.BottomRight) <> 0) Then
                    _arcSize = _curve * 2
                Else
                    _arcSize = 1
                End If
                _path.AddArc(_width - _arcSize, _height - _arcSize, _arcSize, _arcSize, 0, 90)
                If ((_CurveMode And CornerCurveMode.BottomLeft) <> 0) Then
                    _arcSize = _curve * 2
                Else
                    _arcSize = 1
                End If
                _path.AddArc(_startX, _height - _arcSize, _arcSize, _arcSize, 90, 90)
                If ((_CurveMode And CornerCurveMode.TopLeft) <> 0) Then
                    _arcSize = _curve * 2
                Else
                    _arcSize = 1
                End If
                _path.AddArc(_startX, _startY, _arcSize, _arcSize, 180, 90)
                _path.CloseFigure()
            End If
        Catch ex As Exception
            ' If building the path throws, a plain client rectangle is returned so painting still
            ' has an outline.
            _path.AddRectangle(Me.ClientRectangle)
        End Try
        Return _path
    End Function
    Private forcol As Color
    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        If Enabled Then
            BorderCol = _borderColor
            ForeColor = forcol
        Else
            ' Saved so that enabling the control again restores it; while disabled, the text takes
            ' the disabled border color.
            forcol = ForeColor
            BorderCol = _BorderColorDisabled
            ForeColor = _BorderColorDisabled
        End If
        ' The base handler runs last, so EnabledChanged subscribers already see the new colors.
        MyBase.OnEnabledChanged(e)
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      
        Dim _labelSize As Size = TextRenderer.MeasureText(Text, Font)
        ' An empty measurement still gets a label box 26 pixels high.
        If _labelSize.Height = 0 Then
            _labelSize.Height = 26
        End If

        Dim rect As Rectangle = ClientRectangle
        Dim textrect As Rectangle = ClientRectangle
        textrect.X += 6
        ' Adds 3 pixels of padding after the text, and none when there is no text, so empty Text
        ' fills a box of width 0.
        textrect.Width = _labelSize.Width + IIf(_labelSize.Width > 0, 3, 0)
        textrect.Height = _labelSize.Height
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        ' Retrieve the GraphicsPath by calling GetPath()
        ' and paint the border of the control
        Dim _path As GraphicsPath = GetPath()
        Dim borderRect As Rectangle = e.ClipRectangle
        borderRect.Y = rect.Y + _labelSize.Height / 2

        If ClientRectangle.Width = 0 Then
            borderRect.Width += 1
        End If
        If ClientRectangle.Height = 0 Then
            borderRect.Height += 1
            borderRect.Height = borderRect.Height - _labelSize.Height / 2
        End If


        ' In the designer the enabled border color is always shown, whatever the Enabled state.
        If DesignMode Then
            BorderCol = _borderColor
        End If

        ' The border is stroked before the label box is filled with BackColor, so the box hides
        ' the line where the text sits.
        Dim _pen As Pen = New Pen(BorderCol, _BorderWidth)
        e.Graphics.DrawPath(_pen, _path)
        _pen.Dispose()
        ' The rest of this override is code to set the color
        ' of the text for the control's Text property and
        ' paint it in the PaintEventArgs using DrawString
        ' ===================================================
        Using _backBrush As New SolidBrush(BackColor), _foreBrush As New SolidBrush(ForeColor)
            e.Graphics.FillRectangle(_backBrush, textrect)
            e.Graphics.DrawString(Text, Font, _foreBrush, textrect)
        End Using
        _path.Dispose()
    End Sub
    ''' <summary>
    ''' After the base background, draws the same border and label as OnPaint, with the same steps
    ''' and fallbacks.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaintBackground(pevent)
        Dim _labelSize As Size = TextRenderer.MeasureText(Text, Font)
        If _labelSize.Height = 0 Then
            _labelSize.Height = 26
        End If

        
        Dim rect As Rectangle = ClientRectangle
        Dim textrect As Rectangle = ClientRectangle
        textrect.X += 6
        textrect.Width = _labelSize.Width + IIf(_labelSize.Width > 0, 3, 0)
        textrect.Height = _labelSize.Height
        pevent.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        ' Retrieve the GraphicsPath by calling GetPath()
        ' and paint the border of the control
        Dim _path As GraphicsPath = GetPath()
        Dim borderRect As Rectangle = pevent.ClipRectangle
        borderRect.Y = rect.Y + _labelSize.Height / 2

        If ClientRectangle.Width = 0 Then
            borderRect.Width += 1
        End If
        If ClientRectangle.Height = 0 Then
            borderRect.Height += 1
            borderRect.Height = borderRect.Height - _labelSize.Height / 2
        End If


        If DesignMode Then
            BorderCol = _borderColor
        End If

        Dim _pen As Pen = New Pen(BorderCol, _BorderWidth)
        pevent.Graphics.DrawPath(_pen, _path)
            _pen.Dispose()
            ' The rest of this override is code to set the color
            ' of the text for the control's Text property and
            ' paint it in the PaintEventArgs using DrawString
            ' ===================================================
            Using _backBrush As New SolidBrush(BackColor), _foreBrush As New SolidBrush(ForeColor)
                pevent.Graphics.FillRectangle(_backBrush, textrect)
                pevent.Graphics.DrawString(Text, Font, _foreBrush, textrect)
            End Using
            _path.Dispose()
    End Sub

    ''' <summary>
    ''' Each 500 ms tick swaps the colors: with a Blue border, the first tick sets border and text
    ''' to BackColor and the next sets both to Blue, so one blink lasts a second. Each BorderColor
    ''' and ForeColor assignment invalidates the control.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        If _borderColor = Me.BackColor Then
            BorderColor = _flashColor
            ForeColor = _flashColor
        Else
            BorderColor = Me.BackColor
            ForeColor = Me.BackColor
        End If
    End Sub
End Class
