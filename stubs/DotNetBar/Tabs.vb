' Stand-in for DevComponents.DotNetBar: TabItem, TabStrip (a painted row of tabs; with MdiForm set it
' keeps one tab per MDI child, following its Text, activating it and closing with it) and TabControl
' (a TabStrip over the TabControlPanel pages, showing the selected tab's page).
Imports System.Collections.ObjectModel

Public Class TabStripTabChangedEventArgs
    Inherits EventArgs
    Public ReadOnly Property NewTab As TabItem
    Public Sub New(ByVal newTab As TabItem)
        Me.NewTab = newTab
    End Sub
End Class

Public Class TabItem
    Inherits Component

    Friend Owner As TabStrip
    Private m_Text As String = ""
    Private m_Visible As Boolean = True
    Private m_AttachedControl As Control

    Public Sub New()
    End Sub

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Property Name As String = ""
    ''' <summary>
    ''' Stored only: this stub paints every tab in system colours whatever this holds, unlike
    ''' DotNetBar, which colours the tab by it.
    ''' </summary>
    Public Property PredefinedColor As eTabItemColor

    Public Property Text As String
        Get
            Return m_Text
        End Get
        Set(ByVal value As String)
            m_Text = value
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Set
    End Property

    ''' <summary>The page (or MDI child form) the tab shows.</summary>
    Public Property AttachedControl As Control
        Get
            Return m_AttachedControl
        End Get
        Set(ByVal value As Control)
            m_AttachedControl = value
            If Owner IsNot Nothing Then Owner.ShowSelectedPage()
        End Set
    End Property

    Public Property Visible As Boolean
        Get
            Return m_Visible
        End Get
        Set(ByVal value As Boolean)
            m_Visible = value
            If Owner IsNot Nothing Then Owner.OnTabVisibleChanged(Me)
        End Set
    End Property
End Class

Public Class TabsCollection
    Inherits Collection(Of TabItem)

    Private ReadOnly m_Owner As TabStrip

    Friend Sub New(ByVal owner As TabStrip)
        m_Owner = owner
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TabItem)
        MyBase.InsertItem(index, item)
        item.Owner = m_Owner
        m_Owner.OnTabAdded(item)
    End Sub

    Protected Overrides Sub RemoveItem(ByVal index As Integer)
        Dim item As TabItem = Me(index)
        MyBase.RemoveItem(index)
        item.Owner = Nothing
        m_Owner.OnTabRemoved(item)
    End Sub
End Class

Public Class TabStrip
    Inherits Control

    Public Event SelectedTabChanged As EventHandler(Of TabStripTabChangedEventArgs)

    Private m_Selected As TabItem
    Private m_PendingIndex As Integer = 0
    Private m_MdiForm As Form
    Private m_Syncing As Boolean
    Private m_SelectedTabFont As Font

    Public Sub New()
        Tabs = New TabsCollection(Me)
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        Height = 25
    End Sub

    Public ReadOnly Property Tabs As TabsCollection
    ''' <summary>
    ''' Stored only: tabs cannot be dragged to a new order in this stub, whatever this holds, unlike
    ''' DotNetBar.
    ''' </summary>
    Public Property CanReorderTabs As Boolean
    Public Property CloseButtonVisible As Boolean
    Public Property MdiTabbedDocuments As Boolean
    ''' <summary>
    ''' ShowMdiChildIcon and MdiTabbedDocuments are stored but never read, so no child icon is drawn
    ''' on a tab in this stub.
    ''' </summary>
    Public Property ShowMdiChildIcon As Boolean
    ''' <summary>
    ''' Style and TabLayoutType are ignored here: every strip paints the same plain rectangles laid
    ''' out left to right with no navigation box, unlike DotNetBar, which draws each style and
    ''' layout differently.
    ''' </summary>
    Public Property Style As eTabStripStyle
    Public Property TabLayoutType As eTabLayoutType

    Public Property SelectedTabFont As Font
        Get
            Return If(m_SelectedTabFont, New Font(Font, FontStyle.Bold))
        End Get
        Set(ByVal value As Font)
            m_SelectedTabFont = value
        End Set
    End Property

    Public Property TabAlignment As eTabStripAlignment
        Get
            Return If(Dock = DockStyle.Bottom, eTabStripAlignment.Bottom, eTabStripAlignment.Top)
        End Get
        Set(ByVal value As eTabStripAlignment)
            If TypeOf Parent Is TabControl OrElse Parent Is Nothing Then Dock = If(value = eTabStripAlignment.Bottom, DockStyle.Bottom, DockStyle.Top)
        End Set
    End Property

    Public Property SelectedTab As TabItem
        Get
            Return m_Selected
        End Get
        Set(ByVal value As TabItem)
            If value Is m_Selected Then Return
            m_Selected = value
            ShowSelectedPage()
            Invalidate()
            If Not m_Syncing AndAlso value IsNot Nothing AndAlso TypeOf value.AttachedControl Is Form Then
                DirectCast(value.AttachedControl, Form).Activate()
            End If
            RaiseEvent SelectedTabChanged(Me, New TabStripTabChangedEventArgs(value))
        End Set
    End Property

    Public Property SelectedTabIndex As Integer
        Get
            Return If(m_Selected Is Nothing, -1, Tabs.IndexOf(m_Selected))
        End Get
        Set(ByVal value As Integer)
            If value >= 0 AndAlso value < Tabs.Count Then
                SelectedTab = Tabs(value)
            Else
                m_PendingIndex = value
            End If
        End Set
    End Property

    ''' <summary>The MDI parent whose children get one tab each.</summary>
    Public Property MdiForm As Form
        Get
            Return m_MdiForm
        End Get
        Set(ByVal value As Form)
            If m_MdiForm IsNot Nothing Then RemoveHandler m_MdiForm.MdiChildActivate, AddressOf MdiChildActivated
            m_MdiForm = value
            If value Is Nothing Then Return
            AddHandler value.MdiChildActivate, AddressOf MdiChildActivated
            For Each client As MdiClient In value.Controls.OfType(Of MdiClient)()
                AddHandler client.ControlAdded, Sub(s, e) AddMdiChild(TryCast(e.Control, Form))
            Next
            For Each child As Form In value.MdiChildren
                AddMdiChild(child)
            Next
        End Set
    End Property

    Private Sub AddMdiChild(ByVal child As Form)
        If child Is Nothing OrElse Tabs.Any(Function(t) t.AttachedControl Is child) Then Return
        Dim tab As New TabItem With {.Name = child.Name, .Text = child.Text}
        tab.AttachedControl = child
        AddHandler child.TextChanged, Sub(s, e) tab.Text = child.Text
        AddHandler child.FormClosed, Sub(s, e) Tabs.Remove(tab)
        m_Syncing = True
        Try
            Tabs.Add(tab)
        Finally
            m_Syncing = False
        End Try
    End Sub

    Private Sub MdiChildActivated(ByVal sender As Object, ByVal e As EventArgs)
        Dim child As Form = m_MdiForm.ActiveMdiChild
        If child Is Nothing Then Return
        AddMdiChild(child)
        m_Syncing = True
        Try
            SelectedTab = Tabs.FirstOrDefault(Function(t) t.AttachedControl Is child)
        Finally
            m_Syncing = False
        End Try
    End Sub

    Friend Sub OnTabAdded(ByVal tab As TabItem)
        If m_Selected Is Nothing AndAlso tab.Visible AndAlso (m_PendingIndex = Tabs.Count - 1 OrElse m_MdiForm IsNot Nothing) Then
            SelectedTab = tab
        Else
            ShowSelectedPage()
        End If
        Invalidate()
    End Sub

    Friend Sub OnTabRemoved(ByVal tab As TabItem)
        If tab Is m_Selected Then SelectedTab = Tabs.LastOrDefault(Function(t) t.Visible)
        Invalidate()
    End Sub

    Friend Sub OnTabVisibleChanged(ByVal tab As TabItem)
        If Not tab.Visible AndAlso tab Is m_Selected Then
            SelectedTab = Tabs.FirstOrDefault(Function(t) t.Visible)
        ElseIf tab.Visible AndAlso m_Selected Is Nothing Then
            SelectedTab = tab
        End If
        ShowSelectedPage()
        Invalidate()
    End Sub

    ''' <summary>Shows the selected tab's page and hides the other pages (MDI children are left alone).</summary>
    Friend Sub ShowSelectedPage()
        For Each t As TabItem In Tabs
            If t.AttachedControl IsNot Nothing AndAlso Not TypeOf t.AttachedControl Is Form Then
                t.AttachedControl.Visible = t Is m_Selected AndAlso t.Visible
            End If
        Next
    End Sub

    ''' <summary>Where each visible tab is drawn, left to right.</summary>
    Private Function TabBounds() As List(Of KeyValuePair(Of TabItem, Rectangle))
        Dim list As New List(Of KeyValuePair(Of TabItem, Rectangle))
        Dim x As Integer = 2
        For Each t As TabItem In Tabs
            If Not t.Visible Then Continue For
            Dim w As Integer = TextRenderer.MeasureText(t.Text, SelectedTabFont).Width + 16
            list.Add(New KeyValuePair(Of TabItem, Rectangle)(t, New Rectangle(x, 2, w, Height - 3)))
            x += w
        Next
        Return list
    End Function

    Private ReadOnly Property CloseBounds As Rectangle
        Get
            Return New Rectangle(Width - 18, (Height - 14) \ 2, 14, 14)
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(SystemColors.Control)
        For Each kv In TabBounds()
            Dim sel As Boolean = kv.Key Is m_Selected
            e.Graphics.FillRectangle(If(sel, SystemBrushes.Window, SystemBrushes.ControlLight), kv.Value)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, kv.Value)
            TextRenderer.DrawText(e.Graphics, kv.Key.Text, If(sel, SelectedTabFont, Font), kv.Value, ForeColor)
        Next
        e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height - 1, Width, Height - 1)
        If CloseButtonVisible AndAlso m_Selected IsNot Nothing Then
            Dim r As Rectangle = CloseBounds
            e.Graphics.DrawLine(SystemPens.ControlText, r.Left + 3, r.Top + 3, r.Right - 3, r.Bottom - 3)
            e.Graphics.DrawLine(SystemPens.ControlText, r.Right - 3, r.Top + 3, r.Left + 3, r.Bottom - 3)
        End If
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        If CloseButtonVisible AndAlso m_Selected IsNot Nothing AndAlso CloseBounds.Contains(e.Location) Then
            If TypeOf m_Selected.AttachedControl Is Form Then DirectCast(m_Selected.AttachedControl, Form).Close()
            Return
        End If
        For Each kv In TabBounds()
            If kv.Value.Contains(e.Location) Then SelectedTab = kv.Key
        Next
    End Sub
End Class

''' <summary>Tabbed pages: a TabStrip above (or below) the TabControlPanel pages.</summary>
Public Class TabControl
    Inherits Panel
    Implements ISupportInitialize

    Public Event SelectedTabChanged As EventHandler(Of TabStripTabChangedEventArgs)
    Private ReadOnly m_Strip As New TabStrip With {.Dock = DockStyle.Top}

    Public Sub New()
        Controls.Add(m_Strip)
        AddHandler m_Strip.SelectedTabChanged, Sub(s, e) RaiseEvent SelectedTabChanged(Me, e)
    End Sub

    Public ReadOnly Property Tabs As TabsCollection
        Get
            Return m_Strip.Tabs
        End Get
    End Property

    Public Property SelectedTab As TabItem
        Get
            Return m_Strip.SelectedTab
        End Get
        Set(ByVal value As TabItem)
            m_Strip.SelectedTab = value
        End Set
    End Property

    Public Property SelectedTabIndex As Integer
        Get
            Return m_Strip.SelectedTabIndex
        End Get
        Set(ByVal value As Integer)
            m_Strip.SelectedTabIndex = value
        End Set
    End Property

    Public Property SelectedTabFont As Font
        Get
            Return m_Strip.SelectedTabFont
        End Get
        Set(ByVal value As Font)
            m_Strip.SelectedTabFont = value
        End Set
    End Property

    Public Property TabAlignment As eTabStripAlignment
        Get
            Return m_Strip.TabAlignment
        End Get
        Set(ByVal value As eTabStripAlignment)
            m_Strip.TabAlignment = value
        End Set
    End Property

    ''' <summary>
    ''' These three are kept on the control and never passed to the strip, so they change nothing in
    ''' this stub.
    ''' </summary>
    Public Property CanReorderTabs As Boolean
    Public Property Style As eTabStripStyle
    Public Property TabLayoutType As eTabLayoutType

    ''' <summary>Pages added after the strip still fill only the room the strip leaves.</summary>
    Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        If e.Control IsNot m_Strip Then
            e.Control.BringToFront()
            m_Strip.ShowSelectedPage()
        End If
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        m_Strip.ShowSelectedPage()
    End Sub
End Class
