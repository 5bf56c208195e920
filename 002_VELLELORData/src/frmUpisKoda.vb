''' <summary>
''' Entering the registration code: five groups of four characters, checked by
''' clsConfig.UpisivanjeProvjerakoda, which keeps an accepted code in the licence file. Opened from
''' TrialOver and from the main window's "I already have a registration code".
''' </summary>
Public Class frmUpisKoda

    Private Sub frmUpisKoda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Resources.Jezik.EnterRegNO
        lblKod.Text = My.Resources.Jezik.EnterRegNO
        btnCancel.Text = My.Resources.Jezik.ToolTipOdustani
    End Sub

    Private ReadOnly Property Dijelovi() As TextBox()
        Get
            Return New TextBox() {txtKod1, txtKod2, txtKod3, txtKod4, txtKod5}
        End Get
    End Property

    ''' <summary>
    ''' The check: True only when clsConfig.UpisivanjeProvjerakoda accepts the five groups. A refused
    ''' code leaves the registration number the program had.
    ''' </summary>
    Public Function Provjera() As Boolean
        Dim stariRegNo As String = clsConfig.RegNo
        Dim dio() As String = Array.ConvertAll(Dijelovi, Function(t As TextBox) t.Text.Trim.ToUpper)
        Dim prihvacen As Boolean = False
        If Array.TrueForAll(dio, Function(d As String) d.Length = 4) Then
            Try
                prihvacen = clsConfig.UpisivanjeProvjerakoda(dio(0), dio(1), dio(2), dio(3), dio(4))
            Catch ex As Exception
                prihvacen = False
            End Try
        End If
        If Not prihvacen Then clsConfig.RegNo = stariRegNo
        Return prihvacen
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Provjera() Then
            MsgBox(My.Resources.Jezik.KodPrihvacen, MsgBoxStyle.Information)
            ' TrialOver closes with the code accepted; only its own close button ends the program.
            For Each f As TrialOver In Application.OpenForms.OfType(Of TrialOver)().ToList()
                f.Close()
            Next
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            MsgBox(My.Resources.Jezik.KodKriv, MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A full group moves on to the next box, so a code can be typed through.
    ''' </summary>
    Private Sub txtKod_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKod1.TextChanged, txtKod2.TextChanged, txtKod3.TextChanged, txtKod4.TextChanged
        Dim t As TextBox = DirectCast(sender, TextBox)
        If t.TextLength = t.MaxLength Then Me.SelectNextControl(t, True, True, False, False)
    End Sub

End Class
