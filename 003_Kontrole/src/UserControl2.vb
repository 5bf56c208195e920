' A month-calendar control that hosts one to three month grids of type UserControl1 inside
' KalendarPanel and fills each 42-cell grid with day numbers. Setting BrojMjeseci runs Dodaj,
' which resizes the control, adds or removes grids and gives each a slot number; setting
' Horizontalno runs IscrtajPonovo to move them. Style and data properties keep their value and
' copy it into every grid present at that moment. On the first Paint the date of the bound
' BindingSource's current row picks the start month and Kreiranje fills the grids, with Obojaj
' marking days found in the list. Clicking an in-month cell highlights it, sets SelectDatum and
' moves the binding's position to the matching row, while the four buttons step Datum by a month
' or a year and rebuild.
Option Explicit On
Option Infer Off
<System.ComponentModel.DefaultBindingProperty("Datum")> _
Public Class UserControl2
    ''' <summary>
    ''' Seven weekday names from resources. Kreiranje writes them into each grid's TableLayoutPanel2
    ''' in reverse child order.
    ''' </summary>
    Dim dani(6) As String
    ''' <summary>
    ''' Twelve month names, indexed by Month - 1 when the month label is built.
    ''' </summary>
    Dim mjesec(11) As String
    ''' <summary>
    ''' Weekday of the 1st of the month, 1 for Monday through 7 for Sunday. Kreiranje sets it for
    ''' each grid, and Obojaj uses it to find a day's cell, so Obojaj must run right after Kreiranje
    ''' has handled the same grid.
    ''' </summary>
    Dim PrviDanMj As Integer
    ''' <summary>
    ''' Background of the highlighted cell before it was lightened. It is a single value for all
    ''' grids and is written back when Label_Click moves the selection.
    ''' </summary>
    Dim TrenutnaBoja As Color
    Private m_Horizontalno As Boolean
    ''' <summary>
    ''' Number of month grids. The property setter keeps it between 1 and 3.
    ''' </summary>
    Private m_BrojMjeseci As Short
    ''' <summary>
    ''' Read through late binding as a BindingSource whose List holds DataRowView rows; every user
    ''' of it casts to those types.
    ''' </summary>
    Private m_DataSource As Object
    ''' <summary>
    ''' Name of the column that holds the dates to mark and select.
    ''' </summary>
    Private m_DataMember As String
    Private m_BojaSelektiranogDana As Color
    Private m_PozadinaKalendaraColor As Color
    Private m_BojaSlovaKalendara As Color
    Private m_BojaSlova2Kalendara As Color
    Private m_PozadinaDanaColor As Color
    Private m_BojaSlovaDana As Color
    Private m_PozadinaMjesecaColor As Color
    Private m_BojaSlovaMjeseca As Color
    ''' <summary>
    ''' The three Oznaka colours mark listed days: m_OznakaColor for today, m_OznakaColor2 for
    ''' future days and m_OznakaColor3 for past days.
    ''' </summary>
    Private m_OznakaColor As Color
    Private m_OznakaColor2 As Color
    Private m_OznakaColor3 As Color
    ''' <summary>
    ''' Base date that every grid's month is derived from.
    ''' </summary>
    Private m_Datum As Date
    ''' <summary>
    ''' Date picked by click or by the buttons. It stays Nothing (Date.MinValue) until something
    ''' assigns it, and Paint tests for that.
    ''' </summary>
    Private m_SelectDatum As Date

    ''' <summary>
    ''' Loads the localised names, sets defaults, places the buttons, seeds the base date and wires
    ''' the cell clicks. m_BrojMjeseci is set directly, so Dodaj does not run here and the panel
    ''' keeps only the grids the designer put in it.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try
            dani(0) = My.Resources.Jezik.Dan1
            dani(1) = My.Resources.Jezik.Dan2
            dani(2) = My.Resources.Jezik.Dan3
            dani(3) = My.Resources.Jezik.Dan4
            dani(4) = My.Resources.Jezik.Dan5
            dani(5) = My.Resources.Jezik.Dan6
            dani(6) = My.Resources.Jezik.Dan7
            mjesec(0) = My.Resources.Jezik.Mjesec01
            mjesec(1) = My.Resources.Jezik.Mjesec02
            mjesec(2) = My.Resources.Jezik.Mjesec03
            mjesec(3) = My.Resources.Jezik.Mjesec04
            mjesec(4) = My.Resources.Jezik.Mjesec05
            mjesec(5) = My.Resources.Jezik.Mjesec06
            mjesec(6) = My.Resources.Jezik.Mjesec07
            mjesec(7) = My.Resources.Jezik.Mjesec08
            mjesec(8) = My.Resources.Jezik.Mjesec09
            mjesec(9) = My.Resources.Jezik.Mjesec10
            mjesec(10) = My.Resources.Jezik.Mjesec11
            mjesec(11) = My.Resources.Jezik.Mjesec12
            ' Add any initialization after the InitializeComponent() call.
            m_BrojMjeseci = 1
            m_Horizontalno = True
            ' In-month and outside days need different fore colours, as Label_Click tells them apart by it.
            m_BojaSlovaKalendara = Color.Black
            m_BojaSlova2Kalendara = Color.Gray

            ' The colour fields are still their default empty Color here, so the designer-placed
            ' grid gets empty colours until the properties are set.
            Me.UserControl11.PozadinaMjeseca = PozadinaMjeseca
            Me.UserControl11.PozadinaDana = PozadinaDana
            Me.UserControl11.PozadinaKalendara = PozadinaKalendara

            ' Button1 and Button2 stack in the top-left corner, 8 pixels in, with a 1-pixel gap.
            ' Button3 and Button4 stack in the top-right corner, so they must be moved again
            ' whenever the width changes.
            Me.Button1.Location = New Point(8, 8)
            Me.Button2.Location = New Point(8, 8 + Me.Button1.Height + 1)
            Me.Button3.Location = New Point(Me.Width - Me.Button3.Width - 8, 8)
            Me.Button4.Location = New Point(Me.Width - Me.Button3.Width - 8, 8 + Me.Button1.Height + 1)

            ' Assigned to the field rather than the property, so no grid is updated and nothing is
            ' rebuilt yet.
            m_Datum = Now
            HendleriLabela()
            ' Tells the first Paint to run the one-time initial fill.
            runmod = True
        Catch ex As Exception
            ' Any failure is shown in a message box and the constructor still returns.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' Attaches Label_Click to every day cell of every grid. Every control in KalendarPanel must be
    ''' a UserControl1 and every child of its TableLayoutPanel1 a Label, or the loop casts fail.
    ''' </summary>
    Private Sub HendleriLabela()

        Dim lbl As System.Windows.Forms.Label
        Dim ctrl As UserControl1

        For Each ctrl In Me.KalendarPanel.Controls

            For Each lbl In ctrl.TableLayoutPanel1.Controls
                AddHandler lbl.Click, AddressOf Label_Click
            Next

        Next
    End Sub


    Private Sub OdredjivanjeSelektiranogDatuma()

        If IsNothing(DataSourcee) Then

        End If

    End Sub

    ''' <summary>
    ''' Fills every grid. With Manualno True each grid starts from Datum; otherwise it starts from
    ''' the date in the first row of the bound list. Each grid's slot then shifts the month, and 42
    ''' cells starting on the Monday on or before the 1st are numbered and coloured.
    ''' </summary>
    Public Sub Kreiranje(ByVal Manualno As Boolean)
        Dim Duz As Integer
        Dim PrviDanMj1 As DateTime
        Dim PrviDm As Integer
        Dim Datum11 As DateTime
        Dim st As String
        Dim Dat12 As Date
        Dim LLLL As IList

        Dim Pom As System.Data.DataRowView
        Dim _bs As BindingSource
        For Each UC As UserControl1 In KalendarPanel.Controls
            Try

                ' LLLL stays Nothing when there is no binding. Every later use of it is guarded by
                ' the same test.
                If Not IsNothing(DataSourcee) And Not IsNothing(DataMember) Then
                    LLLL = DataSourcee.List
                End If

                If Manualno = True Then
                    UC.Datum = Datum
                Else
                    If Not IsNothing(DataSourcee) And Not IsNothing(DataMember) Then
                        If LLLL.Count > 0 Then
                            Pom = CType(LLLL(0), System.Data.DataRowView)
                            ' A null date in the first row falls back to the current time.
                            If IsDBNull(Pom.Item(DataMember)) Then
                                Dat12 = Now()
                            Else
                                Dat12 = Pom.Item(DataMember)
                            End If
                            UC.Datum = Dat12
                        End If
                    End If
                End If



                If IsNothing(SelectDatum) Then

                End If


                ' Slots come from Dodaj: one grid is slot 0; two grids are slots 1 and 2; three
                ' are slots 3, 4 and 5. Slots 2 and 5 move a month forward and slot 3 a month
                ' back, so three grids show previous, current and next month, and two show current
                ' and next. When the branch above has reset UC.Datum, the shift is applied once.
                Select Case UC.BrojMjeseci
                    Case 0
                        ' An unset date equals Nothing (Date.MinValue) and is replaced by the
                        ' current time.
                        If UC.Datum.Date <> Nothing Then
                            UC.Datum = UC.Datum
                        Else
                            UC.Datum = Now
                        End If
                    Case 1
                        If UC.Datum.Date <> Nothing Then
                            UC.Datum = UC.Datum
                        Else
                            UC.Datum = Now
                        End If
                    Case 2
                        UC.Datum = UC.Datum.AddMonths(1)
                    Case 3
                        UC.Datum = UC.Datum.AddMonths(-1)
                    Case 4
                        UC.Datum = UC.Datum
                    Case 5
                        UC.Datum = UC.Datum.AddMonths(1)
                End Select
                UC.TableLayoutPanel1.Controls.Item(0).Text = "1"

                ' Weekday with vbMonday returns 1 for Monday through 7 for Sunday. The Mod step
                ' maps 7 to 0, and the test below turns it back into 7, so PrviDanMj keeps the
                ' range 1 to 7.
                PrviDanMj1 = New Date(UC.Datum.Year, UC.Datum.Month, 1)
                PrviDm = Weekday(PrviDanMj1, vbMonday)
                'prvi dan u mjesecu
                PrviDanMj = (7 + PrviDm) Mod 7
                If PrviDanMj = 0 Then
                    PrviDanMj = 7
                End If
                ' Month label, for example the name at index 2 followed by ", 2024" for March
                ' 2024.
                UC.MjesecLabel.Text = Me.mjesec(UC.Datum.Month - 1) & ", " & CType(UC.Datum.Year, String)

                ' Steps back PrviDanMj - 1 days to the Monday that opens the grid. If the 1st is a
                ' Wednesday (3), the grid starts two days earlier. If the 1st is a Monday, the
                ' grid starts on the 1st itself.
                PrviDanMj1 = PrviDanMj1.AddDays(PrviDanMj * -1 + 1)
                'prvi dan u kalendaru

                For Duz = 0 To 41
                    ' Day offset Duz goes to child index 41 - Duz, so the child collection holds
                    ' the 42 days in reverse. Resetting each background here also clears earlier
                    ' highlights and marks.
                    UC.TableLayoutPanel1.Controls.Item(41 - Duz).BackColor = PozadinaKalendara

                    Datum11 = PrviDanMj1.AddDays(Duz)
                    If Datum11.Month <> UC.Datum.Month Then
                        ' Out-of-month days get the second fore colour, and Label_Click refuses to
                        ' select cells with that colour.
                        UC.TableLayoutPanel1.Controls.Item(41 - Duz).ForeColor = BojaSlova2Kalendara
                        ' Leading outside days fall in offsets 0 to 5 and trailing ones start at
                        ' offset 28 or later, so the thresholds of 8 split them. Slot 0 shows both
                        ' kinds. Slots 1 and 3, the first grid of a group, show only leading days.
                        ' Slots 2 and 5, the last grid, show only trailing days. Slot 4, the
                        ' middle grid, shows none, so neighbouring grids do not repeat days.
                        Select Case (UC.BrojMjeseci)

                            Case 0
                                UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = PrviDanMj1.AddDays(Duz).Day

                            Case 1, 3
                                If Duz < 8 Then
                                    UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = PrviDanMj1.AddDays(Duz).Day
                                Else
                                    UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = ""
                                End If

                            Case 2
                                If Duz > 8 Then
                                    UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = PrviDanMj1.AddDays(Duz).Day
                                Else
                                    UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = ""
                                End If

                            Case 4
                                UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = ""

                            Case 5
                                If Duz > 8 Then
                                    UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = PrviDanMj1.AddDays(Duz).Day
                                Else
                                    UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = ""
                                End If
                        End Select
                    Else
                        UC.TableLayoutPanel1.Controls.Item(41 - Duz).ForeColor = BojaSlovaKalendara
                        UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = PrviDanMj1.AddDays(Duz).Day
                    End If

                    If IsNothing(DataSourcee) Then
                        ' Without a data source, today is highlighted in any grid showing the
                        ' current month number. Gdje and KojiMj record the cell and slot so
                        ' Label_Click can restore its colour later.
                        If UC.Datum.Month = Now.Month And UC.TableLayoutPanel1.Controls.Item(41 - Duz).Text = CStr(Now.Day) Then
                            TrenutnaBoja = UC.TableLayoutPanel1.Controls.Item(41 - Duz).BackColor
                            UC.TableLayoutPanel1.Controls.Item(41 - Duz).BackColor = BojaSelekcije(UC.TableLayoutPanel1.Controls.Item(41 - Duz).BackColor)
                            UC.Gdje = 41 - Duz
                            UC.KojiMj = UC.BrojMjeseci
                        End If
                    End If
                Next
                ' Punenje tabele za dane u sedmici

                For Duz = 0 To 6
                    ' dani(0) goes to child 6 and dani(6) to child 0, matching the reversed order
                    ' of the day cells.
                    UC.TableLayoutPanel2.Controls.Item(6 - Duz).Text = Me.dani(Duz)
                Next

                If Not IsNothing(DataSourcee) And Not IsNothing(DataMember) Then
                    _bs = CType(DataSourcee, BindingSource)
                    Pom = CType(_bs.Current, System.Data.DataRowView)
                    ' Obojaj reads LLLL(0), so it is called only when the list has rows.
                    If LLLL.Count > 0 Then
                        Obojaj(UC)
                    End If

                End If

            Catch ex As Exception
                ' A failure is reported per grid, and the loop continues with the next grid.
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Colours the cell of every listed date that falls in this grid's month and year. A future
    ''' date gets OznakaBuducegDana, and today or a past date then overrides it. The bound list must
    ''' have at least one row, since the first row is read before the loop.
    ''' </summary>
    Public Sub Obojaj(ByVal ctrl As UserControl1)
        Dim ndx As Long
        Dim DDM As Date
        Dim Kom As Integer = -1
        Dim i As Long, LLR As Long
        Dim _bs As BindingSource
        _bs = CType(DataSourcee, BindingSource)
        'ako  je dataset
        Dim Pom As System.Data.DataRowView
        Dim Pom1 As System.Data.DataRowView
        Dim LLLL As IList
        Pom = CType(_bs.Current, System.Data.DataRowView)
        LLLL = CType(DataSourcee.List, IList)
        'prvi pomocni red 

        Pom1 = CType(LLLL(0), System.Data.DataRowView)
        'broj redova ResultSet-a
        LLR = LLLL.Count
        ' Walks every row of the list, not only the current one.
        For i = 0 To LLR - 1

            Pom1 = CType(LLLL(i), System.Data.DataRowView)
            ' Rows with a null date are skipped.
            If IsDBNull(Pom1.Item(DataMember)) Then

            Else

                DDM = CType(Pom1.Item(DataMember), Date)
                ' Both month and year must match, so the same day in another year is not marked.
                If DDM.Month = ctrl.Datum.Month And DDM.Year = ctrl.Datum.Year Then
                    ' Day d is at offset d - 1 + PrviDanMj - 1, so its child index is 41 - (d - 2
                    ' + PrviDanMj). With the 1st on a Wednesday (PrviDanMj 3), day 10 is at offset
                    ' 11, child 30.
                    ctrl.TableLayoutPanel1.Controls.Item(41 - (DDM.Day - 2 + PrviDanMj)).BackColor = OznakaBuducegDana
                    'sko je danasnji dan
                    If DDM.Date = Now.Date Then

                        ctrl.TableLayoutPanel1.Controls.Item(41 - (DDM.Day - 2 + PrviDanMj)).BackColor = OznakaDanasnjegDana
                    End If

                    If DDM.Date < Now.Date Then

                        ctrl.TableLayoutPanel1.Controls.Item(41 - (DDM.Day - 2 + PrviDanMj)).BackColor = OznakaProteklogDana
                    End If

                    If i = 0 Then
                        Kom = 41 - (DDM.Day - 2 + PrviDanMj)
                    End If

                End If
            End If
        Next


    End Sub


    ''' <summary>
    ''' Handles a click on any day cell of any grid. It first restores the previous highlight, then
    ''' highlights the clicked in-month cell, sets SelectDatum from that grid's month and the cell
    ''' text, and moves the binding to the row with that date.
    ''' </summary>
    Private Sub Label_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'Clear the previous selection
        Dim lblDummy As System.Windows.Forms.Label
        Dim lbl As System.Windows.Forms.Label
        Dim lbl_click As System.Windows.Forms.Label = CType(sender, System.Windows.Forms.Label)
        Dim ctrl As UserControl1
        Dim ndx As Integer
        Dim _bs As System.Windows.Forms.BindingSource

        For Each ctrl In Me.KalendarPanel.Controls

            ' A grid's highlight is cleared only when the clicked cell has that grid's in-month
            ' fore colour and the grid still records the highlight (KojiMj equals its slot). Gdje
            ' and KojiMj are then reset to 0.
            If lbl_click.ForeColor = ctrl.BojaSlovaKalendara AndAlso ctrl.BrojMjeseci = ctrl.KojiMj Then


                lblDummy = CType(ctrl.TableLayoutPanel1.Controls.Item(ctrl.Gdje), System.Windows.Forms.Label)
                lblDummy.BackColor = TrenutnaBoja
                ctrl.KojiMj = 0
                ctrl.Gdje = 0

            End If
        Next

        'label on which mouse clicked
        For Each ctrl In Me.KalendarPanel.Controls

            For Each lbl In ctrl.TableLayoutPanel1.Controls

                ' A cell is selected only when its fore colour is BojaSlovaKalendara, an in-month day.
                If sender.Equals(lbl) AndAlso lbl.ForeColor = BojaSlovaKalendara Then

                    ' Gdje stores the child index of the clicked cell, the same numbering as 41 -
                    ' Duz in Kreiranje.
                    ctrl.Gdje = ctrl.TableLayoutPanel1.Controls.GetChildIndex(lbl)
                    ' Saves the cell's background before it is lightened, so the next click can
                    ' restore it.
                    TrenutnaBoja = lbl.BackColor
                    lbl.BackColor = BojaSelekcije(lbl.BackColor)
                    ctrl.KojiMj = ctrl.BrojMjeseci
                    ' Only in-month cells reach here, so the cell text is a valid day of
                    ' ctrl.Datum's month.
                    Me.SelectDatum = New Date(ctrl.Datum.Year, ctrl.Datum.Month, CInt(lbl.Text))


                    If Not IsNothing(DataSourcee) Then
                        _bs = CType(DataSourcee, BindingSource)
                        ' Find gives the index of a row whose DataMember column equals
                        ' SelectDatum, or -1 if there is none. The position moves only on a match.
                        ndx = _bs.Find(DataMember, SelectDatum)

                        If ndx > -1 Then
                            _bs.CurrencyManager.Position = ndx
                        End If

                    End If

                End If
            Next
        Next


    End Sub


    ''' <summary>
    ''' Lightens a colour by adding 40 to each channel. Channels above 215 are set to 255 instead,
    ''' which keeps the sum within a Byte. For example, (100, 200, 230) becomes (140, 240, 255). The
    ''' result is always opaque, because the alpha is not passed on.
    ''' </summary>
    Public Function BojaSelekcije(ByVal boja As Color) As Color
        Dim R, B, G As Byte

        ' Promjena boje
        If boja.R > 215 Then
            R = 255
        Else
            R = boja.R + 40
        End If
        If boja.B > 215 Then
            B = 255
        Else
            B = boja.B + 40
        End If
        If boja.G > 215 Then
            G = 255
        Else
            G = boja.G + 40
        End If

        Return Color.FromArgb(R, G, B)

    End Function


    ''' <summary>
    ''' Resizes the control for BrojMjeseci grids, trims or adds grids in KalendarPanel, numbers
    ''' their slots for Kreiranje and wires the click handlers of any new cells.
    ''' </summary>
    Public Sub Dodaj()
        Dim i As Short
        Dim wt, ht As Integer
        Dim MMM As Short

        'visina i širina kontrole za kalendar jednog mjeseca
        If Horizontalno Then
            ' wt and ht are the step between grids, one grid width across or one grid height down.
            ' Each size adds 4 pixels of margin.
            wt = Me.UserControl11.Width
            ht = 0
            'horizontalna širina
            Me.Width = Me.UserControl11.Width * BrojMjeseci + 4
            Me.Height = Me.UserControl11.Height + 4

        Else
            wt = 0
            ht = Me.UserControl11.Height
            'vertikalna visina
            Me.Width = Me.UserControl11.Width + 4
            Me.Height = Me.UserControl11.Height * BrojMjeseci + 4
        End If

        Me.KalendarPanel.Width = Me.Width - 2
        Me.KalendarPanel.Height = Me.Height - 2

        i = CType(Me.BrojMjeseci, Short) - 1

        'Broj kalendara na controli
        If Me.KalendarPanel.Controls.Count >= Me.BrojMjeseci Then
            'Micanje kalendara sa kontrole
            i = Me.KalendarPanel.Controls.Count - Me.BrojMjeseci
            Do While i >= 1
                Me.KalendarPanel.Controls.RemoveAt(Me.KalendarPanel.Controls.Count - 1)
                i = i - 1
            Loop
        Else
            ' Position multiplier for the first new grid. With no grid it stays 0. With one grid,
            ' new ones start at position 1. With two grids and a target of three, one grid is
            ' added at position 2.
            Dim djelimicniDodaj As Short

            i = Me.BrojMjeseci - Me.KalendarPanel.Controls.Count
            Select Case Me.KalendarPanel.Controls.Count
                Case 1
                    djelimicniDodaj = 1
                Case 2
                    If i = 2 Then
                        djelimicniDodaj = 1
                    Else
                        djelimicniDodaj = 2
                    End If
            End Select
            'dodavanje kalendara na kontrolu
            Do While i >= 1

                    ' Only the background and selection colours are copied to a new grid here.
                    ' Data source, member and fore colours are not.
                    Dim ct As New UserControl1
                    ct.PozadinaMjeseca = PozadinaMjeseca
                    ct.PozadinaDana = PozadinaDana
                    ct.PozadinaKalendara = PozadinaKalendara
                    ct.BojaSelektiranogDana = BojaSelektiranogDana
                    ' Example: horizontal layout with grids 200 pixels wide, one existing grid and
                    ' a target of three; the new grids go to x 200 and x 400.
                    ct.Location = New Point(wt * djelimicniDodaj, ht * djelimicniDodaj)
                    Me.KalendarPanel.Controls.Add(ct)
                    djelimicniDodaj = djelimicniDodaj + 1
                    i = i - 1
            Loop
        End If


        ' Slot numbers are given in panel order: 0 for one grid, 1 and 2 for two, 3, 4 and 5 for
        ' three. These are the values Kreiranje's Select Case expects.
        Select Case CType(Me.BrojMjeseci, Short)
            Case 1
                MMM = 0
            Case 2
                MMM = 1
            Case 3
                MMM = 3
        End Select

        For Each ct As UserControl1 In Me.KalendarPanel.Controls
            ct.BrojMjeseci = MMM
            MMM = MMM + 1
        Next


        Me.Button3.Location = New Point(Me.Width - Me.Button3.Width - 8, 8)
        Me.Button4.Location = New Point(Me.Width - Me.Button3.Width - 8, 8 + Me.Button1.Height + 1)
        ' New grids' cells need handlers before they can be clicked.
        HendleriLabela()
    End Sub


    ''' <summary>
    ''' Resizes the control for the current orientation and moves grid i to i steps along it. Grid 0
    ''' keeps its location, and no grid is added or removed.
    ''' </summary>
    Public Sub IscrtajPonovo()
        Dim i As Short
        Dim wt, ht As Integer


        'visina i širina kontrole za kalendar jednog mjeseca
        If Horizontalno Then
            'horizontalna širina
            wt = Me.UserControl11.Width
            ht = 0
            Me.Width = Me.UserControl11.Width * BrojMjeseci + 4
            Me.Height = Me.UserControl11.Height + 4
        Else
            'vertikalna visina
            wt = 0
            ht = Me.UserControl11.Height
            Me.Width = Me.UserControl11.Width + 4
            Me.Height = Me.UserControl11.Height * BrojMjeseci + 4
        End If

        Me.KalendarPanel.Width = Me.Width - 2
        Me.KalendarPanel.Height = Me.Height - 2

        i = Me.KalendarPanel.Controls.Count - 1
        Dim djelimicniDodaj As Short
        If i = 2 Then
            djelimicniDodaj = 1
        Else
            djelimicniDodaj = 2
        End If

        'Repositioniranje mjeseci
        Do While i >= 1


            ' Horizontal with grids 200 pixels wide: grid 2 goes to (400, 0). Vertical with height
            ' 180: it goes to (0, 360).
            Me.KalendarPanel.Controls.Item(i).Location = New Point(wt * i, ht * i)

            djelimicniDodaj = djelimicniDodaj + 1
            i = i - 1
        Loop


        ' The width may have changed, so the right-hand buttons are placed again.
        Me.Button3.Location = New Point(Me.Width - Me.Button3.Width - 8, 8)
        Me.Button4.Location = New Point(Me.Width - Me.Button3.Width - 8, 8 + Me.Button1.Height + 1)
    End Sub


    ''' <summary>
    ''' Moves one month forward, makes that date the selection and rebuilds from Datum rather than
    ''' from the bound list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Datum = Me.Datum.AddMonths(1)
        SelectDatum = Datum
        Kreiranje(True)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Datum = Me.Datum.AddMonths(-1)
        SelectDatum = Datum
        Kreiranje(True)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Button3 and Button4 do the same with whole years.
        Me.Datum = Me.Datum.AddYears(1)
        SelectDatum = Datum
        Kreiranje(True)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Datum = Me.Datum.AddYears(-1)
        SelectDatum = Datum
        Kreiranje(True)
    End Sub

    ''' <summary>
    ''' Sets each grid's date to now, shifted by its slot exactly as Kreiranje does. It acts only
    ''' when the bound list is empty or there is no binding. It does not refill the cells.
    ''' </summary>
    Public Sub UbaciDatum()
        Dim LLLL As IList
        Dim Pom As System.Data.DataRowView
        For Each ct As UserControl1 In KalendarPanel.Controls

            If Not IsNothing(DataSourcee) And Not IsNothing(DataMember) Then

                LLLL = DataSourcee.List
                If LLLL.Count = 0 Then

                    Select Case ct.BrojMjeseci
                        Case 0
                            ct.Datum = Now
                        Case 1
                            ct.Datum = Now()
                        Case 2
                            ct.Datum = Now.AddMonths(1)
                        Case 3
                            ct.Datum = Now.AddMonths(-1)
                        Case 4
                            ct.Datum = Now()

                        Case 5
                            ct.Datum = Now.AddMonths(1)
                    End Select


                End If
            Else
                ' Shows the grid count while setting the dates.
                MsgBox("Nema source     " & CType(Me.BrojMjeseci, Integer))
                Select Case ct.BrojMjeseci
                    Case 0
                        ct.Datum = Now
                    Case 1
                        ct.Datum = Now()
                    Case 2
                        ct.Datum = Now.AddMonths(1)
                    Case 3
                        ct.Datum = Now.AddMonths(-1)
                    Case 4
                        ct.Datum = Now()

                    Case 5
                        ct.Datum = Now.AddMonths(1)
                End Select
            End If

        Next

    End Sub

    <System.ComponentModel.DefaultValue(True)> _
    Public Property Horizontalno() As Boolean

        Get
            Return Me.m_Horizontalno

        End Get

        Set(ByVal Value As Boolean)
            m_Horizontalno = Value
            ' The grids are moved at once, but their cells are not refilled.
            IscrtajPonovo()
        End Set
    End Property


    <System.ComponentModel.DefaultValue(GetType(Short), _
    "1")> _
    Public Property BrojMjeseci() As Short


        Get
            Return Me.m_BrojMjeseci
        End Get
        Set(ByVal Value As Short)
            ' Anything outside 1 to 3 becomes 1, so 0 or 4 both give one grid. Dodaj then runs
            ' even when the value is unchanged.
            If Value < 1 Or Value > 3 Then
                Value = 1
            End If
            m_BrojMjeseci = Value
            Dodaj()
        End Set
    End Property

    ''' <summary>
    ''' The designer offers list sources through the AttributeProvider, but the rest of the class
    ''' casts the value to BindingSource. The value is passed to the grids present now; grids that
    ''' Dodaj creates later do not receive it here.
    ''' </summary>
    <System.ComponentModel.Description("Data set"), _
           System.ComponentModel.Category("Data"), _
           System.ComponentModel.RefreshPropertiesAttribute(System.ComponentModel.RefreshProperties.All), _
           System.ComponentModel.AttributeProvider(GetType(System.ComponentModel.IListSource))> _
    Public Property DataSourcee() As Object

        Get
            Return Me.m_DataSource
        End Get
        Set(ByVal Value As Object)
            m_DataSource = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.DataSourcee = Value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Column name chosen in the designer through DataMemberListEditor. It is passed to the grids
    ''' present now.
    ''' </summary>
    <System.ComponentModel.Category("Data"), _
     System.ComponentModel.Description("Data member"), _
     System.ComponentModel.Editor("System.Windows.Forms.Design.DataMemberListEditor", GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property DataMember() As String

        Get
            Return Me.m_DataMember
        End Get
        Set(ByVal Value As String)
            m_DataMember = Value

            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.DataMember() = Value
            Next
        End Set
    End Property


    ''' <summary>
    ''' Each colour property below stores its value and copies it into every grid currently in the
    ''' panel.
    ''' </summary>
    Public Property BojaSelektiranogDana() As System.Drawing.Color
        Get
            Return Me.m_BojaSelektiranogDana
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_BojaSelektiranogDana = Value

            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.BojaSelektiranogDana = Value
            Next


        End Set
    End Property


    Public Property PozadinaKalendara() As System.Drawing.Color

        Get
            Return Me.m_PozadinaKalendaraColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_PozadinaKalendaraColor = Value

            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.PozadinaKalendara = Value
            Next
        End Set
    End Property


    Public Property BojaSlovaKalendara() As System.Drawing.Color
        Get
            Return Me.m_BojaSlovaKalendara
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_BojaSlovaKalendara = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.BojaSlovaKalendara = Value
            Next

        End Set
    End Property


    Public Property BojaSlova2Kalendara() As System.Drawing.Color
        Get
            Return Me.m_BojaSlova2Kalendara
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_BojaSlova2Kalendara = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.BojaSlova2Kalendara = Value
            Next

        End Set
    End Property


    Public Property PozadinaDana() As System.Drawing.Color
        Get
            Return Me.m_PozadinaDanaColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_PozadinaDanaColor = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.PozadinaDana = Value
            Next

        End Set
    End Property


    Public Property BojaSlovaDana() As System.Drawing.Color
        Get
            Return Me.m_BojaSlovaDana
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_BojaSlovaDana = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.BojaSlovaDana = Value
            Next

        End Set
    End Property


    Public Property PozadinaMjeseca() As System.Drawing.Color
        Get
            Return Me.m_PozadinaMjesecaColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_PozadinaMjesecaColor = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.PozadinaMjeseca = Value
            Next

            ' The month background also colours the four navigation buttons.
            Me.Button1.BackColor = Value
            Me.Button2.BackColor = Value
            Me.Button3.BackColor = Value
            Me.Button4.BackColor = Value
        End Set
    End Property


    Public Property BojaSlovaMjeseca() As System.Drawing.Color
        Get
            Return m_BojaSlovaMjeseca

        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_BojaSlovaMjeseca = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.BojaSlovaMjeseca = Value
            Next

        End Set
    End Property

    ''' <summary>
    ''' Colour for a listed date equal to today, which Obojaj applies last.
    ''' </summary>
    <System.ComponentModel.Description("Boja oznake dana"), _
    System.ComponentModel.Browsable(True), _
    System.ComponentModel.Category("Boje"), _
    System.ComponentModel.AmbientValue(123456)> _
    Public Property OznakaDanasnjegDana() As System.Drawing.Color
        Get
            Return m_OznakaColor

        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_OznakaColor = Value

            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.OznakaDanasnjegDana() = Value
            Next

        End Set
    End Property

    ''' <summary>
    ''' Colour for listed dates after today, which Obojaj applies first.
    ''' </summary>
    <System.ComponentModel.Description("Boja oznake dana"), _
    System.ComponentModel.Browsable(True), _
    System.ComponentModel.Category("Boje"), _
    System.ComponentModel.AmbientValue(123456)> _
    Public Property OznakaBuducegDana() As System.Drawing.Color
        Get
            Return m_OznakaColor2

        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_OznakaColor2 = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.OznakaBuducegDana() = Value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Colour for listed dates before today.
    ''' </summary>
    <System.ComponentModel.Description("Boja oznake dana"), _
    System.ComponentModel.Browsable(True), _
    System.ComponentModel.Category("Boje"), _
    System.ComponentModel.AmbientValue(123456)> _
   Public Property OznakaProteklogDana() As System.Drawing.Color
        Get
            Return m_OznakaColor3

        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_OznakaColor3 = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.OznakaProteklogDana() = Value
            Next
        End Set
    End Property

    <System.ComponentModel.Description("Početni datum"), _
    System.ComponentModel.Browsable(True), _
    System.ComponentModel.Category("Datum")> _
    Public Property Datum() As Date
        Get
            Return Me.m_Datum
        End Get


        Set(ByVal Value As Date)
            ' Only a change of calendar day counts. A new time on the same day is ignored and
            ' m_Datum keeps its old time. In design mode Kreiranje runs inside the loop, once per
            ' grid.
            If m_Datum.Date <> Value.Date Then
                m_Datum = Value
                Dim ct As UserControl1
                For Each ct In Me.KalendarPanel.Controls
                    ct.Datum() = Value
                    If Me.DesignMode Then Kreiranje(True)
                Next
            End If

        End Set
    End Property


    Public Property SelectDatum() As Date
        Get
            Return Me.m_SelectDatum
        End Get


        Set(ByVal Value As Date)
            ' Always stored and passed to every grid, even when the value is unchanged.
            m_SelectDatum = Value
            Dim ct As UserControl1
            For Each ct In Me.KalendarPanel.Controls
                ct.SelectDatum() = Value
            Next
        End Set
    End Property
    Private Sub UserControl2_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        If Me.DesignMode Then
            Datum = m_Datum
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds all grids with the first row of the bound list as the base date.
    ''' </summary>
    Public Sub PromjenaDataSoourcee()
        Kreiranje(False)
    End Sub

    ''' <summary>
    ''' True from the constructor until the first Paint finishes.
    ''' </summary>
    Private runmod As Boolean
    ''' <summary>
    ''' Runs once, on the first paint at run time. It moves SelectDatum to the current row's date if
    ''' that date is later, makes Datum follow SelectDatum, passes Datum and the fore colours to
    ''' each grid and fills them from the data.
    ''' </summary>
    Private Sub UserControl2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim _bs As BindingSource
        Dim Pom As System.Data.DataRowView
        Dim LLLL As IList
        Dim LLR As Long
        Dim DDD3 As Date
        If runmod Then
            ' With no data source the cast gives Nothing, and _bs is used only inside the bound
            ' branch.
            _bs = CType(DataSourcee, BindingSource)


            If Not Me.DesignMode Then
                If Not IsNothing(DataSourcee) And Not IsNothing(DataMember) Then

                    LLLL = DataSourcee.List
                    Pom = CType(_bs.Current, System.Data.DataRowView)
                    ' An empty list or a current row with no date leaves DDD3 unset, so SelectDatum stays as it is.
                    If Not IsNothing(Pom) AndAlso Not IsDBNull(Pom.Item(DataMember)) Then DDD3 = CType(Pom.Item(DataMember), Date)
                    ' DDD3 stays Nothing (Date.MinValue) when there is no date, so this comparison
                    ' is then false.
                    If SelectDatum < DDD3 Then
                        SelectDatum = DDD3
                    End If
                    ' SelectDatum is still Nothing only when nothing has set it, and then Datum
                    ' keeps the current time.
                    If SelectDatum <> Nothing Then Datum = SelectDatum
                Else
                    ' With SelectDatum never set, the calendars start from Datum, which is now.
                    If SelectDatum <> Nothing Then Datum = SelectDatum

                End If

                Dim ctrl As UserControl1
                For Each ctrl In Me.KalendarPanel.Controls
                    ' Every grid gets the same base date. Kreiranje(False) applies each slot's
                    ' month shift, and it takes the first row's date instead when the list has
                    ' rows.
                    ctrl.Datum = Datum
                    ctrl.BojaSlovaMjeseca = BojaSlovaMjeseca
                    ctrl.BojaSlovaKalendara = BojaSlovaKalendara
                    ctrl.BojaSlova2Kalendara = BojaSlova2Kalendara
                    ctrl.BojaSlovaDana = BojaSlovaDana
                Next

                Kreiranje(False)
            End If

            OdredjivanjeSelektiranogDatuma()
            ' Cleared even in design mode, so later repaints never rebuild the grids.
            runmod = False
        End If
    End Sub

End Class
