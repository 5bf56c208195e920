' Stand-in for GradientControls.ColorTrackBar: a slider drawn as a horizontal bar (every designer lays
' it so) with a tracker that the user drags (or clicks to) between Minimum and Maximum; the code reads
' and writes Value. The designers of 001_vellelor spell the same setting of each enumeration
' differently, so each spelling is here, with the value the designers give it.

Public Enum Orientations
    Horizontal = 1
End Enum

Public Enum CornerStyles
    Square = 1
    Rounded = 1
    Round = 1
    Straight = 1
    Flat = 1
End Enum

''' <summary>The end of the bar where the maximum lies: 1 puts it at the right (or the top).</summary>
Public Enum Poles
    Right = 1
    LeftSide = 1
    Area1 = 1
    Left = 1
    High = 1
    First = 1
    Second = 1
End Enum

Public Class ColorTrackBar
    Inherits Control

    Private m_Value, m_Minimum As Integer
    Private m_Maximum As Integer = 100

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
    End Sub

    Public Property BarBorderColor As Color = Color.Black
    Public Property BarColor As Color = Color.White
    Public Property TrackerBorderColor As Color = Color.Black
    Public Property TrackerColor As Color = Color.Red
    Public Property TrackerSize As Integer = 15
    Public Property BarOrientation As Orientations = Orientations.Horizontal
    Public Property ControlCornerStyle As CornerStyles = CornerStyles.Rounded
    Public Property MaximumValueSide As Poles = Poles.Right

    Public Property Minimum As Integer
        Get
            Return m_Minimum
        End Get
        Set(ByVal value As Integer)
            m_Minimum = value
            Me.Value = m_Value
        End Set
    End Property

    Public Property Maximum As Integer
        Get
            Return m_Maximum
        End Get
        Set(ByVal value As Integer)
            m_Maximum = value
            Me.Value = m_Value
        End Set
    End Property

    ''' <summary>The position, kept between Minimum and Maximum.</summary>
    Public Property Value As Integer
        Get
            Return m_Value
        End Get
        Set(ByVal value As Integer)
            m_Value = Math.Max(m_Minimum, Math.Min(m_Maximum, value))
            Invalidate()
        End Set
    End Property

    ' The length along the bar that the tracker's centre can travel.
    Private ReadOnly Property Travel As Integer
        Get
            Return Math.Max(1, Width - TrackerSize)
        End Get
    End Property

    Private Function TrackerRect() As Rectangle
        Dim span As Integer = Math.Max(1, m_Maximum - m_Minimum)
        Dim pos As Integer = CInt((m_Value - m_Minimum) * CLng(Travel) \ span)
        Return New Rectangle(pos, 0, TrackerSize, Height - 1)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim bar As New Rectangle(0, 0, Width - 1, Height - 1)
        Using b As New SolidBrush(If(Enabled, BarColor, SystemColors.Control)), p As New Pen(BarBorderColor)
            e.Graphics.FillRectangle(b, bar)
            e.Graphics.DrawRectangle(p, bar)
        End Using
        Dim t As Rectangle = TrackerRect()
        Using b As New SolidBrush(TrackerColor), p As New Pen(TrackerBorderColor)
            e.Graphics.FillRectangle(b, t)
            e.Graphics.DrawRectangle(p, t)
        End Using
    End Sub

    Private Sub MoveTo(ByVal pt As Point)
        Dim along As Integer = pt.X - TrackerSize \ 2
        Value = m_Minimum + CInt(Math.Round(along * (m_Maximum - m_Minimum) / CDbl(Travel)))
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If e.Button = MouseButtons.Left Then MoveTo(e.Location)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If e.Button = MouseButtons.Left Then MoveTo(e.Location)
    End Sub
End Class
