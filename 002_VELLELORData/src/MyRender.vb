' Custom ToolStrip renderer that paints strips, buttons, split buttons, drop-down buttons and menu
' highlights as vertical gradients inside rounded paths, with a translucent top sheen and a thin
' outline. Most painting overrides set I_mode and pass a rectangle and a base color to
' FillGradients. FillGradients stores that color in the shared a0–b0 fields, builds the shape with
' DrawArc and takes its lighter stops from GetColor. Because GetColor reads those fields, the base
' color must be loaded before any GetColor call. GroupPos and _radius decide which corners DrawArc
' rounds. Separators, item images and item text have their own simpler overrides.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging


Public Class MyRender
    Inherits ToolStripProfessionalRenderer


#Region "Deklaracije"

    ''' <summary>
    ''' Backing field for the Box property; it is only read and written through that property.
    ''' </summary>
    Private _box As Boolean = False
    Public Event clicked As ToolStripItemClickedEventHandler
    ''' <summary>
    ''' BaseColor fills non-drop-down strip backgrounds and the image margin, PressColor fills
    ''' pressed buttons, SelectColor fills hover and selection highlights, and BackDropColor is the
    ''' base for drop-down menu backgrounds.
    ''' </summary>
    Private BaseColor As Color = Color.FromArgb(&HFF8080FF)
    Private PressColor As Color = Color.FromArgb(&HB9FFFFA3)
    Private SelectColor As Color = Color.FromArgb(&HFFC0C0FF)
    Private BackDropColor As Color = Color.FromArgb(&HFFC0C0FF)
    ''' <summary>
    ''' Working base channels that GetColor adds its offsets to. FillGradients and
    ''' DrawMenuDropDownItemBackground overwrite them with their own base color before calling
    ''' GetColor.
    ''' </summary>
    Dim a0 As Integer = 255
    Dim r0 As Integer = 192
    Dim g0 As Integer = 192
    Dim b0 As Integer = 255
    ''' <summary>
    ''' Gradient mode that callers set just before calling FillGradients: 0 for strip backgrounds, 1
    ''' for selected parts and 2 for pressed parts.
    ''' </summary>
    Dim I_mode As Integer = 0
    ''' <summary>
    ''' Corner size used by DrawArc as the arc bounding-box width and height, and by SetClip as the
    ''' Bezier corner radius. FillGradients lowers it by one while building the sheen and then
    ''' restores it.
    ''' </summary>
    Dim _radius As Integer = 6
    ''' <summary>
    ''' Selects which corners DrawArc flattens, so adjacent items in a group can join with square
    ''' edges.
    ''' </summary>
    Private _grouppos As e_groupPos

#End Region
  
