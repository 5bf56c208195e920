''' <summary>
''' The combo box type the CRM forms look for when they hook their focus handlers.
''' </summary>
Public Class ComboBoxExt
    Inherits ComboBox
End Class
