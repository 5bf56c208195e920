Imports System.Drawing.Drawing2D

''' <summary>
''' Drawing that ButtonFilter, PanelDrugi and TabExt share: a rectangle whose chosen corners are
''' rounded, filled lighter at the top and outlined, and the text flags for a ContentAlignment.
''' </summary>
Friend Module Zaobljeno

    ''' <summary>
    ''' A corner left out of kutovi gets a 1-pixel arc, which draws square, as in BorderGroup.
    ''' </summary>
    Friend Function Put(ByVal r As Rectangle, ByVal radius As Integer, ByVal kutovi As CornerCurveMode) As GraphicsPath
        Dim d As Integer = Math.Max(1, Math.Min(radius * 2, Math.Min(r.Width, r.Height)))
        Dim tl As Integer = If((kutovi And CornerCurveMode.TopLeft) <> 0, d, 1)
        Dim tr As Integer = If((kutovi And CornerCurveMode.TopRight) <> 0, d, 1)
        Dim br As Integer = If((kutovi And CornerCurveMode.BottomRight) <> 0, d, 1)
        Dim bl As Integer = If((kutovi And CornerCurveMode.BottomLeft) <> 0, d, 1)
        Dim p As New GraphicsPath
        p.AddArc(r.X, r.Y, tl, tl, 180, 90)
        p.AddArc(r.Right - tr, r.Y, tr, tr, 270, 90)
        p.AddArc(r.Right - br, r.Bottom - br, br, br, 0, 90)
        p.AddArc(r.X, r.Bottom - bl, bl, bl, 90, 90)
        p.CloseFigure()
        Return p
    End Function

    Friend Sub Oboji(ByVal g As Graphics, ByVal r As Rectangle, ByVal radius As Integer, ByVal kutovi As CornerCurveMode, ByVal boja As Color, ByVal obrub As Color)
        r.Width -= 1
        r.Height -= 1
        If r.Width < 1 OrElse r.Height < 1 Then Return
        g.SmoothingMode = SmoothingMode.AntiAlias
        Using p As GraphicsPath = Put(r, radius, kutovi)
            Using b As New LinearGradientBrush(r, ControlPaint.Light(boja), boja, Drawing2D.LinearGradientMode.Vertical)
                g.FillPath(b, p)
            End Using
            Using o As New Pen(obrub)
                g.DrawPath(o, p)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' ContentAlignment keeps its rows in the bit groups &amp;H7, &amp;H70 and &amp;H700 and its columns
    ''' in &amp;H111, &amp;H222 and &amp;H444.
    ''' </summary>
    Friend Function Poravnanje(ByVal a As ContentAlignment) As TextFormatFlags
        Dim f As TextFormatFlags = TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
        If (a And &H444) <> 0 Then
            f = f Or TextFormatFlags.Right
        ElseIf (a And &H222) <> 0 Then
            f = f Or TextFormatFlags.HorizontalCenter
        End If
        If (a And &H700) <> 0 Then
            f = f Or TextFormatFlags.Bottom
        ElseIf (a And &H70) <> 0 Then
            f = f Or TextFormatFlags.VerticalCenter
        End If
        Return f
    End Function

End Module