#Region "Overrides"

    Protected Overrides Sub OnRenderOverflowButtonBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)
        MyBase.OnRenderOverflowButtonBackground(e)
    End Sub
    ''' <summary>
    ''' Sets RoundedEdges to False and draws nothing, so strips get no border from this renderer.
    ''' </summary>
    Protected Overrides Sub OnRenderToolStripBorder(ByVal e As ToolStripRenderEventArgs)
        RoundedEdges = False
    End Sub
    Protected Overrides Sub InitializeItem(ByVal item As ToolStripItem)
        MyBase.InitializeItem(item)

    End Sub

    ''' <summary>
    ''' Draws a dark 1-px line at x = 2 and a light one at x = 3, giving an etched look. The lines
    ''' run vertically and take their span from the ToolStrip's client rectangle, inset 5 px at each
    ''' end, not from the separator's own bounds.
    ''' </summary>
    Protected Overrides Sub OnRenderSeparator(ByVal e As ToolStripSeparatorRenderEventArgs)
        Dim p As New Pen(Color.FromArgb(50, 0, 0, 0))
        Dim p1 As New Pen(Color.FromArgb(150, 255, 255, 255))
        e.Graphics.DrawLine(p, 2, e.ToolStrip.ClientRectangle.X + 5, 2, e.ToolStrip.ClientRectangle.Height - 5)
        e.Graphics.DrawLine(p1, 3, e.ToolStrip.ClientRectangle.X + 5, 3, e.ToolStrip.ClientRectangle.Height - 5)
        p.Dispose()
        p1.Dispose()

    End Sub

    Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)

        Dim opacity As Integer = 250
        ' Runs on every menu-item paint: it adds a flag to the strip's window long through the
        ' WinAPI wrappers and passes opacity 250 as the layered-window alpha.
        Dim wl As Integer = WinAPI.GetWindowLong(e.ToolStrip.Handle, -20)
        Dim ret As Integer = WinAPI.SetWindowLong(e.ToolStrip.Handle, -20, wl Or &H80000)
        Dim ret2 As Integer = WinAPI.SetLayeredWindowAttributes(e.ToolStrip.Handle, 0, opacity, 2)


        Dim i As ToolStripMenuItem = CType(e.Item, ToolStripMenuItem)


        ' Only enabled items that are selected or pressed get a highlight; other items are left to
        ' whatever the strip background already painted.
        If e.Item.Enabled And (e.Item.Selected Or e.Item.Pressed) Then
            Dim gp As New GraphicsPath()
            Me.I_Mode = 1

            ' The highlight is inset 2 px on each side and 1 px top and bottom, measured from the
            ' item's own origin rather than from Bounds.X and Bounds.Y.
            Dim re As New Rectangle(2, 1, e.Item.Bounds.Width - 4, e.Item.Bounds.Height - 2)
            FillGradients(e.Graphics, gp, re, Me.SelectColor)

        End If

    End Sub
    Protected Overrides Sub OnRenderImageMargin(ByVal e As System.Windows.Forms.ToolStripRenderEventArgs)

        Dim rect As RectangleF = CType(e.AffectedBounds, RectangleF)
        rect.Inflate(-2.0F, -2.0F)
        ' Diagonal gradient from BaseColor toward ControlPaint.Light(Color.Transparent), inside
        ' the margin shrunk by 2 px on every side.
        Dim myBrush As LinearGradientBrush = New LinearGradientBrush(rect, BaseColor, ControlPaint.Light(Color.Transparent), LinearGradientMode.ForwardDiagonal)
        e.Graphics.FillRectangle(myBrush, rect)
        myBrush.Dispose()

    End Sub

    Protected Overrides Sub OnRenderItemImage(ByVal e As ToolStripItemImageRenderEventArgs)

        If e.Image Is Nothing Then
            Return
        End If
        ' The image is copied into a Bitmap so that its pixel size can supply the source rectangle
        ' for DrawImage.
        Dim bm As Bitmap = New Bitmap(e.Image)
        Dim cm As ColorMatrix
        Dim ia As ImageAttributes = New ImageAttributes

        ' Identity matrix except for the alpha entry, which scales every pixel's alpha by 0.7.
        ' Only this matrix is applied through ia.
        Dim ColorMatrixElements As Single()() = {New Single() {1, 0, 0, 0, 0}, _
                                                             New Single() {0, 1, 0, 0, 0}, _
                                                             New Single() {0, 0, 1, 0, 0}, _
                                                             New Single() {0, 0, 0, 0.7F, 0}, _
                                                             New Single() {0, 0, 0, 0, 1}}
        Dim ColorMatrixElements2 As Single()() = {New Single() {1, 0, 0, 0, 0}, _
                                                             New Single() {0, 1, 0, 0, 0}, _
                                                             New Single() {0, 0, 1, 0, 0}, _
                                                             New Single() {0, 0, 0, 2.7F, 0}, _
                                                             New Single() {0, 0, 0, 0, 1}}

        cm = New ColorMatrix(ColorMatrixElements)

        ' set attributes to use image
        ia.SetColorMatrix(cm, ColorMatrixFlag.Default, ColorAdjustType.Bitmap)


        Dim active As Boolean = e.Item.Enabled

        ' Selected items draw the original image at full opacity. All other items draw the copy
        ' through the 0.7 alpha matrix, so unhovered icons look slightly faded.
        If e.Item.Selected Then


            e.Graphics.DrawImage(e.Image, New Rectangle(e.ImageRectangle.X, e.ImageRectangle.Y, e.ImageRectangle.Width, e.ImageRectangle.Height), 0, 0, bm.Width, bm.Height, GraphicsUnit.Pixel)
        Else
            e.Graphics.DrawImage(bm, New Rectangle(e.ImageRectangle.X, e.ImageRectangle.Y, e.ImageRectangle.Width, e.ImageRectangle.Height), 0, 0, bm.Width, bm.Height, GraphicsUnit.Pixel, ia)

        End If



        bm.Dispose()
        ia.Dispose()

        ' Disabled items get ControlPaint's disabled rendering drawn at the image's position, on
        ' top of the image that was already drawn.
        If Not (e.Item.Enabled) Then
            ControlPaint.DrawImageDisabled(e.Graphics, e.Image, e.ImageRectangle.X, e.ImageRectangle.Y, Color.Transparent)
        End If
    End Sub


    Protected Overrides Sub OnRenderItemBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)
        MyBase.OnRenderItemBackground(e)

    End Sub

    Protected Overrides Sub OnRenderToolStripPanelBackground(ByVal e As System.Windows.Forms.ToolStripPanelRenderEventArgs)
        MyBase.OnRenderToolStripPanelBackground(e)
        Dim tp As GraphicsPath = New GraphicsPath()
        Dim rtp As Rectangle
        rtp = New Rectangle(New Point(0, 0), New Size(e.ToolStripPanel.Bounds.Width - 1, e.ToolStripPanel.Bounds.Height - 1))

    End Sub

    Protected Overrides Sub OnRenderToolStripContentPanelBackground(ByVal e As System.Windows.Forms.ToolStripContentPanelRenderEventArgs)
        MyBase.OnRenderToolStripContentPanelBackground(e)
    End Sub
    ''' <summary>
    ''' Selected paints the whole button with mode 1. Pressed paints it again with mode 2 over the
    ''' first fill. Both use SelectColor, so the two fills are the same color.
    ''' </summary>
    Protected Overrides Sub OnRenderDropDownButtonBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)

        Dim p As GraphicsPath = New GraphicsPath()
        Dim rtp As Rectangle
        rtp = New Rectangle(New Point(0, 0), New Size(e.Item.Bounds.Width - 1, e.Item.Bounds.Height - 1))


        If e.Item.Selected Then

            Me.I_Mode = 1
            Dim rtp1 As Rectangle = New Rectangle(0, 1, e.Item.Bounds.Width - 1, e.Item.Bounds.Height - 2)
            FillGradients(e.Graphics, p, rtp1, Me.SelectColor)
        End If

        If e.Item.Pressed Then
            Dim rtp1 As Rectangle
            Me.I_Mode = 2
            rtp1 = New Rectangle(0, 1, e.Item.Bounds.Width - 1, e.Item.Bounds.Height - 2)
            FillGradients(e.Graphics, p, rtp1, Me.SelectColor)

        End If

    End Sub
    Protected Overrides Sub OnRenderButtonBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)
        Dim p As GraphicsPath = New GraphicsPath()
        Dim rtp As Rectangle
        rtp = New Rectangle(New Point(0, 0), New Size(e.Item.Bounds.Width - 1, e.Item.Bounds.Height - 1))


        ' A pressed button is usually also selected, so the PressColor fill below is drawn over
        ' the SelectColor fill and is the one that shows.
        If e.Item.Selected Then

            Me.I_Mode = 1
            Dim rtp1 As Rectangle = New Rectangle(0, 1, e.Item.Bounds.Width - 1, e.Item.Bounds.Height - 2)
            FillGradients(e.Graphics, p, rtp1, Me.SelectColor)
        End If

        If e.Item.Pressed Then
            Dim rtp1 As Rectangle
            Me.I_Mode = 2
            rtp1 = New Rectangle(0, 1, e.Item.Bounds.Width - 1, e.Item.Bounds.Height - 2)
            FillGradients(e.Graphics, p, rtp1, Me.PressColor)


        End If



    End Sub
    Protected Overrides Sub OnRenderSplitButtonBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)

        Dim tl As ToolStripSplitButton
        Dim p As GraphicsPath = New GraphicsPath()
        Dim rtp As Rectangle
        rtp = New Rectangle(New Point(0, 0), New Size(e.Item.Bounds.Width - 1, e.Item.Bounds.Height - 1))
        tl = CType(e.Item, ToolStripSplitButton)



        ' Layered fills: selection covers the whole item. A press paints the drop-down part first
        ' and then the main part, whose width is the item width minus DropDownButtonBounds.Width.
        ' On a drop-down the whole item gets a fixed color. ButtonPressed finally overlays the
        ' button part with PressColor. Later fills cover earlier ones.
        If e.Item.Selected Then

            Me.I_Mode = 1
            Dim rtp1 As Rectangle = New Rectangle(0, 1, e.Item.Bounds.Width - 1, e.Item.Bounds.Height - 2)
            FillGradients(e.Graphics, p, rtp1, Me.SelectColor)
        End If
        If e.Item.Pressed Then


            Me.I_Mode = 2
            rtp = New Rectangle(tl.DropDownButtonBounds.X, 1, tl.DropDownButtonBounds.Width - 1, e.Item.Bounds.Height - 2)
            FillGradients(e.Graphics, p, rtp, Me.SelectColor)


            Me.I_Mode = 1
            rtp = New Rectangle(0, 1, e.Item.Bounds.Width - tl.DropDownButtonBounds.Width, e.Item.Bounds.Height - 2)
            FillGradients(e.Graphics, p, rtp, Me.SelectColor)

        End If
        If e.Item.IsOnDropDown Then

            Me.I_Mode = 1
            rtp = New Rectangle(0, 1, e.Item.Bounds.Width - 1, e.Item.Bounds.Height - 2)
            FillGradients(e.Graphics, p, rtp, Color.FromArgb(&HFFC0C064))


        End If


        If tl.ButtonPressed Then
            Me.I_Mode = 2
            rtp = New Rectangle(0, 1, tl.ButtonBounds.Width - 1, tl.ButtonBounds.Height - 2)

            FillGradients(e.Graphics, p, rtp, Me.PressColor)


        End If


        ' The arrow image is drawn last so that no fill covers it: 1 px right of the drop-down
        ' part's left edge, and 3 px above its half height.
        Using downImg As Image = My.Resources.down
            e.Graphics.DrawImage(downImg, New Point(tl.DropDownButtonBounds.X + 1, CInt(tl.DropDownButtonBounds.Height / 2 - 3)))
        End Using

    End Sub

    Protected Overrides Sub OnRenderItemText(ByVal e As System.Windows.Forms.ToolStripItemTextRenderEventArgs)

        ' Only items whose Tag equals "s" get a translucent black shadow copy of the text. It is
        ' drawn at x = 2 and 1 px below vertical centre, before the base class draws the normal
        ' text over it.
        If e.Item.Tag = "s" Then
            Dim shadow As SolidBrush = New SolidBrush(Color.FromArgb(60, 0, 0, 0))
            e.Graphics.DrawString(e.Text, e.TextFont, shadow, 2.0F, CType(e.Item.Height / 2 - e.TextFont.GetHeight / 2.0F + 1, Single))
            shadow.Dispose()

        End If
        MyBase.OnRenderItemText(e)

    End Sub

    Protected Overrides Sub OnRenderLabelBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)
        MyBase.OnRenderLabelBackground(e)
    End Sub

   
    Protected Overrides Sub OnRenderToolStripBackground(ByVal e As System.Windows.Forms.ToolStripRenderEventArgs)


        Dim p As GraphicsPath = New GraphicsPath()
        Dim r As Rectangle
        Dim rtp As Rectangle
        ' rtp is built but not used in the painting below.
        rtp = New Rectangle(New Point(e.ToolStrip.Bounds.X, e.ToolStrip.Bounds.Y), New Size(e.ToolStrip.Bounds.Width - 1, e.ToolStrip.Bounds.Height - 1))
        ' The affected bounds are shrunk by 1 px so that the 1-px outline FillGradients draws
        ' around them stays inside the area being painted.
        r = e.AffectedBounds
        r.Height -= 1
        r.Width -= 1


        ' Top-level strips get the rounded mode-0 gradient in BaseColor; drop-down menus are
        ' handed to DrawMenuDropDownItemBackground instead.
        If e.ToolStrip.IsDropDown = False Then
            Me.I_Mode = 0
            FillGradients(e.Graphics, p, r, Me.BaseColor)
        Else
            Me.DrawMenuDropDownItemBackground(e)
        End If

    End Sub

    Public Overridable Sub DrawMenuDropDownItemBackground(ByVal e As System.Windows.Forms.ToolStripRenderEventArgs)
        If e.ToolStrip.IsDropDown = True Then
            ' Loads BackDropColor into the shared channels so that GetColor(0, 28, 29, 14) below
            ' lightens that color, with each channel capped at 255.
            a0 = Me.BackDropColor.A
            b0 = Me.BackDropColor.B
            r0 = Me.BackDropColor.R
            g0 = Me.BackDropColor.G

            Dim c As Color = Me.GetColor(0, 28, 29, 14)
            e.Graphics.VisibleClipBounds.Inflate(1, 1)

            Dim LG As LinearGradientBrush = New LinearGradientBrush(e.Graphics.VisibleClipBounds, c, ControlPaint.Light(Color.Transparent), LinearGradientMode.ForwardDiagonal)

            Using cb As New SolidBrush(c), bp As New Pen(Color.FromArgb(100, 0, 0, 255), 1.0F)
                ' The fill is inset 2 px on the left and 1 px at the top. The border covers the
                ' full bounds. Filling ConnectedArea with the same color paints over the part of
                ' the border where the drop-down meets its owner item.
                e.Graphics.FillRectangle(cb, e.AffectedBounds.X + 2, e.AffectedBounds.Y + 1, e.AffectedBounds.Width - 1, e.AffectedBounds.Height - 2)
                e.Graphics.DrawRectangle(bp, e.AffectedBounds.X, e.AffectedBounds.Y, e.AffectedBounds.Width - 1, e.AffectedBounds.Height - 1)
                e.Graphics.FillRectangle(cb, e.ConnectedArea)
            End Using

            LG.Dispose()
        End If

    End Sub
    Protected Overrides Sub OnRenderArrow(ByVal e As System.Windows.Forms.ToolStripArrowRenderEventArgs)

        MyBase.OnRenderArrow(e)

    End Sub

    Protected Overrides Sub InitializeContentPanel(ByVal contentPanel As System.Windows.Forms.ToolStripContentPanel)

        MyBase.InitializeContentPanel(contentPanel)
    End Sub
    Protected Overrides Sub InitializePanel(ByVal toolStripPanel As System.Windows.Forms.ToolStripPanel)

        MyBase.InitializePanel(toolStripPanel)

    End Sub
    ''' <summary>
    ''' RoundedEdges is set both before and after the base Initialize call, so the value is False
    ''' once initialization is done.
    ''' </summary>
    Protected Overrides Sub Initialize(ByVal toolStrip As System.Windows.Forms.ToolStrip)
        RoundedEdges = False
        MyBase.Initialize(toolStrip)
        RoundedEdges = False
    End Sub

    Public Property Box() As Boolean
        Get
            Return _box
        End Get
        Set(ByVal value As Boolean)
            _box = value
        End Set
    End Property


