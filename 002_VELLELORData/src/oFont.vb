''' <summary>
''' The program's look for a form: Oboji gives the form the background colour of the settings
''' (BojaPozadina), as the Maticni lists have it.
''' </summary>
Public Module oFont

    Public Sub Oboji(ByVal forma As Form)
        forma.BackColor = My.Settings.BojaPozadina
    End Sub
End Module
