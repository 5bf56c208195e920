' Simulates a match between two sides one point at a time, using random draws weighed against each
' side's skill values, and then writes the results back to the database. LoadSkill or
' LoadTeamSkill fills the shared arrays a (side 1) and b (side 2) and the skill bars, so one of
' them has to run before PlayingPoint reads those arrays. PlayingPoint picks one of ten point
' types, raises sc1 or sc2, passes the point type to GetWinType, the scoreboard routines and
' UpdateStrategy, and then shows both scores. UpdateStatistics stores the scoreboard label counts
' as a new row, and UpdateWinIDToNextMatch places a winner into the game that its own game feeds.
' The three strategy checkboxes change the odds of point type 10 and are held to at most two
' checked at once.
Imports MyGeneration.dOOdads

Partial Public Class frmLiveDouble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tournament key that filters the next-match and line-up queries and is stored on every
    ''' statistics row.
    ''' </summary>
    Dim lTournamentID As Integer

    'Get info of 2 players
    Dim lID1 As Integer

    'Set skill of 2 player's


    Private Sub PlayingPoint()
        ' Random.Next(1, 11) returns 1 to 10, so each of the ten point types below is equally
        ' likely on every call.
        Dim i As Integer = ran.Next(1, 11)
        ' A case number from 1 to 7 is also the skill slot compared in it: 1 speed, 2 defensive, 3
        ' warmup, 4 net shot, 5 consistence, 6 stamina and 7 serve, matching how the load methods
        ' fill a and b. Cases 8 and 9 give the point outright, and case 10 depends on whether a
        ' player is picked.
        Select Case i
            Case 1
                ' In cases 1 to 3 a target y is drawn and the side whose skill lies nearer to it
                ' wins. For example, a(1)=7, b(1)=4 and y=6 give distances 1 and 2, so side 1
                ' scores.
                Dim j1 As Integer, j2 As Integer, y As Integer = 0
                y = ran.Next(1, 11)
                ' When both skills are equally far from y, which always happens when the skills
                ' are equal, the point goes to a fair toss instead.
                If Math.Abs(y - a(1)) = Math.Abs(y - b(1)) Then
                    j1 = 0
                    j2 = 0
                    ' Both draws start at 0 so the loop runs at least once. It repeats until the
                    ' two draws differ, so the toss cannot tie and each side wins it half the
                    ' time.
                    Do While j1 = j2
                        j2 = ran.Next(1, 11)
                        j1 = ran.Next(1, 11)
                    Loop
                    ' The loop only ends with j1 different from j2, so reaching the Else branch
                    ' means j2 was the larger draw.
                    If j1 > j2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                ElseIf Math.Abs(y - a(1)) < Math.Abs(y - b(1)) Then
                    sc1 += 1
                Else
                    sc2 += 1
                End If
                ' Comparing sc1 with xSc1 selects the scoreboard update. If they differ, side 1's
                ' update runs; otherwise side 2's runs. GetWinType receives the winner's value in
                ' this skill slot together with the point type.
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(1), 1))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(1), 1))
                End If

                'Update FAO
                UpdateStrategy(0, 1)

            ' Same nearest-to-y rule on the defensive slot. Only the order of the two toss draws
            ' differs, which does not change the odds.
            Case 2
                Dim j1 As Integer, j2 As Integer, y As Integer = 0
                y = ran.Next(1, 11)
                If Math.Abs(y - a(2)) = Math.Abs(y - b(2)) Then
                    j1 = 0
                    j2 = 0
                    Do While j1 = j2
                        j1 = ran.Next(1, 11)
                        j2 = ran.Next(1, 11)
                    Loop
                    If j1 > j2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                ElseIf Math.Abs(y - a(2)) < Math.Abs(y - b(2)) Then
                    sc1 += 1
                Else
                    sc2 += 1
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(2), 2))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(2), 2))
                End If

                'Update FAO
                UpdateStrategy(0, 2)

            ' Same nearest-to-y rule applied to the warmup slot.
            Case 3
                Dim j1 As Integer, j2 As Integer, y As Integer = 0
                y = ran.Next(1, 11)
                If Math.Abs(y - a(3)) = Math.Abs(y - b(3)) Then
                    j1 = 0
                    j2 = 0
                    Do While j1 = j2
                        j2 = ran.Next(1, 11)
                        j1 = ran.Next(1, 11)
                    Loop
                    If j1 > j2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                ElseIf Math.Abs(y - a(3)) < Math.Abs(y - b(3)) Then
                    sc1 += 1
                Else
                    sc2 += 1

                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(3), 3))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(3), 3))
                End If

                'Update FAO
                UpdateStrategy(0, 3)

            ' Cases 4, 5 and 7, and case 6 when both energies are high, share one rule based on
            ' the gap between the two skills.
            Case 4
                ' Skills within 2 of each other lead to a fair toss. Otherwise the stronger side
                ' wins unless the weaker side's value equals the draw R, so the upset chance is at
                ' most one in ten. For example, a(4)=8, b(4)=3 and R=3 give side 2 the point,
                ' while any other R gives it to side 1.
                If Math.Abs(a(4) - b(4)) <= 2 Then
                    Dim j1 As Integer, j2 As Integer
                    j1 = 0
                    j2 = 0
                    Do While j1 = j2
                        j2 = ran.Next(1, 11)
                        j1 = ran.Next(1, 11)
                    Loop
                    If j1 > j2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                Else
                    ' The gap here is above 2, so the skills are never equal, and the Else branch
                    ' below always means side 1 is the weaker side.
                    Dim R As Integer
                    R = ran.Next(1, 11)
                    If a(4) > b(4) Then
                        If b(4) = R Then
                            sc2 += 1
                        Else
                            sc1 += 1
                        End If
                    Else
                        If a(4) = R Then
                            sc1 += 1
                        Else
                            sc2 += 1
                        End If
                    End If
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(4), 4))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(4), 4))
                End If

                'Update FAO
                UpdateStrategy(0, 4)

            ' Consistence slot, decided by the same gap-of-2 rule as case 4.
            Case 5
                If Math.Abs(a(5) - b(5)) <= 2 Then
                    Dim j1 As Integer, j2 As Integer
                    j1 = 0
                    j2 = 0
                    Do While j1 = j2
                        j1 = ran.Next(1, 11)
                        j2 = ran.Next(1, 11)
                    Loop
                    If j1 > j2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                Else
                    Dim R As Integer
                    R = ran.Next(1, 11)
                    If a(5) > b(5) Then
                        If b(5) = R Then
                            sc2 += 1
                        Else
                            sc1 += 1
                        End If
                    Else
                        If a(5) = R Then
                            sc1 += 1
                        Else
                            sc2 += 1
                        End If
                    End If
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(5), 5))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(5), 5))
                End If

                'Update FAO
                UpdateStrategy(0, 5)

            ' Stamina point, where energy takes precedence over skill once either side has dropped
            ' below 35.
            Case 6
                ' If either energy is under 35, the side with more energy wins and the stamina
                ' skills are ignored. For example, Energy1=30 and Energy2=50 give side 2 the
                ' point. Equal energies fall back to the fair toss.
                If Energy1 < 35 OrElse Energy2 < 35 Then
                    If Energy1 < Energy2 Then
                        sc2 += 1
                    ElseIf Energy1 > Energy2 Then
                        sc1 += 1
                    Else
                        Dim j1 As Integer, j2 As Integer
                        j1 = 0
                        j2 = 0
                        Do While j1 = j2
                            j2 = ran.Next(1, 11)
                            j1 = ran.Next(1, 11)
                        Loop
                        If j1 > j2 Then
                            sc1 += 1
                        Else
                            sc2 += 1
                        End If
                    End If
                Else
                    ' With both energies at 35 or more, the stamina skills decide the point by the
                    ' same gap-of-2 rule as case 4.
                    If Math.Abs(a(6) - b(6)) <= 2 Then
                        Dim j1 As Integer, j2 As Integer
                        j1 = 0
                        j2 = 0
                        Do While j1 = j2
                            j2 = ran.Next(1, 11)
                            j1 = ran.Next(1, 11)
                        Loop
                        If j1 > j2 Then
                            sc1 += 1
                        Else
                            sc2 += 1
                        End If
                    Else
                        Dim R As Integer
                        R = ran.Next(1, 11)
                        If a(6) > b(6) Then
                            If b(6) = R Then
                                sc2 += 1
                            Else
                                sc1 += 1
                            End If
                        Else
                            If a(6) = R Then
                                sc1 += 1
                            Else
                                sc2 += 1
                            End If
                        End If
                    End If
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(6), 6))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(6), 6))
                End If

                'Update FAO
                UpdateStrategy(0, 6)

            ' Serve slot, decided by the same gap-of-2 rule as case 4.
            Case 7
                If Math.Abs(a(7) - b(7)) <= 2 Then
                    Dim j1 As Integer, j2 As Integer
                    j1 = 0
                    j2 = 0
                    Do While j1 = j2
                        j2 = ran.Next(1, 11)
                        j1 = ran.Next(1, 11)
                    Loop
                    If j1 > j2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                Else
                    Dim R As Integer
                    R = ran.Next(1, 11)
                    If a(7) > b(7) Then
                        If b(7) = R Then
                            sc2 += 1
                        Else
                            sc1 += 1
                        End If
                    Else
                        If a(7) = R Then
                            sc1 += 1
                        Else
                            sc2 += 1
                        End If
                    End If
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(7), 7))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(7), 7))
                End If

                'Update FAO
                UpdateStrategy(0, 7)

            ' Side 1 wins outright. The random j1 only gives GetWinType a value from 1 to 10 where
            ' the other cases pass a skill value.
            Case 8
                sc1 += 1
                Dim j1 As Integer
                j1 = ran.Next(1, 11)
                UpdateScoreBoardWin1(GetWinType(j1, 8))
                'Update FAO
                UpdateStrategy(0, 8)

            ' Mirror of case 8, with side 2 winning outright.
            Case 9
                sc2 += 1
                Dim j As Integer
                j = ran.Next(1, 11)
                UpdateScoreBoardWin2(GetWinType(j, 9))
                'Update FAO
                UpdateStrategy(0, 9)

            ' A single draw j decides both the winner and the strategy number reported to
            ' UpdateStrategy.
            Case 10
                Dim j As Integer = ran.Next(1, 11)
                'If auto play
                If PickID = 0 Then
                    ' With no player picked, values 1 to 5 go to side 1 and 6 to 10 go to side 2,
                    ' an even split.
                    If j < 6 Then
                        sc1 += 1
                        UpdateScoreBoardWin1(GetWinType(j, 10))
                        'Update FAO
                        UpdateStrategy(0, 10)
                    Else
                        sc2 += 1
                        UpdateScoreBoardWin2(GetWinType(j, 10))
                        'Update FAO
                        UpdateStrategy(0, 10)
                    End If
                    'If User picked one player
                Else
                    ' With a player picked, that player is side 1 when PickID equals lID1 and side
                    ' 2 otherwise. Absent checked strategies, the picked side wins on 9 of the 10
                    ' values of j, and j=10 always goes against it.
                    Select Case j
                        Case 1, 2, 3
                            ' Each checked strategy turns one winning value in its band against
                            ' the picked side: j=2 for strategy 1, j=4 for strategy 2 and j=9 for
                            ' strategy 3. With no boxes checked the picked side wins 9 draws in
                            ' 10; with two boxes checked it wins 7 in 10.
                            If chk_strategy1.Checked AndAlso j = 2 Then
                                If PickID = lID1 Then
                                    sc2 += 1
                                    UpdateScoreBoardWin2(GetWinType(j, 10))
                                    'Update FAO
                                    UpdateStrategy(1, 10)
                                Else
                                    sc1 += 1
                                    UpdateScoreBoardWin1(GetWinType(j, 10))
                                    'Update FAO
                                    UpdateStrategy(1, 10)
                                End If
                            Else
                                If PickID = lID1 Then
                                    sc1 += 1
                                    UpdateScoreBoardWin1(GetWinType(j, 10))
                                    'Update FAO
                                    UpdateStrategy(1, 10)
                                Else
                                    sc2 += 1
                                    UpdateScoreBoardWin2(GetWinType(j, 10))
                                    'Update FAO
                                    UpdateStrategy(1, 10)
                                End If
                            End If

                        ' UpdateStrategy receives the band's number (1, 2 or 3) whenever j falls
                        ' in that band, whether or not that band's box is checked.
                        Case 4, 5, 6
                            If chk_strategy2.Checked AndAlso j = 4 Then
                                If PickID = lID1 Then
                                    sc2 += 1
                                    UpdateScoreBoardWin2(GetWinType(j, 10))
                                    'Update FAO
                                    UpdateStrategy(2, 10)
                                Else
                                    sc1 += 1
                                    UpdateScoreBoardWin1(GetWinType(j, 10))
                                    'Update FAO
                                    UpdateStrategy(2, 10)
                                End If
                            Else
                                If PickID = lID1 Then
                                    sc1 += 1
                                    UpdateScoreBoardWin1(GetWinType(j, 10))
                                    'Update FAO
                                    UpdateStrategy(2, 10)
                                Else
                                    sc2 += 1
                                    UpdateScoreBoardWin2(GetWinType(j, 10))
                                    'Update FAO
                                    UpdateStrategy(2, 10)
                                End If
                            End If
                        ' In this band the losing value is j=9, the top of the band, while the
                        ' first two bands lose on a lower value.
                        Case 7, 8, 9
                            If chk_strategy3.Checked AndAlso j = 9 Then
                                If PickID = lID1 Then
                                    sc2 += 1
                                    UpdateScoreBoardWin2(GetWinType(j, 10))
                                Else
                                    sc1 += 1
                                    UpdateScoreBoardWin1(GetWinType(j, 10))
                                End If
                                'Update FAO
                                UpdateStrategy(3, 10)
                            Else
                                If PickID = lID1 Then
                                    sc1 += 1
                                    UpdateScoreBoardWin1(GetWinType(j, 10))
                                Else
                                    sc2 += 1
                                    UpdateScoreBoardWin2(GetWinType(j, 10))
                                End If
                                'Update FAO
                                UpdateStrategy(3, 10)
                            End If
                        ' j=10 always scores for the opponent of the picked side, regardless of
                        ' the boxes, and reports strategy 0.
                        Case 10
                            If PickID = lID1 Then
                                sc2 += 1
                                UpdateScoreBoardWin2(GetWinType(j, 10))
                            Else
                                sc1 += 1
                                UpdateScoreBoardWin1(GetWinType(j, 10))
                            End If
                            'Update FAO
                            UpdateStrategy(0, 10)
                    End Select
                End If
        End Select
        ' Both labels are refreshed after every point type, with the integer scores converted to
        ' text implicitly.
        lbl_Score1.Text = sc1
        lbl_Score2.Text = sc2
    End Sub

    ''' <summary>
    ''' Games are paired as (1,2), (3,4) and so on. GameNo is rounded up to the even number j, and
    ''' the target game is j/2 + 32, so games 5 and 6 both feed game 35. Because j is always even,
    ''' Math.Round never has a fraction to round.
    ''' </summary>
    Private Sub UpdateWinIDToNextMatch(ByVal WinID As Integer, ByVal GameNo As Integer, ByVal Events As String)
        Dim ms As New Matches
        'Update winner's player to another matches
        Dim j As Integer
        If GameNo Mod 2 = 0 Then
            j = GameNo
        Else
            j = GameNo + 1
        End If
        ' The target row must match the game number, the tournament and the event together. If no
        ' row matches, nothing is written.
        With ms
            .ConnectionString = dbConn
            .Where.GameNo.Value = Math.Round(j / 2) + 32
            .Where.GameNo.Operator = WhereParameter.Operand.Equal
            'selected only this tournament
            .Where.TournamentID.Conjuction = WhereParameter.Conj.And_
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            'selected only this Events
            .Where.Events.Conjuction = WhereParameter.Conj.And_
            .Where.Events.Value = Events
            .Where.Events.Operator = WhereParameter.Operand.Equal
            ' Query.Load("AND") runs the three Where filters set above, joined by AND.
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' The odd game of a pair fills ID1 and the even game fills ID2, so the two feeder
                ' winners never overwrite each other's slot.
                If GameNo Mod 2 = 0 Then
                    .ID2 = WinID
                Else
                    .ID1 = WinID
                End If

                ' PlayType is set only once both slots hold a player, judged by their string forms
                ' being non-empty. It becomes Live when IsUserCountrol reports either player for
                ' this event, and Auto otherwise.
                If .s_ID1 <> "" AndAlso .s_ID2 <> "" Then
                    If IsUserCountrol(Events, .ID1) OrElse IsUserCountrol(Events, .ID2) Then
                        .PlayType = "Live"
                    Else
                        .PlayType = "Auto"
                    End If
                End If
                ' A single Save writes the new player slot and any PlayType change together.
                .Save()
            End If
        End With

        WinID = WinID
    End Sub


    ''' <summary>
    ''' Each call stores one statistics row for the current match, with both player IDs and every
    ''' per-side count taken as the current scoreboard label texts.
    ''' </summary>
    Private Sub UpdateStatistics()
        Dim st As New Statistics
        With st
            .ConnectionString = dbConn
            ' AddNew starts a fresh row instead of loading an existing one, so the Save below
            ' always inserts, and calling this twice stores two rows.
            .AddNew()
            .TournamentID = lTournamentID
            .MatchID = lMatchID
            .Events = lEvents
            .ID1 = lID1
            .ID2 = lID2

            .Smash1 = lbl_SmashWin1.Text
            .Smash2 = lbl_SmashWin2.Text
            .Net1 = lbl_NetWin1.Text
            .Net2 = lbl_NetWin2.Text
            .Clear1 = lbl_ClearWin1.Text
            .Clear2 = lbl_ClearWin2.Text
            .Other1 = lbl_OtherWin1.Text
            .Other2 = lbl_OtherWin2.Text
            .Unforced1 = lbl_UnforcedError1.Text
            .Unforced2 = lbl_UnforcedError2.Text
            .Service1 = lbl_serviceError1.Text
            .Service2 = lbl_ServiceError2.Text

            .Save()
        End With
    End Sub

#Region "Load Team Skill"

    ''' <summary>
    ''' Loads both sides' skills from the player table chosen by lEvents ("MD", "WD" or "XD"). Any
    ''' other event code leaves a, b and the bars untouched. One entity object is reused: the lID2
    ''' load replaces the lID1 row only after side 1 has been copied out.
    ''' </summary>
    Private Sub LoadSkill()
        Select Case lEvents
            Case "MD"
                Dim Mens As New MD

                With Mens
                    .ConnectionString = dbConn
                    'Team 1
                    .LoadByPrimaryKey(lID1)
                    ' If the key is not found, side 1 keeps whatever values a and the bars already
                    ' held.
                    If .RowCount > 0 Then
                        ' Stored values are divided by 10.0 before going into a and b, so a stored
                        ' 70 becomes 7 on the 1-to-10 scale of PlayingPoint's draws, while the
                        ' bars show the raw stored values.
                        a(1) = .Speed / 10.0
                        a(2) = .Defensive / 10.0
                        a(3) = .Warmup / 10.0
                        a(4) = .Netshot / 10.0
                        a(5) = .Consistence / 10.0
                        a(6) = .Stamina / 10.0
                        a(7) = .Serve / 10.0

                        bar_Speed1.Value = .Speed
                        bar_Stamina1.Value = .Stamina
                        ' The Type bar is driven by the defensive value, the same figure placed in
                        ' slot 2.
                        bar_Type1.Value = .Defensive
                        bar_Consistency1.Value = .Consistence
                        bar_NetShot1.Value = .Netshot
                        bar_Serve1.Value = .Serve
                        bar_Warmup1.Value = .Warmup
                    End If

                    'Team 2
                    .LoadByPrimaryKey(lID2)
                    If .RowCount > 0 Then
                        b(1) = .Speed / 10.0
                        b(2) = .Defensive / 10.0
                        b(3) = .Warmup / 10.0
                        b(4) = .Netshot / 10.0
                        b(5) = .Consistence / 10.0
                        b(6) = .Stamina / 10.0
                        b(7) = .Serve / 10.0

                        bar_Speed2.Value = .Speed
                        bar_Stamina2.Value = .Stamina
                        bar_Type2.Value = .Defensive
                        bar_Consistency2.Value = .Consistence
                        bar_NetShot2.Value = .Netshot
                        bar_Serve2.Value = .Serve
                        bar_Warmup2.Value = .Warmup
                    End If

                End With

            ' Same slot and bar mapping as the MD branch, read from the WD table.
            Case "WD"
                Dim womens As New WD
                With womens
                    .ConnectionString = dbConn
                    .LoadByPrimaryKey(lID1)
                    If .RowCount > 0 Then
                        a(1) = .Speed / 10.0
                        a(2) = .Defensive / 10.0
                        a(3) = .Warmup / 10.0
                        a(4) = .Netshot / 10.0
                        a(5) = .Consistence / 10.0
                        a(6) = .Stamina / 10.0
                        a(7) = .Serve / 10.0

                        bar_Speed1.Value = .Speed
                        bar_Stamina1.Value = .Stamina
                        bar_Type1.Value = .Defensive
                        bar_Consistency1.Value = .Consistence
                        bar_NetShot1.Value = .Netshot
                        bar_Serve1.Value = .Serve
                        bar_Warmup1.Value = .Warmup
                    End If
                    .LoadByPrimaryKey(lID2)
                    If .RowCount > 0 Then
                        b(1) = .Speed / 10.0
                        b(2) = .Defensive / 10.0
                        b(3) = .Warmup / 10.0
                        b(4) = .Netshot / 10.0
                        b(5) = .Consistence / 10.0
                        b(6) = .Stamina / 10.0
                        b(7) = .Serve / 10.0

                        bar_Speed2.Value = .Speed
                        bar_Stamina2.Value = .Stamina
                        bar_Type2.Value = .Defensive
                        bar_Consistency2.Value = .Consistence
                        bar_NetShot2.Value = .Netshot
                        bar_Serve2.Value = .Serve
                        bar_Warmup2.Value = .Warmup
                    End If


                End With
            ' Same slot and bar mapping as the MD branch, read from the XD table.
            Case "XD"
                Dim Mix As New XD
                With Mix
                    .ConnectionString = dbConn
                    .LoadByPrimaryKey(lID1)
                    If .RowCount > 0 Then
                        a(1) = .Speed / 10.0
                        a(2) = .Defensive / 10.0
                        a(3) = .Warmup / 10.0
                        a(4) = .Netshot / 10.0
                        a(5) = .Consistence / 10.0
                        a(6) = .Stamina / 10.0
                        a(7) = .Serve / 10.0

                        bar_Speed1.Value = .Speed
                        bar_Stamina1.Value = .Stamina
                        bar_Type1.Value = .Defensive
                        bar_Consistency1.Value = .Consistence
                        bar_NetShot1.Value = .Netshot
                        bar_Serve1.Value = .Serve
                        bar_Warmup1.Value = .Warmup
                    End If
                    .LoadByPrimaryKey(lID2)
                    If .RowCount > 0 Then
                        b(1) = .Speed / 10.0
                        b(2) = .Defensive / 10.0
                        b(3) = .Warmup / 10.0
                        b(4) = .Netshot / 10.0
                        b(5) = .Consistence / 10.0
                        b(6) = .Stamina / 10.0
                        b(7) = .Serve / 10.0

                        bar_Speed2.Value = .Speed
                        bar_Stamina2.Value = .Stamina
                        bar_Type2.Value = .Defensive
                        bar_Consistency2.Value = .Consistence
                        bar_NetShot2.Value = .Netshot
                        bar_Serve2.Value = .Serve
                        bar_Warmup2.Value = .Warmup
                    End If
                End With

        End Select
    End Sub

    ''' <summary>
    ''' Line-up variant of LoadSkill: each side is read from V_TeamLineUp by tournament and its own
    ''' line-up ID, using a separate object per side. It fills the same seven skill slots and bars,
    ''' plus slots 8 to 10.
    ''' </summary>
    Private Sub LoadTeamSkill()
        Dim Team1 As New V_TeamLineUp
        Dim Team2 As New V_TeamLineUp

        'Team 1
        With Team1
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.LineUpID.Conjuction = WhereParameter.Conj.And_
            .Where.LineUpID.Value = LineUpID1
            .Where.LineUpID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            ' A missing line-up row leaves side 1's previous values in a and the bars.
            If .RowCount > 0 Then
                a(1) = .Speed / 10.0
                a(2) = .Defensive / 10.0
                a(3) = .Warmup / 10.0
                a(4) = .NetShot / 10.0
                a(5) = .Consistence / 10.0
                a(6) = .Stamina / 10.0
                a(7) = .Serve / 10.0
                ' Ranking, ExistID and PointWon are stored as whole numbers using Math.Round's
                ' default banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4.
                a(8) = Math.Round(.Ranking)
                a(9) = Math.Round(.ExistID)
                a(10) = Math.Round(.PointWon)

                bar_Speed1.Value = .Speed
                bar_Stamina1.Value = .Stamina
                bar_Type1.Value = .Defensive
                bar_Consistency1.Value = .Consistence
                bar_NetShot1.Value = .NetShot
                bar_Serve1.Value = .Serve
                bar_Warmup1.Value = .Warmup
            End If
        End With

        'Team 2
        With Team2
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.LineUpID.Conjuction = WhereParameter.Conj.And_
            .Where.LineUpID.Value = LineUpID2
            .Where.LineUpID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            ' A missing line-up row leaves side 2's previous values in b and the bars.
            If .RowCount > 0 Then
                b(1) = .Speed / 10.0
                b(2) = .Defensive / 10.0
                b(3) = .Warmup / 10.0
                b(4) = .NetShot / 10.0
                b(5) = .Consistence / 10.0
                b(6) = .Stamina / 10.0
                b(7) = .Serve / 10.0
                b(8) = Math.Round(.Ranking)
                b(9) = Math.Round(.ExistID)
                b(10) = Math.Round(.PointWon)

                bar_Speed2.Value = .Speed
                bar_Stamina2.Value = .Stamina
                bar_Type2.Value = .Defensive
                bar_Consistency2.Value = .Consistence
                bar_NetShot2.Value = .NetShot
                bar_Serve2.Value = .Serve
                bar_Warmup2.Value = .Warmup
            End If
        End With
    End Sub

#End Region

#Region "Click CheckboxStrategy Control Pick Player"



    ''' <summary>
    ''' Keeps at most two strategy boxes checked. The test includes this box's own Checked state, so
    ''' only a click that leaves all three checked is undone, and unchecking a box never shows the
    ''' message.
    ''' </summary>
    Private Sub chk_strategy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_strategy1.Click
        If chk_strategy2.Checked AndAlso chk_strategy3.Checked AndAlso chk_strategy1.Checked Then
            MsgBox("You can select at most 2 strategies for each interval.", MsgBoxStyle.Information, "User Control")
            chk_strategy1.Checked = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same at-most-two rule, applied when the second box is clicked.
    ''' </summary>
    Private Sub chk_strategy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_strategy2.Click
        If chk_strategy1.Checked AndAlso chk_strategy3.Checked AndAlso chk_strategy2.Checked Then
            MsgBox("You can select at most 2 strategies for each interval.", MsgBoxStyle.Information, "User Control")
            chk_strategy2.Checked = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same at-most-two rule, applied when the third box is clicked.
    ''' </summary>
    Private Sub chk_strategy3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_strategy3.Click
        If chk_strategy1.Checked AndAlso chk_strategy2.Checked AndAlso chk_strategy3.Checked Then
            MsgBox("You can select at most 2 strategies for each interval.", MsgBoxStyle.Information, "User Control")
            chk_strategy3.Checked = False
            Exit Sub
        End If
    End Sub


#End Region

End Class