#End Region


    ''' <summary>
    ''' Adds each argument to the matching shared channel and caps the sum at 255. Example: with the
    ''' field defaults (255, 192, 192, 255), GetColor(0, 35, 24, 9) gives (255, 227, 216, 255),
    ''' because blue would be 264 and is capped. Results depend on whichever base color a0–b0 last
    ''' held.
    ''' </summary>
    Public Function GetColor(ByVal A As Integer, ByVal R As Integer, ByVal G As Integer, ByVal B As Integer) As Color
        If (A + a0) > 255 Then
            A = 255
        Else
            A += a0
        End If
        If (R + r0) > 255 Then
            R = 255
        Else
            R += r0
        End If
        If (G + g0) > 255 Then
            G = 255
        Else
            G += g0
        End If
        If (B + b0) > 255 Then
            B = 255
        Else
            B += b0
        End If

        Return Color.FromArgb(A, R, G, B)
    End Function

    ''' <summary>
    ''' The pa argument is replaced at once, so the caller's path is never drawn into. The base
    ''' channels are loaded first because every GetColor call below depends on them.
    ''' </summary>
    Public Sub FillGradients(ByVal gr As Graphics, ByVal pa As GraphicsPath, ByVal bu As Rectangle, ByVal boje As Color)

        a0 = boje.A
        r0 = boje.R
        g0 = boje.G
        b0 = boje.B

        Dim r As Rectangle = New Rectangle(New Point(bu.X, bu.Y), New Size(bu.Width - 1, bu.Height - 1))
        ' The shrunk rectangle is overwritten here, so the gradient fill uses the full bu
        ' rectangle.
        r = bu
        pa = New GraphicsPath()
        DrawArc(r, pa)
        Dim gbr As LinearGradientBrush = New LinearGradientBrush(r, Color.Transparent, Color.Transparent, LinearGradientMode.Vertical)
        ' Vertical stops: cols(0) at the top, cols(1) at 30 %, the unmodified base color at 35 %
        ' and cols(3) at the bottom. The sharp change between 30 % and 35 % gives the two-tone
        ' glass look.
        Dim pos(3) As Single
        pos(0) = 0.0F
        pos(1) = 0.3F
        pos(2) = 0.35F
        pos(3) = 1.0F

        Dim myBlend As ColorBlend = New ColorBlend
        Dim cols(3) As Color

        ' Cases 0, 1 and 2 build identical stops, so I_mode does not change the colors produced
        ' here.
        Select Case I_mode
            Case 0

                cols(0) = GetColor(0, 35, 24, 9)
                cols(1) = GetColor(0, 13, 8, 3)
                cols(2) = Color.FromArgb(CInt(boje.A), CInt(boje.R), CInt(boje.G), CInt(boje.B))
                cols(3) = GetColor(0, 28, 29, 14)
            Case 1
                cols(0) = GetColor(0, 35, 24, 9)
                cols(1) = GetColor(0, 13, 8, 3)
                cols(2) = Color.FromArgb(CInt(boje.A), CInt(boje.R), CInt(boje.G), CInt(boje.B))
                cols(3) = GetColor(0, 28, 29, 14)
            Case 2
                cols(0) = GetColor(0, 35, 24, 9)
                cols(1) = GetColor(0, 13, 8, 3)
                cols(2) = Color.FromArgb(CInt(boje.A), CInt(boje.R), CInt(boje.G), CInt(boje.B))
                cols(3) = GetColor(0, 28, 29, 14)
        End Select

        myBlend.Colors = cols

        myBlend.Positions = pos
        gbr.InterpolationColors = myBlend

        gr.FillPath(gbr, pa)

        ' Sheen path over the top third of the rectangle, built with a corner size one smaller
        ' than normal. Example: a 6-px corner becomes 5 px, and a 24-px-high rectangle gives an
        ' 8-px sheen.
        r = New Rectangle(New Point(bu.X, bu.Y), New Size(bu.Width, CInt(bu.Height / 3)))
        pa.Dispose()
        pa = New GraphicsPath()
        Dim m As Integer = _radius
        _radius -= 1
        DrawArc(r, pa)
        ' A white sheen at alpha 60 is only added when the base color's alpha is above 80, so very
        ' transparent bases are not washed out.
        If a0 > 80 Then
            Using sheen As New SolidBrush(Color.FromArgb(60, 255, 255, 255))
                gr.FillPath(sheen, pa)
            End Using
        End If
        ' Restores the corner size so later DrawArc calls are not affected by the sheen's smaller
        ' value.
        _radius = m

        r = New Rectangle(New Point(bu.X, bu.Y), New Size(bu.Width - 1, bu.Height - 1))
        pa.Dispose()
        pa = New GraphicsPath()
        Me.DrawArc(r, pa)
        Using edge As New Pen(Color.FromArgb(100, 0, 0, 255), 1.0F)
            ' The outline is drawn as the plain rectangle bu, not as the rounded path.
            gr.DrawRectangle(edge, bu)
        End Using
        pa.Dispose()
        gbr.Dispose()

    End Sub

