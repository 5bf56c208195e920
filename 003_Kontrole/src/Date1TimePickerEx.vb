Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' Date box: a text box with a button that drops a UserControl2 calendar down below it. Datum is
''' the date (Nothing for none) and Value the same date as text, "" for none; DatumChanged fires
''' whenever the date changes, from the text box, the calendar, code or the bound row. With
''' DataSourcee (a BindingSource) and DataMember (a column) set, the box shows that column of the
''' current row and writes every change back to it (DBNull for no date). CitajSamo makes the box
''' read-only; NullVrijednost lets the user empty it.
''' </summary>
<DefaultBindingProperty("Datum"), DefaultEvent("DatumChanged")> _
Public Class Date1TimePickerEx
    Inherits UserControl

    ''' <summary>
    ''' Where the calendar opens: Right aligns it with the right edge of the box, any other value
    ''' with the left edge.
    ''' </summary>
    Public Enum e_gdje As Short
        Right = 15
    End Enum

    Public Event DatumChanged(ByVal sender As Object, ByVal e As EventArgs)

    Private WithEvents txtDatum As New TextBox
    Private WithEvents btnKalendar As New Button
    Private kalendar As UserControl2
    Private padajuci As ToolStripDropDown
    Private m_datum As Date
    Private m_DataSource As Object
    Private m_DataMember As String
    Private citam As Boolean

    Public Property Gdje As e_gdje
    Public Property KojiMj As Integer
    Public Property SelectDatum As Date
    Public Property ToolTip As String
    Public Property NullVrijednost As Boolean
    Public Property BojaSelektiranogDana As Color
    Public Property BojaSlova2Kalendara As Color = Color.Gray
    Public Property BojaSlovaDana As Color = Color.Black
    Public Property BojaSlovaKalendara As Color = Color.Black
    Public Property BojaSlovaMjeseca As Color = Color.Black
    Public Property PozadinaDana As Color
    Public Property PozadinaKalendara As Color
    Public Property PozadinaMjeseca As Color

    Public Sub New()
        txtDatum.Dock = DockStyle.Fill
        btnKalendar.Dock = DockStyle.Right
        btnKalendar.Width = 18
        btnKalendar.Image = My.Resources.Resources.Down
        btnKalendar.TabStop = False
        Me.Controls.Add(txtDatum)
        Me.Controls.Add(btnKalendar)
        Me.Size = New Size(125, 22)
        AddHandler txtDatum.GotFocus, Sub(s, e) Me.OnGotFocus(e)
        AddHandler txtDatum.LostFocus, Sub(s, e) Me.OnLostFocus(e)
        AddHandler txtDatum.Click, Sub(s, e) Me.OnClick(e)
    End Sub

    Public Property Datum() As Date
        Get
            Return m_datum
        End Get
        Set(ByVal Value As Date)
            Dim staro As Date = m_datum
            m_datum = Value.Date
            txtDatum.Text = Me.Value
            If m_datum <> staro Then
                PisiIzvor()
                RaiseEvent DatumChanged(Me, EventArgs.Empty)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The date in the culture's short form, "" for no date. Set, it takes d.M.yyyy with or
    ''' without the closing dot, or any date of the culture; other text means no date.
    ''' </summary>
    Public Property Value() As String
        Get
            If m_datum = Nothing Then Return ""
            Return m_datum.ToShortDateString()
        End Get
        Set(ByVal tekst As String)
            Datum = Procitaj(tekst)
        End Set
    End Property

    Private Shared Function Procitaj(ByVal tekst As String) As Date
        Dim d As Date
        tekst = Trim(tekst)
        If Date.TryParseExact(tekst.TrimEnd("."c), "d.M.yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        If Date.TryParse(tekst, d) Then Return d
        Return Nothing
    End Function

    Public Property CitajSamo() As Boolean
        Get
            Return txtDatum.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            txtDatum.ReadOnly = Value
            btnKalendar.Enabled = Not Value
        End Set
    End Property

    Public Property TextAligment() As HorizontalAlignment
        Get
            Return txtDatum.TextAlign
        End Get
        Set(ByVal Value As HorizontalAlignment)
            txtDatum.TextAlign = Value
        End Set
    End Property

    Public Property PozadinaTextBox() As Color
        Get
            Return txtDatum.BackColor
        End Get
        Set(ByVal Value As Color)
            txtDatum.BackColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Typically a BindingSource; its current row is read again whenever it changes.
    ''' </summary>
    <AttributeProvider(GetType(IListSource))> _
    Public Property DataSourcee() As Object
        Get
            Return m_DataSource
        End Get
        Set(ByVal Value As Object)
            Dim bs As BindingSource = TryCast(m_DataSource, BindingSource)
            If bs IsNot Nothing Then RemoveHandler bs.CurrentItemChanged, AddressOf CitajIzvor
            m_DataSource = Value
            bs = TryCast(Value, BindingSource)
            If bs IsNot Nothing Then AddHandler bs.CurrentItemChanged, AddressOf CitajIzvor
            CitajIzvor(Me, EventArgs.Empty)
        End Set
    End Property

    Public Property DataMember() As String
        Get
            Return m_DataMember
        End Get
        Set(ByVal Value As String)
            m_DataMember = Value
            CitajIzvor(Me, EventArgs.Empty)
        End Set
    End Property

    ''' <summary>
    ''' The DataMember column of the current row, or Nothing while there is none.
    ''' </summary>
    Private Function Polje(ByRef red As Object) As PropertyDescriptor
        Dim bs As BindingSource = TryCast(m_DataSource, BindingSource)
        If bs Is Nothing OrElse String.IsNullOrEmpty(m_DataMember) OrElse bs.Current Is Nothing Then Return Nothing
        red = bs.Current
        Return TypeDescriptor.GetProperties(red).Find(m_DataMember, True)
    End Function

    Private Sub CitajIzvor(ByVal sender As Object, ByVal e As EventArgs)
        Dim red As Object = Nothing
        Dim p As PropertyDescriptor = Polje(red)
        If p Is Nothing Then Return
        Dim v As Object = p.GetValue(red)
        citam = True
        Datum = If(IsDate(v), CDate(v), Nothing)
        citam = False
    End Sub

    Private Sub PisiIzvor()
        Dim red As Object = Nothing
        Dim p As PropertyDescriptor = Polje(red)
        If citam OrElse p Is Nothing Then Return
        p.SetValue(red, If(m_datum = Nothing, DBNull.Value, CObj(m_datum)))
    End Sub

    ''' <summary>
    ''' Text that is no date restores the last date, unless it is empty and NullVrijednost allows
    ''' no date.
    ''' </summary>
    Private Sub Potvrdi()
        Dim d As Date = Procitaj(txtDatum.Text)
        If d = Nothing AndAlso Not (NullVrijednost AndAlso Trim(txtDatum.Text) = "") Then
            txtDatum.Text = Me.Value
        Else
            Datum = d
        End If
    End Sub

    Private Sub txtDatum_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtDatum.Leave
        Potvrdi()
    End Sub

    Private Sub txtDatum_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtDatum.KeyDown
        If e.KeyCode = Keys.Enter Then Potvrdi()
    End Sub

    Private Sub btnKalendar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKalendar.Click
        If padajuci IsNot Nothing Then padajuci.Dispose()
        kalendar = New UserControl2
        kalendar.BojaSelektiranogDana = BojaSelektiranogDana
        kalendar.BojaSlova2Kalendara = BojaSlova2Kalendara
        kalendar.BojaSlovaDana = BojaSlovaDana
        kalendar.BojaSlovaKalendara = BojaSlovaKalendara
        kalendar.BojaSlovaMjeseca = BojaSlovaMjeseca
        kalendar.PozadinaDana = PozadinaDana
        kalendar.PozadinaKalendara = PozadinaKalendara
        kalendar.PozadinaMjeseca = PozadinaMjeseca
        kalendar.SelectDatum = If(m_datum = Nothing, Now.Date, m_datum)
        ' UserControl2's own click handler runs first and sets SelectDatum for a day of the month.
        For Each uc As UserControl1 In kalendar.KalendarPanel.Controls
            For Each lbl As Label In uc.TableLayoutPanel1.Controls
                AddHandler lbl.Click, AddressOf Dan_Click
            Next
        Next
        Dim host As New ToolStripControlHost(kalendar)
        host.Margin = Padding.Empty
        host.Padding = Padding.Empty
        padajuci = New ToolStripDropDown
        padajuci.Padding = Padding.Empty
        padajuci.Items.Add(host)
        padajuci.Show(Me, New Point(If(Gdje = e_gdje.Right, Me.Width - kalendar.Width, 0), Me.Height))
    End Sub

    Private Sub Dan_Click(ByVal sender As Object, ByVal e As EventArgs)
        Datum = kalendar.SelectDatum
        padajuci.Close()
    End Sub

End Class
