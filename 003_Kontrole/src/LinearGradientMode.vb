''' <summary>
''' Gradient direction of LabelButtom and Userbutt. The values match
''' System.Drawing.Drawing2D.LinearGradientMode, to which both cast them; None stands for the
''' default, Vertical.
''' </summary>
Public Enum LinearGradientMode
    Horizontal = 0
    Vertical = 1
    ForwardDiagonal = 2
    BackwardDiagonal = 3
    None = 4
End Enum
