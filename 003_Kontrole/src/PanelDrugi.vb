''' <summary>
''' Panel drawn as a rounded, coloured plate with an optional caption (Title), like ButtonFilter:
''' ColorBase and ColorBaseStroke while ShowBase shows the base, the CheckBase colours while
''' Checked. GroupPos Top rounds only the upper corners. The enums carry each name the designers
''' use.
''' </summary>
Public Class PanelDrugi
    Inherits Panel

    Public Enum e_arrow
        None
        ''' <summary>
        ''' Nema is declared equal to None, so both names hold 0 and pick the same setting.
        ''' </summary>
        Nema = None
    End Enum

    Public Enum e_groupPos
        None
        Top
    End Enum

    Public Enum e_imagelocation
        Left
        Top
        TopLeft
        Desno
    End Enum

    Public Enum e_showbase
        Yes
        No
        ''' <summary>
        ''' None and Nikad are both aliases of No. OnPaint draws the base only for Yes, so each of
        ''' these three names hides it.
        ''' </summary>
        None = No
        Nikad = No
    End Enum

    Public Enum e_splitbutton
        No
        Regular
        Nema_dugme = No
    End Enum

    Private m_checked As Boolean
    Private m_title As String = ""

    Public Property Arrow As e_arrow
    Public Property GroupPos As e_groupPos
    Public Property ImageLocation As e_imagelocation
    ''' <summary>
    ''' The default is Yes, so a new panel draws its base plate.
    ''' </summary>
    Public Property ShowBase As e_showbase = e_showbase.Yes
    Public Property SplitButton As e_splitbutton
    Public Property CheckButton As Boolean
    Public Property IsPressed As Boolean
    Public Property KeepPress As Boolean
    Public Property ColorBase As Color = SystemColors.ActiveCaption
    Public Property ColorBaseStroke As Color = SystemColors.ControlDark
    Public Property ColorOn As Color = SystemColors.ControlLight
    Public Property ColorOnStroke As Color = SystemColors.ControlDark
    Public Property ColorPress As Color = SystemColors.ControlDark
    Public Property ColorPressStroke As Color = SystemColors.ControlDarkDark
    Public Property ColorCheckBase As Color = SystemColors.GradientActiveCaption
    Public Property ColorCheckBaseStroke As Color = SystemColors.ControlDarkDark
    Public Property ColorCheckOn As Color = SystemColors.GradientActiveCaption
    Public Property ColorCheckOnStroke As Color = SystemColors.ControlDarkDark
    Public Property FadingSpeed As Integer = 35
    Public Property ImageOffset As Integer
    Public Property Radius As Integer = 6
    Public Property SplitDistance As Integer
    Public Property MaxImageSize As Point
    Public Property MenuPos As Point

    Public Sub New()
        ' Letting BackColor be transparent lets the parent show through outside the rounded
        ' corners.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        ' ResizeRedraw repaints the whole panel on every resize, so the plate is redrawn to the
        ' new size. Double buffering keeps the repaint from flickering.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property Checked() As Boolean
        Get
            Return m_checked
        End Get
        Set(ByVal Value As Boolean)
            m_checked = Value
            ' Invalidating makes the next paint switch between the check colours and the base
            ' colours.
            Me.Invalidate()
        End Set
    End Property

    Public Property Title() As String
        Get
            Return m_title
        End Get
        Set(ByVal Value As String)
            m_title = Value
            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' With GroupPos None, all four corners are rounded. With Top, the bottom corners get
        ' 1-pixel arcs and draw square.
        Dim kutovi As CornerCurveMode = If(GroupPos = e_groupPos.Top, CornerCurveMode.TopLeft Or CornerCurveMode.TopRight, CornerCurveMode.All)
        ' Checked takes precedence over ShowBase, so a checked panel draws its check colours even
        ' when ShowBase is No.
        If m_checked Then
            ' Oboji fills a vertical gradient from a lighter shade of the colour down to the
            ' colour itself. It draws nothing when the client area is under 2 pixels in either
            ' direction.
            Zaobljeno.Oboji(e.Graphics, Me.ClientRectangle, Radius, kutovi, ColorCheckBase, ColorCheckBaseStroke)
        ElseIf ShowBase = e_showbase.Yes Then
            Zaobljeno.Oboji(e.Graphics, Me.ClientRectangle, Radius, kutovi, ColorBase, ColorBaseStroke)
        End If
        ' An empty or Nothing title draws no caption.
        If Not String.IsNullOrEmpty(m_title) Then
            TextRenderer.DrawText(e.Graphics, m_title, Me.Font, New Point(Me.Padding.Left + 6, Me.Padding.Top + 6), Me.ForeColor)
        End If
        ' The base call comes after the plate and caption, so Paint handlers draw over them.
        MyBase.OnPaint(e)
    End Sub

End Class
