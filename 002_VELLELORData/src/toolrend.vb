' Renderer that paints buttons, the strip, the content panel and the ToolStrip panel with the same
' vertical Magenta-to-Tomato gradient; each override creates its own brush and disposes it after
' one fill.
Imports System.Drawing.Drawing2D



Public Class toolrend
Inherits ToolStripProfessionalRenderer
    ''' <summary>
    ''' The gradient rectangle starts at Point.Empty and has the item's own size, so the fill covers
    ''' exactly the item area.
    ''' </summary>
    Protected Overrides Sub OnRenderButtonBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)

        ' ---------------[ gradijentno ispunjavanje pozadine gumba ]----------------

        Dim o As New LinearGradientBrush(New Rectangle(Point.Empty, e.Item.Size), Color.Magenta, Color.Tomato, LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(o, New Rectangle(Point.Empty, e.Item.Size))
        o.Dispose()
    End Sub
    ''' <summary>
    ''' The base background is drawn first and then fully covered by the gradient across the client
    ''' rectangle.
    ''' </summary>
    Protected Overrides Sub OnRenderToolStripBackground(ByVal e As System.Windows.Forms.ToolStripRenderEventArgs)
        MyBase.OnRenderToolStripBackground(e)


        Dim o As New LinearGradientBrush(e.ToolStrip.ClientRectangle, Color.Magenta, Color.Tomato, LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(o, e.ToolStrip.ClientRectangle)
        o.Dispose()

    End Sub

    Protected Overrides Sub OnRenderToolStripContentPanelBackground(ByVal e As System.Windows.Forms.ToolStripContentPanelRenderEventArgs)

        Dim o As New LinearGradientBrush(e.ToolStripContentPanel.ClientRectangle, Color.Magenta, Color.Tomato, LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(o, e.ToolStripContentPanel.ClientRectangle)
        o.Dispose()

    End Sub
    ''' <summary>
    ''' As with the strip, the default panel background is painted and then overdrawn by the
    ''' gradient.
    ''' </summary>
    Protected Overrides Sub OnRenderToolStripPanelBackground(ByVal e As System.Windows.Forms.ToolStripPanelRenderEventArgs)
        MyBase.OnRenderToolStripPanelBackground(e)

        Dim o As New LinearGradientBrush(e.ToolStripPanel.ClientRectangle, Color.Magenta, Color.Tomato, LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(o, e.ToolStripPanel.ClientRectangle)
        o.Dispose()

    End Sub

End Class
