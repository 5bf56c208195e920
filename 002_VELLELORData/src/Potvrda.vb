''' <summary>
''' What the forms' data binding and dialogs need under Mono to behave as on .NET.
''' </summary>
Friend Module Potvrda

    ''' <summary>
    ''' What Form.Validate does on .NET, which Mono leaves empty ("not yet implemented"): the active
    ''' control is validated by leaving it, and every bound control's value is written to its data
    ''' source, as .NET's EndEdit does before it commits a row (before the validation too, since a
    ''' validating handler may itself end the edit).
    ''' </summary>
    Friend Sub Potvrdi(ByVal forma As ContainerControl)
        ZapisiVeze(forma)
        Dim aktivna As Control = forma.ActiveControl
        If aktivna IsNot Nothing Then forma.SelectNextControl(aktivna, True, True, True, True)
        ZapisiVeze(forma)
    End Sub

    Private Sub ZapisiVeze(ByVal kontrola As Control)
        For Each c As Control In kontrola.Controls
            For Each veza As Binding In c.DataBindings
                ' A value that does not parse stays unwritten, as on .NET.
                Try
                    veza.WriteValue()
                Catch ex As Exception
                End Try
            Next
            ZapisiVeze(c)
        Next
    End Sub

    ''' <summary>
    ''' Readies a dialog for Mono. The row that AddNew adds becomes the current one, as with .NET's
    ''' BindingSource (Mono's leaves the position where it was, so what is typed next goes into
    ''' another row; a list's first row does not reach the bound controls). A dialog shown with ShowDialog is disposed once its caller is done with it:
    ''' left to the garbage collector, Mono's controls dispose on the finalizer thread and end the
    ''' program.
    ''' </summary>
    Friend Sub Pripremi(ByVal forma As Form, ByVal komponente As System.ComponentModel.IContainer)
        If komponente IsNot Nothing Then
            For Each bs As BindingSource In komponente.Components.OfType(Of BindingSource)()
                AddHandler bs.ListChanged, AddressOf NoviRed
                Dim izvor As BindingSource = bs
                AddHandler bs.PositionChanged, Sub(o, e) PrviRed(forma, izvor)
            Next
        End If
        AddHandler forma.FormClosed, AddressOf Zatvorena
    End Sub

    Private Sub Zatvorena(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        Dim forma As Form = DirectCast(sender, Form)
        If forma.Modal Then forma.BeginInvoke(New MethodInvoker(AddressOf forma.Dispose))
    End Sub

    ' A list's first row, added by AddNew, does not reach Mono's bound controls.
    Private Sub PrviRed(ByVal kontrola As Control, ByVal bs As BindingSource)
        Dim red As DataRowView = TryCast(If(bs.Count = 1 AndAlso bs.Position = 0, bs.Current, Nothing), DataRowView)
        If red Is Nothing OrElse Not red.IsNew Then Return
        For Each c As Control In kontrola.Controls
            For Each veza As Binding In c.DataBindings
                ' A list box whose list has not caught up yet is left to do so.
                Try
                    If veza.DataSource Is bs Then veza.ReadValue()
                Catch ex As Exception
                End Try
            Next
            PrviRed(c, bs)
        Next
    End Sub

    Private Sub NoviRed(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim bs As BindingSource = DirectCast(sender, BindingSource)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded OrElse e.NewIndex < 0 OrElse e.NewIndex >= bs.Count Then Return
        Dim red As DataRowView = TryCast(bs(e.NewIndex), DataRowView)
        If red IsNot Nothing AndAlso red.IsNew AndAlso bs.Position <> e.NewIndex Then bs.Position = e.NewIndex
    End Sub

End Module
