''' <summary>
''' One month of UserControl2's calendar, 249 x 169: the month title (MjesecLabel), a row of seven
''' weekday labels (TableLayoutPanel2) and six weeks of 42 day labels (TableLayoutPanel1).
''' UserControl2 fills, colours and selects the cells. Both grids are indexed from the end, as
''' UserControl2 reads them: control 41 is the first day cell and control 6 the Monday column.
''' </summary>
Public Class UserControl1
    Inherits UserControl

    Friend WithEvents MjesecLabel As New Label
    Friend WithEvents TableLayoutPanel1 As New TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As New TableLayoutPanel

    Private m_PozadinaMjeseca As Color
    Private m_PozadinaDana As Color
    Private m_PozadinaKalendara As Color
    Private m_BojaSlovaMjeseca As Color
    Private m_BojaSlovaDana As Color

    Public Property BojaSelektiranogDana As Color
    Public Property BojaSlovaKalendara As Color
    Public Property BojaSlova2Kalendara As Color
    Public Property OznakaDanasnjegDana As Color
    Public Property OznakaBuducegDana As Color
    Public Property OznakaProteklogDana As Color
    Public Property Datum As Date
    Public Property SelectDatum As Date
    Public Property DataSourcee As Object
    Public Property DataMember As String
    ''' <summary>Which calendar of UserControl2 this is (0 to 5), not a count.</summary>
    Public Property BrojMjeseci As Integer
    ''' <summary>Index of the selected day cell.</summary>
    Public Property Gdje As Integer
    ''' <summary>BrojMjeseci of the calendar that holds the selection.</summary>
    Public Property KojiMj As Integer

    Public Sub New()
        Me.SuspendLayout()
        MjesecLabel.Dock = DockStyle.Top
        MjesecLabel.Height = 22
        MjesecLabel.TextAlign = ContentAlignment.MiddleCenter
        Mreza(TableLayoutPanel2, 1)
        TableLayoutPanel2.Dock = DockStyle.Top
        TableLayoutPanel2.Height = 19
        Mreza(TableLayoutPanel1, 6)
        TableLayoutPanel1.Dock = DockStyle.Fill
        Me.Controls.Add(TableLayoutPanel1)
        Me.Controls.Add(TableLayoutPanel2)
        Me.Controls.Add(MjesecLabel)
        Me.Size = New Size(249, 169)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Control n goes to cell (last - n), so the last control added sits in the first cell.
    ''' </summary>
    Private Shared Sub Mreza(ByVal t As TableLayoutPanel, ByVal redova As Integer)
        Dim zadnja As Integer = 7 * redova - 1
        t.ColumnCount = 7
        t.RowCount = redova
        For k As Integer = 0 To 6
            t.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0! / 7))
        Next
        For k As Integer = 1 To redova
            t.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0! / redova))
        Next
        For n As Integer = 0 To zadnja
            Dim lbl As New Label
            lbl.Dock = DockStyle.Fill
            lbl.Margin = New Padding(0)
            lbl.TextAlign = ContentAlignment.MiddleCenter
            t.Controls.Add(lbl, (zadnja - n) Mod 7, (zadnja - n) \ 7)
        Next
    End Sub

    Public Property PozadinaMjeseca() As Color
        Get
            Return m_PozadinaMjeseca
        End Get
        Set(ByVal Value As Color)
            m_PozadinaMjeseca = Value
            MjesecLabel.BackColor = Value
        End Set
    End Property

    Public Property PozadinaDana() As Color
        Get
            Return m_PozadinaDana
        End Get
        Set(ByVal Value As Color)
            m_PozadinaDana = Value
            TableLayoutPanel2.BackColor = Value
        End Set
    End Property

    Public Property PozadinaKalendara() As Color
        Get
            Return m_PozadinaKalendara
        End Get
        Set(ByVal Value As Color)
            m_PozadinaKalendara = Value
            TableLayoutPanel1.BackColor = Value
        End Set
    End Property

    Public Property BojaSlovaMjeseca() As Color
        Get
            Return m_BojaSlovaMjeseca
        End Get
        Set(ByVal Value As Color)
            m_BojaSlovaMjeseca = Value
            MjesecLabel.ForeColor = Value
        End Set
    End Property

    Public Property BojaSlovaDana() As Color
        Get
            Return m_BojaSlovaDana
        End Get
        Set(ByVal Value As Color)
            m_BojaSlovaDana = Value
            TableLayoutPanel2.ForeColor = Value
        End Set
    End Property

End Class
