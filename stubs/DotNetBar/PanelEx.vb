' Stand-in for DevComponents.DotNetBar: ColorEx, ItemStyle and PanelEx, a panel painted from its
' Style (gradient, border, text) that switches to StyleMouseOver and StyleMouseDown under the mouse,
' so the forms use it as a flat button; TabControlPanel and NavigationPanePanel build on it.
Imports System.Drawing.Drawing2D

''' <summary>A colour given directly (Color) or by its part of the colour scheme.</summary>
Public Class ColorEx
    Public Property Color As Color = Color.Empty
    Public Property ColorSchemePart As eColorSchemePart = eColorSchemePart.None

    Public ReadOnly Property IsEmpty As Boolean
        Get
            Return Color.IsEmpty AndAlso ColorSchemePart = eColorSchemePart.None
        End Get
    End Property

    ''' <summary>The colour to paint with; fallback when neither is set.</summary>
    Public Function Resolve(ByVal fallback As Color) As Color
        If Not Color.IsEmpty Then Return Color
        ' Scheme parts map to the fixed colours below, and any part not listed (the text parts
        ' among them) gives ControlText, unlike DotNetBar, which reads scheme colours from the
        ' control's colour scheme.
        Select Case ColorSchemePart
            Case eColorSchemePart.None : Return fallback
            Case eColorSchemePart.BarBackground : Return Color.FromArgb(221, 236, 254)
            Case eColorSchemePart.BarBackground2 : Return Color.FromArgb(129, 169, 226)
            Case eColorSchemePart.PanelBackground : Return Color.FromArgb(227, 239, 255)
            Case eColorSchemePart.PanelBackground2 : Return Color.FromArgb(123, 164, 224)
            Case eColorSchemePart.ItemHotBackground, eColorSchemePart.ItemCheckedBackground : Return Color.FromArgb(255, 244, 204)
            Case eColorSchemePart.ItemHotBackground2, eColorSchemePart.ItemCheckedBackground2 : Return Color.FromArgb(255, 208, 145)
            Case eColorSchemePart.ItemPressedBackground : Return Color.FromArgb(254, 145, 78)
            Case eColorSchemePart.ItemPressedBackground2 : Return Color.FromArgb(255, 211, 142)
            Case eColorSchemePart.ItemHotBorder, eColorSchemePart.ItemPressedBorder, eColorSchemePart.ItemPressedBorderBorder,
                 eColorSchemePart.ItemCheckedBorderBorder : Return Color.FromArgb(0, 0, 128)
            Case eColorSchemePart.PanelBorder : Return Color.FromArgb(59, 97, 156)
            Case Else : Return SystemColors.ControlText
        End Select
    End Function
End Class

''' <summary>The look of a panel: two-colour gradient, border, text colour and alignment.</summary>
Public Class ItemStyle
    Public ReadOnly Property BackColor1 As New ColorEx
    Public ReadOnly Property BackColor2 As New ColorEx
    Public ReadOnly Property BorderColor As New ColorEx
    Public ReadOnly Property ForeColor As New ColorEx
    Public Property Alignment As StringAlignment = StringAlignment.Near
    Public Property GradientAngle As Integer = 90
    Public Property Border As eBorderType = eBorderType.None
    Public Property BorderSide As eBorderSide = eBorderSide.All
    ''' <summary>
    ''' Stored but never read: this stub paints no background image, unlike DotNetBar's panel, which
    ''' places one according to this setting.
    ''' </summary>
    Public Property BackgroundImagePosition As eBackgroundImagePosition
    Public Property MarginLeft As Integer

    ''' <summary>True while no colour is set: such a mouse style leaves the normal look.</summary>
    Public ReadOnly Property IsEmpty As Boolean
        Get
            Return BackColor1.IsEmpty AndAlso BackColor2.IsEmpty AndAlso ForeColor.IsEmpty AndAlso BorderColor.IsEmpty
        End Get
    End Property
End Class

Public Class PanelEx
    Inherits Panel

    Public ReadOnly Property Style As New ItemStyle
    Public ReadOnly Property StyleMouseOver As New ItemStyle
    Public ReadOnly Property StyleMouseDown As New ItemStyle
    Private m_Hot, m_Pressed As Boolean

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
    End Sub

    <Browsable(True)> Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
            Invalidate()
        End Set
    End Property

    ''' <summary>The style in force: pressed, then hot, then normal (an unset mouse style is skipped).</summary>
    Public ReadOnly Property CurrentStyle As ItemStyle
        Get
            If m_Pressed AndAlso Not StyleMouseDown.IsEmpty Then Return StyleMouseDown
            If (m_Hot OrElse m_Pressed) AndAlso Not StyleMouseOver.IsEmpty Then Return StyleMouseOver
            Return Style
        End Get
    End Property

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        Dim st As ItemStyle = CurrentStyle
        Dim r As Rectangle = ClientRectangle
        If r.Width <= 0 OrElse r.Height <= 0 Then Return
        Dim c1 As Color = st.BackColor1.Resolve(Style.BackColor1.Resolve(BackColor))
        Dim c2 As Color = st.BackColor2.Resolve(Style.BackColor2.Resolve(c1))
        Using b As New LinearGradientBrush(r, c1, c2, st.GradientAngle)
            e.Graphics.FillRectangle(b, r)
        End Using
        If st.Border <> eBorderType.None OrElse Style.Border <> eBorderType.None Then
            Dim side As eBorderSide = Style.BorderSide
            Using p As New Pen(st.BorderColor.Resolve(Style.BorderColor.Resolve(SystemColors.ControlDark)))
                If (side And eBorderSide.Left) <> 0 Then e.Graphics.DrawLine(p, 0, 0, 0, r.Bottom - 1)
                If (side And eBorderSide.Right) <> 0 Then e.Graphics.DrawLine(p, r.Right - 1, 0, r.Right - 1, r.Bottom - 1)
                If (side And eBorderSide.Top) <> 0 Then e.Graphics.DrawLine(p, 0, 0, r.Right - 1, 0)
                If (side And eBorderSide.Bottom) <> 0 Then e.Graphics.DrawLine(p, 0, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
            End Using
        End If
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If String.IsNullOrEmpty(Text) Then Return
        Dim st As ItemStyle = CurrentStyle
        Dim r As New RectangleF(Style.MarginLeft + 2, 0, Math.Max(0, Width - Style.MarginLeft - 4), Height)
        Using f As New StringFormat With {.Alignment = st.Alignment, .LineAlignment = StringAlignment.Center}
            Using b As New SolidBrush(If(Enabled, st.ForeColor.Resolve(Style.ForeColor.Resolve(ForeColor)), SystemColors.GrayText))
                e.Graphics.DrawString(Text, Font, b, r, f)
            End Using
        End Using
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        m_Hot = True : Invalidate()
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        m_Hot = False : m_Pressed = False : Invalidate()
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        m_Pressed = e.Button = MouseButtons.Left : Invalidate()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        m_Pressed = False : Invalidate()
        MyBase.OnMouseUp(e)
    End Sub
End Class

''' <summary>The page of a TabControl that its TabItem shows.</summary>
Public Class TabControlPanel
    Inherits PanelEx
    Public Property TabItem As TabItem
    Public Property UseCustomStyle As Boolean
End Class

''' <summary>The page of a NavigationPane that its ParentItem (a ButtonItem) shows.</summary>
Public Class NavigationPanePanel
    Inherits PanelEx
    Public Property ParentItem As BaseItem
End Class
