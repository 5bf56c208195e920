<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalendarPicker
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CalendarPicker = New System.Windows.Forms.MonthCalendar
        Me.but_Cancel = New DevComponents.DotNetBar.PanelEx
        Me.but_Clear = New DevComponents.DotNetBar.PanelEx
        Me.SuspendLayout()
        '
        'CalendarPicker
        '
        Me.CalendarPicker.Location = New System.Drawing.Point(2, 2)
        Me.CalendarPicker.Name = "CalendarPicker"
        Me.CalendarPicker.TabIndex = 0
        '
        'but_Cancel
        '
        Me.but_Cancel.Location = New System.Drawing.Point(116, 165)
        Me.but_Cancel.Name = "but_Cancel"
        Me.but_Cancel.Size = New System.Drawing.Size(113, 26)
        Me.but_Cancel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Cancel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.but_Cancel.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.but_Cancel.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_Cancel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_Cancel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.but_Cancel.Style.GradientAngle = 90
        Me.but_Cancel.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Cancel.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_Cancel.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_Cancel.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_Cancel.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_Cancel.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Cancel.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_Cancel.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_Cancel.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_Cancel.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_Cancel.TabIndex = 1
        Me.but_Cancel.Text = "Cancel"
        '
        'but_Clear
        '
        Me.but_Clear.Location = New System.Drawing.Point(2, 165)
        Me.but_Clear.Name = "but_Clear"
        Me.but_Clear.Size = New System.Drawing.Size(113, 26)
        Me.but_Clear.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Clear.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.but_Clear.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.but_Clear.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_Clear.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_Clear.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.but_Clear.Style.GradientAngle = 90
        Me.but_Clear.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Clear.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_Clear.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_Clear.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_Clear.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_Clear.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Clear.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_Clear.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_Clear.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_Clear.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_Clear.TabIndex = 2
        Me.but_Clear.Text = "Clear"
        '
        'frmCalendarPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(231, 194)
        Me.Controls.Add(Me.but_Clear)
        Me.Controls.Add(Me.but_Cancel)
        Me.Controls.Add(Me.CalendarPicker)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmCalendarPicker"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmCalendarPicker"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CalendarPicker As System.Windows.Forms.MonthCalendar
    Friend WithEvents but_Cancel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents but_Clear As DevComponents.DotNetBar.PanelEx
End Class
