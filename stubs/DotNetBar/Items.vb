' Stand-in for DevComponents.DotNetBar: the items (BaseItem, ButtonItem, DockContainerItem) and the
' name-keyed collections that hold items and bars.
Imports System.Collections.ObjectModel

''' <summary>An item of a bar or a navigation pane; the menu and status item shown for it follows Text.</summary>
Public Class BaseItem
    Inherits Component

    Private m_Text As String = ""
    ''' <summary>The Windows Forms item that shows this item on its bar, if any.</summary>
    Friend ShownAs As ToolStripItem

    Public Property Name As String = ""
    Public Property Displayed As Boolean
    Public ReadOnly Property SubItems As New ItemCollection

    Public Property Text As String
        Get
            Return m_Text
        End Get
        Set(ByVal value As String)
            m_Text = value
            If ShownAs IsNot Nothing Then ShownAs.Text = value
            OnTextChanged()
        End Set
    End Property

    Protected Overridable Sub OnTextChanged()
    End Sub
End Class

''' <summary>A clickable item: a menu command, or a button of a NavigationPane.</summary>
Public Class ButtonItem
    Inherits BaseItem

    Public Event Click As EventHandler
    Friend Event Changed As EventHandler

    Private m_Checked As Boolean
    Public Property ButtonStyle As eButtonStyle
    Public Property Image As Image
    Public Property OptionGroup As String = ""
    Public Property Style As eDotNetBarStyle

    Public Property Checked As Boolean
        Get
            Return m_Checked
        End Get
        Set(ByVal value As Boolean)
            m_Checked = value
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Set
    End Property

    Protected Overrides Sub OnTextChanged()
        RaiseEvent Changed(Me, EventArgs.Empty)
    End Sub

    ''' <summary>Raises Click, as a click of the item by the user does.</summary>
    Public Sub RaiseClick()
        RaiseEvent Click(Me, EventArgs.Empty)
    End Sub
End Class

''' <summary>An item of a docked bar that hosts one control (filled into the bar).</summary>
Public Class DockContainerItem
    Inherits BaseItem

    Private m_Control As Control
    Friend Host As Control

    Public Property Control As Control
        Get
            Return m_Control
        End Get
        Set(ByVal value As Control)
            If m_Control IsNot Nothing AndAlso Host IsNot Nothing Then Host.Controls.Remove(m_Control)
            m_Control = value
            If value IsNot Nothing AndAlso Host IsNot Nothing Then
                value.Dock = DockStyle.Fill
                Host.Controls.Add(value)
                value.Visible = True
            End If
        End Set
    End Property
End Class

''' <summary>Items in order, also found by name.</summary>
Public Class ItemCollection
    Inherits Collection(Of BaseItem)

    Friend Event ItemAdded As EventHandler

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
        MyBase.InsertItem(index, item)
        RaiseEvent ItemAdded(item, EventArgs.Empty)
    End Sub

    Default Public Overloads ReadOnly Property Item(ByVal name As String) As BaseItem
        Get
            Return Me.FirstOrDefault(Function(i) String.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase))
        End Get
    End Property

    Public Sub AddRange(ByVal items As BaseItem())
        For Each i As BaseItem In items
            Add(i)
        Next
    End Sub
End Class

''' <summary>The bars of a DotNetBarManager in definition order, also found by name.</summary>
Public Class Bars
    Inherits Collection(Of Bar)

    Default Public Overloads ReadOnly Property Item(ByVal name As String) As Bar
        Get
            Return Me.FirstOrDefault(Function(b) String.Equals(b.Name, name, StringComparison.OrdinalIgnoreCase))
        End Get
    End Property
End Class
