''' <summary>
''' Layout and painting of the main month. The main month fills the full width at the top: the
''' title row with the arrows, the month name and the year, the weekday row and six weeks of days.
''' The previous and the next month (Sporedni) sit side by side below it, each half as wide. The
''' fonts come from CalcFont; VisinaNaslova, VisinaTjedna and VisinaDana add their pixels to the
''' title, the weekday row and each week. When that is taller than the control, every row shrinks
''' by the same factor.
''' </summary>
Partial Class popuppok

    Public Sub GlavniRect()
        CalcFont(False)
        Dim w As Integer = Math.Max(1, Me.Width - 2)
        Dim pola As Integer = Math.Max(1, Me.Width \ 2 - 2)
        Dim hN As Integer = TextRenderer.MeasureText("0", _fntnaslov).Height + _VisinaNaslova
        Dim hT As Integer = vSize.Height + _visinaTjedna
        Dim hD As Integer = vSize.Height + _visinaDana
        Dim sN As Integer = mSize.Height + 2
        Dim sD As Integer = mSize.Height
        Dim f As Single = Math.Min(1.0!, (Me.Height - 2) / CSng(hN + hT + 6 * hD + sN + 7 * sD))
        If f < 1 Then
            hN = CInt(hN * f) : hT = CInt(hT * f) : hD = CInt(hD * f) : sN = CInt(sN * f) : sD = CInt(sD * f)
        End If

        recttN = New Rectangle(1, 1, w, Math.Max(1, hN))
        recttT = New Rectangle(1, recttN.Bottom, w, hT)
        recttD = New Rectangle(1, recttT.Bottom, w, 6 * hD)
        Celije(rectD, rectday, recttT, recttD)

        recttNmL = New Rectangle(1, recttD.Bottom, pola, sN)
        recttTmL = New Rectangle(1, recttNmL.Bottom, pola, sD)
        recttDmL = New Rectangle(1, recttTmL.Bottom, pola, 6 * sD)
        Celije(rectDl, rectdayL, recttTmL, recttDmL)
        recttNmD = New Rectangle(Me.Width - 1 - pola, recttNmL.Y, pola, sN)
        recttTmD = New Rectangle(recttNmD.X, recttTmL.Y, pola, sD)
        recttDmD = New Rectangle(recttNmD.X, recttDmL.Y, pola, 6 * sD)
        Celije(rectDd, rectdayD, recttTmD, recttDmD)

        ' Point 0 is the tip at the outer side, 1 the top and 2 the bottom, as btnKoji reads them.
        Dim s As Integer = Math.Max(3, recttN.Height \ 4)
        Dim y As Integer = recttN.Y + recttN.Height \ 2
        trokutLijevi = New Point() {New Point(6, y), New Point(6 + s, y - s), New Point(6 + s, y + s)}
        trokutDesni = New Point() {New Point(Me.Width - 7, y), New Point(Me.Width - 7 - s, y - s), New Point(Me.Width - 7 - s, y + s)}
        SirinaGodine = TextRenderer.MeasureText("0000", _fntnaslov).Width + 18
        rectgodina = New Rectangle(Me.Width \ 2, recttN.Y, SirinaGodine, recttN.Height)
    End Sub

    ''' <summary>
    ''' Seven weekday cells across tjedan and 42 day cells (row * 7 + column) across dani.
    ''' </summary>
    Private Shared Sub Celije(ByVal naziviDana() As Rectangle, ByVal dani() As Rectangle, ByVal tjedan As Rectangle, ByVal polje As Rectangle)
        Dim sirina As Single = tjedan.Width / 7.0!
        Dim visina As Single = polje.Height / 6.0!
        For k As Integer = 0 To 6
            naziviDana(k) = New Rectangle(tjedan.X + CInt(k * sirina), tjedan.Y, CInt(sirina), tjedan.Height)
        Next
        For i As Integer = 0 To 41
            dani(i) = New Rectangle(polje.X + CInt((i Mod 7) * sirina), polje.Y + CInt((i \ 7) * visina), CInt(sirina), CInt(visina))
        Next
    End Sub

    ''' <summary>
    ''' The month name ends where the year area starts; the weeks start on Monday, and days of the
    ''' neighbouring months are drawn in ColorFontDaniIzvan, Sundays in ColorFontDaniNedjelja, and
    ''' today is boxed in red, as Sporedni does.
    ''' </summary>
    Public Sub GlavniMjesec()
        Dim prvi As New Date(_datum.Year, _datum.Month, 1)
        Dim pocetak As Date = prvi.AddDays(1 - Weekday(prvi, FirstDayOfWeek.Monday))
        Dim sredina As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter
        Using gr As Graphics = Me.CreateGraphics(), fnt As New Font(Me.Font.FontFamily, VFont)
            Dim naslov As New Rectangle(recttN.X, recttN.Y, rectgodina.X - recttN.X, recttN.Height)
            TextRenderer.DrawText(gr, mjesec(_datum.Month - 1), _fntnaslov, naslov, _colorFontmjesec, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
            TextRenderer.DrawText(gr, CStr(_datum.Year), _fntnaslov, rectgodina, _colorFontmjesec, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            For k As Integer = 0 To 6
                TextRenderer.DrawText(gr, dan(k), fnt, rectD(k), If(k = 6, _colorFontDanNedjelja, _colorFonttjedan), sredina)
            Next
            For i As Integer = 0 To 41
                Dim d As Date = pocetak.AddDays(i)
                Dim boja As Color = If(i Mod 7 = 6, _colorFontDanNedjelja, _colorFontDan)
                If d.Month <> _datum.Month Then boja = _colorFontDanIzvan
                TextRenderer.DrawText(gr, CStr(d.Day), fnt, rectday(i), boja, sredina)
                If d = Now.Date Then gr.DrawRectangle(Pens.Red, rectday(i))
            Next
        End Using
    End Sub

End Class
