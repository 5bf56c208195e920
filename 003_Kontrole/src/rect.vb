''' <summary>
''' Draws an etched group frame in which each edge is a dark line paired with a light line one pixel
''' away, and the inside is filled with BojaKvadrata. The top edge sits at y 12–13 and is broken by
''' a gap sized to Label1, which shows the caption. The color setters call Invalidate, so OnPaint
''' builds new pens and a brush from the fields on the next repaint. The tekst setter writes
''' straight to Label1, and the label's Paint handler reapplies the stored caption.
''' </summary>
Public Class rect

    Private m_tekst As String = "Okvir"

    Public Property tekst() As String
        Get
            Return Me.m_tekst
        End Get
        Set(ByVal Value As String)
            Me.m_tekst = Value
            ' Updates the visible caption at once instead of waiting for the label to repaint.
            Label1.Text = Value
        End Set
    End Property

    Dim m_boja As Color
    Public Property BojaKvadrata() As Color
        Get
            Return m_boja
        End Get
        Set(ByVal Value As Color)
            m_boja = Value
            ' Forces a repaint so OnPaint rebuilds the brush from the new color.
            Invalidate()
        End Set
    End Property


    Dim m_bojaTamna As Color = System.Drawing.Color.DarkGray
    Public Property BojaTamna() As Color
        Get
            Return m_bojaTamna
        End Get
        Set(ByVal Value As Color)
            m_bojaTamna = Value
            Invalidate()
        End Set
    End Property

    Dim m_bojaSvjetla As Color = System.Drawing.Color.White
    Public Property BojaSvjetla() As Color
        Get
            Return m_bojaSvjetla
        End Get
        Set(ByVal Value As Color)
            m_bojaSvjetla = Value
            Invalidate()
        End Set
    End Property

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
    End Sub

    ''' <summary>
    ''' Runs on every label repaint, so any text assigned to Label1 directly is replaced by m_tekst.
    ''' </summary>
    Private Sub Label1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Label1.Paint
        ' maintain text for label
        Label1.Text = m_tekst
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

    End Sub
    Private Sub rect_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim penLight As New Pen(m_bojaSvjetla, 1)
        Dim penDark As New Pen(m_bojaTamna, 1)
        ' Both stay 0, so every offset built from them below adds nothing.
        Dim left, right As Integer
        left = 0
        right = 0
        Dim m_brush As Brush = New SolidBrush(m_boja)
        ' The top dark line begins after the caption gap; with Label1.Width 40 it runs from x 46
        ' to Width-2.
        e.Graphics.DrawLine(penDark, 4 + Label1.Width + 2, 12, Width - 2, 12)
        e.Graphics.DrawLine(penDark, 0, 12, 4, 12)
        e.Graphics.DrawLine(penDark, 0, 12, 0, Height - 1)

        e.Graphics.DrawLine(penDark, 0, 13, 4, 13)
        e.Graphics.DrawLine(penLight, 4 + left + Label1.Width + 2, 13 + right, Width - 1, 13 + right)
        e.Graphics.DrawLine(penLight, 1, 13, 4, 13)
        e.Graphics.DrawLine(penLight, 1 + left, 13 + right, 1 + left, Height - 1)
        e.Graphics.DrawLine(penDark, Width - 2 - left, 13 + right, Width - 2 - left, Height - 2 - right)
        e.Graphics.DrawLine(penDark, 1 + left, Height - 2 - left, Width - 2 - right, Height - 2 - right)
        e.Graphics.DrawLine(penLight, Width - 1, 12, Width - 1, Height - 1)
        e.Graphics.DrawLine(penLight, 0, Height - 1, Width - 1, Height - 1)

        ' Fills the area inside the border lines; a 100x50 control gets a 95x34 rectangle at
        ' (2,14), which stops before the inner dark lines at x 98 and y 48.
        e.Graphics.FillRectangle(m_brush, New Rectangle(2 + left, 14 + right, Width - 5 - left, Height - 16 - right))

        e.Graphics.DrawLine(Pens.Transparent, 4, 12, Label1.Width + 2, 12)
        e.Graphics.DrawLine(Pens.Transparent, 4, 13, Label1.Width + 2, 13)
        MyBase.OnPaint(e)
    End Sub

End Class
