''' <summary>
''' TabControl whose headers are drawn as rounded plates: colorSelected with colorSelectedOkvir
''' for the open tab, colorHoover under the pointer, colorDeselected with colorDeselectedOkvir
''' for the rest, the caption in HeaderFont and HeaderForeColor at HeaderAlignment. The headers are
''' drawn only with DrawMode OwnerDrawFixed, as the designers set it. The enums carry each name
''' the designers use.
''' </summary>
Public Class TabExt
    Inherits TabControl

    Public Enum e_arrow
        None
    End Enum

    Public Enum e_groupPos
        None
        Left
    End Enum

    Public Enum e_imagelocation
        None
        MiddleLeft
    End Enum

    Public Enum e_showbase
        None
        ''' <summary>
        ''' No is declared equal to None, so both names are 0.
        ''' </summary>
        No = None
    End Enum

    Public Enum e_splitbutton
        None
    End Enum

    ''' <summary>
    ''' Holds the index of the tab header under the pointer, or -1 when there is none. OnMouseMove
    ''' and OnMouseLeave write it, and OnDrawItem reads it to pick the hover colour.
    ''' </summary>
    Private m_iznad As Integer = -1

    Public Property Arrow As e_arrow
    Public Property GroupPos As e_groupPos
    Public Property ImageLocation As e_imagelocation
    Public Property ShowBase As e_showbase
    Public Property SplitButton As e_splitbutton
    Public Property CheckButton As Boolean
    Public Property Checked As Boolean
    Public Property IsPressed As Boolean
    Public Property KeepPress As Boolean
    Public Property FadingSpeed As Integer = 35
    Public Property Image As Image
    Public Property ImageOffset As Integer
    Public Property Radius As Integer = 6
    Public Property SplitDistance As Integer
    Public Property MaxImageSize As Point
    Public Property MenuPos As Point
    Public Property Title As String = ""
    Public Property colorSelected As Color = SystemColors.ActiveCaption
    Public Property colorSelectedOkvir As Color = SystemColors.ControlDark
    Public Property colorDeselected As Color = SystemColors.Control
    Public Property colorDeselectedOkvir As Color = SystemColors.ControlDark
    Public Property colorHoover As Color = SystemColors.ControlLight
    Public Property HeaderAlignment As ContentAlignment = ContentAlignment.MiddleCenter
    Public Property HeaderBackColor As Color = SystemColors.Control
    Public Property HeaderSelectedBackColor As Color = SystemColors.ControlLight
    Public Property HeaderForeColor As Color = SystemColors.ControlText
    Public Property HeaderFont As Font
    Public Property HeaderHeight As Integer
    Public Property HeaderWidth As Integer

    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        ' This guard keeps GetTabRect and TabPages from being indexed outside the page list.
        If e.Index < 0 OrElse e.Index >= Me.TabPages.Count Then Return
        Dim r As Rectangle = Me.GetTabRect(e.Index)
        Dim boja As Color = colorDeselected
        Dim obrub As Color = colorDeselectedOkvir
        ' The selected tab takes precedence over hover, so hovering the open tab keeps
        ' colorSelected.
        If e.Index = Me.SelectedIndex Then
            boja = colorSelected
            obrub = colorSelectedOkvir
        ElseIf e.Index = m_iznad Then
            ' Hover changes only the fill, and the border stays colorDeselectedOkvir.
            boja = colorHoover
        End If
        ' Top alignment rounds the upper corners. The cases below round the corners on the side
        ' facing away from the pages, for example the bottom corners for Bottom.
        Dim kutovi As CornerCurveMode = CornerCurveMode.TopLeft Or CornerCurveMode.TopRight
        Select Case Me.Alignment
            Case TabAlignment.Bottom : kutovi = CornerCurveMode.BottomLeft Or CornerCurveMode.BottomRight
            Case TabAlignment.Left : kutovi = CornerCurveMode.TopLeft Or CornerCurveMode.BottomLeft
            Case TabAlignment.Right : kutovi = CornerCurveMode.TopRight Or CornerCurveMode.BottomRight
        End Select
        Zaobljeno.Oboji(e.Graphics, r, Radius, kutovi, boja, obrub)
        ' Shrinking 3 pixels from each side keeps the caption off the border. For example, an
        ' 80-pixel header leaves 74 pixels for text.
        r.Inflate(-3, 0)
        ' HeaderFont Nothing falls back to the control's Font. Poravnanje turns MiddleCenter into
        ' HorizontalCenter plus VerticalCenter, with word breaking and an end ellipsis.
        TextRenderer.DrawText(e.Graphics, Me.TabPages(e.Index).Text, If(HeaderFont, Me.Font), r, HeaderForeColor, Zaobljeno.Poravnanje(HeaderAlignment))
        MyBase.OnDrawItem(e)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        Dim i As Integer = -1
        For k As Integer = 0 To Me.TabCount - 1
            If Me.GetTabRect(k).Contains(e.Location) Then i = k
        Next
        ' The control repaints only when the hovered tab changes, not on every pointer move within
        ' one tab.
        If i <> m_iznad Then
            m_iznad = i
            Me.Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        ' Clearing the hover index on leave keeps a tab from staying highlighted after the pointer
        ' exits.
        m_iznad = -1
        Me.Invalidate()
    End Sub

End Class
