Public Class popuppok
    ''' <summary>
    ''' Twelve month names from the resource set. Sporedni reads them with Month - 1, so January is
    ''' index 0.
    ''' </summary>
    Dim mjesec As String() = New String() {My.Resources.Jezik.Mjesec01, My.Resources.Jezik.Mjesec02, My.Resources.Jezik.Mjesec03, My.Resources.Jezik.Mjesec04, My.Resources.Jezik.Mjesec05, My.Resources.Jezik.Mjesec06, My.Resources.Jezik.Mjesec07, My.Resources.Jezik.Mjesec08, My.Resources.Jezik.Mjesec09, My.Resources.Jezik.Mjesec10, My.Resources.Jezik.Mjesec11, My.Resources.Jezik.Mjesec12}
    ''' <summary>
    ''' Seven weekday names, of which Sporedni draws only the first character. Indices 0 to 5 use
    ''' the ColorFontTjedan brush and index 6 uses the ColorFontDaniNedjelja brush, matching columns
    ''' that start on Monday.
    ''' </summary>
    Dim dan As String() = New String() {My.Resources.Jezik.Dan1, My.Resources.Jezik.Dan2, My.Resources.Jezik.Dan3, My.Resources.Jezik.Dan4, My.Resources.Jezik.Dan5, My.Resources.Jezik.Dan6, My.Resources.Jezik.Dan7}

    ''' <summary>
    ''' CalcFont writes these sizes. Each keeps the measured text height, but its width is
    ''' overwritten with one seventh of the width that was fitted.
    ''' </summary>
    Dim mSize, vSize As Size
    ''' <summary>
    ''' Point sizes chosen by CalcFont. Sporedni uses mFont for weekday initials and day numbers,
    ''' and mFont + 2 for the month header.
    ''' </summary>
    Dim mFont, VFont As Single
    Dim rectgodina As Rectangle
    Dim SirinaGodine As Integer
    ''' <summary>
    ''' Seven weekday-header rectangles, one per column. OnPaint passes rectDd and rectDl to
    ''' Sporedni for the following and the previous month.
    ''' </summary>
    Dim rectD(6), rectDd(6), rectDl(6) As Rectangle
    ''' <summary>
    ''' Six rows of seven cells, 42 rectangles with indices 0 to 41. Sporedni addresses the cell in
    ''' row k and column l as k * 7 + l.
    ''' </summary>
    Dim rectday(41), rectdaynumber(41), rectdayD(41), rectdayL(41) As Rectangle
    ''' <summary>
    ''' Band rectangles filled by OnPaintBackground. Sporedni draws the month title into the N
    ''' variant it receives, the weekday initials go into the T band's colour area, and the day grid
    ''' sits in the D band. The mD set is used for the following month and the mL set for the
    ''' previous month.
    ''' </summary>
    Dim recttN, recttT, recttD, recttNmL, recttTmL, recttDmL, recttNmD, recttTmD, recttDmD As Rectangle
    Dim fam As Font
    ''' <summary>
    ''' Triangle vertices for the two month buttons. btnKoji treats the left triangle's points 1 and
    ''' 2 as its vertical bounds and points 0 and 2 as its horizontal bounds, and the right
    ''' triangle's points 2 and 0 as its horizontal bounds.
    ''' </summary>
    Dim trokutDesni, trokutLijevi As Point()
    ''' <summary>
    ''' Brushes used whenever the triangles are painted. btnKoji swaps them to the hover or press
    ''' colour, while MouseLeave and the ColorButton setter reset them to the plain colour.
    ''' </summary>
    Dim btnDesni, btnLijevi As SolidBrush
    Dim zadnjired, sirina, drugistupac As Integer
    ''' <summary>
    ''' The brushes are built from _colorButton, which already holds Beige because field
    ''' initializers run before the constructor body.
    ''' </summary>
    Sub New()
        btnDesni = New SolidBrush(_colorButton)
        btnLijevi = New SolidBrush(_colorButton)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _datum = Now
    End Sub
    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
        MyBase.OnFontChanged(e)
    End Sub

    Public Property fntNaslov() As Font
        Get
            Return _fntnaslov
        End Get
        Set(ByVal Value As Font)
            _fntnaslov = Value
        End Set
    End Property
    ''' <summary>
    ''' Derived once from Me.Font when the control is constructed, two points larger and bold. Later
    ''' Font changes do not update it.
    ''' </summary>
    Dim _fntnaslov As Font = New Font(Me.Font.FontFamily, Me.Font.Size + 2, FontStyle.Bold)

    ''' <summary>
    ''' Private setter that drives month navigation. Every assignment copies the year into Numgodina
    ''' and repaints the whole control.
    ''' </summary>
    Private Property Datumm() As Date
        Get
            Return _datum
        End Get
        Set(ByVal Value As Date)
            _datum = Value
            Numgodina.Value = _datum.Year
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' Every painted month is derived from this date. The constructor assigns Now again after
    ''' InitializeComponent.
    ''' </summary>
    Dim _datum As Date = Now

    Public Property ColorMjesec() As Color
        Get
            Return _colormjesec
        End Get
        Set(ByVal Value As Color)
            _colormjesec = Value
            Me.Refresh()
        End Set
    End Property
    Dim _colormjesec As Color = Color.Gray

    Public Property ColorTjedan() As Color
        Get
            Return _colortjedan
        End Get
        Set(ByVal Value As Color)
            _colortjedan = Value
            Me.Refresh()
        End Set
    End Property
    Dim _colortjedan As Color = Color.Gray

    Public Property ColorDani() As Color
        Get
            Return _colorDani
        End Get
        Set(ByVal Value As Color)
            _colorDani = Value
            Me.Refresh()
        End Set
    End Property
    Dim _colorDani As Color = Color.Gray

    Public Property ColorFontMjesec() As Color
        Get
            Return _colorFontmjesec
        End Get
        Set(ByVal Value As Color)
            _colorFontmjesec = Value
            Me.Refresh()
        End Set
    End Property
    Dim _colorFontmjesec As Color = Color.Gold

    Public Property ColorFontTjedan() As Color
        Get
            Return _colorFonttjedan
        End Get
        Set(ByVal Value As Color)
            _colorFonttjedan = Value
            Me.Refresh()
        End Set
    End Property
    Dim _colorFonttjedan As Color = Color.Black

    Public Property ColorFontDani() As Color
        Get
            Return _colorFontDan
        End Get
        Set(ByVal Value As Color)
            _colorFontDan = Value
            Me.Refresh()
        End Set
    End Property
    Dim _colorFontDan As Color = Color.Black

    Public Property ColorFontDaniIzvan() As Color
        Get
            Return _colorFontDanIzvan
        End Get
        Set(ByVal Value As Color)
            _colorFontDanIzvan = Value
            Me.Refresh()
        End Set
    End Property
    Dim _colorFontDanIzvan As Color = Color.LightGray

    Public Property ColorFontDaniNedjelja() As Color
        Get
            Return _colorFontDanNedjelja
        End Get
        Set(ByVal Value As Color)
            _colorFontDanNedjelja = Value
            Me.Refresh()
        End Set
    End Property
    Dim _colorFontDanNedjelja As Color = Color.Red

    Public Property VisinaNaslova() As Integer
        Get
            Return _VisinaNaslova
        End Get
        Set(ByVal Value As Integer)
            ' The header height is clamped to a minimum of 2. GlavniRect is rerun before
            ' repainting so the new value is taken into account.
            If Value < 2 Then Value = 2
            _VisinaNaslova = Value
            GlavniRect()
            Me.Refresh()
        End Set
    End Property
    Dim _VisinaNaslova As Integer = 2

    Public Property VisinaTjedna() As Integer
        Get
            Return _visinaTjedna
        End Get
        Set(ByVal Value As Integer)
            ' Same minimum of 2 as VisinaNaslova.
            If Value < 2 Then Value = 2
            _visinaTjedna = Value
            GlavniRect()
            Me.Refresh()
        End Set
    End Property
    Dim _visinaTjedna As Integer = 2

    Public Property VisinaDana() As Integer
        Get
            Return _visinaDana
        End Get
        Set(ByVal Value As Integer)
            ' Unlike the other two heights, zero is allowed here; only negative values are raised
            ' to 0.
            If Value < 0 Then Value = 0
            _visinaDana = Value
            GlavniRect()
            Me.Refresh()
        End Set
    End Property
    Dim _visinaDana As Integer = 0

    ''' <summary>
    ''' Both brushes are rebuilt from the new colour so the triangles change on the Refresh that
    ''' follows.
    ''' </summary>
    <System.ComponentModel.Description("Boja gumba za podešavanje kalendara."), System.ComponentModel.Category("zColorButton")> Public Property ColorButton() As Color
        Get
            Return _colorButton
        End Get
        Set(ByVal Value As Color)
            _colorButton = Value
            btnLijevi = New SolidBrush(Value)
            btnDesni = New SolidBrush(Value)
            Me.Refresh()
        End Set
    End Property
    Dim _colorButton As Color = Color.Beige

    <System.ComponentModel.Description("Boja gumba za kada je pointer iznad gumba."), System.ComponentModel.Category("zColorButton")> Public Property ColorButtonOver() As Color
        Get
            Return _colorButtonOver
        End Get
        Set(ByVal Value As Color)
            ' Not repainted here. btnKoji reads this colour only on the next mouse event over a
            ' triangle.
            _colorButtonOver = Value
        End Set
    End Property
    Dim _colorButtonOver As Color = Color.Blue

    <System.ComponentModel.Description("Boja gumba kada je pritisnut."), System.ComponentModel.Category("zColorButton")> Public Property ColorButtonPress() As Color
        Get
            Return _colorButtonPress
        End Get
        Set(ByVal Value As Color)
            _colorButtonPress = Value
        End Set
    End Property
    Dim _colorButtonPress As Color = Color.Red

    Public Property Border() As Boolean
        Get
            Return _border
        End Get
        Set(ByVal Value As Boolean)
            _border = Value
            Me.Refresh()
        End Set
    End Property
    Dim _border As Boolean = False

    Public Property BorderColor() As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal Value As Color)
            _borderColor = Value
            Me.Refresh()
        End Set
    End Property
    Dim _borderColor As Color = Color.Blue

    ''' <summary>
    ''' btnKoji returns 1 for the left triangle, 2 for the right triangle, 3 for the year area and 0
    ''' elsewhere, and only 1 and 2 change the month. AddMonths clamps the day, so 31 January plus
    ''' one month becomes the last day of February.
    ''' </summary>
    Private Sub popuppok_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Select Case btnKoji(e)
            Case 0
            Case 1
                Datumm = Datumm.AddMonths(-1)
            Case 2
                Datumm = Datumm.AddMonths(1)
        End Select
    End Sub
    ''' <summary>
    ''' Restores both triangles to the plain button colour by drawing directly on a temporary
    ''' Graphics, without repainting the rest of the control.
    ''' </summary>
    Private Sub popuppok_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Dim gr As Graphics

        gr = Me.CreateGraphics
        btnLijevi = New SolidBrush(_colorButton)
        btnDesni = New SolidBrush(_colorButton)

        gr.FillPolygon(btnLijevi, trokutLijevi)
        gr.FillPolygon(btnDesni, trokutDesni)
        gr.Dispose()
    End Sub
    ''' <summary>
    ''' Hit test and button feedback in one call. Both brushes are reset, the triangle under the
    ''' pointer gets the press or hover brush, and both triangles are redrawn before the code is
    ''' returned. MouseDown, MouseMove and MouseUp all call it, so every one of those events redraws
    ''' the triangles.
    ''' </summary>
    Public Function btnKoji(ByVal e As System.Windows.Forms.MouseEventArgs) As Integer
        Dim points As Point
        Dim gr As Graphics
        Dim btn As Integer = 0

        gr = Me.CreateGraphics
        btnDesni = New SolidBrush(_colorButton)
        btnLijevi = New SolidBrush(_colorButton)

        ' All three zones share the vertical band between trokutLijevi(1).Y and trokutLijevi(2).Y.
        ' A pointer above or below that band falls through to hiding Numgodina.
        If e.Location().Y <= trokutLijevi(2).Y Then
            If e.Location().Y >= trokutLijevi(1).Y Then
                If e.Location().X <= trokutLijevi(2).X Then
                    If e.Location().X >= trokutLijevi(0).X Then
                        ' The press colour is used only while the left button is held. A move with
                        ' no button pressed, or the MouseUp event itself, gets the hover colour
                        ' instead.
                        If e.Button = Windows.Forms.MouseButtons.Left Then
                            btnLijevi = New SolidBrush(_colorButtonPress)
                        Else
                            btnLijevi = New SolidBrush(_colorButtonOver)
                        End If
                        btn = 1
                        GoTo G
                    End If
                End If
                ' For the right triangle the horizontal span runs from point 2 to point 0, which
                ' mirrors the left triangle's vertex order.
                If e.Location().X >= trokutDesni(2).X Then
                    If e.Location().X <= trokutDesni(0).X Then
                        If e.Button = Windows.Forms.MouseButtons.Left Then
                            btnDesni = New SolidBrush(_colorButtonPress)
                        Else
                            btnDesni = New SolidBrush(_colorButtonOver)
                        End If
                        btn = 2
                        GoTo G
                    End If
                End If
                ' A left click inside rectgodina shows Numgodina right-aligned within that
                ' rectangle, SirinaGodine pixels wide, preloaded with the current year. The
                ' ValueChanged handler is attached only here.
                If e.Location.X >= rectgodina.X Then
                    If e.Location.X <= rectgodina.X + rectgodina.Width Then
                        If e.Button = Windows.Forms.MouseButtons.Left Then
                            Numgodina.Value = _datum.Year
                            points.Y = rectgodina.Y
                            points.X = rectgodina.X + rectgodina.Width - SirinaGodine
                            Numgodina.Location = points
                            Numgodina.Width = SirinaGodine
                            Numgodina.Visible = True
                            AddHandler Numgodina.ValueChanged, AddressOf Numgodina_ValueChanged
                        End If
                        ' Code 3 is also returned for hover without a click. MouseDown ignores it,
                        ' so the year area never changes the month.
                        btn = 3
                        GoTo G
                    End If
                End If
                ' Inside the band but on no zone, Numgodina keeps its current visibility and 0 is
                ' returned.
                GoTo G
            End If
        End If
        ' Reached only when the pointer is outside the shared vertical band. The editor is hidden
        ' and its handler detached.
        Numgodina.Visible = False
        RemoveHandler Numgodina.ValueChanged, AddressOf Numgodina_ValueChanged
' Every path ends here, so the triangles are always redrawn and the Graphics disposed.
G:
        gr.FillPolygon(btnLijevi, trokutLijevi)
        gr.FillPolygon(btnDesni, trokutDesni)
        gr.Dispose()
        Return btn
    End Function
    ''' <summary>
    ''' Runs the hit test only for its drawing side effect; the returned code is not used.
    ''' </summary>
    Private Sub popuppok_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Me.MouseUp
        Dim btn As Integer
        btn = btnKoji(e)
    End Sub
    ''' <summary>
    ''' Paint order is GlavniMjesec first, then the following month (offset 1), then the previous
    ''' month (offset -1) through Sporedni, and finally the optional border.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        GlavniMjesec()
        Sporedni(1, 2, recttNmD, recttTmD, recttDmD, rectDd, rectdayD)
        Sporedni(-1, 0, recttNmL, recttTmL, recttDmL, rectDl, rectdayL)
        If _border Then
            Dim gr As Graphics = e.Graphics
            Dim myPen As New Pen(_borderColor, 1)
            ' The Width - 1 and Height - 1 sizes keep the 1-pixel outline inside the client area,
            ' because DrawRectangle covers one extra pixel on the right and bottom edges.
            Dim rectangle As New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
            gr.DrawRectangle(myPen, rectangle)
        End If
    End Sub
    ''' <summary>
    ''' Adds each argument to the matching channel of ColorMjesec and caps the result at 255. With
    ''' the default Gray (255, 128, 128, 128), GetColor(0, 35, 24, 9) gives alpha 255 and RGB 163,
    ''' 152, 137, while an R argument of 200 would cap R at 255.
    ''' </summary>
    Function GetColor(ByVal A As Integer, ByVal R As Integer, ByVal G As Integer, ByVal B As Integer) As Color
        If A + _colormjesec.A > 255 Then
            A = 255
        Else
            A = A + _colormjesec.A
        End If
        If R + _colormjesec.R > 255 Then
            R = 255
        Else
            R = R + _colormjesec.R
        End If
        If G + _colormjesec.G > 255 Then
            G = 255
        Else
            G = G + _colormjesec.G
        End If
        If B + _colormjesec.B > 255 Then
            B = 255
        Else
            B = B + _colormjesec.B
        End If
        Return Color.FromArgb(A, R, G, B)
    End Function
    ''' <summary>
    ''' Draws the bands on a fresh Graphics from CreateGraphics after the base background has been
    ''' painted, not on e.Graphics.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaintBackground(e)


        Dim gr As Graphics
        Dim SolidBrushic As SolidBrush
        Dim br As System.Drawing.Drawing2D.LinearGradientBrush
        gr = Me.CreateGraphics()
        gr.InterpolationMode = Drawing2D.InterpolationMode.High

        SolidBrushic = New SolidBrush(Me.BackColor)

        ' The brush is created with transparent end colours. The ColorBlend assigned below
        ' replaces them, and the 1-degree angle makes the gradient run almost horizontally.
        br = New System.Drawing.Drawing2D.LinearGradientBrush(recttN, Color.Transparent, Color.Transparent, 1.0F)

        Dim blend As Drawing2D.ColorBlend
        ' Four stops across the header. With Gray they are 163,152,137 at 0; 141,136,131 at 0.45;
        ' the plain colour 128,128,128 at 0.55; and 156,157,142 at the right edge.
        Dim positions() As Single = {0.0F, 0.45F, 0.55F, 1.0F}
        Dim colors(3) As Color
        colors(0) = System.Drawing.Color.FromArgb(_colormjesec.A, _colormjesec.R, _colormjesec.G, _colormjesec.B)
        colors(1) = System.Drawing.Color.FromArgb(_colormjesec.A, _colormjesec.R, _colormjesec.G, _colormjesec.B)
        colors(2) = System.Drawing.Color.FromArgb(_colormjesec.A, _colormjesec.R, _colormjesec.G, _colormjesec.B)
        colors(3) = System.Drawing.Color.FromArgb(_colormjesec.A, _colormjesec.R, _colormjesec.G, _colormjesec.B)
        colors(0) = GetColor(0, 35, 24, 9)
        colors(1) = GetColor(0, 13, 8, 3)
        colors(2) = System.Drawing.Color.FromArgb(_colormjesec.A, _colormjesec.R, _colormjesec.G, _colormjesec.B)
        colors(3) = GetColor(0, 28, 29, 14)
        blend = New Drawing2D.ColorBlend
        blend.Colors = colors
        blend.Positions = positions
        br.InterpolationColors = blend

        SolidBrushic = New SolidBrush(_colortjedan)
        gr.FillRectangle(SolidBrushic, recttT)
        gr.FillRectangle(SolidBrushic, recttTmD)
        gr.FillRectangle(SolidBrushic, recttTmL)

        SolidBrushic = New SolidBrush(_colorDani)
        gr.FillRectangle(SolidBrushic, recttD)
        gr.FillRectangle(SolidBrushic, recttDmD)
        gr.FillRectangle(SolidBrushic, recttDmL)

        ' The side headers use a plain ColorMjesec fill; only recttN gets the gradient.
        SolidBrushic = New SolidBrush(_colormjesec)
        gr.FillRectangle(br, recttN)

        ' Covers the top third of the header. Height / 3 is a floating division that VB rounds
        ' when converting to Integer, so a height of 20 gives 7.
        Dim r As Rectangle = New Rectangle(New Point(recttN.X, recttN.Y), New Size(recttN.Width, recttN.Height / 3))
        ' A white highlight at alpha 60 is added only when ColorMjesec has alpha above 80, so a
        ' mostly transparent header stays without it.
        If _colormjesec.A > 80 Then gr.FillRectangle(New SolidBrush(Color.FromArgb(60, 255, 255, 255)), r)


        gr.FillRectangle(SolidBrushic, recttNmL)
        gr.FillRectangle(SolidBrushic, recttNmD)

        ' The triangles are drawn last so they sit on top of the header fill.
        gr.FillPolygon(btnDesni, trokutDesni)
        gr.FillPolygon(btnLijevi, trokutLijevi)
    End Sub

    ''' <summary>
    ''' Results are stored in fields, not returned. Each font size is found by measuring a sample at
    ''' 100 pt and then scaling it so that eight samples fit the width. For a 282-pixel control, r
    ''' is 280; if "Weni" measures 200 pixels at 100 pt, VFont becomes 280 / 8 / 2 = 17.5.
    ''' </summary>
    Public Function CalcFont(ByVal mali As Boolean) As Single
        Dim fm, fv As Font

        Dim r As Integer
        Dim v, m As String



        r = Me.Size.Width - 2
        v = "Weni"
        fm = New Font(Me.Font.FontFamily, 100)
        vSize = TextRenderer.MeasureText(v, fm)
        VFont = r / 8 / (vSize.Width / 100)
        ' Very narrow controls would produce sizes below 1, so the size is raised to at least 1.
        If VFont < 1 Then VFont = 1

        fv = New Font(Me.Font.FontFamily, VFont)
        vSize = TextRenderer.MeasureText(v, fv)
        vSize.Width = r / 7

        ' mFont, the size Sporedni uses, is fitted to half the control width rather than the full
        ' width.
        r = Me.Size.Width / 2 - 2
        m = "35"

        fm = New Font(Me.Font.FontFamily, 100)
        mSize = TextRenderer.MeasureText(m, fm)
        mFont = r / 8 / (mSize.Width / 100)
        If mFont < 1 Then mFont = 1

        fm = New Font(Me.Font.FontFamily, mFont)
        mSize = TextRenderer.MeasureText(m, fm)
        mSize.Width = r / 7

    End Function
    ''' <summary>
    ''' Draws one month into the given rectangles: the "month, year" title, the weekday initials,
    ''' then a grid of six rows by seven columns. prethodni selects the month as an offset from
    ''' _datum.
    ''' </summary>
    Public Sub Sporedni(ByVal prethodni As Integer, ByVal drugi As Integer, ByVal rectNN As Rectangle, ByVal rectTT As Rectangle, ByVal rectDD As Rectangle, ByVal rectD As Rectangle(), ByVal rectday As Rectangle())
        Dim j, k, l, maxdan As Short
        Dim solidb, solidboff, solidbned As SolidBrush
        Dim s As String
        Dim datum As Date = _datum.AddMonths(prethodni)
        Dim prvidanusljedeciKalendar As Short
        Dim prviDanTrenutniKalendar As Integer
        Dim gr As Graphics
        Dim sf As StringFormat

        ' Snapping to day 1 lets Weekday give the column of the month's first day.
        datum = New Date(datum.Year, datum.Month, 1)

        ' With Monday as the first day, Weekday returns 1 for Monday through 7 for Sunday.
        ' Subtracting 1 gives the number of leading cells before day 1.
        prviDanTrenutniKalendar = Weekday(datum, FirstDayOfWeek.Monday) - 1

        gr = Me.CreateGraphics
        gr.Flush(System.Drawing.Drawing2D.FlushIntention.Flush)
        sf = New StringFormat
        sf.Alignment = StringAlignment.Center

        fam = New Font(Me.Font.FontFamily, mFont + 2, FontStyle.Regular)
        solidb = New SolidBrush(_colorFontmjesec)
        gr.DrawString((mjesec(datum.Month - 1)) & ", " & datum.Year, fam, solidb, New Rectangle(rectNN.X, rectNN.Y + 1, rectNN.Width, rectNN.Height), sf)

        fam = New Font(Me.Font.FontFamily, mFont, FontStyle.Regular)
        maxdan = DateTime.DaysInMonth(datum.Year, datum.Month)
        ' The length of the preceding month, used to number the leading cells in row 0.
        prvidanusljedeciKalendar = DateTime.DaysInMonth(datum.AddMonths(-1).Year, datum.AddMonths(-1).Month)

        j = 1
        solidb = New SolidBrush(_colorFonttjedan)
        For k = 0 To 5
            gr.DrawString(Mid(dan(k), 1, 1), fam, solidb, rectD(k), sf)
        Next
        solidbned = New SolidBrush(_colorFontDanNedjelja)
        gr.DrawString(Mid(dan(6), 1, 1), fam, solidbned, rectD(6), sf)

        solidb = New SolidBrush(_colorFontDan)
        solidboff = New SolidBrush(_colorFontDanIzvan)

        ' In row 0, leading cells show the preceding month's last days. After that, j counts day
        ' numbers and wraps to 1 after maxdan, so the grid runs on into the next month. For
        ' example, if the month starts on Wednesday and the previous month has 31 days, columns 0
        ' and 1 show 30 and 31, and column 2 shows 1.
        For k = 0 To 5
            For l = 0 To 6
                If l < prviDanTrenutniKalendar Then
                    s = prvidanusljedeciKalendar - (prviDanTrenutniKalendar - l) + 1
                    j = 0
                    gr.DrawString(s, fam, solidboff, rectday(k * 7 + l), sf)
                Else
                    ' From row 4 onward, a j below 14 means the count has wrapped into the next
                    ' month, so those cells use the out-of-month brush. For a 30-day month
                    ' starting Monday, row 4 shows 29 and 30 normally, then 1 to 5 in the faint
                    ' colour.
                    If k > 3 And j < 14 Then
                        s = j
                        gr.DrawString(s, fam, solidboff, rectday(k * 7 + l), sf)
                    Else
                        s = j
                        If l = 6 Then
                            gr.DrawString(s, fam, solidbned, rectday(k * 7 + l), sf)
                        Else
                            gr.DrawString(s, fam, solidb, rectday(k * 7 + l), sf)
                        End If

                        ' Today's cell gets a red outline only when the day, month and year all
                        ' match the system clock.
                        If Now.Day = j And datum.Month = Now.Month Then
                            If datum.Year = Now.Year Then gr.DrawRectangle(Pens.Red, rectday(k * 7 + l))
                        End If
                    End If
                End If
                j = j + 1
                If j > maxdan Then j = 1
            Next
            ' Only row 0 can have leading cells, so later rows start at column 0.
            prviDanTrenutniKalendar = 0
        Next

        ' Disposed at the end of each call; the next call creates fam again.
        fam.Dispose()
        gr.Dispose()

    End Sub
    ''' <summary>
    ''' Any resize reruns GlavniRect and then repaints the whole control.
    ''' </summary>
    Private Sub popuppok_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        GlavniRect()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Takes the year from Numgodina, keeps the current month and resets the day to 1. Because it
    ''' assigns Datumm, this also repaints.
    ''' </summary>
    Private Sub Numgodina_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Datumm = New Date(CInt(Numgodina.Value), _datum.Month, 1)
    End Sub


End Class
