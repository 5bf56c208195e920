Imports vellelor

' Job 10: rankings by date with their points, the ranking system, the calendar and the year summary.
Public Class RankingJobs
    Inherits JobTest

    <Fact>
    Public Sub RankingOnADateShowsItsPointsWithinTheYearTheSystemAndTheYearSummary()
        Played()
        Pane(Panel.butRanking)
        ' The first root's children are exactly the current ranking and one year node, 2007, in
        ' that order.
        Assert.Equal({"Current Ranking", "2007"}, Panel.TreeViewRanking.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        ClickNode(Panel.TreeViewRanking, "11-Jan-2007")
        Dim rank = CType(Main.ActiveMdiChild, frmRank)
        Assert.Equal("Ranking on 11-Jan-2007", rank.Text)
        ' Column 1 of the men's singles grid holds the name, and the order is the ranking on that
        ' date: CHN Men 2 above CHN Men 1.
        Assert.Equal({"CHN Men 2", "CHN Men 1"}, rank.lst_MS.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
        Dim results As String() = Nothing
        ' The handler reads the details grid (column 2 tournament, column 5 points) before closing
        ' the window, so results is filled only once the double click has opened it.
        Using d As New Drive(Sub(f)
                                 Dim details = CType(f, frmRankDetails)
                                 results = details.lst_RankDetails.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value & " " & r.Cells(5).Value)).ToArray()
                                 details.but_Close.PerformClick()
                             End Sub)
            ' Row 1, column 5 is the second listed player, CHN Men 1.
            DoubleClick(rank.lst_MS, 1, 5)
        End Using
        ' The 2009 points come after this date, so only 2007's count.
        Assert.Equal({"2007 Malaysia Open Grand Prix Gold 2400"}, results)

        Menu("mnu_RankingSystem")
        Dim system = CType(Main.ActiveMdiChild, frmRankingSystem)
        ' Row 0 of the ranking system is the World Championships; cells 1 and 7 are compared as
        ' text, 300 and 7500.
        Assert.Equal({"World Championships", "300", "7500"}, {system.lst_RankSystem.Rows(0).Cells(0).Value, CStr(system.lst_RankSystem.Rows(0).Cells(1).Value), CStr(system.lst_RankSystem.Rows(0).Cells(7).Value)})

        Pane(Panel.butCalendars)
        ' The calendar node keyed "2" must be drawn in green.
        Assert.Equal(Drawing.Color.Green, Panel.TreeViewCalendars.Nodes.Find("2", True).Single().ForeColor)
        ClickNode(Panel.TreeViewCalendars, "2009 Summary")
        Dim summary = CType(Main.ActiveMdiChild, frmTournamentSummary)
        Assert.Equal("2009 Summary", summary.Text)
        ' Row 0 shows CHN Men 1 as the China Open's winner, while row 2, the Denmark Open, has no
        ' value in cell 3.
        Assert.Equal({"2009 China Open", "CHN Men 1", "2009 Denmark Open", Nothing},
                     {summary.lst_Tournament.Rows(0).Cells(1).Value, summary.lst_Tournament.Rows(0).Cells(3).Value, summary.lst_Tournament.Rows(2).Cells(1).Value, summary.lst_Tournament.Rows(2).Cells(3).Value})
    End Sub
End Class
