''' <summary>
''' What Form.Validate does on .NET, which Mono leaves empty ("not yet implemented"): every bound
''' control's value is written to its data source, as .NET's EndEdit does before it commits a row,
''' and the active control is validated by leaving it.
''' </summary>
Friend Module Potvrda

    Friend Sub Potvrdi(ByVal forma As ContainerControl)
        ZapisiVeze(forma)
        Dim aktivna As Control = forma.ActiveControl
        If aktivna IsNot Nothing Then forma.SelectNextControl(aktivna, True, True, True, True)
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

End Module
