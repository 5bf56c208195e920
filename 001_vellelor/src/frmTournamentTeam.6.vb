' Runs a day's team ties on the lst_Match grid and plans team line-ups from the database. The Play
' handler first scans the grid for the first unfinished, unplayed row. It then walks forward row
' by row. On a team header row it plans line-ups, or for the controlled country hands the line-up
' to PlayLiveLineUp. On a match row it plays the match, either automatically or live.
' PlanTeamLineUp fills the form-level SingleA/SingleB/DoubleA/DoubleB arrays through the loader
' methods and builds the pick arrays before SaveTeamLineUp stores them. TeamIndex, Playing and the
' day labels are shared state that tie these steps together.
Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays every remaining row of the grid in one synchronous loop. It stops early only when a
    ''' live call returns False, and otherwise runs until the row index reaches the grid's row
    ''' count.
    ''' </summary>
    Private Sub but_Play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Play.Click
        ' Guards against re-entry while the loop below is still running, because the loop sets
        ' Playing before it starts.
        If Playing = True Then Return

        Dim Running As Boolean
        Dim RowNo As Integer = 0
        Dim MatchUpID As Integer = -1
        Dim TeamAScore As Integer
        Dim TeamBScore As Integer
        Dim MatchOver As Boolean

        'Get MatchUpID & row index
        For RowNo = 0 To lst_Match.Rows.Count - 1
            ' A non-zero Cells(4).Tag marks a team header row. MatchOver is reset only here, so
            ' the match rows that follow a header inherit that header's finished state, and
            ' TeamIndex keeps pointing at that header.
            If lst_Match.Rows(RowNo).Cells(4).Tag <> 0 Then
                MatchOver = False

                TeamIndex = RowNo

                TeamAScore = lst_Match.Rows(RowNo).Cells(5).Tag
                TeamBScore = lst_Match.Rows(RowNo).Cells(10).Tag

                ' With an empty Cells(0).Tag the tie ends at 3 wins (3-1 is over). Otherwise it
                ' ends only once 5 matches have been decided: 3-1 sums to 4 and is not over, while
                ' 3-2 sums to 5 and is over.
                If lst_Match.Rows(RowNo).Cells(0).Tag = "" AndAlso (TeamAScore >= 3 Or TeamBScore >= 3) Then
                    MatchOver = True
                ElseIf TeamAScore + TeamBScore = 5 Then
                    MatchOver = True
                End If

            End If

            ' A row qualifies as the start point only if its Cells(8) text is blank, its
            ' Cells(10).Tag is blank or "0", and its Cells(10) text is non-blank. The first such
            ' row ends the scan.
            If MatchOver = False Then
                If Trim(lst_Match.Rows(RowNo).Cells(8).Value) = "" Then
                    If Trim(lst_Match.Rows(RowNo).Cells(10).Tag) = "" Or Trim(lst_Match.Rows(RowNo).Cells(10).Tag) = "0" Then
                        If lst_Match.Rows(RowNo).Cells(10).Value <> "" Then
                            MatchUpID = RowNo
                            Exit For
                        End If
                    End If
                End If
            End If

        Next

        ' MatchUpID is still -1 only when no row qualified, so there is nothing left to play for
        ' this day.
        If MatchUpID = -1 Then
            MsgBox("All match for " & GetDayNo() & " completed.", MsgBoxStyle.Information, "")
            Return
        End If

        ' The day labels stay disabled while the loop runs. Every exit path below re-enables them
        ' and clears Playing.
        lbl_Day1.Enabled = False
        lbl_Day2.Enabled = False
        lbl_Day3.Enabled = False
        lbl_Day4.Enabled = False
        lbl_Day5.Enabled = False
        lbl_Day6.Enabled = False
        lbl_Day7.Enabled = False

        ' Running is the loop flag. Reaching the last row or a False from any live call clears it.
        Running = True
        Playing = True
        Do While Running = True

            ' Rows whose Cells(10) text is "Auto" are planned and played without live calls. Every
            ' other row goes through the live branch further down.
            If lst_Match.Rows(MatchUpID).Cells(10).Value = "Auto" Then
                'No
                If lst_Match.Rows(MatchUpID).Cells(4).Tag <> 0 Then

                    'Check Next match is have player planned
                    If lst_Match.Rows(MatchUpID + 1).Cells(2).Value = "" Then
                        ' Line-ups are planned only when the next row's Cells(2) is still empty,
                        ' so a header revisited after planning is not re-planned.
                        Call PlanTeamLineUp(MatchUpID)

                    End If

                    ' Later match rows check their score against this header row through
                    ' TeamIndex.
                    TeamIndex = MatchUpID

                Else
                    '3 player win a team
                    If lst_Match.Rows(TeamIndex).Cells(0).Tag = "" Then
                        'Check match is end
                        If lst_Match.Rows(TeamIndex).Cells(5).Tag < 3 AndAlso _
                lst_Match.Rows(TeamIndex).Cells(10).Tag < 3 Then
                            'And the other team have enough player

                            Call PlayingMatch(lst_Match.Rows(MatchUpID).Cells(8).Tag, MatchUpID)

                        End If
                    Else

                        ' When the header's Cells(0).Tag is set, the match row is played with no
                        ' score check here. The 5-match limit is applied only in the scan at the
                        ' start.
                        Call PlayingMatch(lst_Match.Rows(MatchUpID).Cells(8).Tag, MatchUpID)

                    End If
                End If

            Else
                'Yes
                If lst_Match.Rows(MatchUpID).Cells(4).Tag <> 0 Then
                    'Check Next match is have player planned
                    If lst_Match.Rows(MatchUpID + 1).Cells(2).Value = "" Then
                        ' A header row involving ControlCountryID gets its line-up from
                        ' PlayLiveLineUp. Any other pairing is planned automatically by
                        ' PlanTeamLineUp.
                        If lst_Match.Rows(MatchUpID).Cells(4).Tag = ControlCountryID OrElse _
                        lst_Match.Rows(MatchUpID).Cells(6).Tag = ControlCountryID Then
                            'Live Score
                            If PlayLiveLineUp(lTournamentID, lst_Match.Rows(MatchUpID).Cells(8).Tag, MatchUpID) = True Then
                                ' True from the live call keeps the loop going to the next row.
                                Running = True
                            Else
                                ' False abandons the run at this row. Because Cells(8) is still
                                ' blank, the next Play click's scan can pick this row up again.
                                Running = False
                                lbl_Day1.Enabled = True
                                lbl_Day2.Enabled = True
                                lbl_Day3.Enabled = True
                                lbl_Day4.Enabled = True
                                lbl_Day5.Enabled = True
                                lbl_Day6.Enabled = True
                                lbl_Day7.Enabled = True

                                Playing = False
                                Return
                            End If

                        Else

                            ' Neither team is the controlled country, so both line-ups are
                            ' generated without user input.
                            Call PlanTeamLineUp(MatchUpID)

                        End If

                    End If

                    ' Sets the header that the following match rows are checked against, exactly
                    ' as in the Auto branch.
                    TeamIndex = MatchUpID

                Else
                    '3 player win a team
                    If lst_Match.Rows(TeamIndex).Cells(0).Tag = "" Then
                        'Check match is end
                        If lst_Match.Rows(TeamIndex).Cells(5).Tag < 3 AndAlso _
                lst_Match.Rows(TeamIndex).Cells(10).Tag < 3 Then
                            'And the other team have enough player

                            If InStr(lst_Match.Rows(MatchUpID).Cells(2).Value, "S") <> 0 Then
                                ' An "S" anywhere in the Cells(2) text sends the row to
                                ' PlayLiveSingle. Any other text, including "D1" and "D2", goes to
                                ' PlayLiveDouble.
                                If PlayLiveSingle(lTournamentID, lst_Match.Rows(MatchUpID).Cells(2).Value, _
                    lst_Match.Rows(MatchUpID).Cells(1).Tag, MatchUpID, _
                    lst_Match.Rows(MatchUpID).Cells(8).Tag) = True Then
                                    Running = True
                                Else
                                    ' Same abort path as the line-up call: the labels are
                                    ' restored, Playing is cleared, and the handler returns before
                                    ' the row advance.
                                    Running = False
                                    lbl_Day1.Enabled = True
                                    lbl_Day2.Enabled = True
                                    lbl_Day3.Enabled = True
                                    lbl_Day4.Enabled = True
                                    lbl_Day5.Enabled = True
                                    lbl_Day6.Enabled = True
                                    lbl_Day7.Enabled = True

                                    Playing = False
                                    Return
                                End If

                            Else
                                If PlayLiveDouble(lTournamentID, lst_Match.Rows(MatchUpID).Cells(2).Value, _
                    lst_Match.Rows(MatchUpID).Cells(1).Tag, MatchUpID, lst_Match.Rows(MatchUpID).Cells(8).Tag) = True Then
                                    Running = True
                                Else
                                    Running = False
                                    lbl_Day1.Enabled = True
                                    lbl_Day2.Enabled = True
                                    lbl_Day3.Enabled = True
                                    lbl_Day4.Enabled = True
                                    lbl_Day5.Enabled = True
                                    lbl_Day6.Enabled = True
                                    lbl_Day7.Enabled = True

                                    Playing = False
                                    Return
                                End If
                            End If
                        End If
                    Else

                        ' With Cells(0).Tag set on the header, the live match is played with no
                        ' 3-win check, mirroring the Auto branch.
                        If InStr(lst_Match.Rows(MatchUpID).Cells(2).Value, "S") <> 0 Then
                            If PlayLiveSingle(lTournamentID, lst_Match.Rows(MatchUpID).Cells(2).Value, _
                    lst_Match.Rows(MatchUpID).Cells(1).Tag, MatchUpID, _
                    lst_Match.Rows(MatchUpID).Cells(8).Tag) = True Then
                                Running = True
                            Else
                                Running = False
                                lbl_Day1.Enabled = True
                                lbl_Day2.Enabled = True
                                lbl_Day3.Enabled = True
                                lbl_Day4.Enabled = True
                                lbl_Day5.Enabled = True
                                lbl_Day6.Enabled = True
                                lbl_Day7.Enabled = True

                                Playing = False
                                Return
                            End If

                        Else
                            If PlayLiveDouble(lTournamentID, lst_Match.Rows(MatchUpID).Cells(2).Value, _
                    lst_Match.Rows(MatchUpID).Cells(1).Tag, MatchUpID, lst_Match.Rows(MatchUpID).Cells(8).Tag) = True Then
                                Running = True
                            Else
                                Running = False
                                lbl_Day1.Enabled = True
                                lbl_Day2.Enabled = True
                                lbl_Day3.Enabled = True
                                lbl_Day4.Enabled = True
                                lbl_Day5.Enabled = True
                                lbl_Day6.Enabled = True
                                lbl_Day7.Enabled = True

                                Playing = False
                                Return
                            End If
                        End If
                    End If
                End If
            End If

            ' After a "D1" or "D2" row the loop skips the row directly below it. Every other row
            ' advances by one.
            If lst_Match.Rows(MatchUpID).Cells(2).Value = "D1" OrElse lst_Match.Rows(MatchUpID).Cells(2).Value = "D2" Then
                MatchUpID = MatchUpID + 2
            Else
                MatchUpID = MatchUpID + 1
            End If

            ' The loop ends only when the index lands exactly on the row count. The Day 7 case
            ' then hands off to the background worker instead of showing the completion message.
            If MatchUpID = lst_Match.Rows.Count Then
                If GetDayNo() = "Day 7" Then
                    ' The progress form is shown and frmMain is disabled before Worker starts, so
                    ' the UI stays blocked while the worker runs.
                    frm = New frmInProgress
                    frm.lbl_Description.Text = "Calculate ranking points....."
                    frm.Show()
                    frmMain.Enabled = False
                    Worker.RunWorkerAsync()
                Else
                    MsgBox("All match for " & GetDayNo() & " completed.", MsgBoxStyle.Information, "")
                End If
                ' Clearing Running here is the normal exit for a completed day.
                Running = False
            End If
        Loop
        ' Shared cleanup for the normal exit, mirroring the early-return paths above.
        Playing = False
        lbl_Day1.Enabled = True
        lbl_Day2.Enabled = True
        lbl_Day3.Enabled = True
        lbl_Day4.Enabled = True
        lbl_Day5.Enabled = True
        lbl_Day6.Enabled = True
        lbl_Day7.Enabled = True

    End Sub

    ''' <summary>
    ''' Plans both teams' line-ups for the header row at RowIndex. Cells(4).Tag is team A's country
    ''' and Cells(6).Tag is team B's. The order matters: seeds and players must be loaded before any
    ''' plan is chosen, and SaveTeamLineUp runs last.
    ''' </summary>
    Private Sub PlanTeamLineUp(ByVal RowIndex As Integer)
        ' Sets TeamASeed and TeamBSeed, which the gap test below relies on.
        Call Load_TeamSeedNo_ForPlanTeamLineUp(lst_Match.Rows(RowIndex).Cells(4).Tag, lst_Match.Rows(RowIndex).Cells(6).Tag)

        ' Overwrites the form-level A and B arrays for this pairing, so any earlier planning data
        ' is replaced.
        Call Load_TeamPlayers_ForPlanTeamLineUp(lst_Match.Rows(RowIndex).Cells(4).Tag, SingleA, DoubleA)
        Call Load_TeamPlayers_ForPlanTeamLineUp(lst_Match.Rows(RowIndex).Cells(6).Tag, SingleB, DoubleB)

        'Deleted previous plan
        ReDim Preserve SingleAPick(-1)
        ' ReDim Preserve to -1 leaves each pick array empty, so picks from an earlier tie cannot
        ' leak into this one.
        ReDim Preserve SingleBPick(-1)
        ReDim Preserve DoubleAPick(-1)
        ReDim Preserve DoubleBPick(-1)

        'Plan my team
        Dim rndNo As Integer
        Dim DDoublePlan As String
        Dim DDoublePlanB As String
        Dim DSinglePlan As String
        Dim DSinglePlanB As String

        ' A lower seed number counts as the better team, and only a gap above 6 changes the
        ' strategy. Seeds 2 and 10 (gap 8) take the first branch with A favoured; seeds 3 and 9
        ' (gap 6) fall to the Else. A team with no Teams row keeps seed 999999, so it becomes the
        ' weaker side.
        If Math.Abs(TeamASeed - TeamBSeed) > 6 Then
            If TeamASeed < TeamBSeed Then
                'TeamA is better than TeamB
                rndNo = ran.Next(1, 101)

                Call PlanTeamLineUp_SingleRandom(SingleA, SingleAPick)

                ' ran.Next(1, 101) returns 1 to 100, so the favoured side's doubles are random in
                ' 40 of 100 cases (61 to 100) and chosen against the opponent otherwise. Its
                ' singles are always random.
                If rndNo > 60 Then
                    Call PlanTeamLineUp_DoubleRandom(DoubleA, DoubleAPick)
                Else
                    DDoublePlan = Choose_DoublePlan(DoubleA, DoubleB)

                    Call PlanTeamLineUp_DoubleByChoose(DoubleA, DoubleAPick, DDoublePlan)
                End If

                'Plan Opponent
                DSinglePlanB = Choose_SinglePlan(SingleB, SingleA)

                Call PlanTeamLineUp_SingleByChoose(SingleB, SingleBPick, DSinglePlanB)

                ' The weaker team always plans by choosing against the favoured team's lists, for
                ' both singles and doubles.
                DDoublePlanB = Choose_DoublePlan(DoubleB, DoubleA)

                Call PlanTeamLineUp_DoubleByChoose(DoubleB, DoubleBPick, DDoublePlanB)
            Else
                'TeamB is better than TeamA
                Call PlanTeamLineUp_SingleRandom(SingleB, SingleBPick)

                rndNo = ran.Next(1, 101)

                If rndNo > 60 Then
                    Call PlanTeamLineUp_DoubleRandom(DoubleB, DoubleBPick)
                Else
                    DDoublePlanB = Choose_DoublePlan(DoubleB, DoubleA)

                    Call PlanTeamLineUp_DoubleByChoose(DoubleB, DoubleBPick, DDoublePlanB)
                End If

                ' Mirror of the branch above with the roles swapped: B is favoured and A plans
                ' against it.
                DSinglePlan = Choose_SinglePlan(SingleA, SingleB)

                Call PlanTeamLineUp_SingleByChoose(SingleA, SingleAPick, DSinglePlan)

                DDoublePlan = Choose_DoublePlan(DoubleA, DoubleB)

                Call PlanTeamLineUp_DoubleByChoose(DoubleA, DoubleAPick, DDoublePlan)
            End If

        Else
            ' For close seeds, each team plans both singles and doubles against the other's lists.
            DSinglePlan = Choose_SinglePlan(SingleA, SingleB)

            Call PlanTeamLineUp_SingleByChoose(SingleA, SingleAPick, DSinglePlan)

            DDoublePlan = Choose_DoublePlan(DoubleA, DoubleB)

            Call PlanTeamLineUp_DoubleByChoose(DoubleA, DoubleAPick, DDoublePlan)

            'Plan Opponent
            DSinglePlanB = Choose_SinglePlan(SingleB, SingleA)

            Call PlanTeamLineUp_SingleByChoose(SingleB, SingleBPick, DSinglePlanB)

            DDoublePlanB = Choose_DoublePlan(DoubleB, DoubleA)

            Call PlanTeamLineUp_DoubleByChoose(DoubleB, DoubleBPick, DDoublePlanB)
        End If

        ' Every branch fills all four pick arrays before the save.
        Call SaveTeamLineUp(RowIndex)

    End Sub


    ''' <summary>
    ''' Reads both teams' seeds for the current tournament with a single IN query and matches each
    ''' returned row back to its country.
    ''' </summary>
    Private Sub Load_TeamSeedNo_ForPlanTeamLineUp(ByVal CountryIDA As Integer, ByVal CountryIDB As Integer)
        Dim Team As New Teams
        ' 999999 stands in for a team with no row, which ranks it below any real seed in
        ' PlanTeamLineUp's comparison.
        TeamASeed = 999999
        TeamBSeed = 999999


        With Team
            .ConnectionString = dbConn
            ' The IN operand takes a comma-joined list, so both country IDs are fetched together.
            ' If the two IDs are equal, the ElseIf below means only TeamASeed is set.
            .Where.CountryID.Value = CountryIDA.ToString & "," & CountryIDB.ToString
            .Where.CountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.In
            .Where.TournamentID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                While .EOF = False
                    If .CountryID = CountryIDA Then
                        TeamASeed = .Seed
                    ElseIf .CountryID = CountryIDB Then
                        TeamBSeed = .Seed
                    End If
                    .MoveNext()
                End While
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the caller's single and double arrays, passed ByRef, with one country's line-up
    ''' entries for the current tournament.
    ''' </summary>
    Private Sub Load_TeamPlayers_ForPlanTeamLineUp(ByVal CountryID As Integer, ByRef SingleS() As TeamSD, ByRef DoubleD() As TeamSD)

        Dim SCount As Integer
        Dim DCount As Integer

        Dim LineUp As New V_TeamLineUp

        'Load List of available players:
        ReDim Preserve SingleS(-1)
        ' Both arrays start empty, so a country with no rows comes back with zero-length arrays
        ' rather than the previous team's data.
        ReDim Preserve DoubleD(-1)


        With LineUp
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            ' Sorting by Events and then TeamRanking, both ascending, leaves each array in
            ' ascending TeamRanking order.
            .Query.AddOrderBy("Events", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("TeamRanking", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                SCount = 0
                DCount = 0
                While .EOF = False
                    ' Each row grows the matching array by one before filling it. For example, the
                    ' third Single row does ReDim Preserve SingleS(2) and writes index 2.
                    If .Events = "Single" Then
                        ReDim Preserve SingleS(SCount)
                        SingleS(SCount).ID = .LineUpID
                        SingleS(SCount).PlayerID1 = .PlayerID1
                        SingleS(SCount).PlayerName1 = .PlayerName1
                        SingleS(SCount).Ranking = .Ranking
                        SingleS(SCount).TeamRanking = .TeamRanking
                        SingleS(SCount).AVGSkills = .AVGSkills


                        SCount = SCount + 1
                    End If
                    ' Double entries also carry the second player's ID and name. Rows whose Events
                    ' is neither "Single" nor "Double" are skipped.
                    If .Events = "Double" Then
                        ReDim Preserve DoubleD(DCount)
                        DoubleD(DCount).ID = .LineUpID
                        DoubleD(DCount).PlayerID1 = .PlayerID1
                        DoubleD(DCount).PlayerName1 = .PlayerName1
                        DoubleD(DCount).PlayerID2 = .PlayerID2
                        DoubleD(DCount).PlayerName2 = .PlayerName2
                        DoubleD(DCount).Ranking = .Ranking
                        DoubleD(DCount).TeamRanking = .TeamRanking
                        DoubleD(DCount).AVGSkills = .AVGSkills

                        DCount = DCount + 1
                    End If
                    .MoveNext()
                End While
            End If
        End With

    End Sub

    ''' <summary>
    ''' Loads both teams in one call, writing straight into SingleA, DoubleA, SingleB and DoubleB
    ''' with two identical queries that differ only in country.
    ''' </summary>
    Private Sub Load_TeamPlayers_ForPlanTeamLineUpOld(ByVal CountryIDA As Integer, ByVal CountryIDB As Integer, ByVal RowIndex As Integer)
        Dim SCount As Integer
        Dim DCount As Integer
        Dim LineUp As New V_TeamLineUp
        Dim LineUpOpp As New V_TeamLineUp

        'Load List of available players:
        ReDim Preserve SingleA(-1)
        ' All four shared arrays are emptied first, so a team with no rows ends up with empty
        ' arrays.
        ReDim Preserve SingleB(-1)
        ReDim Preserve DoubleA(-1)
        ReDim Preserve DoubleB(-1)

        'TeamA
        With LineUp
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.CountryID.Value = CountryIDA
            .Where.CountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.AddOrderBy("Events", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("TeamRanking", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                SCount = 0
                DCount = 0
                While .EOF = False
                    If .Events = "Single" Then
                        ReDim Preserve SingleA(SCount)
                        'Team A
                        SingleA(SCount).ID = .LineUpID
                        SingleA(SCount).PlayerID1 = .PlayerID1
                        SingleA(SCount).PlayerName1 = .PlayerName1
                        SingleA(SCount).Ranking = .Ranking
                        SingleA(SCount).TeamRanking = .TeamRanking
                        SingleA(SCount).AVGSkills = .AVGSkills


                        SCount = SCount + 1
                    End If
                    If .Events = "Double" Then
                        ReDim Preserve DoubleA(DCount)
                        DoubleA(DCount).ID = .LineUpID
                        DoubleA(DCount).PlayerID1 = .PlayerID1
                        DoubleA(DCount).PlayerName1 = .PlayerName1
                        DoubleA(DCount).PlayerID2 = .PlayerID2
                        DoubleA(DCount).PlayerName2 = .PlayerName2
                        DoubleA(DCount).Ranking = .Ranking
                        DoubleA(DCount).TeamRanking = .TeamRanking
                        DoubleA(DCount).AVGSkills = .AVGSkills

                        DCount = DCount + 1
                    End If
                    .MoveNext()
                End While
            End If
        End With

        'TeamB
        With LineUpOpp
            ' The counters are reset before this loop, so team B's arrays are filled from index 0
            ' independently of team A's.
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.CountryID.Value = CountryIDB
            .Where.CountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.AddOrderBy("Events", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("TeamRanking", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                SCount = 0
                DCount = 0
                While .EOF = False
                    If .Events = "Single" Then
                        ReDim Preserve SingleB(SCount)
                        SingleB(SCount).ID = .LineUpID
                        SingleB(SCount).PlayerID1 = .PlayerID1
                        SingleB(SCount).PlayerName1 = .PlayerName1
                        SingleB(SCount).Ranking = .Ranking
                        SingleB(SCount).TeamRanking = .TeamRanking
                        SingleB(SCount).AVGSkills = .AVGSkills


                        SCount = SCount + 1
                    End If
                    If .Events = "Double" Then
                        ReDim Preserve DoubleB(DCount)
                        DoubleB(DCount).ID = .LineUpID
                        DoubleB(DCount).PlayerID1 = .PlayerID1
                        DoubleB(DCount).PlayerName1 = .PlayerName1
                        DoubleB(DCount).PlayerID2 = .PlayerID2
                        DoubleB(DCount).PlayerName2 = .PlayerName2
                        DoubleB(DCount).Ranking = .Ranking
                        DoubleB(DCount).TeamRanking = .TeamRanking
                        DoubleB(DCount).AVGSkills = .AVGSkills


                        DCount = DCount + 1
                    End If
                    .MoveNext()
                End While
            End If
        End With

    End Sub

End Class