#Region "Draw Arc & Rectangle"

    ''' <summary>
    ''' Adds four 90° arcs clockwise from the top-left and closes the figure. Each arc's bounding
    ''' box is m × m, so the corner size works as a diameter. m is top-left, m1 top-right, m3
    ''' bottom-right and m2 bottom-left. A group position forces the joined side's corners to 1,
    ''' e.g. Left keeps only the left corners rounded and Center squares all four.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As GraphicsPath)
        Dim m As Integer = _radius
        Dim m1 As Integer = _radius
        Dim m2 As Integer = _radius
        Dim m3 As Integer = _radius
        Select Case _grouppos
            Case e_groupPos.Left
                m1 = 1
                m3 = 1
            Case e_groupPos.Center
                m = 1
                m2 = 1
                m1 = 1
                m3 = 1
            Case e_groupPos.Right
                m = 1
                m2 = 1
            Case e_groupPos.Top
                m2 = 1
                m3 = 1
            Case e_groupPos.Bottom
                m = 1
                m1 = 1
            Case Else
        End Select

        Dim y2 As Integer = re.Y + re.Height
        Dim x2 As Integer = re.X + re.Width
        pa.AddArc(re.X, re.Y, m, m, 180.0F, 90.0F)
        pa.AddArc(x2 - m1, re.Y, m1, m1, 270.0F, 90.0F)
        pa.AddArc(x2 - m3, y2 - m3, m3, m3, 0.0F, 90.0F)
        pa.AddArc(re.X, y2 - m2, m2, m2, 90.0F, 90.0F)
        pa.CloseFigure()
    End Sub

    ''' <summary>
    ''' Clips to a rounded rectangle inset 1 px at the top and left and 2 px at the right and
    ''' bottom. Example: (0, 0, 20, 10) becomes (1, 1, 17, 7).
    ''' </summary>
    Private Sub SetClip(ByVal g As Graphics, ByVal rct As Rectangle)
        Dim r As Rectangle = rct
        r.X += 1
        r.Y += 1
        r.Width -= 3
        r.Height -= 3
        Using gp As GraphicsPath = RoundRect(r, _radius, _radius, _radius, _radius)
            g.SetClip(gp)
        End Using
    End Sub

    ''' <summary>
    ''' Builds a closed outline from four straight sides and four cubic Bézier corners whose control
    ''' points sit on the rectangle's corners. r1 is top-left, r2 top-right, r3 bottom-right and r4
    ''' bottom-left; a radius of 0 gives a square corner.
    ''' </summary>
    Private Function RoundRect(ByVal r As RectangleF, ByVal r1 As Single, ByVal r2 As Single, ByVal r3 As Single, ByVal r4 As Single) As GraphicsPath
        Dim gp As GraphicsPath
        Dim x As Single = r.X
        Dim y As Single = r.Y
        Dim w As Single = r.Width
        Dim h As Single = r.Height
        gp = New GraphicsPath

        gp.AddBezier(x, y + r1, x, y, x + r1, y, x + r1, y)
        gp.AddLine(x + r1, y, x + w - r2, y)
        gp.AddBezier(x + w - r2, y, x + w, y, x + w, y + r2, x + w, y + r2)
        gp.AddLine(x + w, y + r2, x + w, y + h - r3)
        gp.AddBezier(x + w, y + h - r3, x + w, y + h, x + w - r3, y + h, x + w - r3, y + h)
        gp.AddLine(x + w - r3, y + h, x + r4, y + h)
        gp.AddBezier(x + r4, y + h, x, y + h, x, y + h - r4, x, y + h - r4)
        gp.AddLine(x, y + h - r4, x, y + r1)

        Return gp
    End Function

    ''' <summary>
    ''' Fills an ellipse that starts at x = -5, is 11 px wider and taller than the rectangle and
    ''' starts 10 px above its vertical middle. Its path gradient runs from a fixed centre color to
    ''' the supplied surround colors, clipped by SetClip. ResetClip then clears the whole clip,
    ''' including any clip that was set before this call.
    ''' </summary>
    Private Sub DrawGlow(ByVal g As Graphics, ByVal colors As Color(), ByVal rct As Rectangle)
        Me.SetClip(g, rct)
        Using gp As GraphicsPath = New GraphicsPath
            gp.AddEllipse(-5, CInt(rct.Height / 2 - 10), CInt(rct.Width + 11), CInt(rct.Height + 11))
            Using PathBrush As PathGradientBrush = New PathGradientBrush(gp) With {
                .CenterColor = Color.FromArgb(&HFF9696FF),
                .SurroundColors = colors
            }
                g.FillPath(PathBrush, gp)
            End Using
        End Using
        g.ResetClip()
    End Sub
#End Region

#Region "Property"

    ''' <summary>
    ''' Changing this affects every later DrawArc call, and so every later FillGradients outline,
    ''' until it is changed again.
    ''' </summary>
    Public Property GroupPos() As e_groupPos
        Get
            Return _grouppos
        End Get
        Set(ByVal value As e_groupPos)
            _grouppos = value
        End Set
    End Property

#End Region

#Region "enum"
    Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum
#End Region

End Class
