' Stand-in for StringControlsx.RichEditx, an outside rich-text editor control that can't be had
' here; 002 places it only on the MarkB form, which nothing opens. It is a plain RichTextBox: the
' editor's toolbar and formatting options are not rebuilt, and the four settings the form gives
' are kept as they are set.

Public Class RichEditx
    Inherits RichTextBox

    Public Property FontStyleCorrect As Boolean
    Public Property FormatColor As Boolean
    Public Property FormatFont As Boolean
    Public Property ToolBarEnabled As Boolean
End Class
