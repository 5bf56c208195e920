Imports DevComponents.DotNetBar
Imports vellelor

' The main window as the program starts it (My.MyApplication.OnCreateMainForm), on the shipped database.
Public Class MainWindowTests

    ' The program's own dbConn, as it reads when the program starts from the folder it is built in.
    Public Sub New()
        ' Swaps the startup-folder part of dbConn for the folder the tests load from; TrimEnd
        ' removes only a trailing "/".
        dbConn = dbConn.Replace(Application.StartupPath, AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c))
    End Sub

    ''' <summary>
    ''' Flattens the item tree depth-first, each item ahead of its sub-items; recursion stops at
    ''' items whose SubItems is empty.
    ''' </summary>
    Private Shared Function MenuItems(items As ItemCollection) As IEnumerable(Of BaseItem)
        Return items.SelectMany(Function(i) {i}.Concat(MenuItems(i.SubItems)))
    End Function

    <Fact>
    Public Sub StartShowsTheDefaultMainWindowWithEveryMenuItemThePaneAndTheStatusBar()
        Using main = Start()
            ' Start's window must be the default instance My.Forms gives out, so code that reaches
            ' frmMain through it sees this one.
            Assert.Same(vellelor.My.MyProject.Forms.frmMain, main)
            Dim bars = main.DotNetBarManager1.Bars
            Dim names = MenuItems(bars(0).Items).Select(Function(i) i.Name).ToList()
            ' Each name must appear at some depth of the first bar's tree.
            For Each handled In {"mnu_AddPlayer", "mnu_AddMS", "mnu_AddMD", "mnu_AddWS", "mnu_AddWD", "mnu_AddXD", "mnu_SetupTournament",
                                 "mnu_AddTournamentEvents", "mnu_RankingSystem", "mnu_StartPlay", "mnu_Website", "mnu_Donate",
                                 "mnu_Overview", "mnu_Feedback", "mnu_About", "mnu_exit"}
                Assert.Contains(handled, names)
            Next
            ' The third bar holds the menu panel, docked on the left site.
            Assert.IsType(Of frmMenuPanel)(bars(2).Controls(0))
            Assert.True(bars(2).Controls(0).Visible)
            Assert.Same(main.barLeftDockSite, bars(2).Parent)
            Assert.NotNull(bars.Item("BarStatus").Items.Item("Status"))
        End Using
    End Sub

    <Fact>
    Public Sub MenuClickOpensItsViewInOneTab()
        Using main = Start()
            Dim item = MenuItem(main, "mnu_RankingSystem")
            item.PerformClick()
            ' The second click must reuse the open view: one child form and one tab after two
            ' clicks.
            item.PerformClick()
            Assert.Single(main.MdiChildren.OfType(Of frmRankingSystem)())
            Assert.Single(main.TabStripMain.Tabs, Function(t) t.Text = "Ranking System")
            Assert.Equal("Ranking System", main.TabStripMain.SelectedTab.Text)
        End Using
    End Sub
End Class
