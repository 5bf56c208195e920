''' <summary>
''' Corners that BorderGroup and SplitConteinerNovi round, tested as bit flags. The designers also
''' name AllCorners and Constant (every corner), OnlyLT_BR (top left and bottom right) and
''' Rectangular (no corner).
''' </summary>
<Flags()> _
Public Enum CornerCurveMode
    None = 0
    TopLeft = 1
    TopRight = 2
    BottomLeft = 4
    BottomRight = 8
    All = TopLeft Or TopRight Or BottomLeft Or BottomRight
    AllCorners = All
    Constant = All
    OnlyLT_BR = TopLeft Or BottomRight
    Rectangular = None
End Enum
