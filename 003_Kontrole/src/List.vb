' Owner-draws a ListBox with alternating row colours and a gradient highlight for the selected
' row. OnDrawItem fills each row and hands selected rows to FillGradients. FillGradients loads the
' row colour's channels into a0, r0, g0 and b0, derives the gradient stops from them through
' GetColor, and shapes its paths with DrawArc using _radius and GroupPos. The colour properties
' invalidate only at design time, so at run time a change shows when rows are next drawn.
Imports System.Drawing
Imports System.Drawing.Drawing2D

Public Class List
    Inherits ListBox

    Private _prviRed As Color = Color.Aqua
    Private _drugiRed As Color = Color.Azure
    Private _highlight As Color = Color.Blue
    Private _highlightfont As Color = Color.White
    ''' <summary>
    ''' One StringFormat shared by every row's text; Aligment edits this object in place, so all
    ''' rows move together.
    ''' </summary>
    Private _aligment As StringFormat = New StringFormat(CType(0, StringFormatFlags))
    ''' <summary>
    ''' Channel bases for GetColor; FillGradients overwrites them with the highlight colour's
    ''' channels before using them.
    ''' </summary>
    Private a0 As Integer = &HFF
    Private r0 As Integer = &HC0
    Private g0 As Integer = &HC0
    Private b0 As Integer = &HFF
    Private I_mode As Integer = 0
    ''' <summary>
    ''' Arc diameter for DrawArc's corners; FillGradients lowers it by one for the glow path and
    ''' restores it.
    ''' </summary>
    Private _radius As Integer = 6
    Private _grouppos As e_groupPos

    Public Sub New()
        DrawMode = Windows.Forms.DrawMode.OwnerDrawFixed

        ' Row height is the measured height of sample text in the current Font plus 2 pixels; a
        ' later Font change does not recompute it.
        Dim s As Size = TextRenderer.MeasureText("WW", Font)
        ItemHeight = s.Height + 2
    End Sub

    Protected Overrides Sub OnDrawItem(ByVal e As System.Windows.Forms.DrawItemEventArgs)
        MyBase.OnDrawItem(e)

        Dim bounds As Rectangle = e.Bounds
        Dim brush2 As SolidBrush = New SolidBrush(_highlightfont)

        ' Selected rows get the gradient and HighlightFont text; other rows get the alternating
        ' fill and ForeColor text.
        If (e.State And DrawItemState.Selected) <> 0 Then
            Dim br As SolidBrush = New SolidBrush(_highlight)
            Dim c As GraphicsPath = New GraphicsPath
            I_mode = 1

            Dim r As Rectangle = New Rectangle(2, 1, bounds.Width - 4, bounds.Height - 2)

            FillGradients(e.Graphics, c, bounds, _highlight)
            br.Dispose()
            c.Dispose()

        Else
            ' Odd indexes use PrviRed and even ones DrugiRed, so rows 0, 2 and 4 get DrugiRed.
            If (e.Index Mod 2) > 0 Then
                Dim br As SolidBrush = New SolidBrush(PrviRed)
                e.Graphics.FillRectangle(br, bounds)
                br.Dispose()
            Else
                Dim br As SolidBrush = New SolidBrush(DrugiRed)
                e.Graphics.FillRectangle(br, bounds)
                br.Dispose()
            End If

            brush2.Dispose()
            brush2 = New SolidBrush(ForeColor)
        End If

        ' With no items there is no row text to fetch, so only the fill is drawn.
        If Items.Count > 0 Then
            e.Graphics.DrawString(Me.GetItemText(Items(e.Index)).ToString, Font, brush2, bounds, _aligment)
        End If
        brush2.Dispose()
    End Sub

    <System.ComponentModel.Category("Appearence Custom")> _
    Public Property PrviRed() As Color
        Get
            Return _prviRed
        End Get
        Set(ByVal Value As Color)
            _prviRed = Value
            ' Invalidating only in design mode updates the designer preview; at run time the
            ' colour applies on the next redraw.
            If DesignMode Then Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category("Appearence Custom")> _
    Public Property DrugiRed() As Color
        Get
            Return _drugiRed
        End Get
        Set(ByVal Value As Color)
            _drugiRed = Value
            If DesignMode Then Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category("Appearence Custom")> _
    Public Property Highlight() As Color
        Get
            Return _highlight
        End Get
        Set(ByVal Value As Color)
            _highlight = Value
            If DesignMode Then Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category("Appearence Custom")> _
    Public Property HighlightFont() As Color
        Get
            Return _highlightfont
        End Get
        Set(ByVal Value As Color)
            _highlightfont = Value
            If DesignMode Then Invalidate()
        End Set
    End Property

    Private Property Aligments() As StringFormat
        Get
            Return _aligment
        End Get
        Set(ByVal Value As StringFormat)
            _aligment = Value
            If DesignMode Then Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category("Appearence Custom")> _
    Public Property Aligment() As StringAlignment
        Get
            Return _aligment.Alignment
        End Get
        Set(ByVal Value As StringAlignment)
            _aligment.Alignment = Value
            If DesignMode Then Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Adds each argument to the matching stored channel and caps the sum at 255. Example after
    ''' FillGradients with Color.Blue (255, 0, 0, 255): GetColor(0, 35, 24, 9) gives A 255, R 35, G
    ''' 24, B 255, because 255 + 9 exceeds 255.
    ''' </summary>
    Public Function GetColor(ByVal A As Integer, ByVal R As Integer, ByVal G As Integer, ByVal B As Integer) As Color

        If A + a0 > 255 Then
            A = 255
        Else
            A = A + a0
        End If

        If R + r0 > 255 Then
            R = 255
        Else
            R = R + r0
        End If

        If G + g0 > 255 Then
            G = 255
        Else
            G = G + g0
        End If

        If B + b0 > 255 Then
            B = 255
        Else
            B = B + b0
        End If

        Return Color.FromArgb(A, R, G, B)


    End Function

    ''' <summary>
    ''' Paints the selected-row look in three passes: a four-stop blend over a rounded path, a
    ''' translucent white glow over the top third, and a thin blue rectangle outline. The path it is
    ''' given is replaced by its own.
    ''' </summary>
    Public Sub FillGradients(ByVal gr As Graphics, ByVal pa As GraphicsPath, ByVal bu As Rectangle, ByVal boje As Color)

        ' Set gradient defaults
        a0 = boje.A
        r0 = boje.R
        g0 = boje.G
        b0 = boje.B

        Dim point1 As Point = New Point(bu.X, bu.Y)
        ' Width and height shrink by 1 so the right and bottom edges stay inside the row bounds.
        Dim size2 As Size = New Size(bu.Width - 1, bu.Height - 1)
        Dim re As Rectangle = New Rectangle(point1, size2)
        ' Create gradient path
        pa = New GraphicsPath
        Me.DrawArc(re, pa)
        ' The transparent end colours are replaced by InterpolationColors below; the 1 degree
        ' angle runs the blend almost horizontally.
        Dim l_ As LinearGradientBrush = New LinearGradientBrush(re, Color.Transparent, Color.Transparent, 1.0!)
        Dim f_ As Single() = {0.0!, 0.3!, 0.35!, 1.0!}

        Dim c_(3) As Color

        ' Every mode builds the same stops; with blue they are (255,35,24,255), (255,13,8,255),
        ' blue itself at 35%, then (255,28,29,255).
        Select Case I_mode
            Case 0
                c_(0) = GetColor(0, 35, 24, 9)
                c_(1) = GetColor(0, 13, 8, 3)
                c_(2) = Color.FromArgb(boje.A, boje.R, boje.G, boje.B)
                c_(3) = GetColor(0, 28, 29, 14)
            Case 1
                c_(0) = GetColor(0, 35, 24, 9)
                c_(1) = GetColor(0, 13, 8, 3)
                c_(2) = Color.FromArgb(boje.A, boje.R, boje.G, boje.B)
                c_(3) = GetColor(0, 28, 29, 14)
            Case 2
                c_(0) = GetColor(0, 35, 24, 9)
                c_(1) = GetColor(0, 13, 8, 3)
                c_(2) = Color.FromArgb(boje.A, boje.R, boje.G, boje.B)
                c_(3) = GetColor(0, 28, 29, 14)
        End Select

        Dim c As ColorBlend = New ColorBlend

        ' Update colours
        c.Colors = c_
        c.Positions = f_
        l_.InterpolationColors = c
        gr.FillPath(l_, pa)

        '/******************** Clip glow ********************/
        '/***************************************************/

        point1 = New Point(bu.X, bu.Y)
        ' The glow covers a third of the row, for example CInt(17 / 3) = 6 pixels.
        size2 = New Size(bu.Width, CInt(bu.Height / 3))
        re = New Rectangle(point1, size2)

        ' Create gradient path
        pa.Dispose()
        pa = New GraphicsPath
        Dim rr As Integer = _radius
        _radius -= 1
        Me.DrawArc(re, pa)

        ' a0 now holds the row colour's alpha, so colours with alpha 80 or less get no glow.
        If (a0 > 80) Then
            Using glow As New SolidBrush(Color.FromArgb(60, 255, 255, 255))
                gr.FillPath(glow, pa)
            End Using
        End If
        _radius = rr
        '/************* Draw arc path ************************/
        '/****************************************************/
        point1 = New Point(bu.X, bu.Y)

        size2 = New Size(bu.Width - 1, bu.Height - 1)
        re = New Rectangle(point1, size2)
        pa.Dispose()
        pa = New GraphicsPath


        Me.DrawArc(re, pa)

        Using outline As New Pen(Color.FromArgb(100, 0, 0, 255), 1.0!)
            gr.DrawRectangle(outline, re)
        End Using
        pa.Dispose()
        l_.Dispose()
    End Sub

    ''' <summary>
    ''' Adds a closed rounded rectangle to pa. The corner diameters are a for top-left, c for
    ''' top-right, d for bottom-right and b for bottom-left. GroupPos squares the corners facing a
    ''' neighbour by setting them to 1: Left squares the right-hand corners, and Top squares the
    ''' bottom ones.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As GraphicsPath)

        Dim a As Integer = _radius
        Dim c As Integer = _radius
        Dim b As Integer = _radius
        Dim d As Integer = _radius

        Select Case _grouppos
            Case e_groupPos.None
            Case e_groupPos.Left
                c = 1
                d = 1
            Case e_groupPos.Center
                a = 1
                b = 1
                c = 1
                d = 1
            Case e_groupPos.Right
                a = 1
                b = 1
            Case e_groupPos.Top
                b = 1
                d = 1
            Case e_groupPos.Bottom
                a = 1
                c = 1
        End Select

        Dim newY As Integer = re.Y + re.Height
        Dim newX As Integer = re.X + re.Width

        pa.AddArc(re.X, re.Y, a, a, 180, 90)
        pa.AddArc(newX - c, re.Y, c, c, 270, 90)
        pa.AddArc(newX - d, newY - d, d, d, 0, 90)
        pa.AddArc(re.X, newY - b, b, b, 90, 90)
        pa.CloseFigure()

    End Sub

    ''' <summary>
    ''' Clips g to a rounded rectangle inset 1 pixel at the left and top and 2 at the right and
    ''' bottom, with _radius at every corner.
    ''' </summary>
    Private Sub SetClip(ByVal g As Graphics, ByVal rct As Rectangle)

        Dim rect As Rectangle = rct

        rect.X = rect.X + 1
        rect.Y = rect.Y + 1
        rect.Width = rect.Width - 3
        rect.Height = rect.Height - 3

        Using gp As GraphicsPath = RoundRect(rect, _radius, _radius, _radius, _radius)
            g.SetClip(gp)
        End Using
    End Sub
    ''' <summary>
    ''' Traces the outline clockwise from the top-left corner, each corner a Bezier with its control
    ''' points at the true corner; r1 to r4 are the top-left, top-right, bottom-right and
    ''' bottom-left radii.
    ''' </summary>
    Private Function RoundRect(ByVal r As RectangleF, ByVal r1 As Single, ByVal r2 As Single, ByVal r3 As Single, ByVal r4 As Single) As GraphicsPath
        Dim x As Single = r.X
        Dim y As Single = r.Y
        Dim w As Single = r.Width
        Dim h As Single = r.Height
        Dim gp As New GraphicsPath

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
    ''' Fills an ellipse wider than rct, starting near its middle, with a gradient from a pale blue
    ''' centre to colors. The fill is confined to SetClip's rounded rectangle, and the clip is then
    ''' reset for later drawing.
    ''' </summary>
    Private Sub DrawGlow(ByVal g As Graphics, ByVal colors() As Color, ByVal rct As Rectangle)

        SetClip(g, rct)

        Using ep As New GraphicsPath

            ep.AddEllipse(-5, CInt((rct.Height / 2) - 10), rct.Width + 11, rct.Height + 11)

            Using pgb As New PathGradientBrush(ep)
                pgb.CenterColor = Color.FromArgb(255, 150, 150, 255)
                pgb.SurroundColors = colors

                g.FillPath(pgb, ep)

            End Using
        End Using
        g.ResetClip()
    End Sub

    ''' <summary>
    ''' Setting this does not invalidate; the new corner shape appears when rows are next drawn.
    ''' </summary>
    Public Property GroupPos() As e_groupPos
        Get
            Return _grouppos
        End Get
        Set(Value As e_groupPos)
            _grouppos = Value
        End Set
    End Property

    ''' <summary>
    ''' TopLeft and GarniIVrhAmpasSamoList are names the CRM designers use; DrawArc rounds every
    ''' corner for them, as for None.
    ''' </summary>
    Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
        TopLeft
        GarniIVrhAmpasSamoList
    End Enum

End Class
