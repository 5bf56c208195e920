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

    ''' <summary>
    ''' BindingSource.EndEdit as .NET's: the values of the controls bound to it are written first
    ''' (Mono's only ends the edit, so a validating handler that ends it commits the row without
    ''' the value just typed).
    ''' </summary>
    Friend Sub Zavrsi(ByVal forma As Control, ByVal bs As BindingSource)
        ' Only into a row being edited (after a move, Mono's controls still show the last row), and
        ' not again from the events of the commit itself (that breaks Mono's index of the table).
        Dim red As DataRowView = TryCast(bs.Current, DataRowView)
        If zavrsava OrElse red Is Nothing OrElse Not (red.IsEdit OrElse red.IsNew) Then bs.EndEdit() : Return
        zavrsava = True
        Try
            ZapisiVeze(forma, bs)
            bs.EndEdit()
        Finally
            zavrsava = False
        End Try
    End Sub

    Private zavrsava As Boolean

    Private Sub ZapisiVeze(ByVal forma As Control, Optional ByVal bs As BindingSource = Nothing)
        For Each veza As Binding In Veze(forma)
            ' A list of the rows themselves only picks the row (its ID written would move the key).
            Dim lista As ListControl = TryCast(veza.Control, ListControl)
            If (bs IsNot Nothing AndAlso veza.DataSource IsNot bs) OrElse (lista IsNot Nothing AndAlso lista.DataSource Is veza.DataSource) Then Continue For
            ' A value that does not parse stays unwritten, as on .NET.
            Try
                veza.WriteValue()
            Catch ex As Exception
            End Try
        Next
    End Sub

    Private Function Veze(ByVal kontrola As Control) As IEnumerable(Of Binding)
        Return Sve(kontrola).SelectMany(Function(c) c.DataBindings.Cast(Of Binding)())
    End Function

    Private Iterator Function Sve(ByVal kontrola As Control) As IEnumerable(Of Control)
        For Each c As Control In kontrola.Controls
            Yield c
            For Each d As Control In Sve(c)
                Yield d
            Next
        Next
    End Function

    ''' <summary>
    ''' Readies a dialog for Mono. The row that AddNew adds becomes the current one, as with .NET's
    ''' BindingSource (Mono's leaves the position where it was, so what is typed next goes into
    ''' another row), and a list's first row reaches the bound controls and the CurrentChanged
    ''' handlers (Mono tells neither).
    ''' A dialog shown with ShowDialog is disposed once its caller is done with it: left to the
    ''' garbage collector, Mono's controls dispose on the finalizer thread and end the program.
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
        AddHandler forma.Load, Sub(o, e) Popisi(forma)
        If forma.AutoSize Then Velicina(forma)
        For Each kombo As ComboBox In Sve(forma).OfType(Of ComboBox)().Where(Function(k) k.DropDownStyle = ComboBoxStyle.DropDown)
            AddHandler kombo.Leave, AddressOf Odaberi
        Next
    End Sub

    ' As Windows' combo box does when it is left, the item whose text was typed is selected (Mono's
    ' keeps none selected, so the row never got what was typed).
    Private Sub Odaberi(ByVal sender As Object, ByVal e As EventArgs)
        Dim kombo As ComboBox = DirectCast(sender, ComboBox)
        Dim i As Integer = kombo.FindStringExact(kombo.Text)
        If i >= 0 AndAlso i <> kombo.SelectedIndex Then kombo.SelectedIndex = i
    End Sub

    ' A form that sizes itself to its docked panels (AutoSize) Mono makes a few pixels wide (it
    ' takes the panels for none wide). It is sized as on .NET instead: as wide as its panels were
    ' made, as high as the visible ones together.
    Private Sub Velicina(ByVal forma As Form)
        Dim mjere As Dictionary(Of Control, Size) = forma.Controls.Cast(Of Control)().ToDictionary(Function(c) c, Function(c) c.Size)
        forma.AutoSize = False
        Dim prilagodi As EventHandler =
            Sub(o, e)
                Dim vidljive = mjere.Where(Function(m) m.Key.Visible).ToList()
                If Not forma.Visible OrElse vidljive.Count = 0 Then Return
                Dim velicina As Size = New Size(vidljive.Max(Function(m) m.Value.Width), vidljive.Sum(Function(m) If(m.Key.Dock = DockStyle.Fill, m.Value.Height, m.Key.Height))) + forma.Padding.Size
                If forma.ClientSize <> velicina Then forma.ClientSize = velicina
            End Sub
        AddHandler forma.Shown, prilagodi
        AddHandler forma.Layout, Sub(o, e) prilagodi(o, e)
    End Sub

    ' A list box or combo bound to a row's value shows that value once its list is filled (Mono's
    ' show the list's first item when the list came after the binding).
    Friend Sub Popisi(ByVal forma As Control)
        For Each veza As Binding In Veze(forma)
            Dim lista As ListControl = TryCast(veza.Control, ListControl)
            If lista Is Nothing OrElse lista.DataSource Is Nothing OrElse lista.DataSource Is veza.DataSource Then Continue For
            Try
                veza.ReadValue()
            Catch ex As Exception
            End Try
        Next
    End Sub

    Private Sub Zatvorena(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        Dim forma As Form = DirectCast(sender, Form)
        If forma.Modal Then forma.BeginInvoke(New MethodInvoker(AddressOf forma.Dispose))
    End Sub

    Private Sub PrviRed(ByVal forma As Control, ByVal bs As BindingSource)
        If bs.Count <> 1 OrElse bs.Position <> 0 Then Return
        For Each veza As Binding In Veze(forma)
            ' A list box whose list has not caught up yet is left to do so.
            Try
                If veza.DataSource Is bs Then veza.ReadValue()
            Catch ex As Exception
            End Try
        Next
        GetType(BindingSource).GetMethod("OnCurrentChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bs, {EventArgs.Empty})
    End Sub

    Private Sub NoviRed(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim bs As BindingSource = DirectCast(sender, BindingSource)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded OrElse e.NewIndex < 0 OrElse e.NewIndex >= bs.Count Then Return
        Dim red As DataRowView = TryCast(bs(e.NewIndex), DataRowView)
        If red IsNot Nothing AndAlso red.IsNew AndAlso bs.Position <> e.NewIndex Then bs.Position = e.NewIndex
    End Sub

End Module
