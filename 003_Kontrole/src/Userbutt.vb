''' <summary>
''' Owner-drawn Windows Forms button that paints its face as two stacked linear gradients, an upper
''' band of about 40% and a lower band of about 60% of the height, and draws a text caption over
''' them. Three four-colour sets pick the look: Normal at rest, Over while hovering, Press for a
''' checked toggle. OnPaint and the mouse overrides choose a set from _CheckedButton and _Checked,
''' then call Normal, Over or CheckPaintNormal. Each of these builds the band shapes with GetPath
''' and GetPath2, draws on its own Graphics and disposes what it made. In toggle mode a mouse press
''' flips Checked, which repaints and raises CheckedChange.
''' </summary>
Public Class Userbutt

#Region " Overrides "
    ''' <summary>
    ''' Paints the Over colours immediately through Over instead of invalidating, so the face
    ''' changes as soon as the pointer enters. The base call runs first, so MouseEnter handlers run
    ''' before the drawing.
    ''' </summary>
    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)

        MyBase.OnMouseEnter(e)
        Over()
    End Sub

    ''' <summary>
    ''' Restores the resting face: a checked toggle goes back to the Press colours, and everything
    ''' else goes to the Normal colours. This is the same choice OnPaint makes.
    ''' </summary>
    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)

        MyBase.OnMouseLeave(e)

        If _CheckedButton Then
            If _Checked Then
                CheckPaintNormal()
            Else
                Normal()
            End If
        Else
            Normal()
        End If

    End Sub
    ''' <summary>
    ''' Only toggle buttons react here. Flipping Checked through the property rather than the field
    ''' is what repaints and raises CheckedChange. A plain button is not repainted, so it keeps the
    ''' hover face while held down.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)

        MyBase.OnMouseDown(e)

        If _CheckedButton Then
            Checked = Not _Checked
        End If

    End Sub

    ''' <summary>
    ''' Nothing is repainted on release, so the face left by the press stays until the pointer
    ''' leaves or the control is painted again.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)

        MyBase.OnMouseUp(e)
    End Sub
#End Region


#Region " Properties "

    ''' <summary>
    ''' These colour properties only store the value and do not repaint, so a new colour shows at
    ''' the next paint or mouse enter or leave. Press colours are drawn by CheckPaintNormal for a
    ''' checked toggle, not during a mouse press. Top and TopMiddle are the ends of the upper
    ''' gradient; BottomTop and Bottom are the ends of the lower one.
    ''' </summary>
    Public Property BackColourPressTop() As System.Drawing.Color
        Get
            Return _BackColourPressTop
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourPressTop = Value
        End Set
    End Property
    Public Property BackColourPressTopMiddle() As System.Drawing.Color
        Get
            Return _BackColourPressTopMiddle
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourPressTopMiddle = Value
        End Set
    End Property
    Public Property BackColourPressBottomTop() As System.Drawing.Color
        Get
            Return _BackColourPressBottomTop
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourPressBottomTop = Value
        End Set
    End Property
    Public Property BackColourPressBottom() As System.Drawing.Color
        Get
            Return _BackColourPressBottom
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourPressBottom = Value
        End Set
    End Property
    ''' <summary>
    ''' Normal set, drawn at rest and, for a toggle button, whenever it is unchecked.
    ''' </summary>
    Public Property BackColourNormalTop() As System.Drawing.Color
        Get
            Return _BackColourNormalTop
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourNormalTop = Value
        End Set
    End Property
    Public Property BackColourNormalTopMiddle() As System.Drawing.Color
        Get
            Return _BackColourNormalTopMiddle
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourNormalTopMiddle = Value
        End Set
    End Property
    Public Property BackColourNormalBottomTop() As System.Drawing.Color
        Get
            Return _BackColourNormalBottomTop
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourNormalBottomTop = Value
        End Set
    End Property
    Public Property BackColourNormalBottom() As System.Drawing.Color
        Get
            Return _BackColourNormalBottom
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourNormalBottom = Value
        End Set
    End Property

    ''' <summary>
    ''' Over set, drawn only by Over on mouse enter.
    ''' </summary>
    Public Property BackColourOverTop() As System.Drawing.Color
        Get
            Return _BackColourOverTop
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourOverTop = Value
        End Set
    End Property
    Public Property BackColourOverTopMiddle() As System.Drawing.Color
        Get
            Return _BackColourOverTopMiddle
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourOverTopMiddle = Value
        End Set
    End Property
    Public Property BackColourOverBottomTop() As System.Drawing.Color
        Get
            Return _BackColourOverBottomTop
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourOverBottomTop = Value
        End Set
    End Property
    Public Property BackColourOverBottom() As System.Drawing.Color
        Get
            Return _BackColourOverBottom
        End Get

        Set(ByVal Value As System.Drawing.Color)
            _BackColourOverBottom = Value
        End Set
    End Property

    Public Property Checked() As Boolean
        Get
            Return _Checked
        End Get
        Set(ByVal Value As Boolean)

            ' While CheckedButton is False, assignments are ignored entirely, so Checked cannot be
            ' preset before toggle mode is switched on. Otherwise the new state is painted at
            ' once.
            If _CheckedButton Then
                Dim boolTmpChecked As Boolean
                boolTmpChecked = _Checked
                _Checked = Value
                If _Checked Then
                    CheckPaintNormal()
                Else
                    Normal()
                End If
                ' The old value is compared so that setting True twice repaints twice but raises
                ' CheckedChange only once.
                If boolTmpChecked <> _Checked Then
                    'Raise the CheckedChanged event.
                    RaiseEvent CheckedChange(Me, EventArgs.Empty)
                End If
            End If

        End Set
    End Property

    Public Property CheckedButton() As Boolean
        Get
            Return _CheckedButton
        End Get

        Set(ByVal Value As Boolean)
            _CheckedButton = Value
            ' Only switching toggle mode on repaints. Switching it off keeps the current face
            ' until the next paint, and _Checked keeps its value, so turning the mode back on
            ' shows the Press face again if it was checked.
            If _CheckedButton Then
                If _Checked Then
                    CheckPaintNormal()
                Else
                    Normal()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption drawn by the three paint subs at x = 2. The control's Text property plays no part in
    ''' drawing.
    ''' </summary>
    Public Property Tekst() As String
        Get
            Return _Tekst
        End Get

        Set(ByVal Value As String)
            _Tekst = Value
        End Set
    End Property



#End Region

#Region " Constructors "

    Public Sub New()
        InitializeComponent()

        'This call is required by the Windows.Forms Form Designer.
        'Set default style for controls, overriden from base
        SetDefaultControlStyles()
        ' Must run after SetDefaultControlStyles, because setting BackColor to Transparent raises
        ' an ArgumentException unless SupportsTransparentBackColor is already enabled.
        customInitialisation()

    End Sub
#End Region

#Region " Methods "

    Protected Overrides Sub OnBackColorChanged(ByVal e As System.EventArgs)
        MyBase.OnBackColorChanged(e)
    End Sub
    ''' <summary>
    ''' Picks the face the same way OnMouseLeave does: Press colours for a checked toggle, Normal
    ''' otherwise. The Over face is never chosen here, so a repaint while hovering shows the resting
    ''' face. The base call afterwards raises the Paint event.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        If _CheckedButton Then
            If _Checked Then
                CheckPaintNormal()
            Else
                Normal()
            End If
        Else
            Normal()
        End If
        MyBase.OnPaint(pevent)
    End Sub
    Protected Overrides Sub OnLayout(ByVal levent As System.Windows.Forms.LayoutEventArgs)
        MyBase.OnLayout(levent)
    End Sub

    Private Sub SetDefaultControlStyles()

        '******************************************************
        'Sets the control style so the control performs painting 
        'and will be double buffered.
        '******************************************************

        'Set double buffer
        Me.SetStyle(System.Windows.Forms.ControlStyles.DoubleBuffer, True)
        ' With AllPaintingInWmPaint off, background erasing is handled apart from WM_PAINT.
        Me.SetStyle(System.Windows.Forms.ControlStyles.AllPaintingInWmPaint, False)
        ' Every resize triggers a repaint, which matters because band heights and caption position
        ' are all computed from the current ClientRectangle height.
        Me.SetStyle(System.Windows.Forms.ControlStyles.ResizeRedraw, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.UserPaint, True)

        'Corrects the problem of the background color changing to match the parent
        'control.
        Me.SetStyle(System.Windows.Forms.ControlStyles.SupportsTransparentBackColor, True)

    End Sub

    Protected Function GetPath2() As System.Drawing.Drawing2D.GraphicsPath
        '****************************************************************
        'Creates the GraphicsPath object used to draw the lower part
        'of the control background.
        '******************************************************

        Dim Path As New System.Drawing.Drawing2D.GraphicsPath

        Try
            Dim shift As Integer = 0
            Dim newRect As Rectangle
            newRect = Me.ClientRectangle

            If Me.ClientRectangle.Height = 0 Then
                'When the control is sized to zero height MS controls
                'like pushbutton remain visible we do the same
                newRect.Height += 1

            Else
                ' Lower band starts one row above the 40% mark and covers 60% of the height. For
                ' example, height 25 gives Y = CInt(10 - 1) = 9 and Height = 15, overlapping the
                ' last row of the upper band, row 9, so no gap shows between the two gradients.
                newRect.Y = CInt(newRect.Height * 2 / 5 - 1)
                newRect.Height = CInt(Me.ClientRectangle.Height * 3 / 5)
            End If

            Dim penSize As Integer

            penSize = 0
            If shift = 0 Then
                'Gradient

                Path.AddRectangle(Rectangle.Inflate(newRect, -penSize, -penSize))
            Else
                'Rounded 3D
                Dim rgtWidth As Integer = newRect.Width - 1 - penSize
                Dim botHeight As Integer = newRect.Height - 1 - penSize

                'Change radius for GraphicsPath
                Dim radius As Integer = 1

                Path.AddArc((rgtWidth - radius), penSize, radius, radius, 270.0F, 90.0F)
                Path.AddArc((rgtWidth - radius), (botHeight - radius), radius, radius, 0.0F, 90.0F)
                Path.AddArc(penSize, (botHeight - radius), radius, radius, 90.0F, 90.0F)
                Path.AddArc(penSize, penSize, radius, radius, 180.0F, 90.0F)
                Path.CloseFigure()
            End If
        Catch ex As Exception
            ' On any exception the path falls back to the whole client area, so the caller still
            ' gets a shape to fill.
            Path.AddRectangle(Me.ClientRectangle)

        End Try

        Return Path
    End Function

    Protected Function GetPath() As System.Drawing.Drawing2D.GraphicsPath
        '****************************************************************
        'Creates the GraphicsPath object used to draw the upper part
        'of the control background.
        '******************************************************

        Dim Path As New System.Drawing.Drawing2D.GraphicsPath
        Dim paintBrush As Drawing2D.PathGradientBrush
        Dim mySurroundColors() As Color
        Try
            Dim shift As Integer = 0
            Dim newRect As Rectangle
            newRect = Me.ClientRectangle

            If Me.ClientRectangle.Height = 0 Then
                'When the control is sized to zero height MS controls
                'like pushbutton remain visible we do the same
                newRect.Height += 1

            Else
                ' Upper band is 40% of the height, rounded by CInt to the nearest integer (halves
                ' to even). For example, height 25 gives 10 and height 23 gives 9.
                newRect.Height = CInt(newRect.Height * 0.4)
            End If

            Dim penSize As Integer

            penSize = 0
            If shift = 0 Then
                'Gradient

                Path.AddRectangle(Rectangle.Inflate(newRect, -penSize, -penSize))
            Else
                'Rounded 3D
                Dim rgtWidth As Integer = newRect.Width - 1 - penSize
                Dim botHeight As Integer = newRect.Height - 1 - penSize

                'Change radius for GraphicsPath
                Dim radius As Integer = 1

                Path.AddArc((rgtWidth - radius), penSize, radius, radius, 270.0F, 90.0F)
                Path.AddArc((rgtWidth - radius), (botHeight - radius), radius, radius, 0.0F, 90.0F)
                Path.AddArc(penSize, (botHeight - radius), radius, radius, 90.0F, 90.0F)
                Path.AddArc(penSize, penSize, radius, radius, 180.0F, 90.0F)
                Path.CloseFigure()
            End If
            paintBrush = New System.Drawing.Drawing2D.PathGradientBrush(Path)
            mySurroundColors = New Color(2) {Color.Blue, Color.Black, Color.Red}
            paintBrush.SurroundColors = mySurroundColors
            paintBrush.Dispose()
        Catch ex As Exception
            ' Same fallback as GetPath2: the full client rectangle replaces the band on failure.
            Path.AddRectangle(Me.ClientRectangle)

        End Try

        Return Path
    End Function


    Private Sub customInitialisation()
        'The default colours are no longer set here,
        'the painting subs take care of them
        Me.SuspendLayout()
        ' Lets the parent show through wherever the gradients do not paint. ResumeLayout(False)
        ' skips an immediate layout pass.
        Me.BackColor = System.Drawing.Color.Transparent
        Me.ResumeLayout(False)
    End Sub

#Region " CheckPaint "

    ''' <summary>
    ''' Paints the checked face with the Press colours and draws the caption in ForeColor, while
    ''' Over and Normal use black.
    ''' </summary>
    Private Sub CheckPaintNormal()
        Dim brush As System.Drawing.SolidBrush
        Dim myLinearGradientBrush1, myLinearGradientBrush2 As System.Drawing.Drawing2D.LinearGradientBrush
        Dim myPath, myPath2 As System.Drawing.Drawing2D.GraphicsPath
        Dim newRect As Rectangle
        Dim g As Graphics
        ' Draws through a Graphics obtained from CreateGraphics, so it can be called outside a
        ' paint cycle, from mouse handlers and property setters. It is disposed at the end.
        g = Me.CreateGraphics()

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        'Paint button background

        myPath = GetPath()
        myPath2 = GetPath2()
        newRect = Me.ClientRectangle
        ' The LinearGradientBrush constructor throws on a rectangle of zero width or height, so
        ' each is raised to one pixel. The brush rectangle is computed apart from the paths so it
        ' spans the band it fills.
        If Me.ClientRectangle.Width = 0 Then
            newRect.Width += 1
        End If
        If Me.ClientRectangle.Height = 0 Then
            'Allow vertical gradient in one pixel controls
            'We now want the same behaviour as MS controls
            newRect.Height += 1
        Else
            ' Upper brush rectangle, 40% of the height as in GetPath, e.g. 10 for height 25.
            newRect.Height = CInt(newRect.Height * 0.4)
        End If

        ' Drawing2D.LinearGradientMode has no None member, so None becomes Vertical. Any other
        ' value is converted by its underlying number.
        If Me._GradientMode = LinearGradientMode.None Then
            'replace "NONE" gradientmode with the default which is vertical
            myLinearGradientBrush1 = New Drawing2D.LinearGradientBrush(newRect, _BackColourPressTop, _BackColourPressTopMiddle, Drawing2D.LinearGradientMode.Vertical)
        Else
            myLinearGradientBrush1 = New Drawing2D.LinearGradientBrush(newRect, _BackColourPressTop, _BackColourPressTopMiddle, CType(_GradientMode, Drawing2D.LinearGradientMode))
        End If

        ' At zero height the rectangle grows again, to two pixels. Otherwise the lower brush
        ' starts one row before the upper band ends: height 25 gives Y = 10 - 1 = 9 and Height =
        ' 15, lining up with GetPath2.
        If Me.ClientRectangle.Height = 0 Then
            newRect.Height += 1
        Else
            newRect.Y = newRect.Height - 1
            newRect.Height = CInt(Me.ClientRectangle.Height * 3 / 5)

        End If
        If Me._GradientMode = LinearGradientMode.None Then
            'replace "NONE" gradientmode with the default which is vertical
            myLinearGradientBrush2 = New Drawing2D.LinearGradientBrush(newRect, _BackColourPressBottomTop, _BackColourPressBottom, Drawing2D.LinearGradientMode.Vertical)
        Else
            myLinearGradientBrush2 = New Drawing2D.LinearGradientBrush(newRect, _BackColourPressBottomTop, _BackColourPressBottom, CType(_GradientMode, Drawing2D.LinearGradientMode))
        End If

        ' Upper band first, then lower, so the lower gradient paints the shared overlap row.
        g.FillPath(myLinearGradientBrush1, myPath)
        g.FillPath(myLinearGradientBrush2, myPath2)

        ' Here i have nothin but a string text


        brush = New System.Drawing.SolidBrush(Me.ForeColor)
        ' Caption sits 2 pixels from the left and is roughly centred by subtracting half the font
        ' size in points from half the height. For example, height 25 with an 8.25 pt font gives y
        ' = 12.5 - 4.125 = 8.375.
        g.DrawString(Me.Tekst, Me.Font, brush, 2.0F, CSng(Me.ClientRectangle.Height / 2 - (Me.Font.SizeInPoints / 2)))

        'Release the resources for the brushes created
        myLinearGradientBrush1.Dispose()

        Dim myPen As System.Drawing.Pen

        ' Only FixedSingle draws a border, using the stored colour and width, and it traces
        ' myPath, the upper band only. Fixed3D and None leave the face without an outline.
        Select Case _BorderStyle
            Case BorderStyle.FixedSingle
                myPen = New System.Drawing.Pen(_BorderColour, _BorderWidth)
                g.DrawPath(myPen, myPath)
                myPen.Dispose()
            Case BorderStyle.None
                'do nothing, default
            Case BorderStyle.Fixed3D
        End Select


        ' The caption SolidBrush belongs to this sub, so it is released here together with the
        ' lower brush, both paths and the Graphics.
        myLinearGradientBrush2.Dispose()
        brush.Dispose()

        myPath.Dispose()
        myPath2.Dispose()
        g.Dispose()
    End Sub

#End Region

#Region " Paint Subs "

    ''' <summary>
    ''' Hover face with the Over colours, built in the same steps as CheckPaintNormal. The caption
    ''' uses the shared Brushes.Black, which must not be disposed, so there is no caption brush to
    ''' release.
    ''' </summary>
    Private Sub Over()
        Dim myLinearGradientBrush1, myLinearGradientBrush2 As System.Drawing.Drawing2D.LinearGradientBrush
        Dim myPath, myPath2 As System.Drawing.Drawing2D.GraphicsPath
        Dim newRect As Rectangle
        Dim g As Graphics
        g = Me.CreateGraphics()

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        'Paint button background
        myPath = GetPath()
        myPath2 = GetPath2()
        newRect = Me.ClientRectangle
        If Me.ClientRectangle.Width = 0 Then
            newRect.Width += 1
        End If
        If Me.ClientRectangle.Height = 0 Then
            'Allow vertical gradient in one pixel controls
            'We now want the same behaviour as MS controls
            newRect.Height += 1
        Else
            newRect.Height = CInt(newRect.Height * 0.4)
        End If

        If Me._GradientMode = LinearGradientMode.None Then
            'replace "NONE" gradientmode with the default which is vertical
            myLinearGradientBrush1 = New Drawing2D.LinearGradientBrush(newRect, _BackColourOverTop, _BackColourOverTopMiddle, Drawing2D.LinearGradientMode.Vertical)
        Else
            myLinearGradientBrush1 = New Drawing2D.LinearGradientBrush(newRect, _BackColourOverTop, _BackColourOverTopMiddle, CType(_GradientMode, Drawing2D.LinearGradientMode))
        End If

        If Me.ClientRectangle.Height = 0 Then

            newRect.Height += 1
        Else
            ' Lower brush rectangle, e.g. height 25 gives Y = 9 and Height = 15.
            newRect.Y = newRect.Height - 1
            newRect.Height = CInt(Me.ClientRectangle.Height * 3 / 5)
        End If
        If Me._GradientMode = LinearGradientMode.None Then
            'replace "NONE" gradientmode with the default which is vertical
            myLinearGradientBrush2 = New Drawing2D.LinearGradientBrush(newRect, _BackColourOverBottomTop, _BackColourOverBottom, Drawing2D.LinearGradientMode.Vertical)
        Else
            myLinearGradientBrush2 = New Drawing2D.LinearGradientBrush(newRect, _BackColourOverBottomTop, _BackColourOverBottom, CType(_GradientMode, Drawing2D.LinearGradientMode))
        End If


        g.FillPath(myLinearGradientBrush1, myPath)
        g.FillPath(myLinearGradientBrush2, myPath2)

        ' Here i have nothin but a string text


        g.DrawString(Me.Tekst, Me.Font, Brushes.Black, 2.0F, CSng(Me.ClientRectangle.Height / 2 - (Me.Font.SizeInPoints / 2)))

        'Release the resources for the brushes created
        myLinearGradientBrush1.Dispose()

        Dim myPen As System.Drawing.Pen

        Select Case _BorderStyle
            Case BorderStyle.FixedSingle
                myPen = New System.Drawing.Pen(_BorderColour, _BorderWidth)
                g.DrawPath(myPen, myPath)
                myPen.Dispose()
            Case BorderStyle.None
                'do nothing, default
            Case BorderStyle.Fixed3D
        End Select


        myLinearGradientBrush2.Dispose()

        myPath.Dispose()
        myPath2.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Resting face with the Normal colours, used for plain buttons and unchecked toggles. Its
    ''' steps match Over.
    ''' </summary>
    Private Sub Normal()
        Dim myLinearGradientBrush1, myLinearGradientBrush2 As System.Drawing.Drawing2D.LinearGradientBrush
        Dim myPath, myPath2 As System.Drawing.Drawing2D.GraphicsPath
        Dim newRect As Rectangle
        Dim g As Graphics
        g = Me.CreateGraphics()

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        'Paint button background
        myPath = GetPath()
        myPath2 = GetPath2()
        newRect = Me.ClientRectangle
        If Me.ClientRectangle.Width = 0 Then
            newRect.Width += 1
        End If
        If Me.ClientRectangle.Height = 0 Then
            'Allow vertical gradient in one pixel controls
            'We now want the same behaviour as MS controls
            newRect.Height += 1
        Else
            newRect.Height = CInt(newRect.Height * 0.4)
        End If

        If Me._GradientMode = LinearGradientMode.None Then
            'replace "NONE" gradientmode with the default which is vertical
            myLinearGradientBrush1 = New Drawing2D.LinearGradientBrush(newRect, _BackColourNormalTop, _BackColourNormalTopMiddle, Drawing2D.LinearGradientMode.Vertical)
        Else
            myLinearGradientBrush1 = New Drawing2D.LinearGradientBrush(newRect, _BackColourNormalTop, _BackColourNormalTopMiddle, CType(_GradientMode, Drawing2D.LinearGradientMode))
        End If

        If Me.ClientRectangle.Height = 0 Then
            newRect.Height += 1
        Else
            newRect.Y = newRect.Height - 1
            newRect.Height = CInt(Me.ClientRectangle.Height * 3 / 5)

        End If
        If Me._GradientMode = LinearGradientMode.None Then
            'replace "NONE" gradientmode with the default which is vertical
            myLinearGradientBrush2 = New Drawing2D.LinearGradientBrush(newRect, _BackColourNormalBottomTop, _BackColourNormalBottom, Drawing2D.LinearGradientMode.Vertical)
        Else
            myLinearGradientBrush2 = New Drawing2D.LinearGradientBrush(newRect, _BackColourNormalBottomTop, _BackColourNormalBottom, CType(_GradientMode, Drawing2D.LinearGradientMode))
        End If

        g.FillPath(myLinearGradientBrush1, myPath)
        g.FillPath(myLinearGradientBrush2, myPath2)

        ' Here i have nothin but a string text


        g.DrawString(Me.Tekst, Me.Font, Brushes.Black, 2.0F, CSng(Me.ClientRectangle.Height / 2 - (Me.Font.SizeInPoints / 2)))

        'Release the resources for the brushes created
        myLinearGradientBrush1.Dispose()

        Dim myPen As System.Drawing.Pen

        Select Case _BorderStyle
            Case BorderStyle.FixedSingle
                myPen = New System.Drawing.Pen(_BorderColour, _BorderWidth)
                g.DrawPath(myPen, myPath)
                myPen.Dispose()
            Case BorderStyle.None
                'do nothing, default
            Case BorderStyle.Fixed3D
        End Select


        myLinearGradientBrush2.Dispose()

        myPath.Dispose()
        myPath2.Dispose()
        g.Dispose()
    End Sub
