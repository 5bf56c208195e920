''' <summary>
''' Button drawn as a rounded, coloured plate. Each look has a fill and an outline colour: Base when
''' idle (only while ShowBase shows it), On under the pointer, Press while pressed, CheckBase and
''' CheckOn when checked. With CheckButton on, a click toggles Checked, and CheckedChange fires on
''' every change of Checked, from a click or from code. GroupPos squares the corners that touch a
''' neighbour. The designers name the same settings differently, so the enums carry each name.
''' </summary>
Public Class ButtonFilter
    Inherits Button

    ''' <summary>
    ''' Only Down and Right draw a triangle in OnPaint; None leaves the text area its full width.
    ''' </summary>
    Public Enum e_arrow
        None
        Down
        Right
    End Enum

    Public Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
        ''' <summary>
        ''' All and FullRounded equal None, so Kutovi rounds every corner for them; Mid equals
        ''' Center, which rounds none.
        ''' </summary>
        All = None
        FullRounded = None
        Mid = Center
    End Enum

    Public Enum e_imagelocation
        None
        Left
        Right
        Top
        Bottom
        Center
        MiddleLeft = Left
        CODE_RIGHT = Right
        ImageOverCaption = Center
    End Enum

    Public Enum e_showbase
        Yes
        No
        Show = Yes
        Always = Yes
        All = Yes
        Normal = Yes
        ''' <summary>
        ''' IsOn and MouseOn equal No: the idle plate is hidden and only hover, press or check draws
        ''' one.
        ''' </summary>
        IsOn = No
        MouseOn = No
    End Enum

    Public Enum e_splitbutton
        No
        Yes
        None = No
        NONE_BUTTON = No
        Regular = No
        Base = Yes
    End Enum

    Public Event CheckedChange(ByVal sender As Object, ByVal e As EventArgs)

    Private m_checked As Boolean
    ''' <summary>
    ''' Pointer-over and left-button-held flags, set by the mouse overrides and read only by OnPaint
    ''' to pick the colours.
    ''' </summary>
    Private m_iznad As Boolean
    Private m_pritisnut As Boolean

    Public Property Arrow As e_arrow = e_arrow.None
    Public Property GroupPos As e_groupPos = e_groupPos.None
    Public Property ImageLocation As e_imagelocation = e_imagelocation.None
    Public Property ShowBase As e_showbase = e_showbase.Yes
    Public Property SplitButton As e_splitbutton = e_splitbutton.No
    Public Property CheckButton As Boolean
    ''' <summary>
    ''' Shows the Press colours without a mouse press, ahead of the checked and hover looks.
    ''' </summary>
    Public Property IsPressed As Boolean
    Public Property KeepPress As Boolean
    Public Property ColorBase As Color = SystemColors.Control
    Public Property ColorBaseStroke As Color = SystemColors.ControlDark
    Public Property ColorOn As Color = SystemColors.ControlLight
    Public Property ColorOnStroke As Color = SystemColors.ControlDark
    Public Property ColorPress As Color = SystemColors.ControlDark
    Public Property ColorPressStroke As Color = SystemColors.ControlDarkDark
    Public Property ColorCheckBase As Color = SystemColors.ActiveCaption
    Public Property ColorCheckBaseStroke As Color = SystemColors.ControlDarkDark
    Public Property ColorCheckOn As Color = SystemColors.GradientActiveCaption
    Public Property ColorCheckOnStroke As Color = SystemColors.ControlDarkDark
    Public Property FadingSpeed As Integer = 35
    Public Property ImageOffset As Integer
    Public Property Radius As Integer = 6
    Public Property SplitDistance As Integer
    Public Property MaxImageSize As Point
    Public Property MenuPos As Point
    Public Property Title As String = ""
    Public Property zcx As Single

    Public Sub New()
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Public Property Checked() As Boolean
        Get
            Return m_checked
        End Get
        Set(ByVal Value As Boolean)
            ' Only a real change repaints and raises CheckedChange, so setting the same value
            ' again fires nothing.
            If m_checked <> Value Then
                m_checked = Value
                Me.Invalidate()
                RaiseEvent CheckedChange(Me, EventArgs.Empty)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Checked flips before the Click handlers run, so they see the new state.
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        ' With CheckButton, CheckedChange is raised here, before any Click handler runs.
        If CheckButton Then Checked = Not Checked
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        m_iznad = True
        MyBase.OnMouseEnter(e)
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        m_iznad = False
        MyBase.OnMouseLeave(e)
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        ' Only the left button shows the press look; a right-button press clears it.
        m_pritisnut = (e.Button = MouseButtons.Left)
        MyBase.OnMouseDown(e)
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        m_pritisnut = False
        MyBase.OnMouseUp(e)
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        Dim g As Graphics = pevent.Graphics
        ' Only the background is painted by the base, so the standard button face never shows
        ' under the plate.
        MyBase.OnPaintBackground(pevent)

        Dim boja, obrub As Color
        ' Order of looks: pressed, then checked (On under the pointer, Base otherwise), then
        ' hover, then idle; a checked button held down under the pointer shows Press.
        If m_pritisnut OrElse IsPressed Then
            boja = ColorPress : obrub = ColorPressStroke
        ElseIf m_checked Then
            If m_iznad Then
                boja = ColorCheckOn : obrub = ColorCheckOnStroke
            Else
                boja = ColorCheckBase : obrub = ColorCheckBaseStroke
            End If
        ElseIf m_iznad Then
            boja = ColorOn : obrub = ColorOnStroke
        ElseIf ShowBase = e_showbase.Yes Then
            boja = ColorBase : obrub = ColorBaseStroke
        End If
        ' boja stays Color.Empty for an idle button with ShowBase No, so no plate is drawn.
        If Not boja.IsEmpty Then Zaobljeno.Oboji(g, Me.ClientRectangle, Radius, Kutovi(), boja, obrub)

        Dim r As Rectangle = Me.ClientRectangle
        ' Negative inflate shrinks each side; a 100×30 client with ImageOffset 4 gives x 6, width
        ' 88, y 2, height 26.
        r.Inflate(-ImageOffset - 2, -2)
        Dim fore As Color = If(Me.Enabled, Me.ForeColor, SystemColors.GrayText)
        If Arrow <> e_arrow.None Then
            ' The arrow sits 8 px in from the text area's right edge, vertically centred: Down is
            ' 7 wide and 4 tall, Right 4 wide and 8 tall.
            Dim x As Integer = r.Right - 8
            Dim y As Integer = Me.Height \ 2
            Dim t As Point() = If(Arrow = e_arrow.Down, _
                New Point() {New Point(x - 3, y - 2), New Point(x + 4, y - 2), New Point(x, y + 2)}, _
                New Point() {New Point(x - 1, y - 4), New Point(x - 1, y + 4), New Point(x + 3, y)})
            Using b As New SolidBrush(fore)
                g.FillPolygon(b, t)
            End Using
            ' Keeps the text clear of the arrow.
            r.Width -= 12
        End If
        ' The image is drawn first and narrows the rectangle the text gets.
        If Me.Image IsNot Nothing Then r = CrtajSliku(g, r)
        TextRenderer.DrawText(g, Me.Text, Me.Font, r, fore, Zaobljeno.Poravnanje(Me.TextAlign))
    End Sub

    ''' <summary>
    ''' Draws Image, at most MaxImageSize when that is set, and returns what is left for the text.
    ''' </summary>
    Private Function CrtajSliku(ByVal g As Graphics, ByVal r As Rectangle) As Rectangle
        Dim vel As Size = Me.Image.Size
        ' Each side is capped on its own, without keeping proportions: a 32×32 image with
        ' MaxImageSize 16,24 draws 16×24; a zero in either coordinate keeps the natural size.
        If MaxImageSize.X > 0 AndAlso MaxImageSize.Y > 0 Then
            vel = New Size(Math.Min(vel.Width, MaxImageSize.X), Math.Min(vel.Height, MaxImageSize.Y))
        End If
        Dim mjesto As ContentAlignment = Me.ImageAlign
        ' ImageLocation None keeps the button's own ImageAlign.
        Select Case ImageLocation
            Case e_imagelocation.Left : mjesto = ContentAlignment.MiddleLeft
            Case e_imagelocation.Right : mjesto = ContentAlignment.MiddleRight
            Case e_imagelocation.Top : mjesto = ContentAlignment.TopCenter
            Case e_imagelocation.Bottom : mjesto = ContentAlignment.BottomCenter
            Case e_imagelocation.Center : mjesto = ContentAlignment.MiddleCenter
        End Select
        Dim x As Integer = r.X
        Dim y As Integer = r.Y
        ' ContentAlignment values are bits: columns 1/2/4 per row, rows 0x1, 0x10, 0x100 apart;
        ' &H222 picks the centre column, &H444 the right, &H70 the middle row, &H700 the bottom.
        ' MiddleRight (&H40) puts the image at the right edge, centred vertically.
        If (mjesto And &H222) <> 0 Then x += (r.Width - vel.Width) \ 2
        If (mjesto And &H444) <> 0 Then x = r.Right - vel.Width
        If (mjesto And &H70) <> 0 Then y += (r.Height - vel.Height) \ 2
        If (mjesto And &H700) <> 0 Then y = r.Bottom - vel.Height
        Dim slika As New Rectangle(x, y, vel.Width, vel.Height)
        If Me.Enabled Then
            g.DrawImage(Me.Image, slika)
        Else
            ' The disabled image is drawn at its natural size, not the capped one.
            ControlPaint.DrawImageDisabled(g, Me.Image, x, y, Me.BackColor)
        End If
        ' Center and None leave the rectangle whole, so the text is drawn over the image; Left and
        ' Right also keep a 2 px gap.
        Select Case ImageLocation
            Case e_imagelocation.Left
                r = Rectangle.FromLTRB(slika.Right + 2, r.Top, r.Right, r.Bottom)
            Case e_imagelocation.Right
                r = Rectangle.FromLTRB(r.Left, r.Top, slika.Left - 2, r.Bottom)
            Case e_imagelocation.Top
                r = Rectangle.FromLTRB(r.Left, slika.Bottom, r.Right, r.Bottom)
            Case e_imagelocation.Bottom
                r = Rectangle.FromLTRB(r.Left, r.Top, r.Right, slika.Top)
        End Select
        Return r
    End Function

    ''' <summary>
    ''' A grouped button rounds only the corners away from its neighbours: Left rounds both left
    ''' corners, Center none; None and its aliases round all four.
    ''' </summary>
    Private Function Kutovi() As CornerCurveMode
        Select Case GroupPos
            Case e_groupPos.Left : Return CornerCurveMode.TopLeft Or CornerCurveMode.BottomLeft
            Case e_groupPos.Right : Return CornerCurveMode.TopRight Or CornerCurveMode.BottomRight
            Case e_groupPos.Top : Return CornerCurveMode.TopLeft Or CornerCurveMode.TopRight
            Case e_groupPos.Bottom : Return CornerCurveMode.BottomLeft Or CornerCurveMode.BottomRight
            Case e_groupPos.Center : Return CornerCurveMode.None
        End Select
        Return CornerCurveMode.All
    End Function

End Class
