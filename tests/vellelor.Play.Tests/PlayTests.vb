Imports vellelor

' Jobs 7 to 9: start play with its wizards, play a tournament day by day, the live screens.
Public Class PlayTests
    Inherits PlayTest

    ' The individual wizard for men's singles only: the edition, then Next on entries, list and seeds.
    Private Shared Sub Individual(f As Form)
        ' Only the edition window needs input; each later step is advanced through its non-public
        ' but_Next read by reflection, so one branch serves entries, list and seeds.
        If TypeOf f Is frmAddEditTournament Then
            With CType(f, frmAddEditTournament)
                SelectItem(.cbo_TournamentOrg, "World Championships")
                ' A single date with only MS checked gives the wizard just the men's singles
                ' event.
                .txt_StartDate.Text = "07-Jan-2008"
                .chk_MS.Checked = True
                SelectItem(.cbo_HostCountry, "China")
                .txt_HostCity.Text = "Beijing"
                Click(.but_Save)
            End With
        Else
            Click(CType(f.GetType().GetProperty("but_Next", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Control))
        End If
    End Sub

    ' The team wizard: the edition, no team of the user's, each zone's slots filled in list order;
    ' for the Uber Cup the seeding window is kept and closed.
    Private Uber As Boolean
    ''' <summary>
    ''' Keeps every seeding window that Team has seen, so a test can check whether each wizard run
    ''' got a window of its own.
    ''' </summary>
    Private ReadOnly Seeding As New List(Of Form)

    ''' <summary>
    ''' Dispatches on the window type; Uber switches organiser and start date, so a second run in
    ''' the same test makes a different edition.
    ''' </summary>
    Private Sub Team(f As Form)
        Select Case True
            Case TypeOf f Is frmAddEditTournament
                With CType(f, frmAddEditTournament)
                    SelectItem(.cbo_TournamentOrg, If(Uber, "Uber Cup", "Thomas Cup"))
                    .txt_StartDate.Text = If(Uber, "07-Apr-2008", "03-Mar-2008")
                    SelectItem(.cbo_HostCountry, "China")
                    .txt_HostCity.Text = "Beijing"
                    Click(.but_Save)
                End With
            Case TypeOf f Is frmSelectTeams
                Dim grid = CType(f, frmSelectTeams).lst_Country
                ' Column 2 of each row names its zone; a field named by the zone holds that zone's
                ' slot count, and a field named Total plus the zone holds how many are filled.
                For Each row As DataGridViewRow In grid.Rows
                    Dim zone = CStr(row.Cells(2).Value)
                    Dim filled = CInt(GetType(frmSelectTeams).GetField("Total" & zone, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                    ' A row is ticked only while its zone has room, so each zone is filled in list
                    ' order and never past its count.
                    If filled < CInt(GetType(frmSelectTeams).GetField(zone, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)) Then
                        row.Cells(3).Value = True
                        ' Setting the cell raises no event, so OnCellContentClick is raised on
                        ' column 3 to let the form count the pick.
                        Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(3, row.Index))
                    End If
                Next
                Click(CType(f, frmSelectTeams).but_Next)
            ' For the Uber Cup, the seeding window is recorded and closed rather than advanced.
            Case TypeOf f Is frmSeedsTeam AndAlso Uber
                Seeding.Add(f)
                Click(CType(f, frmSeedsTeam).but_Close)
            ' Every other window, such as the Thomas Cup's seeding, is recorded and advanced
            ' through its non-public but_Next.
            Case Else
                Seeding.Add(f)
                Click(CType(f.GetType().GetProperty("but_Next", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Control))
        End Select
    End Sub

    ''' <summary>
    ''' Runs Start Play through the individual wizard, plays each of the six days, then checks the
    ''' status, the bracket's advance and the points.
    ''' </summary>
    <Fact>
    Public Sub StartPlayRunsTheWizardAndPlayingEveryDayCompletesTheTournamentWithItsPoints()
        Answer = AddressOf Individual
        Using main = Start()
            MenuItem(main, "mnu_StartPlay").PerformClick()
            Dim t = main.MdiChildren.OfType(Of frmTournament)().Single()
            Assert.Equal("InProgress", Scalar("SELECT Status FROM Tournaments"))
            ' The top seed faces the first bye and goes through to round 2.
            Dim seed1 = Scalar("SELECT ID FROM Seeds WHERE SeedNo = 1")
            Assert.Equal(seed1, Scalar("SELECT WinID FROM Matches WHERE GameNo = 1"))
            ' Game 33 is the round-2 game fed by games 1 and 2, and game 1's winner fills its
            ' first place.
            Assert.Equal(seed1, Scalar("SELECT ID1 FROM Matches WHERE GameNo = 33"))
            ' Each day label is selected before Play; but_Play must be enabled for every day, and
            ' the label's Name identifies a failing day.
            For Each day In {t.lbl_Day1, t.lbl_Day2, t.lbl_Day3, t.lbl_Day4, t.lbl_Day5, t.lbl_Day6}
                Click(day)
                Assert.True(t.but_Play.Enabled, day.Name)
                Click(t.but_Play)
                ' Game 2's winner has its score and takes the second place of game 33.
                Assert.NotEqual("", Scalar("SELECT Score1 FROM Matches WHERE GameNo = 2"))
                Assert.Equal(Scalar("SELECT WinID FROM Matches WHERE GameNo = 2"), Scalar("SELECT ID2 FROM Matches WHERE GameNo = 33"))
            Next
            ' WaitFor polls for up to two minutes until the main window is enabled again, then the
            ' assertion confirms it got there.
            WaitFor(Function() main.Enabled)
            Assert.True(main.Enabled)
            Assert.Equal("Completed", Scalar("SELECT Status FROM Tournaments"))
            ' Game 63 is the final, so its winner becomes the edition's MSWin.
            Assert.Equal(Scalar("SELECT WinID FROM Matches WHERE GameNo = 63"), Scalar("SELECT MSWin FROM Tournaments"))
            ' There are 56 MS rows in both PointsWon and Ranking, and the winner's 7500 equals the
            ' World Championships figure in the ranking system.
            Assert.Equal(56L, Scalar("SELECT COUNT(*) FROM PointsWon WHERE Events = 'MS'"))
            Assert.Equal(7500L, Scalar("SELECT Points FROM PointsWon WHERE Round = 'Winner'"))
            Assert.Equal(56L, Scalar("SELECT COUNT(*) FROM Ranking WHERE Events = 'MS'"))
        End Using
    End Sub

    ''' <summary>
    ''' Opens the Thomas Cup from the calendar instead of the menu, plays its seven days, then
    ''' starts an Uber Cup wizard in the same session.
    ''' </summary>
    <Fact>
    Public Sub ThomasCupFromTheCalendarRunsTheTeamWizardAndItsLastDayCompletesItAndEnablesTheMainWindow()
        Answer = AddressOf Team
        Using main = Start()
            ' The menu panel is the first control of the third bar; selecting its calendar item
            ' and raising the click, then DoEvents, lets the tree fill before it is searched.
            Dim panel = CType(main.DotNetBarManager1.Bars(2).Controls(0), frmMenuPanel)
            panel.panelMenu.SelectItem(panel.butCalendars)
            panel.butCalendars.RaiseClick()
            Application.DoEvents()
            Dim node = panel.TreeViewCalendars.Nodes.Find("0", True).Single().Bounds
            ' A left mouse down two pixels inside node "0", at its vertical middle, opens the new
            ' edition wizard, which Team answers.
            Raise(panel.TreeViewCalendars, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, node.X + 2, node.Y + node.Height \ 2, 0))
            Dim t = main.MdiChildren.OfType(Of frmTournamentTeam)().Single()
            For Each day In {t.lbl_Day1, t.lbl_Day2, t.lbl_Day3, t.lbl_Day4, t.lbl_Day5, t.lbl_Day6, t.lbl_Day7}
                Click(day)
                Assert.True(t.but_Play.Enabled, day.Name)
                Click(t.but_Play)
            Next
            WaitFor(Function() main.Enabled)
            Assert.True(main.Enabled)
            ' No progress window stays open once the main window is enabled again.
            Assert.Empty(Application.OpenForms.OfType(Of frmInProgress)())
            Assert.Equal("Completed", Scalar("SELECT Status FROM Tournaments"))
            ' For a team event, MSWin holds the country ID that won the final.
            Assert.Equal(Scalar("SELECT WinCountryID FROM TeamMatches WHERE Stage = 'Final'"), Scalar("SELECT MSWin FROM Tournaments"))
            ' Every game played had both sides' line-ups.
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM TeamMatchDetails WHERE Score1 IS NOT NULL AND (LineUpID1 = 0 OR LineUpID2 = 0)"))
            Assert.NotEqual(0L, Scalar("SELECT COUNT(*) FROM PointsWon WHERE Events = 'MS'"))
            Assert.NotEqual(0L, Scalar("SELECT COUNT(*) FROM Ranking WHERE Events = 'MD'"))
            ' A double click on the header of the statistics column (as .NET raises it) opens nothing.
            t.GetType().GetMethod("lst_Match_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, {t.lst_Match, New DataGridViewCellEventArgs(9, -1)})
            ' The statistics icon of a game asks for that game's statistics; an auto game keeps none.
            Raise(t.lst_Match, "OnCellDoubleClick", New DataGridViewCellEventArgs(9, 1))
            ' PlayTest's timer captured the message box text, and the last one is the notice for
            ' row 1's auto game.
            Assert.Equal("Statistics not avialable", Messages.Last())
            ' A second team wizard seeds in a window of its own; closed, it leaves the edition unplayed.
            Uber = True
            ' With Uber set, Team picks the Uber Cup and closes its seeding window.
            MenuItem(main, "mnu_StartPlay").PerformClick()
            ' Closing the seeding window leaves only the Thomas Cup's team window open.
            Assert.Single(main.MdiChildren.OfType(Of frmTournamentTeam)())
            ' The Uber Cup edition, organiser 2, stays at Schedule.
            Assert.Equal("Schedule", Scalar("SELECT Status FROM Tournaments WHERE OrgID = 2"))
            Dim seeds = Seeding.OfType(Of frmSeedsTeam)().ToList()
            ' One seeding window is kept from each run, the Thomas Cup's advanced and the Uber
            ' Cup's closed, and they must be different instances.
            Assert.Equal(2, seeds.Count)
            Assert.NotSame(seeds(0), seeds(1))
        End Using
    End Sub
End Class

' Job 9 and the rules play rests on: the live screen's head-to-head, match statistics, the seeded draw.
Public Class LiveAndDrawTests
    Inherits PlayTest

    ' Pairs 1 and 2 met twice in 2007, once on each side of the draw, and meet again in 2008.
    Private Sub Meetings()
        ' Tournament 1 is completed and tournament 2 is in progress; match 3 is the pending
        ' doubles and match 5 a live singles; team games S1 and S2 share match 7 in Statistics.
        Scalar("INSERT INTO Tournaments (TournamentID, OrgID, StartDate, MDEvents, WSEvents, HostCountry, HostCity, Status) VALUES
 (1, 3, '20070105', -1, -1, 'China', 'Beijing', 'Completed'), (2, 5, '20080105', -1, -1, 'China', 'Beijing', 'InProgress');
INSERT INTO Matches (MatchID, TournamentID, Events, GameNo, Round, ID1, ID2, Score1, Score2, Score3, WinID, PlayType) VALUES
 (1, 1, 'MD', 62, 'Semi', 2, 1, '21-19', '19-21', '21-17', 2, 'Auto'), (2, 1, 'MD', 63, 'Final', 1, 2, '21-15', '21-18', '', 1, 'Auto'),
 (3, 2, 'MD', 2, '1', 1, 2, NULL, NULL, NULL, NULL, 'Live'), (4, 1, 'WS', 63, 'Final', 1, 2, '21-15', '18-21', '21-19', 1, 'Live'),
 (5, 2, 'MS', 3, '1', 1, 2, NULL, NULL, NULL, NULL, 'Live');
INSERT INTO Statistics (TournamentID, MatchID, Events, ID1, Smash1, Net1, Clear1, Other1, Unforced1, Service1, ID2, Smash2, Net2, Clear2, Other2, Unforced2, Service2)
 VALUES (1, 4, 'WS', 1, 9, 8, 7, 6, 5, 4, 2, 3, 2, 1, 0, 1, 2), (2, 7, 'S1', 1, 1, 1, 1, 1, 1, 1, 2, 1, 1, 1, 1, 1, 1), (2, 7, 'S2', 3, 5, 1, 1, 1, 1, 1, 4, 6, 1, 1, 1, 1, 1)")
    End Sub

    <Fact>
    Public Sub LiveDoublesShowsBothPairsAndTheirEarlierMeetingsEitherWayRound()
        Meetings()
        Using live As New frmLiveDouble
            ' Match 3 of tournament 2 is the pending 2008 meeting: pair 1 shows men 1 and 2, and
            ' pair 2 men 3 and 4.
            live.Passdata(2, "MD", 3)
            Assert.Equal({"CHN Men 1", "CHN Men 2", "CHN Men 3", "CHN Men 4"}, {live.lbl_PlayerName1a.Text, live.lbl_PlayerName1b.Text, live.lbl_PlayerName2a.Text, live.lbl_PlayerName2b.Text})
            ' Both 2007 meetings are listed even though the pairs swapped sides between them.
            Assert.Equal(2, live.lst_MatchResults.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub LiveSinglesBetweenTwoOfTheUsersEntriesAsksWhichOneToPlay()
        Meetings()
        ' Marking MS entries 1 and 2 as the user's and reloading UserMS puts both sides of match 5
        ' under user control.
        Scalar("UPDATE MS SET Control = 'User' WHERE MSID IN (1, 2)")
        vellelor.modLib.LoadUserControl("MS")
        ' The control window is answered with the second pick, so the live screen plays CHN Men 2.
        Answer = Sub(f) Click(CType(f, frmSelectControl).but_Pick2)
        Try
            Using live As New frmLiveSingle
                live.Passdata(2, "MS", 5)
                Assert.Equal("CHN Men 2 (CHN)", live.lbl_PickName.Text)
                Assert.True(live.TabItem_GamePlan.Visible)
            End Using
        Finally
            ' UserMS is shared state filled by LoadUserControl, so it is cleared even when an
            ' assertion fails.
            Array.Clear(UserMS, 0, UserMS.Length)
        End Try
    End Sub

    <Fact>
    Public Sub SinglesStatisticsNameBothWomenAndShowTheCountsOfTheGameAskedFor()
        Meetings()
        Using stats As New frmStatisticsSingle
            ' The smash counts come from Smash1 and Smash2 of the WS row for match 4, which are 9
            ' and 3.
            stats.PassData(1, 4, "WS", "21-15 18-21 21-19")
            Assert.Equal({"CHN Women 1", "CHN Women 2"}, {stats.lbl_PlayerName1.Text, stats.lbl_PlayerName2.Text})
            Assert.Equal({"9", "3", "19"}, {stats.lbl_SmashWin1.Text, stats.lbl_SmashWin2.Text, stats.lbl_game2c.Text})
        End Using
        ' A team tie keeps one row for each live game; the second singles shows its own counts.
        Using stats As New frmStatisticsSingle
            ' Match 7 has rows for S1 and S2; asking for S2 gives 5 and 6, not S1's 1 and 1.
            stats.PassData(2, 7, "S2", "21-15 21-18")
            Assert.Equal({"5", "6"}, {stats.lbl_SmashWin1.Text, stats.lbl_SmashWin2.Text})
        End Using
    End Sub

    ' The defending champion is the winner of the latest completed edition before this one.
    <Fact>
    Public Sub TheDefendingChampionWonTheLatestEarlierEdition()
        ' Two completed editions of organiser 1, won by 2 in 2004 and by 3 in 2006, come before
        ' the scheduled 2008 edition.
        Scalar("INSERT INTO Tournaments (TournamentID, OrgID, StartDate, HostCountry, HostCity, MSWin, Status) VALUES
 (1, 1, '20040301', 'China', 'Beijing', 2, 'Completed'), (2, 1, '20060301', 'China', 'Beijing', 3, 'Completed'), (3, 1, '20080301', 'China', 'Beijing', NULL, 'Schedule')")
        LoadCurrentTournament()
        Using teams As New frmSelectTeams
            Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
            ' GetDefendingChampion is private and fills the private DefendingChampion field, and
            ' reflection reaches both.
            GetType(frmSelectTeams).GetMethod("GetDefendingChampion", flags).Invoke(teams, Nothing)
            ' Country 3, the 2006 winner, is expected rather than the 2004 winner, 2.
            Assert.Equal(3, CType(GetType(frmSelectTeams).GetField("DefendingChampion", flags).GetValue(teams), TeamInfo).CountryID)
        End Using
    End Sub

    ' After a tournament, a doubles pair and a singles player of the same ID are ranked apart.
    <Theory>
    <InlineData(GetType(frmTournament))>
    <InlineData(GetType(frmTournamentTeam))>
    Public Sub RankingKeepsTheSameIDInTwoEventsApart(form As Type)
        ' ID 7 has points in both MD and MS, and ID 8 only in MS.
        Scalar("INSERT INTO Tournaments (TournamentID, OrgID, StartDate, Status) VALUES (1, 1, '20080303', 'Completed');
INSERT INTO PointsWon (TournamentID, CompletedDate, Events, ID, Points) VALUES (1, '20080309', 'MD', 7, 300), (1, '20080309', 'MS', 7, 500), (1, '20080309', 'MS', 8, 100)")
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' Both form types are built without being shown; UpdateRankingTable is given the loaded
        ' Tournament, a progress form in frm, and a worker that reports progress, all set here by
        ' reflection.
        Using t As Form = CType(Activator.CreateInstance(form), Form), progress As New frmInProgress
            With CType(form.GetField("Tournament", flags).GetValue(t), V_Tournaments)
                .ConnectionString = dbConn
                .LoadAll()
            End With
            form.GetField("frm", flags).SetValue(t, progress)
            CType(form.GetProperty("Worker", flags).GetValue(t), ComponentModel.BackgroundWorker).WorkerReportsProgress = True
            form.GetMethod("UpdateRankingTable", flags).Invoke(t, Nothing)
        End Using
        ' Each event keeps its own total: 300 for MD 7, 500 for MS 7, 100 for MS 8.
        Assert.Equal(New Object() {300L, 500L, 100L}, {Scalar("SELECT Point FROM Ranking WHERE Events = 'MD' AND ID = 7"), Scalar("SELECT Point FROM Ranking WHERE Events = 'MS' AND ID = 7"), Scalar("SELECT Point FROM Ranking WHERE Events = 'MS' AND ID = 8")})
    End Sub

    ' An event without seeds keeps its header row: the next event's header and seeds follow it.
    <Fact>
    Public Sub SeedsTabHeadsAnEventWithoutSeeds()
        ' MS and WS are both on, but only WS gets a seed, the lowest WSID.
        Scalar("INSERT INTO Tournaments (TournamentID, OrgID, StartDate, MSEvents, MDEvents, WSEvents, WDEvents, XDEvents, Status) VALUES (1, 1, '20080303', 1, 0, 1, 0, 0, 'InProgress');
INSERT INTO Seeds (TournamentID, Events, ID, SeedNo) SELECT 1, 'WS', MIN(WSID), 1 FROM WS")
        Using t As New frmTournament
            Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
            With CType(GetType(frmTournament).GetField("Tournament", flags).GetValue(t), V_Tournaments)
                .ConnectionString = dbConn
                .LoadAll()
            End With
            GetType(frmTournament).GetMethod("Load_SeedTab", flags).Invoke(t, Nothing)
            ' Column 0 holds the MS header, then the WS header, then seed number 1.
            Assert.Equal({"MS", "WS", "1"}, t.lst_Seeds.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(0).Value)))
        End Using
    End Sub

    ' Seeds 1 and 2 head the two halves; seed 3 shares seed 1's country and so goes to the other half.
    ' Each of the eight seeds faces a bye, and every other entrant fills one of the other slots.
    <Fact>
    Public Sub SeedsFaceTheByesCompatriotSeedsSplitAndEveryEntrantGetsOneSlot()
        ' The arrays are used from index 1: seeds(i, 1) is the entrant and seeds(i, 2) its
        ' country.
        Dim seeds(8, 2) As Integer
        Dim entrants(56), countries(56) As Integer
        For i = 1 To 56
            entrants(i) = i
            ' Seeds 1 to 8 have countries 1 to 8, except seed 3, which shares country 1; the rest
            ' get 9 + i Mod 12, so entrant 9 gets 18.
            countries(i) = If(i <= 8, If(i = 3, 1, i), 9 + i Mod 12)
            If i <= 8 Then seeds(i, 1) = i : seeds(i, 2) = countries(i)
        Next
        Using draw As New frmSeeds
            Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
            ' InitialMatchSlot prepares the shared MatchTableMS, and the next two calls place the
            ' seeds and then everyone else into it.
            GetType(frmSeeds).GetMethod("InitialMatchSlot", flags).Invoke(draw, Nothing)
            GetType(frmSeeds).GetMethod("AllocateSeedPlayers", flags).Invoke(draw, {seeds, MatchTableMS})
            GetType(frmSeeds).GetMethod("AllocateAllOtherPlayers", flags).Invoke(draw, {entrants, countries, MatchTableMS, seeds})
        End Using
        ' Seed 1 takes slot 1 and seed 2 slot 64; seed 3 goes to slot 48 in seed 2's half, away
        ' from seed 1; seed 4 takes slot 17.
        Assert.Equal({1, 2, 3, 4}, {MatchTableMS(1, 1), MatchTableMS(64, 1), MatchTableMS(48, 1), MatchTableMS(17, 1)})
        ' Each bye slot holds -1, and its first-round partner, the odd or even neighbour, holds a
        ' seed from 1 to 8.
        For Each bye In {2, 10, 18, 26, 39, 47, 55, 63}
            Assert.Equal(-1, MatchTableMS(bye, 1))
            Assert.InRange(MatchTableMS(If(bye Mod 2 = 0, bye - 1, bye + 1), 1), 1, 8)
        Next
        ' All 56 IDs appear exactly once among the 64 slots.
        Dim placed = Enumerable.Range(1, 64).Select(Function(s) MatchTableMS(s, 1)).Where(Function(id) id > 0).OrderBy(Function(id) id)
        Assert.Equal(Enumerable.Range(1, 56), placed)
    End Sub
End Class
