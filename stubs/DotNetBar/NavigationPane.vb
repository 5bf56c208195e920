' Stand-in for DevComponents.DotNetBar: NavigationPane, a title over the page of the checked
' ButtonItem, with one button per item at the bottom; a button click checks its item, shows the
' NavigationPanePanel whose ParentItem it is, and raises the item's Click.

Public Class NavigationPane
    Inherits Panel

    Private ReadOnly m_Buttons As New Panel With {.Dock = DockStyle.Bottom, .Height = 0}

    Public Sub New()
        TitlePanel = New PanelEx With {.Dock = DockStyle.Top, .Height = 24}
        Items = New ItemCollection
        Controls.Add(TitlePanel)
        Controls.Add(m_Buttons)
        AddHandler Items.ItemAdded, AddressOf ItemAdded
    End Sub

    Public ReadOnly Property Items As ItemCollection
    Public ReadOnly Property TitlePanel As PanelEx
    Public Property ItemPaddingTop As Integer
    Public Property ItemPaddingBottom As Integer
    Public Property NavigationBarHeight As Integer

    Private Sub ItemAdded(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As ButtonItem = TryCast(sender, ButtonItem)
        If item Is Nothing Then Return
        Dim b As New Button With {.Dock = DockStyle.Top, .Height = 32, .FlatStyle = FlatStyle.Flat,
            .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft,
            .TextImageRelation = TextImageRelation.ImageBeforeText, .Font = New Font(Font, FontStyle.Bold)}
        Dim update As EventHandler = Sub(s, a)
                                         b.Text = item.Text
                                         b.Image = item.Image
                                         b.BackColor = If(item.Checked, Color.FromArgb(255, 213, 140), Color.FromArgb(221, 236, 254))
                                     End Sub
        update(Nothing, Nothing)
        AddHandler item.Changed, update
        AddHandler b.Click, Sub(s, a)
                                SelectItem(item)
                                item.RaiseClick()
                            End Sub
        m_Buttons.Controls.Add(b)
        b.BringToFront()
        m_Buttons.Height = m_Buttons.Controls.Count * b.Height
    End Sub

    ''' <summary>Checks the item (unchecking the others) and shows its page under its title.</summary>
    Public Sub SelectItem(ByVal item As ButtonItem)
        For Each other As ButtonItem In Items.OfType(Of ButtonItem)()
            If other IsNot item AndAlso other.OptionGroup = item.OptionGroup Then other.Checked = False
        Next
        item.Checked = True
        TitlePanel.Text = item.Text
        For Each page As NavigationPanePanel In Controls.OfType(Of NavigationPanePanel)()
            page.Visible = page.ParentItem Is item
        Next
    End Sub

    ''' <summary>Pages fill only the room left by the title and the buttons.</summary>
    Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        If TypeOf e.Control Is NavigationPanePanel Then e.Control.BringToFront()
    End Sub

    ' On first show the checked item (else the first) is selected.
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        If Items.Count = 0 Then Return
        SelectItem(If(Items.OfType(Of ButtonItem)().FirstOrDefault(Function(i) i.Checked), Items.OfType(Of ButtonItem)().First()))
    End Sub
End Class
