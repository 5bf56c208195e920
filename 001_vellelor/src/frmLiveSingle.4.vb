' Builds the head-to-head history for two teams and runs a simulated singles match on a two-row
' score grid. LoadTeamHeadtoHeadWS gathers past results from three queries into parallel arrays,
' sorts them by date string and fills lst_MatchResults. The rally methods share form-level state
' (sc1, sc2, xSc1, ct, win1, win2, MatchFinish) and write one grid column per rally. PlayingMatch
' plays a whole best-of-three match in one call. PlayingMatchFirstHalf and PlayingMatchSecondHalf
' split each game at 11 points around the start button, and must be called in that order for every
' game.
Imports MyGeneration.dOOdads
Partial Public Class frmLiveSingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collects every scored meeting between teams lID1 and lID2 into H2HResults, keyed by the
    ''' StartDate string held at the same index in dateHold. Rows come from V_MatchesWS, from "Uber
    ''' Cup" singles in other tournaments, and from "Uber Cup" singles in the current tournament
    ''' matched by lineup.
    ''' </summary>
    Private Sub LoadTeamHeadtoHeadWS()
        Dim dateHold() As String
        Dim H2HResults() As H2H
        Dim ct As Integer
        Dim i As Integer

        Dim objWS As New V_MatchesWS
        Dim oH2H As New V_TeamH2H
        Dim objH2H As New V_TeamH2H

        ' A bound of -1 makes both arrays zero-length, so Array.Sort and the display loop simply
        ' do nothing when no row qualifies. This ct is local and hides the form-level rally
        ' counter.
        ct = -1
        ReDim Preserve H2HResults(ct)
        ReDim Preserve dateHold(ct)

        With objWS
            .ConnectionString = dbConn
            ' The filter is (ID1 = lID1 AND ID2 = lID2) OR (ID1 = lID2 AND ID2 = lID1), so
            ' meetings are found whichever side each team was listed on.
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.Or)
            .Query.OpenParenthesis()
            With .Where.TearOff.ID1
                .Value = lID2
                .Operator = WhereParameter.Operand.Equal
            End With
            With .Where.TearOff.ID2
                .Value = lID1
                .Operator = WhereParameter.Operand.Equal
            End With
            .Query.CloseParenthesis()
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                Do While .EOF = False
                    ' Rows whose first score is empty text are skipped, so they never take an
                    ' array slot.
                    If .s_Score1 <> "" Then
                        ct = ct + 1

                        ReDim Preserve H2HResults(ct)
                        ReDim Preserve dateHold(ct)

                        ' dateHold and H2HResults grow together under the same ct, which keeps
                        ' each date aligned with its result for the paired sort later.
                        dateHold(ct) = .StartDate
                        ' Substring(0, 4) needs StartDate to have at least four characters,
                        ' otherwise it throws; those four characters prefix the tournament name.
                        H2HResults(ct).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        H2HResults(ct).RoundName = RoundName(.Round)
                        ' Across the four branches the score is kept as stored exactly when ID1 =
                        ' lID1, and otherwise passed through ReverseScore. For example, winner on
                        ' side 2 with ID2 = lID1 means ID1 = lID2, so the score is reversed.
                        If .WinID = .ID1 Then
                            H2HResults(ct).CountryName = .Country1
                            H2HResults(ct).PlayerName = .Name1
                            If .ID1 = lID1 Then
                                H2HResults(ct).Score = .Score1 & " " & .Score2 & " " & .Score3
                            Else
                                H2HResults(ct).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                            End If
                        Else
                            H2HResults(ct).CountryName = .Country2
                            H2HResults(ct).PlayerName = .Name2
                            If .ID2 = lID1 Then
                                H2HResults(ct).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                            Else
                                H2HResults(ct).Score = .Score1 & " " & .Score2 & " " & .Score3
                            End If
                        End If

                    End If

                    .MoveNext()
                Loop
            End If
        End With

        With oH2H
            .ConnectionString = dbConn
            ' The "Uber Cup" condition sits only in the first bracket, so reversed-side rows from
            ' any tournament can load; the loop below re-checks the tournament name for every row.
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal

            .Where.TournamentName.Conjuction = WhereParameter.Conj.And
            .Where.TournamentName.Value = "Uber Cup"
            .Where.TournamentName.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.Or)
            .Query.OpenParenthesis()
            With .Where.TearOff.ID1
                .Value = lID2
                .Operator = WhereParameter.Operand.Equal
            End With
            With .Where.TearOff.ID2
                .Value = lID1
                .Operator = WhereParameter.Operand.Equal
            End With
            .Query.CloseParenthesis()
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                Do While .EOF = False
                    ' Only singles from tournaments other than lTournamentID are taken here. The
                    ' third query takes only lTournamentID, so no match is added twice.
                    If .TournamentName = "Uber Cup" AndAlso .TournamentID <> lTournamentID AndAlso .Events1 = "Single" Then

                        If .s_Score1 <> "" Then
                            ct = ct + 1

                            ReDim Preserve H2HResults(ct)
                            ReDim Preserve dateHold(ct)

                            dateHold(ct) = .StartDate
                            H2HResults(ct).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                            H2HResults(ct).RoundName = RoundName(.Stage)
                            ' Scores again stay as stored when ID1 = lID1 and are reversed when
                            ' ID2 = lID1. If WinnerID equals neither lineup ID, the entry keeps
                            ' only its tournament and round text.
                            If .WinnerID = .LineUpID1 AndAlso .ID1 = lID1 Then
                                H2HResults(ct).CountryName = .CountryName1
                                H2HResults(ct).PlayerName = .PlayerName11
                                H2HResults(ct).Score = .Score1 & " " & .Score2 & " " & .Score3
                            ElseIf .WinnerID = .LineUpID2 AndAlso .ID2 = lID1 Then
                                H2HResults(ct).CountryName = .CountryName2
                                H2HResults(ct).PlayerName = .PlayerName21
                                H2HResults(ct).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                            ElseIf .WinnerID = .LineUpID1 AndAlso .ID2 = lID1 Then
                                H2HResults(ct).CountryName = .CountryName1
                                H2HResults(ct).PlayerName = .PlayerName11
                                H2HResults(ct).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                            ElseIf .WinnerID = .LineUpID2 AndAlso .ID1 = lID1 Then
                                H2HResults(ct).CountryName = .CountryName2
                                H2HResults(ct).PlayerName = .PlayerName21
                                H2HResults(ct).Score = .Score1 & " " & .Score2 & " " & .Score3
                            End If
                            i = i + 1
                        End If
                    End If

                    .MoveNext()
                Loop
            End If
        End With


        ' This query matches the LineUpID1/LineUpID2 fields rather than the team IDs, with the
        ' same bracketed either-side pattern.
        With objH2H
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            .Where.LineUpID1.Value = LineUpID1
            .Where.LineUpID1.Operator = WhereParameter.Operand.Equal
            .Where.LineUpID2.Conjuction = WhereParameter.Conj.And
            .Where.LineUpID2.Value = LineUpID2
            .Where.LineUpID2.Operator = WhereParameter.Operand.Equal

            .Where.TournamentName.Conjuction = WhereParameter.Conj.And
            .Where.TournamentName.Value = "Uber Cup"
            .Where.TournamentName.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.Or)
            .Query.OpenParenthesis()
            With .Where.TearOff.LineUpID1
                .Value = LineUpID2
                .Operator = WhereParameter.Operand.Equal
            End With
            With .Where.TearOff.LineUpID2
                .Value = LineUpID1
                .Operator = WhereParameter.Operand.Equal
            End With
            .Query.CloseParenthesis()
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                Do While .EOF = False
                    ' Restricted to the current tournament, which complements the TournamentID <>
                    ' lTournamentID test in the previous loop.
                    If .TournamentName = "Uber Cup" AndAlso .Events1 = "Single" AndAlso .TournamentID = lTournamentID Then

                        If .s_Score1 <> "" Then
                            ct = ct + 1
                            ReDim Preserve H2HResults(ct)
                            ReDim Preserve dateHold(ct)

                            dateHold(ct) = .StartDate
                            H2HResults(ct).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                            H2HResults(ct).RoundName = RoundName(.Stage)
                            ' The winner's country and player come from the lineup that matches
                            ' WinnerID. Score orientation is decided separately, by whether ID1 =
                            ' lID1.
                            If .WinnerID = .LineUpID1 Then
                                H2HResults(ct).CountryName = .CountryName1
                                H2HResults(ct).PlayerName = .PlayerName11
                            Else
                                H2HResults(ct).CountryName = .CountryName2
                                H2HResults(ct).PlayerName = .PlayerName21
                            End If
                            If .ID1 = lID1 Then
                                H2HResults(ct).Score = .Score1 & " " & .Score2 & " " & .Score3
                            Else
                                H2HResults(ct).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                            End If
                            i = i + 1
                        End If
                    End If

                    .MoveNext()
                Loop
            End If
        End With

        ' Sorts both arrays by the date strings. This gives chronological order only if StartDate
        ' text begins with the year, the same layout the four-character prefix relies on.
        Array.Sort(dateHold, H2HResults)
        ' Rows are addressed by index i right after Rows.Add, which assumes lst_MatchResults has
        ' no rows before this call. Cells are number, tournament, round, score, flag, player in
        ' columns 0 to 5.
        For i = 0 To H2HResults.Length - 1
            lst_MatchResults.Rows.Add()
            lst_MatchResults.Rows(i).Height = 21
            lst_MatchResults.Rows(i).Cells(0).Value = i + 1
            lst_MatchResults.Rows(i).Cells(1).Value = H2HResults(i).TournamentName
            lst_MatchResults.Rows(i).Cells(2).Value = H2HResults(i).RoundName
            lst_MatchResults.Rows(i).Cells(4).Value = GetSamllFlagIcon(H2HResults(i).CountryName)
            lst_MatchResults.Rows(i).Cells(5).Value = H2HResults(i).PlayerName
            lst_MatchResults.Rows(i).Cells(3).Value = H2HResults(i).Score
        Next

    End Sub
    ''' <summary>
    ''' Adds two rows and 59 columns named "2" to "60". Writing to Columns(i - 1) assumes the grid
    ''' starts with exactly one column, which leaves 60 columns indexed 0 to 59. Each call appends
    ''' more rows and columns, so it is meant to run once per match.
    ''' </summary>
    Private Sub SetupScoreBox()
        lst_score.Rows.Add()
        lst_score.Rows(0).Height = 21

        lst_score.Rows.Add()
        lst_score.Rows(0).Height = 21

        Dim i As Integer
        For i = 2 To 60


            ' For i = 2 the new column lands at index 1. At i = 60 it lands at index 59, and both
            ' rows' cells there are blanked.
            lst_score.Columns.Add(i.ToString, "")
            lst_score.Columns(i - 1).Width = 25

            lst_score.Rows(0).Height = 21
            lst_score.Rows(0).Cells(i - 1).Value = ""

            lst_score.Rows(1).Height = 21
            lst_score.Rows(1).Cells(i - 1).Value = ""

        Next

        lst_score.FirstDisplayedScrollingColumnIndex = 0
        lst_score.Rows(0).Selected = False
        lst_score.Visible = True
    End Sub

    ''' <summary>
    ''' Blanks cells 0 to 59 in both rows and scrolls back to the first column. It requires the 60
    ''' columns that SetupScoreBox creates.
    ''' </summary>
    Private Sub ClearScoreBox()
        Dim i As Integer
        For i = 1 To 60
            lst_score.Rows(0).Cells(i - 1).Value = ""
            lst_score.Rows(1).Cells(i - 1).Value = ""
        Next
        lst_score.FirstDisplayedScrollingColumnIndex = 0
        lst_score.Rows(0).Selected = False
    End Sub
    ''' <summary>
    ''' Plays games until one side has two wins. Each game runs rally by rally, with a randomized
    ''' pause after each rally.
    ''' </summary>
    Private Sub PlayingMatch()
        SetupScoreBox()
        MatchFinish = False
        win1 = 0
        win2 = 0
        ' cct rises once at match start, once after game 1, and after game 2 only when a third
        ' game follows.
        cct += 1
        Do Until MatchFinish

            ' Per-game reset. Here ct is the form-level rally column index, and xSc1 holds sc1
            ' from the previous rally.
            SetFinish = False
            sc1 = 0
            sc2 = 0
            xSc1 = 0
            ct = 0

            lbl_Score1.Text = sc1
            lbl_Score2.Text = sc2
            ClearScoreBox()
            Pause(2)

            Do Until SetFinish
                PlayingPoint()
                UpdateEnergy()


                ' When sc1 did not change, the rally is treated as a point to side 2. Its new
                ' score goes in row 1 at the same column, so each rally fills exactly one cell.
                If sc1 <> xSc1 Then
                    lst_score.Rows(0).Cells(ct).Value = sc1
                Else
                    lst_score.Rows(1).Cells(ct).Value = sc2
                End If

                ' Fires only on the rally that brings a side to 11 while the other is below 11.
                ' Once the score moves past 11 it cannot fire again in that game.
                If sc1 = 11 AndAlso sc1 <> xSc1 AndAlso sc2 < 11 Then
                    RechargeEnergy()
                ElseIf sc2 = 11 AndAlso sc1 < 11 AndAlso sc1 = xSc1 Then
                    RechargeEnergy()
                End If

                xSc1 = sc1
                ' Keeps the latest rally in view, showing about 26 columns. For example, at ct =
                ' 30 the first visible column is 5.
                If ct > 25 Then
                    lst_score.FirstDisplayedScrollingColumnIndex = ct - 25
                End If

                ct += 1

                ' Random.Next(1, 3) excludes its upper bound, so the pause is 1 or 2.
                Pause(ran.Next(1, 3))

                ' A game ends at 21 with a lead of at least two, or beyond 20-all on a two-point
                ' lead or at 30. For example, 21-19 ends, 21-20 continues, 22-20 ends, and 30-29
                ' ends on the cap. The longest game is 59 rallies, which fits columns 0 to 58.
                If sc1 = 21 OrElse sc2 = 21 Then
                    If Math.Abs(sc1 - sc2) > 1 Then
                        SetFinish = True
                    End If
                End If

                If sc1 >= 20 AndAlso sc2 >= 20 Then
                    If Math.Abs(sc1 - sc2) > 1 OrElse sc1 = 30 OrElse sc2 = 30 Then
                        SetFinish = True
                    End If
                End If
            Loop

            ' The end rules always leave a lead, so a drawn game never reaches this test.
            If sc1 > sc2 Then
                win1 += 1
            Else
                win2 += 1
            End If

            ' The sum of wins tells which game just ended. Game 1 goes to Score1, the
            ' Score11/Score21 pair and the "a" labels.
            If win1 + win2 = 1 Then
                ' Score1, Score2 and Score3 are appended to, so they must be empty at the start of
                ' each match.
                Score1 = Score1 & sc1.ToString & "-" & sc2.ToString
                Score11 = sc1
                Score21 = sc2

                lbl_game1a.Visible = True
                lbl_game2a.Visible = True

                lbl_game1a.Text = sc1
                lbl_game2a.Text = sc2
                cct += 1
            ElseIf win1 + win2 = 2 Then
                Score2 = Score2 & sc1.ToString & "-" & sc2.ToString
                Score12 = sc1
                Score22 = sc2

                lbl_game1b.Visible = True
                lbl_game2b.Visible = True

                lbl_game1b.Text = sc1
                lbl_game2b.Text = sc2

                If win1 < 2 AndAlso win2 < 2 Then
                    cct += 1
                End If
            ElseIf win1 + win2 = 3 Then
                Score3 = Score3 & sc1.ToString & "-" & sc2.ToString
                Score13 = sc1
                Score23 = sc2
                lbl_game1c.Visible = True
                lbl_game2c.Visible = True

                lbl_game1c.Text = sc1
                lbl_game2c.Text = sc2
            End If

            Pause(3)

            ' After a two-game match Score3 is empty, so Score ends with a trailing space, for
            ' example "21-15 21-18 ". WinID and Score are set before UpdateStatistics and
            ' CalculateRankingPoint are called.
            If win1 = 2 OrElse win2 = 2 Then
                MatchFinish = True
                lbl_Score1.Text = ""
                lbl_Score2.Text = ""

                Score = Score1 & " " & Score2 & " " & Score3

                If win1 = 2 Then
                    WinID = lID1
                Else
                    WinID = lID2
                End If


                UpdateStatistics()

                CalculateRankingPoint()

                but_Close.Text = "Close"
                but_Close.Enabled = True
            Else
                ' Energy is recharged between games only, not after the final game.
                RechargeEnergy()
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Plays one game up to the first side reaching 11, then re-enables but_Start and shows
    ''' lbl_Interval. Scores, xSc1 and ct are left in place for PlayingMatchSecondHalf to continue
    ''' from.
    ''' </summary>
    Private Sub PlayingMatchFirstHalf()

        but_Start.Enabled = False
        lbl_Interval.Visible = False

        ' Zero wins means this is the first game, so the grid is built once per match and is not
        ' duplicated on later games.
        If win1 = 0 AndAlso win2 = 0 Then
            SetupScoreBox()

            MatchFinish = False
            cct += 1
        End If

        sc1 = 0
        sc2 = 0
        xSc1 = 0

        ct = 0
        lbl_Score1.Text = sc1
        lbl_Score2.Text = sc2

        ClearScoreBox()
        Pause(2)

        Dim pt As Boolean = False

        ' Unlike PlayingMatch, this loop does not recharge at 11. The recharge happens at the
        ' start of PlayingMatchSecondHalf instead.
        Do Until pt

            PlayingPoint()
            UpdateEnergy()

            If sc1 <> xSc1 Then
                lst_score.Rows(0).Cells(ct).Value = sc1
            Else
                lst_score.Rows(1).Cells(ct).Value = sc2
            End If

            xSc1 = sc1
            If ct > 25 Then
                lst_score.FirstDisplayedScrollingColumnIndex = ct - 25
            End If

            ct += 1

            Pause(ran.Next(1, 3))

            If sc1 = 11 OrElse sc2 = 11 Then
                pt = True
            End If
        Loop

        but_Start.Enabled = True
        lbl_Interval.Visible = True
    End Sub

    ''' <summary>
    ''' Continues the current game from the sc1, sc2, xSc1 and ct values that PlayingMatchFirstHalf
    ''' left behind. Calling it without the first half would reuse stale scores and grid columns.
    ''' </summary>
    Private Sub PlayingMatchSecondHalf()
        but_Start.Enabled = False
        lbl_Interval.Visible = False

        RechargeEnergy()

        Dim pt As Boolean = False
        Do Until pt
            PlayingPoint()
            UpdateEnergy()

            If sc1 <> xSc1 Then
                lst_score.Rows(0).Cells(ct).Value = sc1
            Else
                lst_score.Rows(1).Cells(ct).Value = sc2
            End If

            xSc1 = sc1
            If ct > 25 Then
                lst_score.FirstDisplayedScrollingColumnIndex = ct - 25
            End If

            ct += 1

            Pause(ran.Next(1, 3))

            ' Same end rules as PlayingMatch: 21 with a two-point lead, or from 20-all a two-point
            ' lead or 30.
            If sc1 = 21 OrElse sc2 = 21 Then
                If Math.Abs(sc1 - sc2) > 1 Then
                    pt = True
                End If
            End If

            If sc1 >= 20 AndAlso sc2 >= 20 Then
                If Math.Abs(sc1 - sc2) > 1 OrElse sc1 = 30 OrElse sc2 = 30 Then
                    pt = True
                End If
            End If
        Loop

        If sc1 > sc2 Then
            win1 += 1
        Else
            win2 += 1
        End If

        ' Game recording and cct counting mirror PlayingMatch, so the two paths store Score1 to
        ' Score3 and their per-game pairs identically.
        If win1 + win2 = 1 Then
            Score1 = Score1 & sc1.ToString & "-" & sc2.ToString
            Score11 = sc1
            Score21 = sc2

            lbl_game1a.Visible = True
            lbl_game2a.Visible = True

            lbl_game1a.Text = sc1
            lbl_game2a.Text = sc2
            cct += 1
        ElseIf win1 + win2 = 2 Then
            Score2 = Score2 & sc1.ToString & "-" & sc2.ToString
            Score12 = sc1
            Score22 = sc2

            lbl_game1b.Visible = True
            lbl_game2b.Visible = True

            lbl_game1b.Text = sc1
            lbl_game2b.Text = sc2
            If win1 < 2 AndAlso win2 < 2 Then
                cct += 1
            End If
        ElseIf win1 + win2 = 3 Then
            Score3 = Score3 & sc1.ToString & "-" & sc2.ToString
            Score13 = sc1
            Score23 = sc2
            lbl_game1c.Visible = True
            lbl_game2c.Visible = True

            lbl_game1c.Text = sc1
            lbl_game2c.Text = sc2
        End If

        Pause(3)

        ' A side reaching two wins ends the match. Score and WinID are set before statistics and
        ' ranking points are updated, and the close button is enabled.
        If win1 = 2 OrElse win2 = 2 Then
            MatchFinish = True
            lbl_Score1.Text = ""
            lbl_Score2.Text = ""

            Score = Score1 & " " & Score2 & " " & Score3

            If win1 = 2 Then
                WinID = lID1
            Else
                WinID = lID2
            End If

            UpdateStatistics()
            CalculateRankingPoint()

            but_Close.Text = "Close"
            but_Close.Enabled = True
        Else
            ' The scores are zeroed and the start button is re-enabled, so the next first half can
            ' begin the following game.
            sc1 = 0
            sc2 = 0

            but_Start.Enabled = True
            lbl_Interval.Visible = True

            RechargeEnergy()
        End If
    End Sub
End Class
