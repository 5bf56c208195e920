Imports System.Data
Imports Kontrole
Imports Xunit

Public Class KontroleTests

    ''' <summary>
    ''' A check button's PerformClick moves Checked from False to True. Setting True again must
    ''' raise nothing, and setting False raises a second event. The count of 2 shows that only real
    ''' changes of state are reported.
    ''' </summary>
    <Fact>
    Public Sub ButtonFilterRaisesCheckedChangeWhenCheckedChanges()
        Dim b As New ButtonFilter With {.CheckButton = True}
        Dim promjene As Integer = 0
        AddHandler b.CheckedChange, Sub(s, e) promjene += 1
        b.PerformClick()
        Assert.True(b.Checked)
        b.Checked = True
        b.Checked = False
        Assert.Equal(2, promjene)
    End Sub

    ''' <summary>
    ''' The first two assignments name the same day, once as text and once as a Date. Only one of
    ''' them is expected to count as a change, and clearing to empty text is the second.
    ''' </summary>
    <Fact>
    Public Sub DatePickerRaisesDatumChangedAndGivesEmptyTextForNoDate()
        Dim d As New Date1TimePickerEx()
        Dim promjene As Integer = 0
        AddHandler d.DatumChanged, Sub(s, e) promjene += 1
        d.Value = "29.7.2010."
        d.Datum = New Date(2010, 7, 29)
        Assert.Equal(New Date(2010, 7, 29), d.Datum)
        Assert.True(IsDate(d.Value))
        d.Value = ""
        Assert.Equal("", d.Value)
        ' An empty text leaves no date, so Datum reads back as Nothing.
        Assert.Equal(Nothing, d.Datum)
        Assert.Equal(2, promjene)
    End Sub

    ''' <summary>
    ''' The picker binds through DataMember and DataSourcee to a BindingSource over a table. Row 0
    ''' holds a date and row 1 holds DBNull.
    ''' </summary>
    <Fact>
    Public Sub DatePickerReadsAndWritesTheBoundRow()
        Dim t As New DataTable()
        t.Columns.Add("Datum", GetType(Date))
        t.Rows.Add(New Date(2009, 9, 24))
        t.Rows.Add(DBNull.Value)
        Dim bs As New BindingSource(t, Nothing)
        Dim d As New Date1TimePickerEx With {.DataMember = "Datum", .DataSourcee = bs}
        Assert.Equal(New Date(2009, 9, 24), d.Datum)
        ' Moving the BindingSource to the DBNull row must carry through to the picker as empty
        ' text.
        bs.Position = 1
        Assert.Equal("", d.Value)
        ' Setting Datum writes into the current row, which is now row 1, so the DataTable itself
        ' changes.
        d.Datum = New Date(2011, 1, 2)
        Assert.Equal(New Date(2011, 1, 2), t.Rows(1)("Datum"))
    End Sub

    <Fact>
    Public Sub DatePickerTakesTheDayClickedInItsCalendar()
        Dim d As New Date1TimePickerEx With {.Datum = New Date(2010, 7, 29)}
        Using f As New Form()
            f.Controls.Add(d)
            f.Show()
            ' Private members are reached by name through reflection, so renaming _btnKalendar or
            ' kalendar breaks this test at run time, not at compile time.
            Dim gumb = CType(GetType(Date1TimePickerEx).GetField("_btnKalendar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d), Button)
            gumb.PerformClick()
            Application.DoEvents()
            Dim kalendar = CType(GetType(Date1TimePickerEx).GetField("kalendar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d), UserControl2)
            ' This is a breadth-first walk over every nested control. The list grows while it is
            ' read, and the loop ends once the index catches up with the count. Integer.MaxValue
            ' is only an upper bound.
            Dim svi As New Collections.Generic.List(Of Control)({kalendar})
            For i As Integer = 0 To Integer.MaxValue
                If i = svi.Count Then Exit For
                svi.AddRange(svi(i).Controls.Cast(Of Control)())
            Next
            ' Several labels may read "15". The colour check keeps only the black one and skips
            ' days drawn in another colour.
            Dim dan As Control = svi.First(Function(l) TypeOf l Is Label AndAlso l.Text = "15" AndAlso l.ForeColor = Color.Black)
            ' OnClick is protected, so it is invoked through reflection to raise Click as a mouse
            ' click would.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dan, {EventArgs.Empty})
        End Using
        Assert.Equal(New Date(2010, 7, 15), d.Datum)
    End Sub

    <Fact>
    Public Sub CalendarStartsAtTodayWithoutADateAndSelectsTheDayClicked()
        Dim f = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim t As New DataTable()
        t.Columns.Add("Datum", GetType(Date))
        ' Clone copies the schema without rows, so t stays empty while bezDatuma gets one DBNull
        ' row.
        Dim bezDatuma = t.Clone()
        bezDatuma.Rows.Add(DBNull.Value)
        ' No source, an empty list and a row with no date; default day colour, then another one.
        For Each izvor As Object In {Nothing, New BindingSource(t, Nothing), New BindingSource(bezDatuma, Nothing)}
            Dim k As New UserControl2 With {.BrojMjeseci = 2, .DataMember = "Datum", .DataSourcee = izvor}
            If izvor IsNot Nothing Then k.BojaSlovaKalendara = Color.Navy
            ' The Paint handler is called directly with no PaintEventArgs, so the calendar builds
            ' its months without ever being shown.
            GetType(UserControl2).GetMethod("UserControl2_Paint", f).Invoke(k, {k, Nothing})
            If izvor IsNot Nothing Then k.UbaciDatum()
            ' The month controls sit one level down, as children of the calendar's children.
            Dim kal = k.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.OfType(Of UserControl1)()).ToArray()
            Assert.Equal(Today, k.Datum.Date)
            Assert.Equal({Today.ToString("MM.yyyy"), Today.AddMonths(1).ToString("MM.yyyy")}, kal.Select(Function(c) c.Datum.ToString("MM.yyyy")))
            Dim dan = kal(0).Controls.OfType(Of TableLayoutPanel).SelectMany(Function(p) p.Controls.Cast(Of Control)).First(Function(l) l.Text = "15")
            GetType(Control).GetMethod("OnClick", f).Invoke(dan, {EventArgs.Empty})
            ' Day 15 is clicked in the first month, so with no date bound the selection falls in
            ' the current month.
            Assert.Equal(New Date(Today.Year, Today.Month, 15), k.SelectDatum)
        Next
    End Sub

    <Fact>
    Public Sub BorderGroupShowsItsBorderAgainWhenFlashingStops()
        ' Timer1_Tick is invoked directly instead of waiting for the timer. BorderCol is read as
        ' the colour that is actually drawn.
        Dim tick = GetType(BorderGroup).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim boja = GetType(BorderGroup).GetField("BorderCol", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using b As New BorderGroup With {.BorderColor = Color.Red, .Flash = True}
            tick.Invoke(b, {Nothing, EventArgs.Empty})
            b.Flash = False
            Assert.Equal(Color.Red, boja.GetValue(b))
            ' As frmPocetna does: a new colour first, then the flashing stops.
            b.Flash = True
            tick.Invoke(b, {Nothing, EventArgs.Empty})
            ' The colour is changed while flashing. After the flashing stops, the new colour must
            ' be drawn, not the one held when flashing began.
            b.BorderColor = Color.Navy
            b.Flash = False
            Assert.Equal(Color.Navy, boja.GetValue(b))
        End Using
    End Sub

    <Fact>
    Public Sub BorderGroupWithRectangularCornersHasABorder()
        Using b As New BorderGroup With {.CurveMode = CornerCurveMode.Rectangular, .Size = New Size(100, 40)}
            ' GetPath builds the outline. A point count above zero shows that Rectangular mode
            ' still yields a path.
            Dim put = CType(GetType(BorderGroup).GetMethod("GetPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, Nothing), Drawing2D.GraphicsPath)
            Assert.True(put.PointCount > 0)
        End Using
    End Sub

End Class
