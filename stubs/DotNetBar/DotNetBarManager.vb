' Stand-in for DevComponents.DotNetBar: DotNetBarManager, Bar and DockSite. When its ParentForm
' loads, the manager reads the definition file DefinitionName (beside the program) and builds its
' bars into the dock sites: a menu bar (MenuStrip), a status bar (StatusStrip) or a docked bar that
' hosts the control of each DockContainerItem (asked for through ContainerLoadControl). A click of a
' menu item raises ItemClick with the item as sender.
'
' Definition format:
'   <DotNetBarManager>
'     <Bar Name="..." Dock="Top|Bottom|Left|Right" Type="Menu|Status|Dock">
'       <Item Name="..." Text="..."> nested Item elements make a submenu </Item>
'       <DockContainer Name="..." Text="..." />
'     </Bar>
'   </DotNetBarManager>
Imports System.IO
Imports System.Xml.Linq

Public Class DotNetBarManager
    Inherits Component

    Public Event ItemClick As EventHandler
    Public Event ContainerLoadControl As EventHandler

    Private m_ParentForm As Form

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public ReadOnly Property Bars As New Bars
    ''' <summary>Keys passed on to the focused control; the bars define no shortcut of their own.</summary>
    Public ReadOnly Property AutoDispatchShortcuts As New List(Of eShortcut)
    Public Property DefinitionName As String = ""
    Public Property MdiSystemItemVisible As Boolean
    Public Property Style As eDotNetBarStyle
    Public Property TopDockSite As DockSite
    Public Property BottomDockSite As DockSite
    Public Property LeftDockSite As DockSite
    Public Property RightDockSite As DockSite

    Public Property ParentForm As Form
        Get
            Return m_ParentForm
        End Get
        Set(ByVal value As Form)
            If m_ParentForm IsNot Nothing Then RemoveHandler m_ParentForm.Load, AddressOf ParentLoad
            m_ParentForm = value
            If value IsNot Nothing Then AddHandler value.Load, AddressOf ParentLoad
        End Set
    End Property

    Private Sub ParentLoad(ByVal sender As Object, ByVal e As EventArgs)
        If Bars.Count = 0 AndAlso DefinitionName <> "" Then
            LoadDefinition(XDocument.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, DefinitionName)))
        End If
    End Sub

    ''' <summary>Builds the bars of a definition, in its order, then asks for each container's control.</summary>
    Public Sub LoadDefinition(ByVal definition As XDocument)
        Dim containers As New List(Of DockContainerItem)
        For Each xb As XElement In definition.Root.Elements("Bar")
            Dim bar As New Bar With {.Name = CStr(xb.@Name), .Text = If(xb.@Text, ""), .Dock = DockStyle.Fill}
            Select Case xb.@Type
                Case "Menu"
                    Dim strip As New MenuStrip With {.Dock = DockStyle.Fill}
                    For Each xi As XElement In xb.Elements("Item")
                        strip.Items.Add(MenuItem(xi, bar.Items))
                    Next
                    bar.Controls.Add(strip)
                Case "Status"
                    Dim strip As New StatusStrip With {.Dock = DockStyle.Fill, .SizingGrip = False}
                    For Each xi As XElement In xb.Elements("Item")
                        Dim item As New ButtonItem With {.Name = CStr(xi.@Name)}
                        item.ShownAs = New ToolStripStatusLabel With {.Spring = True, .TextAlign = ContentAlignment.MiddleLeft}
                        item.Text = If(xi.@Text, "")
                        bar.Items.Add(item)
                        strip.Items.Add(item.ShownAs)
                    Next
                    bar.Controls.Add(strip)
                Case Else
                    For Each xc As XElement In xb.Elements("DockContainer")
                        Dim item As New DockContainerItem With {.Name = CStr(xc.@Name), .Text = If(xc.@Text, ""), .Host = bar}
                        bar.Items.Add(item)
                        containers.Add(item)
                    Next
            End Select
            Bars.Add(bar)
            Dim site As DockSite = DockSiteFor(CStr(xb.@Dock))
            If site IsNot Nothing Then site.Controls.Add(bar)
        Next
        For Each item As DockContainerItem In containers
            RaiseEvent ContainerLoadControl(item, EventArgs.Empty)
        Next
    End Sub

    Private Function DockSiteFor(ByVal side As String) As DockSite
        Select Case side
            Case "Top" : Return TopDockSite
            Case "Bottom" : Return BottomDockSite
            Case "Left" : Return LeftDockSite
            Case "Right" : Return RightDockSite
            Case Else : Return Nothing
        End Select
    End Function

    ' One menu entry and its submenu; a click of an entry without a submenu is an ItemClick.
    Private Function MenuItem(ByVal xi As XElement, ByVal owner As ItemCollection) As ToolStripMenuItem
        Dim item As New ButtonItem With {.Name = CStr(xi.@Name)}
        Dim shown As New ToolStripMenuItem With {.Name = item.Name}
        item.ShownAs = shown
        item.Text = If(xi.@Text, "")
        owner.Add(item)
        For Each sub_ As XElement In xi.Elements("Item")
            shown.DropDownItems.Add(MenuItem(sub_, item.SubItems))
        Next
        If item.SubItems.Count = 0 Then
            AddHandler shown.Click, Sub(s, e)
                                        item.RaiseClick()
                                        RaiseEvent ItemClick(item, EventArgs.Empty)
                                    End Sub
        End If
        Return shown
    End Function
End Class

''' <summary>A bar built from the definition: its Items by name, and the controls it shows.</summary>
Public Class Bar
    Inherits Panel
    Public ReadOnly Property Items As New ItemCollection
End Class

''' <summary>The panel on one side of the form that holds the bars docked there.</summary>
Public Class DockSite
    Inherits Panel
    Public Property BackgroundImageAlpha As Byte = 255
End Class