#End Region

#End Region
    'FIELDS
    Dim flat As Windows.Forms.FlatButtonAppearance

#Region " Local Variables "

    ''' <summary>
    ''' All three colour sets start from the same four system colours, so the hover and checked
    ''' faces look like the resting face until their properties are assigned.
    ''' </summary>
    Private _BackColourOverTop As System.Drawing.Color = System.Drawing.SystemColors.MenuBar
    Private _BackColourOverTopMiddle As System.Drawing.Color = System.Drawing.SystemColors.Window
    Private _BackColourOverBottomTop As System.Drawing.Color = System.Drawing.SystemColors.InactiveCaptionText
    Private _BackColourOverBottom As System.Drawing.Color = System.Drawing.SystemColors.WindowFrame

    Private _BackColourNormalTop As System.Drawing.Color = System.Drawing.SystemColors.MenuBar
    Private _BackColourNormalTopMiddle As System.Drawing.Color = System.Drawing.SystemColors.Window
    Private _BackColourNormalBottomTop As System.Drawing.Color = System.Drawing.SystemColors.InactiveCaptionText
    Private _BackColourNormalBottom As System.Drawing.Color = System.Drawing.SystemColors.WindowFrame

    Private _BackColourPressTop As System.Drawing.Color = System.Drawing.SystemColors.MenuBar
    Private _BackColourPressTopMiddle As System.Drawing.Color = System.Drawing.SystemColors.Window
    Private _BackColourPressBottomTop As System.Drawing.Color = System.Drawing.SystemColors.InactiveCaptionText
    Private _BackColourPressBottom As System.Drawing.Color = System.Drawing.SystemColors.WindowFrame

    'Checked Event Code
    Public Event CheckedChange(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Read by all three paint subs, which map a None value to Vertical.
    ''' </summary>
    Private _GradientMode As LinearGradientMode = LinearGradientMode.Vertical

    ''' <summary>
    ''' While this stays None, no outline is drawn.
    ''' </summary>
    Private _BorderStyle As BorderStyle = Windows.Forms.BorderStyle.None
    Private _BorderColour As Color = SystemColors.WindowFrame
    Private _BorderWidth As Integer = 1

    Private _Curvature As Integer = 0
    Private _CurveMode As CornerCurveMode = CornerCurveMode.All

    ''' <summary>
    ''' Both default to False, so a new control behaves as a plain button, and _Checked changes only
    ''' through the Checked setter while _CheckedButton is True.
    ''' </summary>
    Private _Checked As Boolean
    Private _CheckedButton As Boolean
    Private _Tekst As String

#End Region

End Class
