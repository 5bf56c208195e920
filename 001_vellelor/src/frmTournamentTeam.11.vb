' Runs the knockout side of a team tournament from the match grid lst_Match and the group grids
' lst_GroupA to lst_GroupD. The live doubles and live lineup dialogs are shown modally. Their
' results are copied back into grid cell values and tags, then SaveMatchResult or SaveTeamLineUp
' stores them. Row TeamIndex of lst_Match carries the team-level state: both countries, the rubber
' tally and the round name. Group standings become knockout pairings for matches 13 to 20, and
' each winner is written into the match it advances to. Both database routines build one
' semicolon-separated SQL batch, run it in a transaction and then reload the knockout tab.
Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays one doubles rubber through frmLiveDouble. MatchNo is the first of two grid rows for
    ''' the rubber, with side A's players in cell 3 and side B's in cell 7. Row TeamIndex keeps the
    ''' team tally in the tags of cells 5 and 10. The function returns the dialog's LiveStatus
    ''' whether or not a score came back.
    ''' </summary>
    Private Function PlayLiveDouble(ByVal TournamentID As Integer, ByVal events As String, ByVal MatchID As Integer, ByVal MatchNo As Integer, ByVal GameID As Integer) As Boolean

        ' The dialog is modal, so the code below runs only after it closes.
        Dim frmLD As New frmLiveDouble
        frmLD.Passdata(TournamentID, events, MatchID, GameID)
        frmLD.Text = "Live Score"
        frmLD.ShowDialog()
        frmLD.Dispose()

        ' A blank Score means no result was entered, so the grid, the tallies and the database are
        ' left as they were.
        If Trim(frmLD.Score) <> "" Then

            Dim WinCountryID As Integer

            Dim ScoreA As Integer
            Dim ScoreB As Integer

            ' The side with two games won (win1 or win2 equal to 2) takes the rubber. Its country
            ' ID comes from the tag of its column, and both of its player rows are bolded.
            If frmLD.win1 = 2 Then
                WinCountryID = lst_Match.Rows(MatchNo).Cells(3).Tag
                lst_Match.Rows(MatchNo).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                lst_Match.Rows(MatchNo + 1).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                ' Example: the tally tags are 1 in cell 5 and 2 in cell 10, and side A wins.
                ' ScoreA becomes 2, ScoreB stays 2, and the team row will read "2 - 2".
                ScoreA = lst_Match.Rows(TeamIndex).Cells(5).Tag + 1
                lst_Match.Rows(TeamIndex).Cells(5).Tag = ScoreA
                ScoreB = lst_Match.Rows(TeamIndex).Cells(10).Tag
            ElseIf frmLD.win2 = 2 Then
                WinCountryID = lst_Match.Rows(MatchNo).Cells(7).Tag
                lst_Match.Rows(MatchNo).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                lst_Match.Rows(MatchNo + 1).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                ScoreB = lst_Match.Rows(TeamIndex).Cells(10).Tag + 1
                lst_Match.Rows(TeamIndex).Cells(10).Tag = ScoreB
                ScoreA = lst_Match.Rows(TeamIndex).Cells(5).Tag
            End If
            ' The game-by-game score string goes on the rubber's first row, and the running team
            ' tally goes on row TeamIndex.
            lst_Match.Rows(MatchNo).Cells(8).Value = frmLD.Score
            lst_Match.Rows(TeamIndex).Cells(8).Value = ScoreA & " - " & ScoreB

            lst_Match.Refresh()
            ' The form-level WinnerPoint and LoserPoint are taken from the dialog before
            ' SaveMatchResult runs. The dialog's six Score values are passed straight through to
            ' it.
            WinnerPoint = frmLD.WinnerPoint
            LoserPoint = frmLD.LoserPoint
            SaveMatchResult(GameID, MatchNo, ScoreA, ScoreB, WinCountryID, frmLD.win1, frmLD.win2, frmLD.Score11, frmLD.Score21, frmLD.Score12, frmLD.Score22, frmLD.Score13, frmLD.Score23)
        End If

        Return frmLD.LiveStatus

    End Function

    ''' <summary>
    ''' Lets the user set the lineup of their own team in frmLiveTeamLineUp, fills the opponent's
    ''' lineup automatically, and saves both. Row RowIndex holds the two countries in the tags of
    ''' cells 4 (side A) and 6 (side B). The function returns LineUpStatus, and when that is False
    ''' nothing is changed or saved.
    ''' </summary>
    Private Function PlayLiveLineUp(ByVal TournamentID As Integer, ByVal GameID As Integer, ByVal RowIndex As Integer) As Boolean

        Dim c, o As Integer
        Dim frmLT As New frmLiveTeamLineUp

        ' c is the ControlCountryID team and o is its opponent, whichever grid side each one sits
        ' on.
        If lst_Match.Rows(RowIndex).Cells(4).Tag = ControlCountryID Then
            c = lst_Match.Rows(RowIndex).Cells(4).Tag
            o = lst_Match.Rows(RowIndex).Cells(6).Tag
        Else
            o = lst_Match.Rows(RowIndex).Cells(4).Tag
            c = lst_Match.Rows(RowIndex).Cells(6).Tag
        End If
        frmLT.Passdata(TournamentID, GameID, c, o)

        frmLT.ShowDialog()
        frmLT.Dispose()

        If frmLT.LineUpStatus = True Then

            'Reset Seed
            ReDim Preserve SingleAPick(-1), SingleBPick(-1)
            ReDim Preserve DoubleAPick(-1), DoubleBPick(-1)

            ' The pick arrays were emptied just above (upper bound -1). TeamASeed, TeamBSeed and
            ' both sides' player pools are then reloaded from the row's two country tags before
            ' any picks are filled.
            Load_TeamSeedNo_ForPlanTeamLineUp(lst_Match.Rows(RowIndex).Cells(4).Tag, lst_Match.Rows(RowIndex).Cells(6).Tag)
            Load_TeamPlayers_ForPlanTeamLineUp(lst_Match.Rows(RowIndex).Cells(4).Tag, SingleA, DoubleA)
            Load_TeamPlayers_ForPlanTeamLineUp(lst_Match.Rows(RowIndex).Cells(6).Tag, SingleB, DoubleB)
            Dim r As Integer
            Dim Plan1, Plan2 As String
            If lst_Match.Rows(RowIndex).Cells(4).Tag = ControlCountryID Then

                ' The user's team is side A. Three singles slots (S1 to S3, players SP1 to SP3)
                ' and two doubles slots (D1 and D2, two players each) are copied from the dialog.
                ReDim Preserve SingleAPick(2)
                ReDim Preserve DoubleAPick(1)
                SingleAPick(0).ID = frmLT.S1
                SingleAPick(0).PlayerID1 = frmLT.SP1
                SingleAPick(1).ID = frmLT.S2
                SingleAPick(1).PlayerID1 = frmLT.SP2
                SingleAPick(2).ID = frmLT.S3
                SingleAPick(2).PlayerID1 = frmLT.SP3
                DoubleAPick(0).ID = frmLT.D1
                DoubleAPick(0).PlayerID1 = frmLT.DP11
                DoubleAPick(0).PlayerID2 = frmLT.DP12
                DoubleAPick(1).ID = frmLT.D2
                DoubleAPick(1).PlayerID1 = frmLT.DP21
                DoubleAPick(1).PlayerID2 = frmLT.DP22
                ' Seeds more than 6 apart change how side B is planned. Example: TeamASeed 2 and
                ' TeamBSeed 10 differ by 8, and because A's number is lower, B gets the chosen
                ' singles and doubles plans. With A at 10 and B at 2, B gets random singles
                ' instead. A gap of 6 or less always uses both chosen plans.
                If Math.Abs(TeamASeed - TeamBSeed) > 6 Then
                    'ถ้าเลือกที่ใช้อยู่ มีการใช้ทีมรอง เอาทีมหลัก
                    If TeamASeed < TeamBSeed Then
                        Plan1 = Choose_SinglePlan(SingleB, SingleA)
                        PlanTeamLineUp_SingleByChoose(SingleB, SingleBPick, Plan1)

                        Plan2 = Choose_DoublePlan(DoubleB, DoubleA)
                        PlanTeamLineUp_DoubleByChoose(DoubleB, DoubleBPick, Plan2)
                    Else 'ไม่ใช่ก็จัดทีมรอง
                        PlanTeamLineUp_SingleRandom(SingleB, SingleBPick)
                        ' ran.Next(1, 101) yields 1 to 100, so r > 60 holds for 40 of the 100
                        ' values. That gives random doubles about 40% of the time and a chosen
                        ' doubles plan otherwise.
                        r = ran.Next(1, 101)
                        If r > 60 Then
                            PlanTeamLineUp_DoubleRandom(DoubleB, DoubleBPick)
                        Else
                            Plan2 = Choose_DoublePlan(DoubleB, DoubleA)
                            PlanTeamLineUp_DoubleByChoose(DoubleB, DoubleBPick, Plan2)
                        End If
                    End If
                Else
                    Plan1 = Choose_SinglePlan(SingleB, SingleA)
                    PlanTeamLineUp_SingleByChoose(SingleB, SingleBPick, Plan1)

                    Plan2 = Choose_DoublePlan(DoubleB, DoubleA)
                    PlanTeamLineUp_DoubleByChoose(DoubleB, DoubleBPick, Plan2)

                End If

            Else
                ' Mirrors the branch above with the user's team on side B and side A planned
                ' automatically. Here a lower TeamASeed makes side A's singles random.
                ReDim Preserve SingleBPick(2)
                ReDim Preserve DoubleBPick(1)
                SingleBPick(0).ID = frmLT.S1
                SingleBPick(0).PlayerID1 = frmLT.SP1
                SingleBPick(1).ID = frmLT.S2
                SingleBPick(1).PlayerID1 = frmLT.SP2
                SingleBPick(2).ID = frmLT.S3
                SingleBPick(2).PlayerID1 = frmLT.SP3
                DoubleBPick(0).ID = frmLT.D1
                DoubleBPick(0).PlayerID1 = frmLT.DP11
                DoubleBPick(0).PlayerID2 = frmLT.DP12
                DoubleBPick(1).ID = frmLT.D2
                DoubleBPick(1).PlayerID1 = frmLT.DP21
                DoubleBPick(1).PlayerID2 = frmLT.DP22
                If Math.Abs(TeamASeed - TeamBSeed) > 6 Then
                    If TeamASeed < TeamBSeed Then 'ไม่ใช่ก็จัดทีมรอง
                        r = ran.Next(1, 101)
                        PlanTeamLineUp_SingleRandom(SingleA, SingleAPick)

                        If r > 60 Then
                            PlanTeamLineUp_DoubleRandom(DoubleA, DoubleAPick)
                        Else
                            Plan2 = Choose_DoublePlan(DoubleA, DoubleB)
                            PlanTeamLineUp_DoubleByChoose(DoubleA, DoubleAPick, Plan2)
                        End If

                    Else 'ถ้าเลือกที่ใช้อยู่ มีการใช้ทีมรอง เอาทีมหลัก
                        Plan1 = Choose_SinglePlan(SingleA, SingleB)
                        PlanTeamLineUp_SingleByChoose(SingleA, SingleAPick, Plan1)

                        Plan2 = Choose_DoublePlan(DoubleA, DoubleB)
                        PlanTeamLineUp_DoubleByChoose(DoubleA, DoubleAPick, Plan2)
                    End If
                Else
                    Plan1 = Choose_SinglePlan(SingleA, SingleB)
                    PlanTeamLineUp_SingleByChoose(SingleA, SingleAPick, Plan1)

                    Plan2 = Choose_DoublePlan(DoubleA, DoubleB)
                    PlanTeamLineUp_DoubleByChoose(DoubleA, DoubleAPick, Plan2)

                End If
            End If
            ' By this point both sides' pick arrays are filled, whichever side the user controls.
            SaveTeamLineUp(RowIndex)
        End If

        Return frmLT.LineUpStatus

    End Function

    ''' <summary>
    ''' Seeds knockout matches 13 to 20 from the top three rows of each group grid, reading the
    ''' country ID from the tag of cell 0.
    ''' </summary>
    Private Sub UpdateGroupToKnockout()
        ' StatusLive holds the match number given to the ControlCountryID team, and stays 0 when
        ' that team is not placed.
        Dim StatusLive As Integer
        Dim SqlUpdate As String
        Dim DBMat As New Finisar.SQLite.SQLiteConnection(dbConn)
        Dim objComm As New Finisar.SQLite.SQLiteCommand
        StatusLive = 0

        DBMat.Open()
        ' Every statement below is concatenated into one batch and run under this transaction, so
        ' the whole mapping is committed or rolled back together.
        DBMat.BeginTransaction()
        objComm = DBMat.CreateCommand

        'Match 1
        SqlUpdate = "Update TeamMatches set CountryID1 = " & lst_GroupA.Rows(0).Cells(0).Tag & " "
        ' Row 0 of groups A to D fills CountryID1 of matches 17 to 20. Their CountryID2 opponents
        ' are written later by UpdateWinIDToNextMatch from the winners of matches 13 to 16. A
        ' match that receives the ControlCountryID team is also set to PlayType Live.
        If ControlCountryID = lst_GroupA.Rows(0).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 17
        End If
        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 17;"

        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID1 = " & lst_GroupB.Rows(0).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupB.Rows(0).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 18
        End If

        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 18;"


        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID1 = " & lst_GroupC.Rows(0).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupC.Rows(0).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 19
        End If

        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 19;"


        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID1 = " & lst_GroupD.Rows(0).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupD.Rows(0).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 20
        End If

        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 20;"


        'Match 3
        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID1 = " & lst_GroupA.Rows(1).Cells(0).Tag & " "
        ' Rows 1 and 2 are crossed between groups. Match 15 is A's row 1 against B's row 2, and 16
        ' is A's row 2 against B's row 1. Match 14 is C's row 1 against D's row 2, and 13 is C's
        ' row 2 against D's row 1.
        If ControlCountryID = lst_GroupA.Rows(1).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 15
        End If
        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 15;"


        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID2 = " & lst_GroupB.Rows(1).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupB.Rows(1).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 16
        End If
        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 16;"

        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID1 = " & lst_GroupC.Rows(1).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupC.Rows(1).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 14
        End If
        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 14;"

        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID2 = " & lst_GroupD.Rows(1).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupD.Rows(1).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 13
        End If
        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 13;"

        'Match
        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID1 = " & lst_GroupA.Rows(2).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupA.Rows(2).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 16
        End If

        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 16;"



        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID2 = " & lst_GroupB.Rows(2).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupB.Rows(2).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 15
        End If


        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 15;"

        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID1 = " & lst_GroupC.Rows(2).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupC.Rows(2).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 13
        End If

        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 13;"

        SqlUpdate = SqlUpdate & "Update TeamMatches set CountryID2 = " & lst_GroupD.Rows(2).Cells(0).Tag & " "
        If ControlCountryID = lst_GroupD.Rows(2).Cells(0).Tag Then
            SqlUpdate = SqlUpdate & ", PlayType = 'Live' "
            StatusLive = 14
        End If

        SqlUpdate = SqlUpdate & "where TournamentID = " & lTournamentID & " and MatchNo = 14;"


        ' Only the last match assigned to StatusLive is flagged in TeamMatchDetails. When
        ' ControlCountryID appears once across the group grids, at most one check above sets it.
        If StatusLive <> 0 Then
            SqlUpdate = SqlUpdate & "Update TeamMatchDetails set PlayType = 'Live' where TournamentID = " & lTournamentID & " and MatchNo = " & StatusLive.ToString & ";"
        End If

        Try
            objComm.CommandText = SqlUpdate
            objComm.ExecuteNonQuery()
            objComm.Transaction.Commit()

            DBMat.Close()
            DBMat = Nothing
        Catch ex As Exception
            ' On failure the whole batch is rolled back and the error is shown. The knockout tab
            ' is still reloaded afterwards.
            objComm.Transaction.Rollback()

            DBMat.Close()
            DBMat = Nothing
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Load_KonckOutStageTab()

    End Sub

    ''' <summary>
    ''' Records WinCountryID as the winner of MatchNo and moves it into its next knockout slot. That
    ''' slot is marked Live when the winner is ControlCountryID. The Round text in TeamLineUp is
    ''' updated for the countries of row TeamIndex. Everything is sent as one SQL batch in one
    ''' transaction.
    ''' </summary>
    Private Sub UpdateWinIDToNextMatch(ByVal WinCountryID As Integer, ByVal MatchNo As Integer)
        Dim objTMch As New TeamMatches
        Dim DBtMac As New Finisar.SQLite.SQLiteConnection(dbConn)
        Dim objComm As New Finisar.SQLite.SQLiteCommand
        Dim SetTo As Integer
        Dim SqlStr As String
        Dim EditMatchNo As Integer
        SqlStr = ""

        SqlStr = "Update TeamMatches set "
        SqlStr = SqlStr & "WinCountryID = " & WinCountryID & " "
        SqlStr = SqlStr & "where TournamentID =" & lTournamentID & " "
        SqlStr = SqlStr & "and MatchNo = " & MatchNo & ";"

        ' Matches below 17 feed the CountryID2 slot four matches on: 13 to 17, 14 to 18, 15 to 19
        ' and 16 to 20. This places each winner opposite the group winners set by
        ' UpdateGroupToKnockout.
        If MatchNo < 17 Then
            SetTo = MatchNo + 4

            SqlStr = SqlStr & "Update TeamMatches "

            SqlStr = SqlStr & "set CountryID2 = " & WinCountryID & " "
        Else
            ' From 17 up, each pair (17,18), (19,20) and (21,22) feeds one match, and EditMatchNo
            ' is the odd member of the pair.
            If MatchNo Mod 2 = 0 Then
                EditMatchNo = MatchNo - 1
            Else
                EditMatchNo = MatchNo
            End If
            ' EditMatchNo is odd, so 23 - EditMatchNo is even and the division comes out whole.
            ' Examples: 17 or 18 gives 18 + 3 = 21, 19 or 20 gives 20 + 2 = 22, and 21 or 22 gives
            ' 22 + 1 = 23. The odd match's winner takes CountryID1 and the even match's winner
            ' takes CountryID2.
            SetTo = (EditMatchNo + 1) + ((23 - EditMatchNo) / 2)
            SqlStr = SqlStr & "Update TeamMatches "
            If MatchNo Mod 2 = 0 Then
                SqlStr = SqlStr & "set CountryID2 = " & WinCountryID & " "
            Else
                SqlStr = SqlStr & "set CountryID1 = " & WinCountryID & " "
            End If
        End If

        ' The Live flag is added to the same update after its set clause, and the TeamMatchDetails
        ' rows of that next match are flagged as well.
        If ControlCountryID = WinCountryID Then
            SqlStr = SqlStr & ", PlayType = 'Live' "
        End If
        SqlStr = SqlStr & "where TournamentID = " & lTournamentID & " and MatchNo = " & SetTo & ";"

        If ControlCountryID = WinCountryID Then
            SqlStr = SqlStr & "Update TeamMatchDetails set PlayType = 'Live' where TournamentID = " & lTournamentID & " and Matchno = " & SetTo & ";"
        End If

        'set winner for teamline up
        If WinCountryID = lst_Match.Rows(TeamIndex).Cells(4).Tag Then
            ' Here the winner is row TeamIndex's cell 4 team, so the cell 6 team lost. In match 23
            ' the loser becomes Runner Up and the winner becomes Winner. Otherwise only the
            ' loser's Round is set, to the text of cell 1 with single quotes doubled for the SQL
            ' literal.
            If MatchNo = 23 Then 'Final Match 
                SqlStr = SqlStr & "Update TeamLineUp set Round = 'Runner Up' where TournamentID = " & lTournamentID & " and CountryID = " & lst_Match.Rows(TeamIndex).Cells(6).Tag & ";"
                SqlStr = SqlStr & "Update TeamLineUp set Round = 'Winner' where TournamentID = " & lTournamentID & " and CountryID = " & lst_Match.Rows(TeamIndex).Cells(4).Tag & ";"
            Else
                SqlStr = SqlStr & "Update TeamLineUp set Round = '" & Replace(lst_Match.Rows(TeamIndex).Cells(1).Value & "", "'", "''") & "' where TournamentID = " & lTournamentID & " and CountryID = " & lst_Match.Rows(TeamIndex).Cells(6).Tag & ";"

            End If
        ElseIf WinCountryID = lst_Match.Rows(TeamIndex).Cells(6).Tag Then

            ' Mirrors the case above with the winner in cell 6. If WinCountryID matches neither
            ' cell, no TeamLineUp row is changed.
            If MatchNo = 23 Then 'Final Match 
                SqlStr = SqlStr & "Update TeamLineUp set Round = 'Runner Up' where TournamentID = " & lTournamentID & " and CountryID = " & lst_Match.Rows(TeamIndex).Cells(4).Tag & ";"
                SqlStr = SqlStr & "Update TeamLineUp set Round = 'Winner' where TournamentID = " & lTournamentID & " and CountryID = " & lst_Match.Rows(TeamIndex).Cells(6).Tag & ";"
            Else
                SqlStr = SqlStr & "Update TeamLineUp set Round = '" & Replace(lst_Match.Rows(TeamIndex).Cells(1).Value & "", "'", "''") & "' where TournamentID = " & lTournamentID & " and CountryID = " & lst_Match.Rows(TeamIndex).Cells(4).Tag & ";"

            End If
        End If

        ' The connection is opened only once the batch is fully built, and the commit, rollback
        ' and error message follow the same pattern as UpdateGroupToKnockout.
        DBtMac.Open()
        DBtMac.BeginTransaction()
        objComm = DBtMac.CreateCommand

        Try
            objComm.CommandText = SqlStr
            objComm.ExecuteNonQuery()
            objComm.Transaction.Commit()

            DBtMac.Close()
            DBtMac = Nothing
        Catch ex As Exception
            objComm.Transaction.Rollback()

            DBtMac.Close()
            DBtMac = Nothing
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Reloads the knockout tab so the advanced team shows, even after a rollback.
        Load_KonckOutStageTab()

    End Sub

End Class
