''' <summary>
''' Adds ReadOnly and OrigDropDownStyle properties to ComboBox controls at design time and run time.
''' It keeps each combo's state in a hashtable whose entries are created on first lookup. Creating
''' an entry also attaches key, focus and commit handlers. A read-only combo switches to Simple
''' style and blocks typing and navigation keys. Any selection the user commits is reverted to the
''' snapshot taken when ReadOnly was set or when the control was entered.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(System.Windows.Forms.TextBox))> _
<System.ComponentModel.ProvideProperty("ReadOnly", GetType(System.Windows.Forms.Control))> _
<System.ComponentModel.ProvideProperty("OrigDropDownStyle", GetType(System.Windows.Forms.Control))> _
<System.ComponentModel.DesignerCategory("Code")> _
Public Class ReadOnlyComboProvider
    Inherits System.ComponentModel.Component
    Implements System.ComponentModel.IExtenderProvider

    ''' <summary>
    ''' Keyed by the control itself, with a ComboBoxProperties value. GetControlFromHashtable fills
    ''' it lazily.
    ''' </summary>
    Friend htProvidedProperties As New Hashtable

    ''' <summary>
    ''' SavedIndex -1 means no item was selected, and the revert then falls back to SavedText.
    ''' </summary>
    Private Class ComboBoxProperties
        Public IsReadOnly As Boolean = False
        Public OrigComboBoxStyle As System.Windows.Forms.ComboBoxStyle = ComboBoxStyle.DropDown
        Public SavedIndex As Integer = -1
        Public SavedText As String = ""
    End Class


    ''' <summary>
    ''' Only ComboBox instances receive the properties. The setters and handlers cast the control to
    ''' ComboBox on that basis.
    ''' </summary>
    Public Function CanExtend(ByVal extendee As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
        If TypeOf extendee Is System.Windows.Forms.ComboBox Then
            Return True
        End If
        Return False
    End Function

    <System.ComponentModel.Category("Read Only Combobox Provider")> _
    Public Sub SetReadOnly(ByVal ctrl As Control, ByVal value As Boolean)
        Dim combo As System.Windows.Forms.ComboBox
        combo = CType(ctrl, System.Windows.Forms.ComboBox)


        If value = True Then
            combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Else
            combo.DropDownStyle = GetControlFromHashtable(ctrl).OrigComboBoxStyle
        End If

        GetControlFromHashtable(ctrl).IsReadOnly = value
        If value = True Then
            ' The snapshot is taken after the switch to Simple style. Later commits are reverted
            ' to this snapshot.
            SaveSelection(combo)
        End If

    End Sub

    <System.ComponentModel.Category("Read Only Combobox Provider")> _
    Public Function GetReadOnly(ByVal ctrl As Control) As Boolean
        Return GetControlFromHashtable(ctrl).IsReadOnly
    End Function

    <System.ComponentModel.Category("Read Only Combobox Provider")> _
    Public Sub SetOrigDropDownStyle(ByVal ctrl As Control, _
     ByVal value As System.Windows.Forms.ComboBoxStyle)
        GetControlFromHashtable(ctrl).OrigComboBoxStyle = value
    End Sub

    <System.ComponentModel.Category("Read Only Combobox Provider")> _
    Public Function GetOrigDropDownStyle(ByVal ctrl As Control) As System.Windows.Forms.ComboBoxStyle
        Return GetControlFromHashtable(ctrl).OrigComboBoxStyle
    End Function

    ''' <summary>
    ''' The first lookup of a control, even through a getter, creates its entry and attaches
    ''' its handlers. Later lookups find that entry, so the handlers are attached once per control.
    ''' </summary>
    Private Function GetControlFromHashtable(ByVal ctrl As Control) _
        As ComboBoxProperties
        If htProvidedProperties.Contains(ctrl) Then
            Return CType(htProvidedProperties.Item(ctrl), ComboBoxProperties)
        Else
            Dim con As New ComboBoxProperties
            AddHandler ctrl.KeyPress, AddressOf KeyPressHandler
            AddHandler ctrl.KeyDown, AddressOf KeyDownHandler
            AddHandler ctrl.Enter, AddressOf EnterHandler
            AddHandler CType(ctrl, ComboBox).SelectionChangeCommitted, AddressOf SelectionChangeCommittedHandler
            htProvidedProperties.Add(ctrl, con)
            Return con
        End If
    End Function

    ''' <summary>
    ''' Marks every typed character as handled while the combo is read-only, so the text cannot be
    ''' edited by typing.
    ''' </summary>
    Private Sub KeyPressHandler(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim combo As ComboBox = CType(sender, ComboBox)

        If GetControlFromHashtable(combo).IsReadOnly = True Then

            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub KeyDownHandler(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim combo As ComboBox = CType(sender, ComboBox)
        If GetControlFromHashtable(combo).IsReadOnly = True Then
            Select Case e.KeyCode
                ' Delete and the keys that move the selection are suppressed, and SuppressKeyPress
                ' also blocks the matching KeyPress. Other keys, such as Tab, pass through.
                Case Keys.Delete, Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown
                    e.Handled = True
                    e.SuppressKeyPress = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Takes a fresh snapshot each time focus enters a read-only combo, so changes made in code
    ''' while the combo was not focused become the new baseline.
    ''' </summary>
    Private Sub EnterHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim combo As ComboBox = CType(sender, ComboBox)
        If GetControlFromHashtable(combo).IsReadOnly = True Then
            SaveSelection(combo)
        End If
    End Sub

    ''' <summary>
    ''' Undoes a user's commit while the combo is read-only. For example, if the saved index is 2
    ''' and the user picks 5, the index is set back to 2.
    ''' </summary>
    Private Sub SelectionChangeCommittedHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim combo As ComboBox = CType(sender, ComboBox)
        Dim props As ComboBoxProperties = GetControlFromHashtable(combo)
        If props.IsReadOnly = True Then
            combo.SelectedIndex = props.SavedIndex
            ' With no saved item, index -1 clears the selection, so the text saved earlier is
            ' written back.
            If props.SavedIndex = -1 Then
                combo.Text = props.SavedText
            End If
        End If
    End Sub

    Private Sub SaveSelection(ByVal combo As ComboBox)
        Dim props As ComboBoxProperties = GetControlFromHashtable(combo)
        props.SavedIndex = combo.SelectedIndex
        props.SavedText = combo.Text
    End Sub

End Class
