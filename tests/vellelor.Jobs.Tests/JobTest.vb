Imports vellelor

' Each job test starts the main window on its own copy of the shipped database (ShippedCopyTest),
' with the flags beside the tests and the photos in a folder of its own.
Public MustInherit Class JobTest
    Inherits ShippedCopyTest

    Protected ReadOnly Photos As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString()) & "/"
    Protected ReadOnly Main As frmMain
    Protected ReadOnly Panel As frmMenuPanel

    Protected Sub New()
        Directory.CreateDirectory(Photos)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "players", "No Photo.jpg"), Photos & "No Photo.jpg")
        PLAYERPATH = Photos
        Main = Start()
        Panel = CType(Main.DotNetBarManager1.Bars(2).Controls(0), frmMenuPanel)
    End Sub

    Public Overrides Sub Dispose()
        Main.Dispose()
        MyBase.Dispose()
        Directory.Delete(Photos, True)
    End Sub

    ' Two completed tournaments (China Open 2009 and Malaysia Open 2007, each with a men's singles
    ' and doubles final between entries 1 and 2, their points and a ranking) and the current one,
    ' Denmark Open 2009, still to be played.
    Protected Sub Played()
        Scalar("INSERT INTO Tournaments (TournamentID, OrgID, StartDate, MSEvents, MDEvents, WSEvents, WDEvents, XDEvents, HostCountry, HostCity, MSWin, MDWin, Status) VALUES
 (1, 5, '20090105', -1, -1, 0, 0, 0, 'China', 'Beijing', 1, 1, 'Completed'), (3, 7, '20070105', -1, -1, 0, 0, 0, 'Malaysia', 'Kuala Lumpur', 2, 1, 'Completed'),
 (2, 6, '20090301', -1, 0, 0, 0, 0, 'Denmark', 'Odense', NULL, NULL, 'Schedule');
INSERT INTO Matches (TournamentID, Events, GameNo, Round, ID1, ID2, Score1, Score2, Score3, WinID, PlayType) VALUES
 (1, 'MS', 63, 'Final', 1, 2, '21-15', '21-18', '', 1, 'Auto'), (1, 'MD', 63, 'Final', 1, 2, '21-17', '21-19', '', 1, 'Auto'),
 (3, 'MS', 63, 'Final', 1, 2, '15-21', '18-21', '', 2, 'Auto'), (3, 'MD', 63, 'Final', 1, 2, '21-17', '21-19', '', 1, 'Auto');
INSERT INTO PointsWon (TournamentID, CompletedDate, Events, ID, Points, Round) VALUES
 (1, '20090111', 'MS', 1, 5000, 'Winner'), (1, '20090111', 'MS', 2, 4000, 'Runner Up'), (1, '20090111', 'MD', 1, 5000, 'Winner'), (1, '20090111', 'MD', 2, 4000, 'Runner Up'),
 (3, '20070111', 'MS', 1, 2400, 'Runner Up'), (3, '20070111', 'MS', 2, 3000, 'Winner'), (3, '20070111', 'MD', 1, 3000, 'Winner'), (3, '20070111', 'MD', 2, 2400, 'Runner Up');
INSERT INTO Ranking (RankDate, Events, ID, Point, Total) VALUES
 ('20090111', 'MS', 1, 5000, 1), ('20090111', 'MS', 2, 4000, 1), ('20090111', 'MD', 1, 5000, 1), ('20090111', 'MD', 2, 4000, 1),
 ('20070111', 'MS', 2, 3000, 1), ('20070111', 'MS', 1, 2400, 1), ('20070111', 'MD', 1, 3000, 1), ('20070111', 'MD', 2, 2400, 1);
UPDATE MS SET Performance = MSID WHERE MSID < 3; UPDATE MD SET Performance = MDID WHERE MDID < 3")
        vellelor.modLib.LoadCurrentTournament()
    End Sub

    ' Clicks an item of the main menu.
    Protected Sub Menu(name As String)
        MenuItem(Main, name).PerformClick()
    End Sub

    ' Clicks a button of the navigation pane, which shows its tree.
    Protected Sub Pane(button As DevComponents.DotNetBar.ButtonItem)
        Panel.panelMenu.SelectItem(button)
        button.RaiseClick()
    End Sub

    ' Clicks the tree node of that name as a hand does: pressed, moved a little and released, the
    ' release coming while whatever the press opened is up.
    Protected Shared Sub ClickNode(tree As TreeView, name As String)
        Application.DoEvents()
        Dim b = tree.Nodes.Find(name, True).First().Bounds
        Dim failure As Exception = Nothing
        tree.Focus()
        tree.BeginInvoke(Sub()
                             Try
                                 Raise(tree, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, b.X + 12, b.Y + b.Height, 0))
                                 Raise(tree, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, b.X + 12, b.Y + b.Height, 0))
                             Catch ex As Exception
                                 failure = ex
                             End Try
                         End Sub)
        Raise(tree, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, b.X + 2, b.Y + b.Height \ 2, 0))
        Application.DoEvents()
        If failure IsNot Nothing Then Throw failure
    End Sub

    ' Double-clicks a grid cell.
    Protected Shared Sub DoubleClick(grid As DataGridView, row As Integer, Optional column As Integer = 0)
        Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(column, row))
    End Sub
End Class
