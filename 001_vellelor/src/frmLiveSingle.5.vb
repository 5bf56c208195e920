' Simulates two-sided points for a live match form and records the outcomes. LoadSkill or
' LoadTeamSkill fills the rating arrays a (side 1) and b (side 2) from the database and sets the
' skill bars. PlayingPoint reads those arrays, adds to the running scores sc1/sc2, and passes a
' WinInfo from GetWinType to UpdateScoreBoardWin1 or UpdateScoreBoardWin2, which raise the
' category counter labels. UpdateStatistics later saves those label counters as one Statistics
' row, and UpdateWinIDToNextMatch writes a winner's ID into the match row it advances to. The
' ratings must be loaded before any point is played, and the statistics saved only after the
' counters are final.
Imports MyGeneration.dOOdads
Imports GradientControls
Partial Public Class frmLiveSingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays one point: picks a random point type, decides the winner by that type's rule, adds one
    ''' to sc1 or sc2, updates the category counters and strategy, then shows the scores. Cases 1 to
    ''' 7 read rating slots a(n) and b(n), so LoadSkill or LoadTeamSkill must have run first.
    ''' </summary>
    Private Sub PlayingPoint()
        ' Random.Next excludes its upper bound, so PointType is 1 to 10, each equally likely. The
        ' same holds for every ran.Next(1, 11) below.
        Dim PointType As Integer = ran.Next(1, 11)
        Dim Locked1, Locked2 As Integer
        Dim Random As Integer = 0

        Select Case PointType
            Case 1
                Random = ran.Next(1, 11)
                ' Point types 1 to 3 go to the side whose rating is nearer a random roll. Example:
                ' a(1)=7, b(1)=4, roll 5 gives distances 2 and 1, so side 2 scores. A roll of 5
                ' with ratings 7 and 3 is a tie and goes to the coin flip.
                If Math.Abs(Random - a(1)) = Math.Abs(Random - b(1)) Then
                    Locked1 = 0
                    Locked2 = 0
                    ' Both values start at 0, so the loop runs at least once and ends only when
                    ' the two draws differ. The higher draw wins, which makes a tie a 50/50 flip.
                    While Locked1 = Locked2
                        Locked2 = ran.Next(1, 11)
                        Locked1 = ran.Next(1, 11)
                    End While

                    If Locked1 > Locked2 Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                ElseIf Math.Abs(Random - a(1)) < Math.Abs(Random - b(1)) Then
                    sc1 = sc1 + 1
                Else
                    sc2 = sc2 + 1
                End If

                ' The winner is found by comparing sc1 with xSc1, so xSc1 must equal sc1's value
                ' from before this point. If sc1 did not change, side 2 is credited.
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(1), 1))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(1), 1))
                End If
                ' Strategy 0 is passed for every rating-based point type. Only point type 10
                ' passes 1 to 3.
                UpdateStrategy(0, 1)
            Case 2
                Random = ran.Next(1, 11)
                If Math.Abs(Random - a(2)) = Math.Abs(Random - b(2)) Then
                    Locked1 = 0
                    Locked2 = 0
                    While Locked1 = Locked2
                        Locked1 = ran.Next(1, 11)
                        Locked2 = ran.Next(1, 11)
                    End While

                    If Locked1 > Locked2 Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                ElseIf Math.Abs(Random - a(2)) < Math.Abs(Random - b(2)) Then
                    sc1 = sc1 + 1
                Else
                    sc2 = sc2 + 1
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(2), 2))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(2), 2))
                End If
                UpdateStrategy(0, 2)
            Case 3
                Random = ran.Next(1, 11)
                If Math.Abs(Random - a(3)) = Math.Abs(Random - b(3)) Then
                    Locked1 = 0
                    Locked2 = 0
                    While Locked1 = Locked2
                        Locked2 = ran.Next(1, 11)
                        Locked1 = ran.Next(1, 11)
                    End While

                    If Locked1 > Locked2 Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                ElseIf Math.Abs(Random - a(3)) < Math.Abs(Random - b(3)) Then
                    sc1 = sc1 + 1
                Else
                    sc2 = sc2 + 1
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(3), 3))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(3), 3))
                End If
                UpdateStrategy(0, 3)
            Case 4
                ' Point types 4, 5 and 7 (and 6 when both energies are high enough) use a gap
                ' rule. When the ratings differ by 2 or less, it is a coin flip. Otherwise the
                ' higher-rated side wins unless the roll equals the lower side's rating. Example:
                ' a(4)=8, b(4)=3 means side 2 wins only on a roll of 3, a 1-in-10 chance.
                If Math.Abs(a(4) - b(4)) <= 2 Then
                    Locked1 = 0
                    Locked2 = 0
                    While Locked1 = Locked2
                        Locked2 = ran.Next(1, 11)
                        Locked1 = ran.Next(1, 11)
                    End While

                    If Locked1 > Locked2 Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else
                    Random = ran.Next(1, 11)
                    ' Here the gap is more than 2, so the ratings cannot be equal, and the Else
                    ' branch always means side 2 is higher.
                    If a(4) > b(4) Then
                        If b(4) = Random Then
                            sc2 = sc2 + 1
                        Else
                            sc1 = sc1 + 1
                        End If
                    Else
                        If a(4) = Random Then
                            sc1 = sc1 + 1
                        Else
                            sc2 = sc2 + 1
                        End If
                    End If
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(4), 4))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(4), 4))
                End If
                UpdateStrategy(0, 4)
            Case 5
                If Math.Abs(a(5) - b(5)) <= 2 Then
                    Locked1 = 0
                    Locked2 = 0
                    While Locked1 = Locked2
                        Locked1 = ran.Next(1, 11)
                        Locked2 = ran.Next(1, 11)
                    End While

                    If Locked1 > Locked2 Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else

                    Random = ran.Next(1, 11)
                    If a(5) > b(5) Then
                        If b(5) = Random Then
                            sc2 = sc2 + 1
                        Else
                            sc1 = sc1 + 1
                        End If
                    Else
                        If a(5) = Random Then
                            sc1 = sc1 + 1
                        Else
                            sc2 = sc2 + 1
                        End If
                    End If
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(5), 5))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(5), 5))
                End If
                UpdateStrategy(0, 5)
            Case 6
                ' If either energy is below 35, the side with more energy takes the point and
                ' ratings are ignored. Equal energy falls back to the coin flip.
                If Energy1 < 35 OrElse Energy2 < 35 Then
                    If Energy1 < Energy2 Then
                        sc2 = sc2 + 1
                    ElseIf Energy1 > Energy2 Then
                        sc1 = sc1 + 1
                    Else
                        Locked1 = 0
                        Locked2 = 0
                        While Locked1 = Locked2
                            Locked2 = ran.Next(1, 11)
                            Locked1 = ran.Next(1, 11)
                        End While

                        If Locked1 > Locked2 Then
                            sc1 = sc1 + 1
                        Else
                            sc2 = sc2 + 1
                        End If
                    End If
                Else
                    If Math.Abs(a(6) - b(6)) <= 2 Then
                        Locked1 = 0
                        Locked2 = 0
                        While Locked1 = Locked2
                            Locked2 = ran.Next(1, 11)
                            Locked1 = ran.Next(1, 11)
                        End While

                        If Locked1 > Locked2 Then
                            sc1 = sc1 + 1
                        Else
                            sc2 = sc2 + 1
                        End If
                    Else
                        Random = ran.Next(1, 11)
                        If a(6) > b(6) Then
                            If b(6) = Random Then
                                sc2 = sc2 + 1
                            Else
                                sc1 = sc1 + 1
                            End If
                        Else
                            If a(6) = Random Then
                                sc1 = sc1 + 1
                            Else
                                sc2 = sc2 + 1
                            End If
                        End If
                    End If
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(6), 6))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(6), 6))
                End If
                UpdateStrategy(0, 6)
            Case 7
                If Math.Abs(a(7) - b(7)) <= 2 Then
                    Locked1 = 0
                    Locked2 = 0
                    While Locked1 = Locked2
                        Locked2 = ran.Next(1, 11)
                        Locked1 = ran.Next(1, 11)
                    End While

                    If Locked1 > Locked2 Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else
                    Random = ran.Next(1, 11)
                    If a(7) > b(7) Then
                        If b(7) = Random Then
                            sc2 = sc2 + 1
                        Else
                            sc1 = sc1 + 1
                        End If
                    Else
                        If a(7) = Random Then
                            sc1 = sc1 + 1
                        Else
                            sc2 = sc2 + 1
                        End If
                    End If
                End If
                If sc1 <> xSc1 Then
                    UpdateScoreBoardWin1(GetWinType(a(7), 7))
                Else
                    UpdateScoreBoardWin2(GetWinType(b(7), 7))
                End If
                UpdateStrategy(0, 7)
            Case 8
                ' Point types 8 and 9 are fixed wins for side 1 and side 2. The random roll only
                ' feeds GetWinType to choose the win category.
                sc1 = sc1 + 1
                Random = ran.Next(1, 11)
                UpdateScoreBoardWin1(GetWinType(Random, 8))
                UpdateStrategy(0, 8)
            Case 9
                sc2 = sc2 + 1
                Random = ran.Next(1, 11)
                UpdateScoreBoardWin2(GetWinType(Random, 9))
                UpdateStrategy(0, 9)
            Case 10
                Random = ran.Next(1, 11)
                ' With no picked player (PickID 0), rolls 1 to 5 go to side 1 and 6 to 10 to side
                ' 2, an even split.
                If PickID = 0 Then
                    If Random < 6 Then
                        sc1 = sc1 + 1
                        UpdateScoreBoardWin1(GetWinType(Random, 10))
                        UpdateStrategy(0, 10)
                    Else
                        sc2 = sc2 + 1
                        UpdateScoreBoardWin2(GetWinType(Random, 10))
                        UpdateStrategy(0, 10)
                    End If
                Else
                    ' With a picked player, the picked side normally wins rolls 1 to 9. Any PickID
                    ' other than lID1 counts as side 2. Each checked strategy box turns one roll
                    ' into a loss for the picked side: 2 for strategy 1, 4 for strategy 2, 9 for
                    ' strategy 3. So the picked side wins 9 in 10 with no boxes checked and 6 in
                    ' 10 with all three checked.
                    Select Case Random
                        Case 1, 2, 3
                            If Me.chk_strategy1.Checked AndAlso Random = 2 Then
                                If PickID = lID1 Then
                                    sc2 = sc2 + 1
                                    UpdateScoreBoardWin2(GetWinType(Random, 10))
                                    UpdateStrategy(1, 10)
                                Else
                                    sc1 = sc1 + 1
                                    UpdateScoreBoardWin1(GetWinType(Random, 10))
                                    UpdateStrategy(1, 10)
                                End If
                            Else
                                If PickID = lID1 Then
                                    sc1 = sc1 + 1
                                    UpdateScoreBoardWin1(GetWinType(Random, 10))
                                    UpdateStrategy(1, 10)
                                Else
                                    sc2 = sc2 + 1
                                    UpdateScoreBoardWin2(GetWinType(Random, 10))
                                    UpdateStrategy(1, 10)
                                End If
                            End If
                        Case 4, 5, 6
                            If Me.chk_strategy2.Checked AndAlso Random = 4 Then
                                If PickID = lID1 Then
                                    sc2 = sc2 + 1
                                    UpdateScoreBoardWin2(GetWinType(Random, 10))
                                    UpdateStrategy(2, 10)
                                Else
                                    sc1 = sc1 + 1
                                    UpdateScoreBoardWin1(GetWinType(Random, 10))
                                    UpdateStrategy(2, 10)
                                End If
                            Else
                                If PickID = lID1 Then
                                    sc1 = sc1 + 1
                                    UpdateScoreBoardWin1(GetWinType(Random, 10))
                                    UpdateStrategy(2, 10)
                                Else
                                    sc2 = sc2 + 1
                                    UpdateScoreBoardWin2(GetWinType(Random, 10))
                                    UpdateStrategy(2, 10)
                                End If

                            End If
                        Case 7, 8, 9
                            If Me.chk_strategy3.Checked AndAlso Random = 9 Then
                                If PickID = lID1 Then
                                    sc2 = sc2 + 1
                                    UpdateScoreBoardWin2(GetWinType(Random, 10))
                                Else
                                    sc1 = sc1 + 1
                                    UpdateScoreBoardWin1(GetWinType(Random, 10))
                                End If
                                UpdateStrategy(3, 10)
                            Else
                                If PickID = lID1 Then
                                    sc1 = sc1 + 1
                                    UpdateScoreBoardWin1(GetWinType(Random, 10))
                                Else
                                    sc2 = sc2 + 1
                                    UpdateScoreBoardWin2(GetWinType(Random, 10))
                                End If
                                UpdateStrategy(3, 10)
                            End If
                        ' A roll of 10 always goes against the picked side and reports strategy 0.
                        Case 10
                            If PickID = lID1 Then
                                sc2 = sc2 + 1
                                UpdateScoreBoardWin2(GetWinType(Random, 10))
                            Else
                                sc1 = sc1 + 1
                                UpdateScoreBoardWin1(GetWinType(Random, 10))
                            End If
                            UpdateStrategy(0, 10)
                    End Select
                End If

        End Select
        ' The labels are rewritten only after the Select, so every point type, including ones that
        ' changed no score, refreshes both displays.
        lbl_Score1.Text = sc1
        lbl_Score2.Text = sc2
    End Sub
    ''' <summary>
    ''' Puts the winner of game GameNo into a slot of the match that game feeds, found by
    ''' tournament, event and the derived game number. The pairing puts odd games in ID1 and even
    ''' games in ID2.
    ''' </summary>
    Private Sub UpdateWinIDToNextMatch(ByVal WinID As Integer, ByVal GameNo As Integer, ByVal Events As String)
        Dim _Matches As New Matches
        Dim GameNo_ As Integer
        ' The odd game number is rounded up to its even partner, so both games of a pair map to
        ' one target. Example: games 5 and 6 both give 6, then 6 / 2 + 32 = 35. Since GameNo_ is
        ' even, the division is exact and Math.Round changes nothing.
        If GameNo Mod 2 = 0 Then
            GameNo_ = GameNo
        Else
            GameNo_ = GameNo + 1
        End If
        With _Matches
            .ConnectionString = dbConn
            .Where.GameNo.Value = Math.Round(GameNo_ / 2) + 32
            .Where.GameNo.Operator = WhereParameter.Operand.Equal
            .Where.TournamentID.Conjuction = WhereParameter.Conj.And_
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.Events.Conjuction = WhereParameter.Conj.And_
            .Where.Events.Value = Events
            .Where.Events.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' An even (second) game of the pair fills ID2, and an odd (first) game fills ID1,
                ' so the two feeders never overwrite each other.
                If GameNo Mod 2 = 0 Then
                    .ID2 = WinID
                Else
                    .ID1 = WinID
                End If
                ' PlayType is set only once both slots hold an ID. It is "Live" if either side is
                ' user-controlled for this event, otherwise "Auto". Until the partner game
                ' reports, PlayType keeps its stored value.
                If .s_ID1 <> "" AndAlso .s_ID2 <> "" Then
                    If IsUserCountrol(Events, .ID1) OrElse IsUserCountrol(Events, .ID2) Then
                        .PlayType = "Live"
                    Else
                        .PlayType = "Auto"
                    End If
                End If
                ' Nothing is saved if no target match row exists, and the winner is then silently
                ' not advanced.
                .Save()
            End If
        End With
        WinID = WinID
    End Sub
    ''' <summary>
    ''' Saves the current match's counters as a new Statistics row, reading the numbers straight
    ''' from the scoreboard label texts, so the labels must hold final numeric values when this
    ''' runs.
    ''' </summary>
    Private Sub UpdateStatistics()
        Dim _Statistics As New Statistics
        With _Statistics
            .ConnectionString = dbConn
            ' AddNew creates a fresh row on each call, so calling this twice for one match stores
            ' two rows.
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


            .Unforced1 = Me.lbl_UnforcedError1.Text
            .Unforced2 = Me.lbl_UnforcedError2.Text
            .Service1 = Me.lbl_serviceError1.Text
            .Service2 = Me.lbl_ServiceError2.Text


            .Save()
        End With
    End Sub
    ''' <summary>
    ''' Loads individual ratings for the "MS" or "WS" event from the matching table, by lID1 into a
    ''' and by lID2 into b. Slots 1 to 7 follow the order PlayingPoint's point types use: speed,
    ''' defensive, warmup, net shot, consistence, stamina, serve. Any other event value loads
    ''' nothing and leaves the arrays as they were.
    ''' </summary>
    Private Sub LoadSkill()
        Select Case lEvents
            Case "MS"
                Dim _MS As New MS
                With _MS
                    .ConnectionString = dbConn
                    .LoadByPrimaryKey(lID1)
                    If .RowCount > 0 Then
                        ' The stored rating is divided by 10 into a Double, and CInt rounds half
                        ' to even, so ratings of 0 to 100 become roughly 0 to 10, matching the 1
                        ' to 10 rolls. Example: 75 becomes 7.5, which rounds to 8, while 85
                        ' becomes 8.5, which rounds to 8.
                        a(1) = CInt(.Speed / 10)
                        a(2) = CInt(.Defensive / 10)
                        a(3) = CInt(.Warmup / 10)
                        a(4) = CInt(.Netshot / 10)
                        a(5) = CInt(.Consistence / 10)
                        a(6) = CInt(.Stamina / 10)
                        a(7) = CInt(.Serve / 10)
                        ' The bars take the unscaled stored rating, while the arrays hold the
                        ' scaled one.
                        bar_Speed1.Value = .Speed
                        bar_Stamina1.Value = .Stamina
                        bar_Type1.Value = .Defensive

                        bar_Consistency1.Value = .Consistence
                        bar_NetShot1.Value = .Netshot
                        bar_Serve1.Value = .Serve
                        bar_Warmup1.Value = .Warmup
                    End If
                    ' The same entity object is reloaded for side 2. If either key finds no row,
                    ' that side's slots and bars keep their earlier values.
                    .LoadByPrimaryKey(lID2)
                    If .RowCount > 0 Then
                        b(1) = CInt(.Speed / 10)
                        b(2) = CInt(.Defensive / 10)
                        b(3) = CInt(.Warmup / 10)
                        b(4) = CInt(.Netshot / 10)
                        b(5) = CInt(.Consistence / 10)
                        b(6) = CInt(.Stamina / 10)
                        b(7) = CInt(.Serve / 10)

                        bar_Speed2.Value = .Speed
                        bar_Stamina2.Value = .Stamina
                        bar_Type2.Value = .Defensive
                        bar_Consistency2.Value = .Consistence
                        bar_NetShot2.Value = .Netshot
                        bar_Serve2.Value = .Serve
                        bar_Warmup2.Value = .Warmup

                    End If
                End With
            Case "WS"
                Dim _WS As New WS
                With _WS
                    .ConnectionString = dbConn
                    .LoadByPrimaryKey(lID1)
                    If .RowCount > 0 Then
                        a(1) = CInt(.Speed / 10)
                        a(2) = CInt(.Defensive / 10)
                        a(3) = CInt(.Warmup / 10)
                        a(4) = CInt(.Netshot / 10)
                        a(5) = CInt(.Consistence / 10)
                        a(6) = CInt(.Stamina / 10)
                        a(7) = CInt(.Serve / 10)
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
                        b(1) = CInt(.Speed / 10)
                        b(2) = CInt(.Defensive / 10)
                        b(3) = CInt(.Warmup / 10)
                        b(4) = CInt(.Netshot / 10)
                        b(5) = CInt(.Consistence / 10)
                        b(6) = CInt(.Stamina / 10)
                        b(7) = CInt(.Serve / 10)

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
    ''' Team version of LoadSkill: loads each side's lineup row for this tournament by LineUpID1 and
    ''' LineUpID2, scaling skills into slots 1 to 7 the same way.
    ''' </summary>
    Private Sub LoadTeamSkill()
        Dim _TeamLineUp1, _TeamLineUp2 As New V_TeamLineUp
        With _TeamLineUp1
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.LineUpID.Conjuction = WhereParameter.Conj.And_
            .Where.LineUpID.Value = LineUpID1
            .Where.LineUpID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                a(1) = CInt(.Speed / 10)
                a(2) = CInt(.Defensive / 10)
                a(3) = CInt(.Warmup / 10)
                a(4) = CInt(.NetShot / 10)
                a(5) = CInt(.Consistence / 10)
                a(6) = CInt(.Stamina / 10)
                a(7) = CInt(.Serve / 10)

                ' Slots 8 to 10 take ranking, ExistID and points won unscaled. PlayingPoint reads
                ' only slots 1 to 7.
                a(8) = CInt(.Ranking)
                a(9) = CInt(.ExistID)
                a(10) = CInt(.PointWon)

                bar_Speed1.Value = .Speed
                bar_Stamina1.Value = .Stamina
                bar_Type1.Value = .Defensive
                bar_Consistency1.Value = .Consistence
                bar_NetShot1.Value = .NetShot
                bar_Serve1.Value = .Serve
                bar_Warmup1.Value = .Warmup
            End If

        End With
        With _TeamLineUp2
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.LineUpID.Conjuction = WhereParameter.Conj.And_
            .Where.LineUpID.Value = LineUpID2
            .Where.LineUpID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                b(1) = CInt(.Speed / 10)
                b(2) = CInt(.Defensive / 10)
                b(3) = CInt(.Warmup / 10)
                b(4) = CInt(.NetShot / 10)
                b(5) = CInt(.Consistence / 10)
                b(6) = CInt(.Stamina / 10)
                b(7) = CInt(.Serve / 10)

                b(8) = CInt(.Ranking)
                b(9) = CInt(.ExistID)
                b(10) = CInt(.PointWon)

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
    ''' <summary>
    ''' Adds side 1's win to the counter for its category. A WinType other than the four handled
    ''' names changes no counter.
    ''' </summary>
    Private Sub UpdateScoreBoardWin1(ByVal Win As WinInfo)
        Select Case Win.WinType
            Case "Smash"
                ' The label text is converted to a number, 1 is added, and the result is written
                ' back as text. This requires the label to hold numeric text, or the conversion
                ' throws.
                lbl_SmashWin1.Text = lbl_SmashWin1.Text + 1
            Case "Net"
                lbl_NetWin1.Text = lbl_NetWin1.Text + 1
            Case "Clear"
                lbl_ClearWin1.Text = lbl_ClearWin1.Text + 1
            Case "Other"
                lbl_OtherWin1.Text = lbl_OtherWin1.Text + 1
        End Select
        ' An error type records the error against the opponent: 1 adds to side 2's unforced errors
        ' and 2 to side 2's service errors. Other values add nothing.
        Select Case Win.ErrorType
            Case 1
                lbl_UnforcedError2.Text = lbl_UnforcedError2.Text + 1
            Case 2
                lbl_ServiceError2.Text = lbl_ServiceError2.Text + 1
        End Select
    End Sub
    ''' <summary>
    ''' Mirror of UpdateScoreBoardWin1 for side 2: its win category counter goes up, and any error
    ''' type is charged to side 1's error counters.
    ''' </summary>
    Private Sub UpdateScoreBoardWin2(ByVal Win As WinInfo)
        Select Case Win.WinType
            Case "Smash"
                lbl_SmashWin2.Text = lbl_SmashWin2.Text + 1
            Case "Net"
                lbl_NetWin2.Text = lbl_NetWin2.Text + 1
            Case "Clear"
                lbl_ClearWin2.Text = lbl_ClearWin2.Text + 1
            Case "Other"
                lbl_OtherWin2.Text = lbl_OtherWin2.Text + 1
        End Select
        Select Case Win.ErrorType
            Case 1
                lbl_UnforcedError1.Text = lbl_UnforcedError1.Text + 1
            Case 2
                lbl_serviceError1.Text = lbl_serviceError1.Text + 1
        End Select
    End Sub

End Class
