' Simulates a best-of-three match between two sides, showing the running score in the two-row grid
' lst_score. The match is played either by PlayingMatch in one pass, or by PlayingMatchFirstHalf
' and then PlayingMatchSecondHalf for each set, with an interval between them. After each
' PlayingPoint call, the code treats a change in sc1 compared with xSc1 as a point to side 1 and
' anything else as a point to side 2, and xSc1 is then set to sc1 for the next comparison.
' UpdateEnergy drains both energies on every point and RechargeEnergy restores them at breaks,
' both scaled by a(6) and b(6). UpdateStrategy moves the two strategy ratings in opposite
' directions depending on who won the last point, clamping them near plus and minus ten. Once one
' side has two set wins, Score and WinID are set, then UpdateStatistics and CalculateRankingPoint
' run in that order.
Imports MyGeneration.dOOdads

Partial Public Class frmLiveDouble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Relies on sc1 and xSc1 still differing when side 1 has just scored, so it must run before
    ''' xSc1 is updated. When PickID is 0 both arguments are ignored. Otherwise Strategy 0 selects a
    ''' checkbox-gated random swing by SkillType, and Strategy 1 to 3 compare a single draw against
    ''' chosen entries of a or b. Any other Strategy value leaves the ratings unchanged, but the
    ''' labels are still refreshed at the end.
    ''' </summary>
    Private Sub UpdateStrategy(ByVal Strategy As Integer, ByVal SkillType As Integer)
        Dim ranNum, ranNum2 As Integer
        ' With PickID 0 the swing favours whichever side won the last point, with no checkbox or
        ' skill test.
        If PickID = 0 Then
            ' Random.Next excludes its upper bound, so both draws lie in 1 to 10.
            ranNum = ran.Next(1, 11) : ranNum2 = ran.Next(1, 11)
            ' sc1 differing from xSc1 means side 1 took the last point, so side 1 may rise and
            ' side 2 may fall; otherwise the roles swap.
            If sc1 <> xSc1 Then
                ' ranNum above 3 holds for 7 of 10 draws and ranNum2 differs for 9 of 10, so the
                ' rise happens about 63% of the time; draws 4 to 7 allow both the rise and the
                ' fall below.
                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                    ' A step is 1 plus a fraction in [0,1), so it adds between 1 and 2; a value
                    ' already at 9 or more is left alone.
                    If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                    ' Clamps an overshoot, e.g. 8.7 + 1.6 = 10.3 becomes 9.9, while 8.2 + 1.3 =
                    ' 9.5 stays as it is.
                    If Strategy1 >= 10 Then Strategy1 = 9.9
                End If
                ' The fall mirrors the rise: draws 1 to 7, a step of 1 to 2 applied only above -9,
                ' and anything at or below -10 reset to -9.9.
                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                    If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                    If Strategy2 <= -10 Then Strategy2 = -9.9
                End If
            Else
                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                    If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                    If Strategy2 >= 10 Then Strategy2 = 9.9
                End If
                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                    If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                    If Strategy1 <= -10 Then Strategy1 = -9.9
                End If
            End If
        Else
            ' Strategy 0 applies the same random swing as above, but each skill group only moves
            ' the ratings when its checkbox is ticked.
            If Strategy = 0 Then
                ranNum = ran.Next(1, 11) : ranNum2 = ran.Next(1, 11)
                ' SkillType 1 and 2 are gated by chk_strategy1, 3 and 4 by chk_strategy2, 5 and 6
                ' by chk_strategy3; any other value swings without a checkbox.
                Select Case SkillType
                    Case 1
                        If chk_strategy1.Checked Then
                            If sc1 <> xSc1 Then
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    ' SkillType 2 always swings, but the checkbox decides whether a(2) must be
                    ' high (6 or more) or low (5 or less) for side 1 to gain.
                    Case 2
                        If chk_strategy1.Checked Then
                            ' The non-short-circuit And tests both parts, and the Else runs when
                            ' side 1 did not score or a(2) is 5 or less, so side 2 can gain even
                            ' after side 1 scored.
                            If sc1 <> xSc1 And a(2) > 5 Then
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        Else
                            ' With the box unchecked the test flips: side 1 gains only when it
                            ' scored and a(2) is 5 or less; e.g. a(2) = 7 sends a side-1 point to
                            ' the side-2 branch.
                            If sc1 <> xSc1 And a(2) < 6 Then
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    ' Same swing as SkillType 1, gated by chk_strategy2 instead.
                    Case 3, 4
                        If chk_strategy2.Checked Then
                            If sc1 <> xSc1 Then
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    ' Same swing again, gated by chk_strategy3.
                    Case 5, 6
                        If chk_strategy3.Checked Then
                            If sc1 <> xSc1 Then
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                    If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                    If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    ' Unmatched SkillType values swing on every call, like the PickID 0 path.
                    Case Else
                        If sc1 <> xSc1 Then
                            If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                            End If
                            If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            End If
                        Else
                            If ranNum > 3 AndAlso ranNum <> ranNum2 Then
                                If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                            End If
                            If ranNum < 8 AndAlso ranNum <> ranNum2 Then
                                If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            End If
                        End If
                End Select
            Else
                ' One draw in 1 to 10 is compared with entries of a (when side 1 scored) or b
                ' (when side 2 scored), and a match turns the swing against the scoring side.
                ranNum = ran.Next(1, 11)
                ' Each case checks its own index set: case 1 uses 1 and 2, case 2 uses 4, 5 and 7,
                ' and case 3 uses 2, 5 and 6.
                Select Case Strategy
                    Case 1
                        If sc1 <> xSc1 Then
                            ' For example, with a(1) = 7, a(2) = 3 and a draw of 7, side 2 rises
                            ' and side 1 falls even though side 1 scored. A draw of 4 misses and
                            ' falls through to the test below.
                            If ranNum = a(1) Or ranNum = a(2) Then
                                If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                                If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            Else
                                ' On a miss, side 1 gains only if at least one checked entry
                                ' exceeds 5. With a(1) = 4 and a(2) = 3, nothing moves.
                                If a(1) > 5 Or a(2) > 5 Then
                                    If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                    If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            End If
                        Else
                            ' Mirror of the side-1 branch using b, so a hit here favours side 1.
                            If ranNum = b(1) Or ranNum = b(2) Then
                                If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                                If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            Else
                                If b(1) > 5 Or b(2) > 5 Then
                                    If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                    If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    ' Same hit-or-threshold scheme as case 1 over entries 4, 5 and 7.
                    Case 2
                        If sc1 <> xSc1 Then
                            If ranNum = a(5) Or ranNum = a(4) Or ranNum = a(7) Then
                                If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                                If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            Else
                                If a(4) > 5 Or a(5) > 5 Or a(7) > 5 Then
                                    If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                    If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            End If
                        Else
                            If ranNum = b(4) Or ranNum = b(5) Or ranNum = b(7) Then
                                If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                                If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            Else
                                If b(4) > 5 Or b(5) > 5 Or b(7) > 5 Then
                                    If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                    If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    ' Like case 2 over entries 2, 5 and 6, except that entry 2 counts towards the
                    ' threshold when it is low.
                    Case 3
                        If sc1 <> xSc1 Then
                            If ranNum = a(2) Or ranNum = a(5) Or ranNum = a(6) Then
                                If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                                If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            Else
                                ' a(2) below 6 satisfies the test by itself. With a(2) = 3 and
                                ' both other entries 5 or less, side 1 still gains on a miss.
                                If a(2) < 6 Or a(5) > 5 Or a(6) > 5 Then
                                    If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                    If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            End If
                        Else
                            If ranNum = b(2) Or ranNum = b(5) Or ranNum = b(6) Then
                                If Strategy1 < 9 Then Strategy1 += 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                                If Strategy2 > -9 Then Strategy2 -= 1 + ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            Else
                                If b(2) < 6 Or b(5) > 5 Or b(6) > 5 Then
                                    If Strategy2 < 9 Then Strategy2 += 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                    If Strategy1 > -9 Then Strategy1 -= 1 + ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                End Select
            End If
        End If
        ' Shown to one decimal; Math.Round rounds a midpoint to the even digit by default, and
        ' e.g. 9.87 displays as 9.9.
        lbl_StrategyRate1.Text = Math.Round(Strategy1, 1)
        lbl_StrategyRate2.Text = Math.Round(Strategy2, 1)
    End Sub

    ''' <summary>
    ''' Adds energy to each side independently, using one random draw per side.
    ''' </summary>
    Private Sub RechargeEnergy()
        Dim ranNum, ranNum2 As Double
        ' The draw is rounded to one decimal, so only results of 0.1 to 0.6 trigger a recharge:
        ' roughly 60% of draws, as values under 0.05 round to 0.
        ranNum = ran.NextDouble() : ranNum2 = Math.Round(ranNum, 1)
        ' The gain is three tenths of a(6) plus the rounded draw, e.g. a(6) = 8 and a draw of 0.3
        ' gives 2.4 + 0.3 = 2.7.
        If ranNum2 > 0 AndAlso ranNum2 < 0.7 Then Energy1 += (a(6) / 10) * 3 + ranNum2
        ' Shown as a whole percentage, e.g. 73.6 displays as "74%".
        lbl_Energy1.Text = Math.Round(Energy1) & "%"
        ranNum = ran.NextDouble() : ranNum2 = Math.Round(ranNum, 1)
        If ranNum2 > 0 AndAlso ranNum2 < 0.7 Then Energy2 += (b(6) / 10) * 3 + ranNum2
        lbl_Energy2.Text = Math.Round(Energy2) & "%"
    End Sub

    ''' <summary>
    ''' Drains each side by its rounded draw, adding extra drain for small draws.
    ''' </summary>
    Private Sub UpdateEnergy()
        Dim ranNum, ranNum2 As Double
        ranNum = ran.NextDouble() : ranNum2 = Math.Round(ranNum, 1)
        ' For draws of 0.1 to 0.5 the drain grows by 1 - a(6)/10, e.g. a(6) = 8 and 0.3 gives 0.5.
        ' A draw of 0.6 to 1.0 is drained as is, and 0.0 drains nothing.
        If ranNum2 > 0 AndAlso ranNum2 < 0.6 Then ranNum2 += 1 - (a(6) / 10)
        ' Called once per point, so over a 21-19 set each side is drained 40 times.
        Energy1 -= ranNum2
        lbl_Energy1.Text = Math.Round(Energy1) & "%"
        ranNum = ran.NextDouble() : ranNum2 = Math.Round(ranNum, 1)
        If ranNum2 > 0 AndAlso ranNum2 < 0.6 Then ranNum2 += 1 - (b(6) / 10)
        Energy2 -= ranNum2
        lbl_Energy2.Text = Math.Round(Energy2) & "%"
    End Sub

    ''' <summary>
    ''' Builds the score sheet: two rows, with one column per point of a set. It must run once per
    ''' match, since each call appends another two rows and 59 columns.
    ''' </summary>
    Private Sub SetupScoreBox()
        Dim ct As Integer
        ' Rows.Add needs an existing column, so the grid starts with one column, which together
        ' with the 59 added below gives the 60 cells ClearScoreBox blanks.
        lst_score.Rows.Add() : lst_score.Rows(0).Height = 21
        lst_score.Rows.Add() : lst_score.Rows(0).Height = 21
        ' A set that goes to 30-29 lasts 59 points, so ct runs from 0 to 58 and always stays
        ' within the 60 columns.
        For ct = 2 To 60
            lst_score.Columns.Add(ct.ToString, "")
            ' The new column sits at index ct - 1 because column 0 already exists.
            lst_score.Columns(ct - 1).Width = 25
            lst_score.Rows(0).Height = 21
            lst_score.Rows(0).Cells(ct - 1).Value = ""
            lst_score.Rows(1).Height = 21
            lst_score.Rows(1).Cells(ct - 1).Value = ""
        Next
        ' Scrolls back to the first point and clears the row selection so no cell is highlighted.
        lst_score.FirstDisplayedScrollingColumnIndex = 0
        lst_score.Rows(0).Selected = False
        lst_score.Visible = True
    End Sub

    ''' <summary>
    ''' Blanks all 60 cells in both rows before a new set and scrolls back to the start; it assumes
    ''' SetupScoreBox has already built the grid.
    ''' </summary>
    Private Sub ClearScoreBox()
        Dim ct As Integer
        For ct = 1 To 60
            lst_score.Rows(0).Cells(ct - 1).Value = ""
            lst_score.Rows(1).Cells(ct - 1).Value = ""
        Next
        lst_score.FirstDisplayedScrollingColumnIndex = 0
        lst_score.Rows(0).Selected = False
    End Sub

    ''' <summary>
    ''' Plays a whole best-of-three match in one call, pausing between points and sets rather than
    ''' returning control between halves.
    ''' </summary>
    Private Sub PlayingMatch()
        SetupScoreBox()
        ' Set wins restart at zero. win1 + win2 then counts finished sets and picks which result
        ' labels are filled.
        MatchFinish = False : win1 = 0 : win2 = 0
        While Not MatchFinish
            ' ct is the grid column for the next point and xSc1 the side-1 score before it, so
            ' both reset with the score for each set.
            SetFinish = False : sc1 = 0 : sc2 = 0 : xSc1 = 0 : ct = 0
            lbl_Score1.Text = sc1 : lbl_Score2.Text = sc2
            ' The sheet is cleared before the two-unit pause, so the empty grid shows while the
            ' set starts.
            ClearScoreBox() : Pause(2)
            While Not SetFinish
                PlayingPoint()
                UpdateEnergy()
                ' Side 1's running total goes in row 0 and side 2's in row 1, in the same column,
                ' so each column holds exactly one point.
                If sc1 <> xSc1 Then
                    lst_score.Rows(0).Cells(ct).Value = sc1
                Else
                    lst_score.Rows(1).Cells(ct).Value = sc2
                End If
                ' Both checks compare with xSc1 before it is updated, so the recharge fires once,
                ' on the point where one side first reaches 11 while the other is below 11.
                If sc1 = 11 And sc1 <> xSc1 And sc2 < 11 Then
                    RechargeEnergy()
                ElseIf sc2 = 11 And sc1 < 11 And sc1 = xSc1 Then
                    RechargeEnergy()
                End If
                ' Must follow the grid write and the 11-point check, which both need the score
                ' from before this point.
                xSc1 = sc1
                ' Keeps the newest point in view by scrolling once ct passes 39: at ct = 45 the
                ' first shown column is 6, so the visible window ends at column 45.
                If ct > 39 Then lst_score.FirstDisplayedScrollingColumnIndex = ct - 39
                ct += 1
                ' Random.Next(1, 3) gives 1 or 2.
                Pause(ran.Next(1, 3))
                ' A set ends at 21 with a two-point lead, e.g. 21-19. Once both sides reach 20, it
                ' needs a two-point lead or a score of 30, so 30-29 also ends it.
                If sc1 = 21 Or sc2 = 21 Then
                    If Math.Abs(sc1 - sc2) > 1 Then SetFinish = True
                End If
                If sc1 >= 20 AndAlso sc2 >= 20 Then
                    If Math.Abs(sc1 - sc2) > 1 OrElse sc1 = 30 OrElse sc2 = 30 Then SetFinish = True
                End If
            End While
            ' A finished set can never be tied, since it ends on a two-point lead or on one side
            ' reaching 30 first.
            If sc1 > sc2 Then win1 += 1 Else win2 += 1
            ' Score1 to Score3 are appended in a form such as "21-15", and the game labels for
            ' that set are revealed.
            If win1 + win2 = 1 Then
                Score1 = Score1 & sc1.ToString & "-" & sc2.ToString
                Score11 = sc1 : Score21 = sc2
                lbl_game1a.Visible = True : lbl_game2a.Visible = True
                lbl_game1a.Text = sc1 : lbl_game2a.Text = sc2
            ElseIf win1 + win2 = 2 Then
                Score2 = Score2 & sc1.ToString & "-" & sc2.ToString
                Score12 = sc1 : Score22 = sc2
                lbl_game1b.Visible = True : lbl_game2b.Visible = True
                lbl_game1b.Text = sc1 : lbl_game2b.Text = sc2
            ElseIf win1 + win2 = 3 Then
                Score3 = Score3 & sc1.ToString & "-" & sc2.ToString
                Score13 = sc1 : Score23 = sc2
                lbl_game1c.Visible = True : lbl_game2c.Visible = True
                lbl_game1c.Text = sc1 : lbl_game2c.Text = sc2
            End If
            Pause(3)
            ' Two set wins end the match; otherwise energy is topped up before the next set.
            If win1 = 2 Or win2 = 2 Then
                MatchFinish = True : lbl_Score1.Text = "" : lbl_Score2.Text = ""
                ' The three set strings are joined with single spaces.
                Score = Score1 & " " & Score2 & " " & Score3
                Dim dMatches As New Matches
                ' WinID must be set before UpdateStatistics and CalculateRankingPoint run.
                If win1 = 2 Then WinID = lID1 Else WinID = lID2
                UpdateStatistics()
                CalculateRankingPoint()
                but_Close.Text = "Close" : but_Close.Enabled = True
            Else
                RechargeEnergy()
            End If
        End While
    End Sub

    ''' <summary>
    ''' Plays the first half of a set, up to 11 points, then hands control back so
    ''' PlayingMatchSecondHalf can finish the set after the interval.
    ''' </summary>
    Private Sub PlayingMatchFirstHalf()
        but_Start.Enabled = False
        lbl_Interval.Visible = False
        ' Only the first set of a match builds the grid, resets MatchFinish and counts a set in
        ' cct. Later sets are counted by PlayingMatchSecondHalf.
        If win1 = 0 AndAlso win2 = 0 Then
            SetupScoreBox()
            MatchFinish = False
            ' cct counts sets started: 1 here, 2 after set one ends, and 3 after set two if the
            ' match is still level.
            cct += 1
        End If
        ' Each half-set call restarts the score and sheet, so this must run only at the start of a
        ' set.
        sc1 = 0 : sc2 = 0 : xSc1 = 0 : ct = 0
        lbl_Score1.Text = sc1 : lbl_Score2.Text = sc2
        ClearScoreBox() : Pause(2)
        ' A local flag, so this loop ends independently of the SetFinish used by PlayingMatch.
        Dim SetFinish As Boolean = False
        While Not SetFinish
            PlayingPoint()
            UpdateEnergy()
            If sc1 <> xSc1 Then
                lst_score.Rows(0).Cells(ct).Value = sc1
            Else
                lst_score.Rows(1).Cells(ct).Value = sc2
            End If
            ' Updated after the grid write, which needs the score from before this point.
            xSc1 = sc1
            If ct > 39 Then lst_score.FirstDisplayedScrollingColumnIndex = ct - 39
            ct += 1
            Pause(ran.Next(1, 3))
            ' The half ends at the first 11, e.g. 11-7. sc1, sc2, xSc1 and ct keep their values
            ' for PlayingMatchSecondHalf to continue from.
            If sc1 = 11 Or sc2 = 11 Then
                SetFinish = True
            End If
        End While
        ' Re-enabling Start and showing the interval label lets the user start the second half.
        but_Start.Enabled = True
        lbl_Interval.Visible = True
    End Sub

    ''' <summary>
    ''' Continues the set left at 11 by PlayingMatchFirstHalf, without resetting the score, ct or
    ''' the sheet, and finishes it under the same end rules as PlayingMatch.
    ''' </summary>
    Private Sub PlayingMatchSecondHalf()
        but_Start.Enabled = False
        lbl_Interval.Visible = False
        ' The interval break restores energy before play resumes.
        RechargeEnergy()
        Dim SetFinish As Boolean = False
        While Not SetFinish
            PlayingPoint()
            UpdateEnergy()
            ' Writes to the column after the last first-half point, because ct was not reset.
            If sc1 <> xSc1 Then
                lst_score.Rows(0).Cells(ct).Value = sc1
            Else
                lst_score.Rows(1).Cells(ct).Value = sc2
            End If
            xSc1 = sc1
            If ct > 39 Then lst_score.FirstDisplayedScrollingColumnIndex = ct - 39
            ct += 1
            Pause(ran.Next(1, 3))
            If sc1 = 21 Or sc2 = 21 Then
                If Math.Abs(sc1 - sc2) > 1 Then SetFinish = True
            End If
            If sc1 >= 20 AndAlso sc2 >= 20 Then
                If Math.Abs(sc1 - sc2) > 1 OrElse sc1 = 30 OrElse sc2 = 30 Then SetFinish = True
            End If
        End While
        ' Side 1 wins the set only with more points; the end rules rule out a tie.
        If sc1 > sc2 Then win1 += 1 Else win2 += 1
        If win1 + win2 = 1 Then
            Score1 = Score1 & sc1.ToString & "-" & sc2.ToString
            Score11 = sc1 : Score21 = sc2
            lbl_game1a.Visible = True : lbl_game2a.Visible = True
            lbl_game1a.Text = sc1 : lbl_game2a.Text = sc2
            ' After the first set, cct moves to 2 because another set always follows.
            cct += 1
        ElseIf win1 + win2 = 2 Then
            Score2 = Score2 & sc1.ToString & "-" & sc2.ToString
            Score12 = sc1 : Score22 = sc2
            lbl_game1b.Visible = True : lbl_game2b.Visible = True
            lbl_game1b.Text = sc1 : lbl_game2b.Text = sc2
            ' After the second set, a third set is counted only when the sides are level at one
            ' set each.
            If win1 < 2 AndAlso win2 < 2 Then cct += 1
        ElseIf win1 + win2 = 3 Then
            Score3 = Score3 & sc1.ToString & "-" & sc2.ToString
            Score13 = sc1 : Score23 = sc2
            lbl_game1c.Visible = True : lbl_game2c.Visible = True
            lbl_game1c.Text = sc1 : lbl_game2c.Text = sc2
        End If
        Pause(3)
        ' Finishing mirrors PlayingMatch: build Score, set WinID, then update statistics and
        ' ranking points in that order.
        If win1 = 2 Or win2 = 2 Then
            MatchFinish = True : lbl_Score1.Text = "" : lbl_Score2.Text = ""
            Score = Score1 & " " & Score2 & " " & Score3
            If win1 = 2 Then WinID = lID1 Else WinID = lID2
            UpdateStatistics()
            CalculateRankingPoint()
            but_Close.Text = "Close" : but_Close.Enabled = True
        Else
            ' Zeroing the score and re-enabling Start lets the next set begin through
            ' PlayingMatchFirstHalf, with energy recharged for the break.
            sc1 = 0 : sc2 = 0
            but_Start.Enabled = True
            lbl_Interval.Visible = True
            RechargeEnergy()
        End If
    End Sub

End Class
