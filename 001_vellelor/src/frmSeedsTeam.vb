' Seeds the tournament's selected teams into groups, builds each team's squad with single and
' double line-ups, and writes the teams, squads, line-ups and an empty match schedule to the
' database. At load the form numbers SelectedTeam in its current order as seeds. Grouping then
' draws each seed into a slot from 1 to 12, which fixes the group letter and the new order of
' SelectedTeam. The Next button starts a BackgroundWorker that fills the MSPlayer, MDPlayer and
' XDPlayer pools, by ranking or by skill, and then runs SaveTeam, SelectTeamPlayerAndLineUp and
' SaveMatches in that order. For each team the selection helpers share the fields SelectedPlayers,
' SingleLineUp, DoubleLineUp and the Need and NoOf counters: SelectTeamPlayerAndLineUp resets them
' first and SavePlayerAndLineUp writes them out last.
Imports MyGeneration.dOOdads

Public Class frmSeedsTeam

    ''' <summary>
    ''' One member of a team's squad while it is being built. ID holds the pool row the player came
    ''' from (an MSID or an MDID). It is 0 for players pulled across into the other event, for
    ''' players added by GetMoreMixDoublePlayers, and for user players found in no pool. SkillType
    ''' picks the scaling range in CalculateNewSkillValue; empty means no conversion code.
    ''' </summary>
    Private Structure TeamPlayer
        Dim ID As Integer
        Dim PlayerID As Integer
        Dim PlayerName As String
        Dim CountryID As Integer
        Dim CountryName As String
        Dim Speed As Integer
        Dim Stamina As Integer
        Dim Serve As Integer
        Dim Warmup As Integer
        Dim Consistence As Integer
        Dim NetShot As Integer
        Dim Defensive As Integer
        ''' <summary>
        ''' Whenever this class computes it, this is the mean of Consistence, NetShot, Serve, Speed
        ''' and Stamina; Defensive and Warmup never enter it.
        ''' </summary>
        Dim AVGSkills As Integer
        Dim PlayInSingle As Boolean
        Dim PlayInDouble As Boolean
        ''' <summary>
        ''' 0 means the player has no ranking value; the line-up builders turn 0 into 999999 when
        ''' they copy it, so unranked entries carry the largest number.
        ''' </summary>
        Dim Ranking As Integer
        ''' <summary>
        ''' AssignS is set once the player has a SingleLineUp entry, and LineUpPlayers skips players
        ''' that already have it; AssignD is set when the player is placed in a pair.
        ''' </summary>
        Dim AssignS As Boolean
        Dim AssignD As Boolean
        Dim SkillType As String
    End Structure

    ''' <summary>
    ''' Entry of a single line-up, and also the row type of the MSPlayer and XDPlayer pools. In
    ''' MSPlayer, MSID is the pool row id. In XDPlayer it carries the XDID of the pair the player
    ''' was taken from. In a line-up it is saved as ExistID and may be 0.
    ''' </summary>
    Private Structure TeamSingle
        Dim PlayerID As Integer
        Dim PlayerName As String
        Dim CountryID As Integer
        Dim CountryName As String
        ''' <summary>
        ''' Written to the ExistID column of TeamLineUp by SavePlayerAndLineUp.
        ''' </summary>
        Dim MSID As Integer
        Dim Ranking As Integer
        Dim Speed As Integer
        Dim Stamina As Integer
        Dim Serve As Integer
        Dim Warmup As Integer
        Dim Consistence As Integer
        Dim NetShot As Integer
        Dim Defensive As Integer
        Dim AVGSkills As Integer
    End Structure

    ''' <summary>
    ''' A pair, used both for MDPlayer pool rows and for DoubleLineUp entries. Player 1 and player 2
    ''' keep the order of the pool row. SavePlayerAndLineUp saves the pair under CountryID1 only.
    ''' </summary>
    Private Structure TeamDouble
        Dim PlayerID1 As Integer
        Dim PlayerName1 As String
        Dim CountryID1 As Integer
        Dim CountryName1 As String
        Dim PlayerID2 As Integer
        Dim PlayerName2 As String
        Dim CountryID2 As Integer
        Dim CountryName2 As String
        ''' <summary>
        ''' Pool row id of the pair; 0 for pairs that LineUpDouble builds from two players with no
        ''' matching MDPlayer row.
        ''' </summary>
        Dim MDID As Integer
        Dim Ranking As Integer
        Dim Speed As Integer
        Dim Stamina As Integer
        Dim Serve As Integer
        Dim Warmup As Integer
        Dim Consistence As Integer
        Dim NetShot As Integer
        Dim Defensive As Integer
        Dim AVGSkills As Integer
    End Structure

#Region "  Local Data  "
    ''' <summary>
    ''' Set True only when the worker completes without error, and False otherwise and by Close.
    ''' The caller reads it after the form closes.
    ''' </summary>
    Public lCoutinueWizard As Boolean
    ''' <summary>
    ''' Slot number from 1 to 12 for each team, indexed like SelectedTeam until Grouping sorts both
    ''' arrays by slot. Slots 1, 5 and 9 are group A; 2, 6 and 10 are B; 3, 7 and 11 are C; 4, 8 and
    ''' 12 are D.
    ''' </summary>
    Private Group() As Integer
    Private RankDateMS As String
    Private RankDateMD As String
    Private RankDateXD As String
    ''' <summary>
    ''' One generator shared by CalculateNewSkillValue and GetSlot, so both the skill noise and the
    ''' slot draws change from run to run.
    ''' </summary>
    Private RandomNum As New Random
    ''' <summary>
    ''' Progress window that but_Next_Click opens and Worker_RunWorkerCompleted closes.
    ''' </summary>
    Private frm As frmInProgress

    ''' <summary>
    ''' Player pools for all selected countries at once. One of the four Load methods fills them in
    ''' Worker_DoWork, and every team's selection then reads them. Their order, by Performance or by
    ''' skill sum, decides which players the selection helpers reach first.
    ''' </summary>
    Private MSPlayer() As TeamSingle
    Private MDPlayer() As TeamDouble
    Private XDPlayer() As TeamSingle
    ''' <summary>
    ''' Per-team working arrays, emptied by SelectTeamPlayerAndLineUp before each team and saved by
    ''' SavePlayerAndLineUp; array order becomes the saved TeamRanking.
    ''' </summary>
    Private SingleLineUp() As TeamSingle
    Private DoubleLineUp() As TeamDouble
    ''' <summary>
    ''' The team's squad. Singles are added first, then doubles and the players found by the GetMore
    ''' functions, all appended in that order.
    ''' </summary>
    Private SelectedPlayers() As TeamPlayer

    ''' <summary>
    ''' Set by CheckPlayerAvailability from a count of players of the country who are neither
    ''' injured nor retired and whose gender matches the tournament level.
    ''' </summary>
    Private NoPlayersAvailable As Integer
    ''' <summary>
    ''' Squad size the computer-team loop works towards: NoPlayersAvailable, capped at 10.
    ''' GetMorePlayers lowers it by one when it cannot reach it.
    ''' </summary>
    Private TotalRequiredPlayers As Integer
    ''' <summary>
    ''' Incremented by every helper that appends a new player to SelectedPlayers and compared with
    ''' TotalRequiredPlayers to end the fill loop.
    ''' </summary>
    Private TotalSelectedPlayer As Integer
    ''' <summary>
    ''' Targets for the number of double-flagged and single-flagged players. CheckPlayerAvailability
    ''' or CheckNeed sets them for computer teams; GetUserControlSingleDoublePlayers counts them
    ''' from the user's flags.
    ''' </summary>
    Private NeedD As Integer
    Private NeedS As Integer
    ''' <summary>
    ''' Current counts of SelectedPlayers flagged PlayInSingle and PlayInDouble. GetMorePlayers and
    ''' LineUpPlayers compare them with NeedS and NeedD, and every helper that sets a flag raises
    ''' the matching count.
    ''' </summary>
    Private NoOfSingle As Integer
    Private NoOfDouble As Integer

#End Region

    ''' <summary>
    ''' Shows the teams in seed order and assigns seeds by position. Grouping reads
    ''' SelectedTeam(i).Seed, so the seeds must be stamped before it is called.
    ''' </summary>
    Private Sub frmSeedsTeam_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Clearing first keeps row indices equal to SelectedTeam indices, because the loop
        ' addresses rows by i.
        lst_Seeds.Rows.Clear()
        For i As Integer = 0 To SelectedTeam.GetUpperBound(0)
            lst_Seeds.Rows.Add()
            lst_Seeds.Rows(i).Height = 21
            ' Position 0 becomes seed 1, position 11 becomes seed 12; the same i + 1 is stored
            ' back into SelectedTeam below.
            lst_Seeds.Rows(i).Cells(0).Value = i + 1
            lst_Seeds.Rows(i).Cells(1).Value = GetSamllFlagIcon(SelectedTeam(i).CountryName)
            lst_Seeds.Rows(i).Cells(2).Value = SelectedTeam(i).CountryName
            ' The Tag keeps the CountryID beside the displayed country name in the grid.
            lst_Seeds.Rows(i).Cells(2).Tag = SelectedTeam(i).CountryID
            SelectedTeam(i).Seed = i + 1
        Next i
        ' Assumes at least one team, since it indexes row 0; this only clears the first row's
        ' selection highlight.
        lst_Seeds.Rows(0).Selected = False
        lst_Seeds.RowHeadersVisible = False

        ' Runs at load, before any saving, so SelectedTeam is already in slot order and carries
        ' Seed and Group when the worker calls SaveTeam and SaveMatches.
        Grouping()

    End Sub

#Region "Seeding"

    ''' <summary>
    ''' Builds and saves the squad and line-ups for each team in SelectedTeam order. User-controlled
    ''' teams start from the user's own picks. Computer teams get a size target from
    ''' CheckPlayerAvailability and are filled from the pools, topped up by GetMorePlayers, lined up
    ''' and saved. Each team ends with its own SavePlayerAndLineUp transaction.
    ''' </summary>
    Private Sub SelectTeamPlayerAndLineUp()

        'go thru each team, select the players and their line up
        For i As Integer = 0 To SelectedTeam.GetUpperBound(0)

            'reset params
            NoPlayersAvailable = 0
            ' The counters and arrays are class fields shared by all helpers, so each team must
            ' start from zero or it would inherit the previous team's squad.
            TotalRequiredPlayers = 0
            TotalSelectedPlayer = 0
            NeedD = 0
            NeedS = 0
            ' ReDim Preserve to -1 leaves an empty array rather than Nothing, so the helpers can
            ' read .Length as 0 and append from index 0.
            ReDim Preserve SingleLineUp(-1)
            ReDim Preserve DoubleLineUp(-1)
            ReDim Preserve SelectedPlayers(-1)

            ' Control is compared with the exact text "User"; any other value takes the computer
            ' path.
            If SelectedTeam(i).Control = "User" Then

                ' The user path does not call CheckPlayerAvailability; NeedS and NeedD come from
                ' counting the user's own flags.
                GetUserControlSingleDoublePlayers(SelectedTeam(i).CountryID)
                LineUpPlayers(SelectedTeam(i).CountryID)
                SavePlayerAndLineUp()

            Else

                ' Sets NoPlayersAvailable and, through the count ranges, NeedS and NeedD for this
                ' country.
                CheckPlayerAvailability(SelectedTeam(i).CountryID)

                ' Worked cases: 0 available gives a target of 0 and the top-up loop never runs; 8
                ' gives 8; 10 gives 10; 15 is capped at 10, matching the NeedS + NeedD totals of
                ' 10 that CheckNeed picks.
                If NoPlayersAvailable < 11 Then
                    TotalRequiredPlayers = NoPlayersAvailable
                Else
                    TotalRequiredPlayers = 10
                End If

                ' Order matters. GetSinglePlayers writes SelectedPlayers from index 0.
                ' GetDoublePlayers then appends after it and flags singles who also appear in a
                ' pair as PlayInDouble instead of adding them twice.
                GetSinglePlayers(SelectedTeam(i).CountryID)
                GetDoublePlayers(SelectedTeam(i).CountryID)

                ' Recounts the flags from scratch after both fills, because GetDoublePlayers can
                ' flag existing single players for doubles without adding new rows.
                NoOfSingle = 0
                NoOfDouble = 0
                For j As Integer = 0 To SelectedPlayers.Length - 1
                    If SelectedPlayers(j).PlayInSingle Then NoOfSingle += 1
                    If SelectedPlayers(j).PlayInDouble Then NoOfDouble += 1
                Next j

                'get more player in case some of the players on the original list are injured or retired
                Do While TotalSelectedPlayer < TotalRequiredPlayers
                    ' Each call either adds players or lowers TotalRequiredPlayers in one of its
                    ' fallback branches, which is how this loop is meant to end when the pools run
                    ' dry.
                    GetMorePlayers(SelectedTeam(i).CountryID)
                Loop

                ' Saving follows the line-up directly, so each team's rows are committed before
                ' the next team's counters are reset.
                LineUpPlayers(SelectedTeam(i).CountryID)
                SavePlayerAndLineUp()

            End If

        Next i
    End Sub

    ''' <summary>
    ''' Completes the singles line-up and then hands over to LineUpDouble. It first tops up the
    ''' PlayInSingle and PlayInDouble flags from the end of SelectedPlayers until NeedS and NeedD
    ''' are met. It then appends unplaced single-flagged players to SingleLineUp with freshly scaled
    ''' skills until it holds NeedS entries. Entries already in SingleLineUp keep their unscaled
    ''' pool values.
    ''' </summary>
    Private Sub LineUpPlayers(ByVal CountryID As Integer)

        Dim TotalSingles As Integer
        Dim PassStart As Integer
        Dim DoubleAssigned As Boolean
        Dim j As Integer
        Dim k As Integer

        'Single is more important than double
        If NoOfSingle < NeedS Then
            ' Walks backwards, so the most recently appended players, usually those from
            ' GetDoublePlayers or the GetMore functions, are converted first. SkillType is left
            ' unchanged here, so a converted player keeps whatever scaling code it already had.
            For j = SelectedPlayers.Length - 1 To 0 Step -1
                If SelectedPlayers(j).PlayInSingle = False Then
                    SelectedPlayers(j).PlayInSingle = True
                    NoOfSingle += 1
                    If NoOfSingle = NeedS Then Exit For
                End If
            Next j
        End If

        ' Same top-up for doubles. Example: NeedD = 5 and three double-flagged players means the
        ' last two unflagged players from the end get PlayInDouble.
        If NoOfDouble < NeedD Then
            For j = SelectedPlayers.Length - 1 To 0 Step -1
                If SelectedPlayers(j).PlayInDouble = False Then
                    SelectedPlayers(j).PlayInDouble = True
                    NoOfDouble += 1
                    If NoOfDouble = NeedD Then Exit For
                End If
            Next j
        End If

        ' Starts after any entries GetSinglePlayers or the user path already placed, so those keep
        ' their positions and ranking order at the top.
        TotalSingles = SingleLineUp.Length
        ' Ends when the line-up is full or when a pass adds nothing. One pass already scans every
        ' player, so a second pass only serves to detect no progress.
        Do While SingleLineUp.Length < NeedS
            ' Remembers the count at the start of a pass; the test at the bottom compares against
            ' it to stop when fewer eligible players exist than NeedS.
            PassStart = TotalSingles
            For j = 0 To SelectedPlayers.Length - 1
                If SelectedPlayers(j).PlayInSingle Then
                    If SelectedPlayers(j).AssignS = False Then
                        ReDim Preserve SingleLineUp(TotalSingles)

                        'check if player can play in W/S
                        DoubleAssigned = False
                        ' The variable named DoubleAssigned records here whether the PlayerID
                        ' appears anywhere in MSPlayer; the MSID rules below use it.
                        For k = 0 To MSPlayer.Length - 1
                            If MSPlayer(k).PlayerID = SelectedPlayers(j).PlayerID Then
                                DoubleAssigned = True
                                Exit For
                            End If
                        Next k

                        ' MSID keeps the player's ID only when SkillType is empty and the player
                        ' is found in MSPlayer; otherwise it is 0. Example: a player added by
                        ' GetMoreDoublePlayers for singles has SkillType "DTOS" and gets 0.
                        If SelectedPlayers(j).SkillType = "" Then
                            SingleLineUp(TotalSingles).MSID = SelectedPlayers(j).ID
                        Else
                            SingleLineUp(TotalSingles).MSID = 0
                        End If

                        If DoubleAssigned = False Then
                            SingleLineUp(TotalSingles).MSID = 0
                        End If

                        SingleLineUp(TotalSingles).PlayerID = SelectedPlayers(j).PlayerID
                        SingleLineUp(TotalSingles).PlayerName = SelectedPlayers(j).PlayerName
                        SingleLineUp(TotalSingles).CountryID = SelectedPlayers(j).CountryID
                        SingleLineUp(TotalSingles).CountryName = SelectedPlayers(j).CountryName

                        ' Players with no ranking, such as those added without one, get 999999.
                        If SelectedPlayers(j).Ranking > 0 Then
                            SingleLineUp(TotalSingles).Ranking = SelectedPlayers(j).Ranking
                        Else
                            SingleLineUp(TotalSingles).Ranking = 999999
                        End If

                        ' Every appended entry is scaled, even with an empty SkillType, where the
                        ' Case Else range of 89 to 105 percent applies. Two runs therefore give
                        ' different numbers.
                        SingleLineUp(TotalSingles).Consistence = CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Consistence)
                        SingleLineUp(TotalSingles).Defensive = CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Defensive)
                        SingleLineUp(TotalSingles).NetShot = CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).NetShot)
                        SingleLineUp(TotalSingles).Serve = CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Serve)
                        SingleLineUp(TotalSingles).Speed = CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Speed)
                        SingleLineUp(TotalSingles).Stamina = CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Stamina)
                        SingleLineUp(TotalSingles).Warmup = CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Warmup)

                        ' Uses the scaled values. Example: 70 + 72 + 68 + 81 + 77 = 368, and 368 /
                        ' 5 = 73.6, stored as 74 by the implicit Double-to-Integer conversion.
                        SingleLineUp(TotalSingles).AVGSkills = (SingleLineUp(TotalSingles).Consistence + SingleLineUp(TotalSingles).NetShot + _
                                                                SingleLineUp(TotalSingles).Serve + SingleLineUp(TotalSingles).Speed + SingleLineUp(TotalSingles).Stamina) / 5
                        TotalSingles += 1
                        SelectedPlayers(j).AssignS = True

                        ' Checked after each append, so the pass stops as soon as NeedS entries
                        ' exist rather than placing every eligible player.
                        If SingleLineUp.Length = NeedS Then Exit For
                    End If

                End If
            Next j
            ' A pass that added nobody means no unplaced single-flagged players remain, and the
            ' line-up stays shorter than NeedS.
            If TotalSingles = PassStart Then Exit Do
        Loop

        ' Doubles are paired only after singles so that the flags set at the top of this method
        ' are already in place.
        LineUpDouble(CountryID)

    End Sub

    ''' <summary>
    ''' Adds double pairs to DoubleLineUp after any pairs already there. It builds every unordered
    ''' pair of PlayInDouble players not yet paired. Known MDPlayer rows supply a pair's values, and
    ''' other pairs get averaged scaled skills. The candidates are sorted by a skill key that lifts
    ''' ranked pairs by 200, and up to 15 entries are added in that order. After 15, a candidate is
    ''' added only if neither of its players is already in the line-up.
    ''' </summary>
    Private Sub LineUpDouble(ByVal CountryID As Integer)

        Dim TotalDoubles As Integer
        Dim i As Integer
        Dim DoubleAssigned As Boolean
        Dim j As Integer
        Dim k As Integer
        Dim FoundPosition As Boolean
        Dim x As Integer

        Dim myReverser As myReverserClass = New myReverserClass

        ' Starting the counter at -1 lets the first ReDim Preserve below create empty arrays and
        ' each later increment address the new last slot.
        Dim TotalLineUpMD As Integer = -1
        Dim LineUpMD() As TeamDouble
        Dim LineUpMDAVG() As Integer

        ReDim Preserve LineUpMD(TotalLineUpMD)
        ReDim Preserve LineUpMDAVG(TotalLineUpMD)


        ' Both loops run over all players, so every pair is met twice, once as (i, j) and once as
        ' (j, i). The two existence checks below let only the first ordering through. Example: 6
        ' double players give 15 unordered pairs; if 2 are already in DoubleLineUp, 13 candidates
        ' remain.
        For i = 0 To SelectedPlayers.Length - 1
            For j = 0 To SelectedPlayers.Length - 1
                If SelectedPlayers(i).PlayerID <> SelectedPlayers(j).PlayerID Then
                    If SelectedPlayers(i).PlayInDouble AndAlso SelectedPlayers(j).PlayInDouble Then
                        'check if pair exists
                        For k = 0 To DoubleLineUp.Length - 1
                            ' Exit For stops with k pointing at the match. When no pair matches,
                            ' the For loop leaves k one past the last index, which the test below
                            ' reads as not yet paired.
                            If ((SelectedPlayers(i).PlayerID = DoubleLineUp(k).PlayerID1 AndAlso _
                                SelectedPlayers(j).PlayerID = DoubleLineUp(k).PlayerID2) OrElse _
                                (SelectedPlayers(i).PlayerID = DoubleLineUp(k).PlayerID2 AndAlso _
                                SelectedPlayers(j).PlayerID = DoubleLineUp(k).PlayerID1)) Then Exit For
                        Next k

                        ' True only when the k loop ran off the end, meaning this pair is not in
                        ' DoubleLineUp in either order.
                        If k > DoubleLineUp.Length - 1 Then
                            ' Same scan against the candidates collected so far, so the reversed
                            ' ordering (j, i) is skipped once (i, j) was taken.
                            For x = 0 To LineUpMD.Length - 1
                                If ((SelectedPlayers(i).PlayerID = LineUpMD(x).PlayerID1 AndAlso _
                                    SelectedPlayers(j).PlayerID = LineUpMD(x).PlayerID2) OrElse _
                                    (SelectedPlayers(i).PlayerID = LineUpMD(x).PlayerID2 AndAlso _
                                    SelectedPlayers(j).PlayerID = LineUpMD(x).PlayerID1)) Then Exit For
                            Next x

                            If x > LineUpMD.Length - 1 Then
                                TotalLineUpMD += 1
                                ReDim Preserve LineUpMD(TotalLineUpMD)
                                ReDim Preserve LineUpMDAVG(TotalLineUpMD)

                                'check if player can play in W/D
                                DoubleAssigned = False
                                ' Looks for a pool row holding the same two players in either
                                ' order, so a known pair keeps its own pool skills and MDID.
                                For k = 0 To MDPlayer.Length - 1
                                    If (MDPlayer(k).PlayerID1 = SelectedPlayers(i).PlayerID AndAlso MDPlayer(k).PlayerID2 = SelectedPlayers(j).PlayerID) Then
                                        DoubleAssigned = True
                                        Exit For
                                    ElseIf (MDPlayer(k).PlayerID1 = SelectedPlayers(j).PlayerID AndAlso MDPlayer(k).PlayerID2 = SelectedPlayers(i).PlayerID) Then
                                        DoubleAssigned = True
                                        Exit For
                                    End If
                                Next k

                                ' k still indexes the matching MDPlayer row, because the loop
                                ' above left with Exit For.
                                If DoubleAssigned Then
                                    LineUpMD(TotalLineUpMD).MDID = MDPlayer(k).MDID
                                    LineUpMD(TotalLineUpMD).PlayerID1 = MDPlayer(k).PlayerID1
                                    LineUpMD(TotalLineUpMD).PlayerName1 = MDPlayer(k).PlayerName1
                                    LineUpMD(TotalLineUpMD).CountryID1 = MDPlayer(k).CountryID1
                                    LineUpMD(TotalLineUpMD).CountryName1 = MDPlayer(k).CountryName1
                                    LineUpMD(TotalLineUpMD).PlayerID2 = MDPlayer(k).PlayerID2
                                    LineUpMD(TotalLineUpMD).PlayerName2 = MDPlayer(k).PlayerName2
                                    LineUpMD(TotalLineUpMD).CountryID2 = MDPlayer(k).CountryID2
                                    LineUpMD(TotalLineUpMD).CountryName2 = MDPlayer(k).CountryName2

                                    ' Example: a ranked pair with AVGSkills 70 gets a sort key of
                                    ' 270, placing it apart from every unranked pair with a real
                                    ' average at or below 100. The copy step later takes the 200
                                    ' back off.
                                    If MDPlayer(k).Ranking > 0 Then
                                        LineUpMD(TotalLineUpMD).Ranking = MDPlayer(k).Ranking
                                        LineUpMD(TotalLineUpMD).AVGSkills = MDPlayer(k).AVGSkills + 200
                                    Else
                                        LineUpMD(TotalLineUpMD).Ranking = 999999
                                        LineUpMD(TotalLineUpMD).AVGSkills = MDPlayer(k).AVGSkills

                                    End If

                                    LineUpMD(TotalLineUpMD).Consistence = MDPlayer(k).Consistence
                                    LineUpMD(TotalLineUpMD).Defensive = MDPlayer(k).Defensive
                                    LineUpMD(TotalLineUpMD).NetShot = MDPlayer(k).NetShot
                                    LineUpMD(TotalLineUpMD).Serve = MDPlayer(k).Serve
                                    LineUpMD(TotalLineUpMD).Speed = MDPlayer(k).Speed
                                    LineUpMD(TotalLineUpMD).Stamina = MDPlayer(k).Stamina
                                    LineUpMD(TotalLineUpMD).Warmup = MDPlayer(k).Warmup
                                Else
                                    ' A pair the pool does not know. MDID 0 marks it, and ranking
                                    ' 999999 puts it with the unranked.
                                    LineUpMD(TotalLineUpMD).MDID = 0
                                    LineUpMD(TotalLineUpMD).PlayerID1 = SelectedPlayers(i).PlayerID
                                    LineUpMD(TotalLineUpMD).PlayerName1 = SelectedPlayers(i).PlayerName
                                    LineUpMD(TotalLineUpMD).CountryID1 = SelectedPlayers(i).CountryID
                                    LineUpMD(TotalLineUpMD).CountryName1 = SelectedPlayers(i).CountryName
                                    LineUpMD(TotalLineUpMD).PlayerID2 = SelectedPlayers(j).PlayerID
                                    LineUpMD(TotalLineUpMD).PlayerName2 = SelectedPlayers(j).PlayerName
                                    LineUpMD(TotalLineUpMD).CountryID2 = SelectedPlayers(j).CountryID
                                    LineUpMD(TotalLineUpMD).CountryName2 = SelectedPlayers(j).CountryName

                                    LineUpMD(TotalLineUpMD).Ranking = 999999
                                    ' Each skill is the mean of both players' scaled values.
                                    ' Example: 71 and 66 give 137 / 2 = 68.5, stored as 68 because
                                    ' the conversion rounds halves to the even number.
                                    LineUpMD(TotalLineUpMD).Consistence = (CalculateNewSkillValue(SelectedPlayers(i).SkillType, SelectedPlayers(i).Consistence) + CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Consistence)) / 2
                                    LineUpMD(TotalLineUpMD).Defensive = (CalculateNewSkillValue(SelectedPlayers(i).SkillType, SelectedPlayers(i).Defensive) + CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Defensive)) / 2
                                    LineUpMD(TotalLineUpMD).NetShot = (CalculateNewSkillValue(SelectedPlayers(i).SkillType, SelectedPlayers(i).NetShot) + CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).NetShot)) / 2
                                    LineUpMD(TotalLineUpMD).Serve = (CalculateNewSkillValue(SelectedPlayers(i).SkillType, SelectedPlayers(i).Serve) + CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Serve)) / 2
                                    LineUpMD(TotalLineUpMD).Speed = (CalculateNewSkillValue(SelectedPlayers(i).SkillType, SelectedPlayers(i).Speed) + CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Speed)) / 2
                                    LineUpMD(TotalLineUpMD).Stamina = (CalculateNewSkillValue(SelectedPlayers(i).SkillType, SelectedPlayers(i).Stamina) + CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Stamina)) / 2
                                    LineUpMD(TotalLineUpMD).Warmup = (CalculateNewSkillValue(SelectedPlayers(i).SkillType, SelectedPlayers(i).Warmup) + CalculateNewSkillValue(SelectedPlayers(j).SkillType, SelectedPlayers(j).Warmup)) / 2

                                    LineUpMD(TotalLineUpMD).AVGSkills = (LineUpMD(TotalLineUpMD).Consistence + LineUpMD(TotalLineUpMD).NetShot + _
                                                                         LineUpMD(TotalLineUpMD).Serve + LineUpMD(TotalLineUpMD).Speed + LineUpMD(TotalLineUpMD).Stamina) / 5
                                End If

                                ' A separate key array is needed because Array.Sort below reorders
                                ' LineUpMD by this array.
                                LineUpMDAVG(TotalLineUpMD) = LineUpMD(TotalLineUpMD).AVGSkills

                                ' Both players are flagged as paired even though the candidate may
                                ' still be left out by the cap below.
                                SelectedPlayers(i).AssignD = True
                                SelectedPlayers(j).AssignD = True
                            End If
                        End If
                    End If
                End If
            Next j
        Next i

        ' Sorts the candidates by the key array, moving each pair with its key, using
        ' myReverserClass as the comparer.
        Array.Sort(LineUpMDAVG, LineUpMD, myReverser)

        ' Counting starts after pairs placed by GetDoublePlayers or the user path, and those count
        ' toward the cap of 15.
        TotalDoubles = DoubleLineUp.Length
        For i = 0 To LineUpMD.Length - 1
            ' Below 15 entries any candidate is added, so one player can appear in several pairs.
            If TotalDoubles < 15 Then
                ReDim Preserve DoubleLineUp(TotalDoubles)
                DoubleLineUp(TotalDoubles).MDID = LineUpMD(i).MDID
                DoubleLineUp(TotalDoubles).PlayerID1 = LineUpMD(i).PlayerID1
                DoubleLineUp(TotalDoubles).PlayerName1 = LineUpMD(i).PlayerName1
                DoubleLineUp(TotalDoubles).CountryID1 = LineUpMD(i).CountryID1
                DoubleLineUp(TotalDoubles).CountryName1 = LineUpMD(i).CountryName1
                DoubleLineUp(TotalDoubles).PlayerID2 = LineUpMD(i).PlayerID2
                DoubleLineUp(TotalDoubles).PlayerName2 = LineUpMD(i).PlayerName2
                DoubleLineUp(TotalDoubles).CountryID2 = LineUpMD(i).CountryID2
                DoubleLineUp(TotalDoubles).CountryName2 = LineUpMD(i).CountryName2
                DoubleLineUp(TotalDoubles).Ranking = LineUpMD(i).Ranking
                DoubleLineUp(TotalDoubles).Consistence = LineUpMD(i).Consistence
                DoubleLineUp(TotalDoubles).Defensive = LineUpMD(i).Defensive
                DoubleLineUp(TotalDoubles).NetShot = LineUpMD(i).NetShot
                DoubleLineUp(TotalDoubles).Serve = LineUpMD(i).Serve
                DoubleLineUp(TotalDoubles).Speed = LineUpMD(i).Speed
                DoubleLineUp(TotalDoubles).Stamina = LineUpMD(i).Stamina
                DoubleLineUp(TotalDoubles).Warmup = LineUpMD(i).Warmup

                ' Undoes the +200 sort bonus. Example: a stored key of 270 is above 100 and
                ' becomes 70. This works only while real averages stay at or below 100.
                If LineUpMD(i).AVGSkills > 100 Then
                    DoubleLineUp(TotalDoubles).AVGSkills = LineUpMD(i).AVGSkills - 200
                Else
                    DoubleLineUp(TotalDoubles).AVGSkills = LineUpMD(i).AVGSkills
                End If

                TotalDoubles += 1


            Else
                ' After 15 entries, a candidate is added only if neither of its players appears in
                ' any pair already in the line-up.
                FoundPosition = True
                ' The scan does not stop early; any hit on either player clears FoundPosition.
                For j = 0 To DoubleLineUp.Length - 1
                    If (LineUpMD(i).PlayerID1 = DoubleLineUp(j).PlayerID1 OrElse _
                        LineUpMD(i).PlayerID1 = DoubleLineUp(j).PlayerID2) Then FoundPosition = False

                    If (LineUpMD(i).PlayerID2 = DoubleLineUp(j).PlayerID1 OrElse _
                        LineUpMD(i).PlayerID2 = DoubleLineUp(j).PlayerID2) Then FoundPosition = False

                Next j

                ' Pairs added past the cap get the same bonus removal as those added before it.
                If FoundPosition Then
                    ReDim Preserve DoubleLineUp(TotalDoubles)
                    DoubleLineUp(TotalDoubles).MDID = LineUpMD(i).MDID
                    DoubleLineUp(TotalDoubles).PlayerID1 = LineUpMD(i).PlayerID1
                    DoubleLineUp(TotalDoubles).PlayerName1 = LineUpMD(i).PlayerName1
                    DoubleLineUp(TotalDoubles).CountryID1 = LineUpMD(i).CountryID1
                    DoubleLineUp(TotalDoubles).CountryName1 = LineUpMD(i).CountryName1
                    DoubleLineUp(TotalDoubles).PlayerID2 = LineUpMD(i).PlayerID2
                    DoubleLineUp(TotalDoubles).PlayerName2 = LineUpMD(i).PlayerName2
                    DoubleLineUp(TotalDoubles).CountryID2 = LineUpMD(i).CountryID2
                    DoubleLineUp(TotalDoubles).CountryName2 = LineUpMD(i).CountryName2
                    DoubleLineUp(TotalDoubles).Ranking = LineUpMD(i).Ranking
                    DoubleLineUp(TotalDoubles).Consistence = LineUpMD(i).Consistence
                    DoubleLineUp(TotalDoubles).Defensive = LineUpMD(i).Defensive
                    DoubleLineUp(TotalDoubles).NetShot = LineUpMD(i).NetShot
                    DoubleLineUp(TotalDoubles).Serve = LineUpMD(i).Serve
                    DoubleLineUp(TotalDoubles).Speed = LineUpMD(i).Speed
                    DoubleLineUp(TotalDoubles).Stamina = LineUpMD(i).Stamina
                    DoubleLineUp(TotalDoubles).Warmup = LineUpMD(i).Warmup

                    If LineUpMD(i).AVGSkills > 100 Then
                        DoubleLineUp(TotalDoubles).AVGSkills = LineUpMD(i).AVGSkills - 200
                    Else
                        DoubleLineUp(TotalDoubles).AVGSkills = LineUpMD(i).AVGSkills
                    End If

                    TotalDoubles += 1

                End If

            End If

        Next i

    End Sub

    ''' <summary>
    ''' Returns OrgValue scaled by a random percentage whose range depends on SkillType. Each call
    ''' draws a new percentage from the shared RandomNum, so two skills of the same player are
    ''' scaled independently.
    ''' </summary>
    Private Function CalculateNewSkillValue(ByVal SkillType As String, ByVal OrgValue As Integer) As Integer
        Dim Percent As Integer

        ' The codes are case-sensitive literal matches; anything else, including an empty string,
        ' falls to Case Else.
        Select Case SkillType

            'these values will b converted 79% to 95% of original values for single to double 
            Case "STOD"
                Percent = RandomNum.Next(79, 96)

                'these values will b converted 55% to 79% of original values for double to single 
            Case "DTOS"
                Percent = RandomNum.Next(55, 80)

                'these values will b converted 85% to 95% of original values for uber-double 
            Case "XTOD"
                Percent = RandomNum.Next(85, 96)

            ' Unconverted players still get noise from 89 to 105 percent, since Random.Next
            ' excludes its upper bound.
            Case Else
                Percent = RandomNum.Next(89, 106)
        End Select

        ' Percent / 100 is a Double, so the product is rounded when returned as Integer. Example:
        ' 75 at 93 percent is 69.75, returned as 70; 80 at 105 percent returns 84.
        Return OrgValue * (Percent / 100)

    End Function

    ''' <summary>
    ''' Takes the first NeedS players of the country with a nonzero Ranking from MSPlayer, in pool
    ''' order. It puts each one in both SingleLineUp and SelectedPlayers with AssignS already set,
    ''' so LineUpPlayers will not place them again. It does nothing when NeedS is 0.
    ''' </summary>
    Private Sub GetSinglePlayers(ByVal CountryID As Integer)

        Dim TotalSingles As Integer = 0
        Dim TotalPlayers As Integer = 0

        'get W,S players based on rankdate
        If NeedS > 0 Then
            ' MSPlayer holds every selected country, so the loop passes over other countries' rows
            ' while looking for this one.
            For i As Integer = 0 To MSPlayer.Length - 1
                ' Players with Ranking 0 are skipped here; the GetMore functions can still reach
                ' them later.
                If MSPlayer(i).CountryID = CountryID AndAlso MSPlayer(i).Ranking <> 0 Then

                    ' Writes from index 0, so this must be the first writer after the reset in
                    ' SelectTeamPlayerAndLineUp.
                    ReDim Preserve SingleLineUp(TotalSingles)

                    SingleLineUp(TotalSingles).MSID = MSPlayer(i).MSID
                    SingleLineUp(TotalSingles).PlayerID = MSPlayer(i).PlayerID
                    SingleLineUp(TotalSingles).PlayerName = MSPlayer(i).PlayerName
                    SingleLineUp(TotalSingles).CountryID = MSPlayer(i).CountryID
                    SingleLineUp(TotalSingles).CountryName = MSPlayer(i).CountryName
                    SingleLineUp(TotalSingles).Ranking = MSPlayer(i).Ranking
                    SingleLineUp(TotalSingles).Consistence = MSPlayer(i).Consistence
                    SingleLineUp(TotalSingles).Defensive = MSPlayer(i).Defensive
                    SingleLineUp(TotalSingles).NetShot = MSPlayer(i).NetShot
                    SingleLineUp(TotalSingles).Serve = MSPlayer(i).Serve
                    SingleLineUp(TotalSingles).Speed = MSPlayer(i).Speed
                    SingleLineUp(TotalSingles).Stamina = MSPlayer(i).Stamina
                    SingleLineUp(TotalSingles).Warmup = MSPlayer(i).Warmup
                    SingleLineUp(TotalSingles).AVGSkills = MSPlayer(i).AVGSkills
                    TotalSingles += 1

                    ' SelectedPlayers and SingleLineUp grow in step here, so entry n of each is
                    ' the same player.
                    ReDim Preserve SelectedPlayers(TotalPlayers)

                    SelectedPlayers(TotalPlayers).ID = MSPlayer(i).MSID
                    SelectedPlayers(TotalPlayers).PlayerID = MSPlayer(i).PlayerID
                    SelectedPlayers(TotalPlayers).PlayerName = MSPlayer(i).PlayerName
                    SelectedPlayers(TotalPlayers).CountryID = MSPlayer(i).CountryID
                    SelectedPlayers(TotalPlayers).CountryName = MSPlayer(i).CountryName
                    SelectedPlayers(TotalPlayers).Consistence = MSPlayer(i).Consistence
                    SelectedPlayers(TotalPlayers).Defensive = MSPlayer(i).Defensive
                    SelectedPlayers(TotalPlayers).NetShot = MSPlayer(i).NetShot
                    SelectedPlayers(TotalPlayers).Serve = MSPlayer(i).Serve
                    SelectedPlayers(TotalPlayers).Speed = MSPlayer(i).Speed
                    SelectedPlayers(TotalPlayers).Stamina = MSPlayer(i).Stamina
                    SelectedPlayers(TotalPlayers).Warmup = MSPlayer(i).Warmup
                    SelectedPlayers(TotalPlayers).AVGSkills = MSPlayer(i).AVGSkills
                    ' Flagged as placed in singles, so LineUpPlayers keeps these entries unscaled
                    ' and never appends them again.
                    SelectedPlayers(TotalPlayers).PlayInSingle = True
                    SelectedPlayers(TotalPlayers).AssignS = True
                    TotalPlayers += 1

                    ' Counts toward the squad-size target that SelectTeamPlayerAndLineUp compares
                    ' with TotalRequiredPlayers.
                    TotalSelectedPlayer += 1

                End If
                ' Checked on every row, so the loop leaves as soon as NeedS players are found;
                ' with fewer eligible players it simply ends short.
                If TotalSingles = NeedS Then Exit For
            Next i
        End If

    End Sub

    ''' <summary>
    ''' Builds a user-controlled team from UserCountrolTeamPlayer and SelectedDoubleID instead of
    ''' choosing players. It copies the user's flags and counts them into NeedS and NeedD. It fills
    ''' each player's details from MSPlayer, MDPlayer or XDPlayer, in that order of preference for
    ''' ID. It then lists the chosen singles and the pairs named in SelectedDoubleID, sorting both
    ''' by ranking or by skill.
    ''' </summary>
    Private Sub GetUserControlSingleDoublePlayers(ByVal CountryID As Integer)

        Dim TotalPlayers As Integer = 0
        Dim j As Integer
        Dim i As Integer
        Dim k As Integer
        Dim m As Integer
        Dim AssignTo As String
        Dim TotalLineUp As Integer = 0
        Dim SingleRankAVG() As Integer
        Dim DoubleRankAVG() As Integer

        ReDim Preserve SingleRankAVG(-1)
        ReDim Preserve DoubleRankAVG(-1)

        ' SelectedPlayers is built one-to-one with UserCountrolTeamPlayer, so index j refers to
        ' the same player in both arrays throughout this method.
        For j = 0 To UserCountrolTeamPlayer.Length - 1
            ReDim Preserve SelectedPlayers(TotalPlayers)
            SelectedPlayers(TotalPlayers).PlayerID = UserCountrolTeamPlayer(j).PlayerID
            SelectedPlayers(TotalPlayers).CountryID = UserCountrolTeamPlayer(j).CountryID

            SelectedPlayers(TotalPlayers).PlayInSingle = UserCountrolTeamPlayer(j).PlayInSingle
            SelectedPlayers(TotalPlayers).PlayInDouble = UserCountrolTeamPlayer(j).PlayInDouble

            ' The target and the current count rise together, so LineUpPlayers' top-up steps find
            ' nothing to convert for a user team.
            If SelectedPlayers(TotalPlayers).PlayInSingle Then
                NeedS += 1
                NoOfSingle += 1
            End If

            If SelectedPlayers(TotalPlayers).PlayInDouble Then
                NeedD += 1
                NoOfDouble += 1
            End If

            TotalPlayers += 1
        Next j

        ' Uses the same rule as Worker_DoWork for choosing ranking or skill pools, so the sort
        ' keys here match the order the pools were loaded in.
        If CurrentTournament.Level = "91" Then
            If TournamentHeldNo("MS") >= 1 AndAlso TournamentHeldNo("MD") >= 1 Then
                AssignTo = "Ranking"
            Else
                AssignTo = "Skill"
            End If
        Else
            If TournamentHeldNo("WS") >= 1 AndAlso TournamentHeldNo("WD") >= 1 Then
                AssignTo = "Ranking"
            Else
                AssignTo = "Skill"
            End If
        End If

        'get single for each player first
        TotalLineUp = 0
        ' All singles must exist before the pair list below is built, but both are sorted only at
        ' the very end.
        For j = 0 To SelectedPlayers.Length - 1
            'get MS
            For i = 0 To MSPlayer.Length - 1
                ' Only players whose user-given CountryID equals the team being built are matched
                ' against the pool.
                If SelectedPlayers(j).CountryID = CountryID Then
                    If MSPlayer(i).PlayerID = UserCountrolTeamPlayer(j).PlayerID Then
                        ReDim Preserve SingleLineUp(TotalLineUp)
                        ReDim Preserve SingleRankAVG(TotalLineUp)

                        ' Ranking mode keys on MSPlayer.Ranking as loaded, while the stored
                        ' line-up Ranking below maps 0 to 999999.
                        If AssignTo = "Ranking" Then
                            SingleRankAVG(TotalLineUp) = MSPlayer(i).Ranking
                        Else
                            ' Skill mode uses 500 minus the average, so a stronger player gets a
                            ' smaller key and sorts first under the default ascending sort.
                            ' Example: average 80 gives 420 and average 65 gives 435, so the first
                            ' comes first.
                            SingleRankAVG(TotalLineUp) = 500 - MSPlayer(i).AVGSkills
                        End If

                        SingleLineUp(TotalLineUp).MSID = MSPlayer(i).MSID
                        SingleLineUp(TotalLineUp).PlayerID = MSPlayer(i).PlayerID
                        SingleLineUp(TotalLineUp).PlayerName = MSPlayer(i).PlayerName
                        SingleLineUp(TotalLineUp).CountryID = MSPlayer(i).CountryID
                        SingleLineUp(TotalLineUp).CountryName = MSPlayer(i).CountryName
                        ' Unranked singles are stored as 999999, like the computer path.
                        If MSPlayer(i).Ranking = 0 Then
                            SingleLineUp(TotalLineUp).Ranking = 999999
                        Else
                            SingleLineUp(TotalLineUp).Ranking = MSPlayer(i).Ranking
                        End If
                        SingleLineUp(TotalLineUp).Consistence = MSPlayer(i).Consistence
                        SingleLineUp(TotalLineUp).Defensive = MSPlayer(i).Defensive
                        SingleLineUp(TotalLineUp).NetShot = MSPlayer(i).NetShot
                        SingleLineUp(TotalLineUp).Serve = MSPlayer(i).Serve
                        SingleLineUp(TotalLineUp).Speed = MSPlayer(i).Speed
                        SingleLineUp(TotalLineUp).Stamina = MSPlayer(i).Stamina
                        SingleLineUp(TotalLineUp).Warmup = MSPlayer(i).Warmup
                        SingleLineUp(TotalLineUp).AVGSkills = MSPlayer(i).AVGSkills
                        TotalLineUp += 1

                        ' The single pool row's id becomes the player's ID, which the double
                        ' lookup below may overwrite.
                        SelectedPlayers(j).ID = MSPlayer(i).MSID
                        SelectedPlayers(j).PlayerID = MSPlayer(i).PlayerID
                        SelectedPlayers(j).PlayerName = MSPlayer(i).PlayerName
                        SelectedPlayers(j).CountryID = MSPlayer(i).CountryID
                        SelectedPlayers(j).CountryName = MSPlayer(i).CountryName
                        SelectedPlayers(j).Consistence = MSPlayer(i).Consistence
                        SelectedPlayers(j).Defensive = MSPlayer(i).Defensive
                        SelectedPlayers(j).NetShot = MSPlayer(i).NetShot
                        SelectedPlayers(j).Serve = MSPlayer(i).Serve
                        SelectedPlayers(j).Speed = MSPlayer(i).Speed
                        SelectedPlayers(j).Stamina = MSPlayer(i).Stamina
                        SelectedPlayers(j).Warmup = MSPlayer(i).Warmup
                        SelectedPlayers(j).AVGSkills = MSPlayer(i).AVGSkills
                        ' Set True whenever the player is found in MSPlayer, whatever the user
                        ' flag was; AssignS keeps LineUpPlayers from adding the player twice.
                        SelectedPlayers(j).PlayInSingle = True
                        SelectedPlayers(j).AssignS = True
                    End If
                End If
            Next i

            ' get players for double (if in User Selected)
            For k = 0 To MDPlayer.Length - 1
                ' Every pool pair containing the player overwrites ID and skills, so if several
                ' pairs match, the last one in MDPlayer order wins.
                If MDPlayer(k).PlayerID1 = UserCountrolTeamPlayer(j).PlayerID Then
                    'get as double
                    SelectedPlayers(j).ID = MDPlayer(k).MDID
                    SelectedPlayers(j).PlayerID = MDPlayer(k).PlayerID1
                    SelectedPlayers(j).PlayerName = MDPlayer(k).PlayerName1
                    SelectedPlayers(j).CountryID = MDPlayer(k).CountryID1
                    SelectedPlayers(j).CountryName = MDPlayer(k).CountryName1
                    SelectedPlayers(j).Consistence = MDPlayer(k).Consistence
                    SelectedPlayers(j).Defensive = MDPlayer(k).Defensive
                    SelectedPlayers(j).NetShot = MDPlayer(k).NetShot
                    SelectedPlayers(j).Serve = MDPlayer(k).Serve
                    SelectedPlayers(j).Speed = MDPlayer(k).Speed
                    SelectedPlayers(j).Stamina = MDPlayer(k).Stamina
                    SelectedPlayers(j).Warmup = MDPlayer(k).Warmup
                    SelectedPlayers(j).AVGSkills = MDPlayer(k).AVGSkills
                    SelectedPlayers(j).PlayInDouble = True

                    ' AssignD is set only when this pair is one the user listed in
                    ' SelectedDoubleID.
                    For m = 0 To SelectedDoubleID.Length - 1
                        If MDPlayer(k).MDID = SelectedDoubleID(m) Then
                            SelectedPlayers(j).AssignD = True
                        End If
                    Next m

                ElseIf MDPlayer(k).PlayerID2 = UserCountrolTeamPlayer(j).PlayerID Then

                    'get as double
                    SelectedPlayers(j).ID = MDPlayer(k).MDID
                    SelectedPlayers(j).PlayerID = MDPlayer(k).PlayerID2
                    SelectedPlayers(j).PlayerName = MDPlayer(k).PlayerName2
                    SelectedPlayers(j).CountryID = MDPlayer(k).CountryID2
                    SelectedPlayers(j).CountryName = MDPlayer(k).CountryName2
                    SelectedPlayers(j).Consistence = MDPlayer(k).Consistence
                    SelectedPlayers(j).Defensive = MDPlayer(k).Defensive
                    SelectedPlayers(j).NetShot = MDPlayer(k).NetShot
                    SelectedPlayers(j).Serve = MDPlayer(k).Serve
                    SelectedPlayers(j).Speed = MDPlayer(k).Speed
                    SelectedPlayers(j).Stamina = MDPlayer(k).Stamina
                    SelectedPlayers(j).Warmup = MDPlayer(k).Warmup
                    SelectedPlayers(j).AVGSkills = MDPlayer(k).AVGSkills
                    SelectedPlayers(j).PlayInDouble = True

                    For m = 0 To SelectedDoubleID.Length - 1
                        If MDPlayer(k).MDID = SelectedDoubleID(m) Then
                            SelectedPlayers(j).AssignD = True
                        End If
                    Next m

                End If
            Next k

            'get player in MixDouble
            For k = 0 To XDPlayer.Length - 1
                ' A player found in XDPlayer is used only when neither pool above set an ID, that
                ' is, when ID is still 0.
                If XDPlayer(k).PlayerID = UserCountrolTeamPlayer(j).PlayerID Then
                    ' Taking XDPlayer data marks the player with SkillType "XTOD", so
                    ' LineUpPlayers and LineUpDouble scale the skills with that code's range.
                    If SelectedPlayers(j).ID = 0 Then
                        'get as single
                        SelectedPlayers(j).ID = XDPlayer(k).MSID
                        SelectedPlayers(j).PlayerID = XDPlayer(k).PlayerID
                        SelectedPlayers(j).PlayerName = XDPlayer(k).PlayerName
                        SelectedPlayers(j).CountryID = XDPlayer(k).CountryID
                        SelectedPlayers(j).CountryName = XDPlayer(k).CountryName
                        SelectedPlayers(j).Consistence = XDPlayer(k).Consistence
                        SelectedPlayers(j).Defensive = XDPlayer(k).Defensive
                        SelectedPlayers(j).NetShot = XDPlayer(k).NetShot
                        SelectedPlayers(j).Serve = XDPlayer(k).Serve
                        SelectedPlayers(j).Speed = XDPlayer(k).Speed
                        SelectedPlayers(j).Stamina = XDPlayer(k).Stamina
                        SelectedPlayers(j).Warmup = XDPlayer(k).Warmup
                        SelectedPlayers(j).AVGSkills = XDPlayer(k).AVGSkills
                        SelectedPlayers(j).PlayInDouble = True
                        SelectedPlayers(j).SkillType = "XTOD"
                    End If
                End If
            Next k

        Next j

        'get double
        m = 0
        ' Pairs come only from SelectedDoubleID, listed in that order before sorting; an id not
        ' found in MDPlayer is simply skipped.
        For i = 0 To SelectedDoubleID.Length - 1
            For j = 0 To MDPlayer.Length - 1
                ' m counts only the ids found, so DoubleLineUp and DoubleRankAVG stay the same
                ' length for the sort below.
                If MDPlayer(j).MDID = SelectedDoubleID(i) Then
                    ReDim Preserve DoubleRankAVG(m)

                    If AssignTo = "Ranking" Then
                        DoubleRankAVG(m) = MDPlayer(j).Ranking
                    Else
                        DoubleRankAVG(m) = 500 - MDPlayer(j).AVGSkills
                    End If

                    ReDim Preserve DoubleLineUp(m)
                    DoubleLineUp(m).MDID = MDPlayer(j).MDID
                    DoubleLineUp(m).PlayerID1 = MDPlayer(j).PlayerID1
                    DoubleLineUp(m).PlayerName1 = MDPlayer(j).PlayerName1
                    DoubleLineUp(m).CountryID1 = MDPlayer(j).CountryID1
                    DoubleLineUp(m).CountryName1 = MDPlayer(j).CountryName1
                    DoubleLineUp(m).PlayerID2 = MDPlayer(j).PlayerID2
                    DoubleLineUp(m).PlayerName2 = MDPlayer(j).PlayerName2
                    DoubleLineUp(m).CountryID2 = MDPlayer(j).CountryID2
                    DoubleLineUp(m).CountryName2 = MDPlayer(j).CountryName2
                    If MDPlayer(j).Ranking = 0 Then
                        DoubleLineUp(m).Ranking = 999999
                    Else
                        DoubleLineUp(m).Ranking = MDPlayer(j).Ranking
                    End If
                    DoubleLineUp(m).Consistence = MDPlayer(j).Consistence
                    DoubleLineUp(m).Defensive = MDPlayer(j).Defensive
                    DoubleLineUp(m).NetShot = MDPlayer(j).NetShot
                    DoubleLineUp(m).Serve = MDPlayer(j).Serve
                    DoubleLineUp(m).Speed = MDPlayer(j).Speed
                    DoubleLineUp(m).Stamina = MDPlayer(j).Stamina
                    DoubleLineUp(m).Warmup = MDPlayer(j).Warmup
                    DoubleLineUp(m).AVGSkills = MDPlayer(j).AVGSkills
                    m += 1
                End If
            Next j
        Next i

        ' Sorts each line-up in place by its key array, in ascending key order; entries with equal
        ' keys may come out in either order.
        Array.Sort(SingleRankAVG, SingleLineUp)
        ' The sorted order becomes TeamRanking 1, 2, 3 and so on when SavePlayerAndLineUp writes
        ' the rows.
        Array.Sort(DoubleRankAVG, DoubleLineUp)

    End Sub

    ''' <summary>
    ''' Adds ranked pairs involving the country to SelectedPlayers, in MDPlayer order, until NeedD
    ''' new players have been added. Players already present from singles are only flagged
    ''' PlayInDouble and do not count. A pair whose two players are both from this country and both
    ''' processed goes into DoubleLineUp. Does nothing when NeedD is 0.
    ''' </summary>
    Private Sub GetDoublePlayers(ByVal CountryID As Integer)

        'by ranking
        Dim TotalDoubles As Integer = 0
        Dim TotalPlayers As Integer
        Dim TotalFound As Integer
        Dim i As Integer

        Dim P1InSinglesExisted As Boolean
        Dim P2InSinglesExisted As Boolean
        Dim P1Added As Boolean
        Dim P2Added As Boolean

        Dim Pos1 As Integer
        Dim Pos2 As Integer
        Dim MDTable As V_MD = New V_MD

        ' NeedD is 0 only when CheckPlayerAvailability found no players, so such teams skip
        ' doubles entirely.
        If NeedD > 0 Then
            'get MD
            TotalFound = 0
            TotalDoubles = 0
            ' Appends after the singles that GetSinglePlayers placed.
            TotalPlayers = SelectedPlayers.Length
            For i = 0 To MDPlayer.Length - 1
                ' Matches a pair if either player is from the country; Ranking 0 rows are skipped,
                ' as in GetSinglePlayers.
                If (MDPlayer(i).CountryID1 = CountryID Or MDPlayer(i).CountryID2 = CountryID) AndAlso MDPlayer(i).Ranking <> 0 Then

                    P1InSinglesExisted = False
                    P2InSinglesExisted = False
                    P1Added = False
                    P2Added = False

                    ' Example with NeedD = 5: a pair of two new players raises TotalFound to 2. A
                    ' later pair with one single already in the squad adds only 1. When player 1
                    ' brings TotalFound to 5, player 2 fails this test, the pair is not lined up,
                    ' and the loop exits.
                    If MDPlayer(i).CountryID1 = CountryID AndAlso TotalFound < NeedD Then
                        'check if in single player already
                        For Pos1 = 0 To SelectedPlayers.Length - 1
                            If MDPlayer(i).PlayerID1 = SelectedPlayers(Pos1).PlayerID Then
                                SelectedPlayers(Pos1).PlayInDouble = True
                                P1InSinglesExisted = True
                            End If
                        Next Pos1

                        ' Only players not yet in the squad count toward TotalFound and the squad
                        ' size; a repeat only gains the double flag above.
                        If P1InSinglesExisted = False Then
                            ReDim Preserve SelectedPlayers(TotalPlayers)
                            SelectedPlayers(TotalPlayers).ID = MDPlayer(i).MDID
                            SelectedPlayers(TotalPlayers).PlayerID = MDPlayer(i).PlayerID1
                            SelectedPlayers(TotalPlayers).PlayerName = MDPlayer(i).PlayerName1
                            SelectedPlayers(TotalPlayers).CountryID = MDPlayer(i).CountryID1
                            SelectedPlayers(TotalPlayers).CountryName = MDPlayer(i).CountryName1
                            SelectedPlayers(TotalPlayers).Consistence = MDPlayer(i).Consistence
                            SelectedPlayers(TotalPlayers).Defensive = MDPlayer(i).Defensive
                            SelectedPlayers(TotalPlayers).NetShot = MDPlayer(i).NetShot
                            SelectedPlayers(TotalPlayers).Serve = MDPlayer(i).Serve
                            SelectedPlayers(TotalPlayers).Speed = MDPlayer(i).Speed
                            SelectedPlayers(TotalPlayers).Stamina = MDPlayer(i).Stamina
                            SelectedPlayers(TotalPlayers).Warmup = MDPlayer(i).Warmup
                            SelectedPlayers(TotalPlayers).AVGSkills = MDPlayer(i).AVGSkills
                            SelectedPlayers(TotalPlayers).PlayInDouble = True
                            TotalFound += 1
                            TotalPlayers += 1
                            TotalSelectedPlayer += 1

                        End If
                        ' Set even when the player already existed, so a known single can still
                        ' form a lined-up pair.
                        P1Added = True
                    End If

                    ' Same treatment for the second player; P2Added stays False when that player
                    ' is from another country or TotalFound already reached NeedD.
                    If MDPlayer(i).CountryID2 = CountryID AndAlso TotalFound < NeedD Then
                        'check if in single player already
                        For Pos2 = 0 To SelectedPlayers.Length - 1
                            If MDPlayer(i).PlayerID2 = SelectedPlayers(Pos2).PlayerID Then
                                SelectedPlayers(Pos2).PlayInDouble = True
                                P2InSinglesExisted = True
                            End If
                        Next Pos2

                        If P2InSinglesExisted = False Then
                            ReDim Preserve SelectedPlayers(TotalPlayers)
                            SelectedPlayers(TotalPlayers).ID = MDPlayer(i).MDID
                            SelectedPlayers(TotalPlayers).PlayerID = MDPlayer(i).PlayerID2
                            SelectedPlayers(TotalPlayers).PlayerName = MDPlayer(i).PlayerName2
                            SelectedPlayers(TotalPlayers).CountryID = MDPlayer(i).CountryID2
                            SelectedPlayers(TotalPlayers).CountryName = MDPlayer(i).CountryName2
                            SelectedPlayers(TotalPlayers).Consistence = MDPlayer(i).Consistence
                            SelectedPlayers(TotalPlayers).Defensive = MDPlayer(i).Defensive
                            SelectedPlayers(TotalPlayers).NetShot = MDPlayer(i).NetShot
                            SelectedPlayers(TotalPlayers).Serve = MDPlayer(i).Serve
                            SelectedPlayers(TotalPlayers).Speed = MDPlayer(i).Speed
                            SelectedPlayers(TotalPlayers).Stamina = MDPlayer(i).Stamina
                            SelectedPlayers(TotalPlayers).Warmup = MDPlayer(i).Warmup
                            SelectedPlayers(TotalPlayers).AVGSkills = MDPlayer(i).AVGSkills
                            SelectedPlayers(TotalPlayers).PlayInDouble = True
                            TotalFound += 1
                            TotalPlayers += 1
                            TotalSelectedPlayer += 1

                        End If
                        P2Added = True
                    End If

                    ' A pair reaches DoubleLineUp only when both players were handled in this
                    ' pass, which excludes mixed-country pairs.
                    If P1Added Then
                        If P2Added Then
                            'Put MDPlayer to pair
                            ReDim Preserve DoubleLineUp(TotalDoubles)
                            DoubleLineUp(TotalDoubles).MDID = MDPlayer(i).MDID
                            DoubleLineUp(TotalDoubles).PlayerID1 = MDPlayer(i).PlayerID1
                            DoubleLineUp(TotalDoubles).PlayerName1 = MDPlayer(i).PlayerName1
                            DoubleLineUp(TotalDoubles).CountryID1 = MDPlayer(i).CountryID1
                            DoubleLineUp(TotalDoubles).CountryName1 = MDPlayer(i).CountryName1
                            DoubleLineUp(TotalDoubles).PlayerID2 = MDPlayer(i).PlayerID2
                            DoubleLineUp(TotalDoubles).PlayerName2 = MDPlayer(i).PlayerName2
                            DoubleLineUp(TotalDoubles).CountryID2 = MDPlayer(i).CountryID2
                            DoubleLineUp(TotalDoubles).CountryName2 = MDPlayer(i).CountryName2
                            DoubleLineUp(TotalDoubles).Ranking = MDPlayer(i).Ranking
                            DoubleLineUp(TotalDoubles).Consistence = MDPlayer(i).Consistence
                            DoubleLineUp(TotalDoubles).Defensive = MDPlayer(i).Defensive
                            DoubleLineUp(TotalDoubles).NetShot = MDPlayer(i).NetShot
                            DoubleLineUp(TotalDoubles).Serve = MDPlayer(i).Serve
                            DoubleLineUp(TotalDoubles).Speed = MDPlayer(i).Speed
                            DoubleLineUp(TotalDoubles).Stamina = MDPlayer(i).Stamina
                            DoubleLineUp(TotalDoubles).Warmup = MDPlayer(i).Warmup
                            DoubleLineUp(TotalDoubles).AVGSkills = MDPlayer(i).AVGSkills
                            TotalDoubles += 1
                            ' Flags the two most recently appended SelectedPlayers entries as
                            ' paired.
                            SelectedPlayers(TotalPlayers - 1).AssignD = True
                            SelectedPlayers(TotalPlayers - 2).AssignD = True
                        End If
                    End If

                    'Exit when enough
                    If TotalFound = NeedD Then Exit For
                End If

            Next i
        End If

    End Sub

    ''' <summary>
    ''' One top-up round for a computer team. The first loop adds players until NoOfSingle reaches
    ''' NeedS, preferring the single pool, then XDPlayer, then the double pool. The second loop does
    ''' the same for doubles in the order double pool, XDPlayer, single pool. Each loop stops after
    ''' 100 rounds. If the squad is still short, the last block lowers the targets so the caller's
    ''' loop can finish.
    ''' </summary>
    Private Sub GetMorePlayers(ByVal CountryID As Integer)

        'in case of in-injured players. There's no more single available 
        'but doubles are more than enough. It's would be good to have more single-able double-players available 
        'in this case as many double-players as needed will be searched.

        Dim DeadLoop As Integer = 0

        Dim DoubleDeadLoop As Integer = 0


        ' Each round adds at most one player. Example: NeedS 5, NoOfSingle 3 and 8 of 10 selected
        ' needs two successful rounds. When every source returns False, only the DeadLoop cap of
        ' 100 ends the loop.
        While NoOfSingle < NeedS AndAlso TotalSelectedPlayer < TotalRequiredPlayers AndAlso DeadLoop < 100

            'get single players
            If GetMoreSinglePlayers(CountryID, "Single") = False Then

                'if none available, get double players and modify into single players
                If GetMoreMixDoublePlayers(CountryID, "Single") = False Then
                    GetMoreDoublePlayers(CountryID, "Single")
                End If
            End If

            ' Counted whether or not a player was found, so an exhausted pool costs at most 100
            ' idle rounds.
            DeadLoop += 1
        End While


        'in case of in-injured players. There's no more double available 
        'but singles are more than enough. It's would be good to have more singles available 
        'in this case as many single-players as needed will be searched.
        While NoOfDouble < NeedD AndAlso TotalSelectedPlayer < TotalRequiredPlayers AndAlso DoubleDeadLoop < 100

            'get double players
            If GetMoreDoublePlayers(CountryID, "Double") = False Then
                ' Adds one player from XDPlayer with SkillType "XTOD" before falling back to
                ' converting a single player.
                If GetMoreMixDoublePlayers(CountryID, "Double") = False Then
                    'if none available, get single players and modify into double players
                    GetMoreSinglePlayers(CountryID, "Double")
                End If
            End If

            ' Counted on every round, like DeadLoop, to bound the doubles search.
            DoubleDeadLoop += 1
        End While

        'InCase there's no more in-injured player. Need to decrease the need
        If NoOfSingle = NeedS AndAlso TotalSelectedPlayer < TotalRequiredPlayers Then
            ' Only one branch runs per call. The first two lower the squad target when one event
            ' is already covered. The last two also drop the unmet event target by one. Each call
            ' therefore shrinks the gap by at least one in these cases.
            TotalRequiredPlayers -= 1
        ElseIf NoOfDouble = NeedD AndAlso TotalSelectedPlayer < TotalRequiredPlayers Then
            TotalRequiredPlayers -= 1
        ElseIf NoOfSingle < NeedS AndAlso TotalSelectedPlayer < TotalRequiredPlayers Then
            ' Example: NeedS 5, NoOfSingle 4, 9 of 10 selected and no source left: NeedS becomes 4
            ' and the target 9, so the caller's loop ends.
            NeedS -= 1
            TotalRequiredPlayers -= 1
        ElseIf NoOfDouble < NeedD AndAlso TotalSelectedPlayer < TotalRequiredPlayers Then
            NeedD -= 1
            TotalRequiredPlayers -= 1
        End If


    End Sub

    ''' <summary>
    ''' Appends the first player of the country from MSPlayer who is not already in SelectedPlayers,
    ''' and returns True; returns False when none is left. Unlike GetSinglePlayers it does not skip
    ''' Ranking 0, so unranked players are reachable here. With AssignTo "Double" the player also
    ''' becomes double-capable, with SkillType "STOD" and ID 0.
    ''' </summary>
    Private Function GetMoreSinglePlayers(ByVal CountryID As Integer, ByVal AssignTo As String) As Boolean
        'to get more players in case some players are injured or retired. Not need to be sorted by ranking order
        'Priority use MS players first.

        Dim Exist As Boolean

        Dim TotalPlayers As Integer
        Dim i As Integer
        Dim k As Integer

        GetMoreSinglePlayers = False

        'get MS
        TotalPlayers = SelectedPlayers.Length
        ' Pool order, by Performance or by skill sum, decides which spare player is taken first.
        For i = 0 To MSPlayer.Length - 1
            If MSPlayer(i).CountryID = CountryID Then
                Exist = False
                ' The scan has no early exit; one match anywhere sets Exist.
                For k = 0 To SelectedPlayers.Length - 1
                    If MSPlayer(i).PlayerID = SelectedPlayers(k).PlayerID Then
                        Exist = True
                    End If
                Next k
                If Exist = False Then
                    ReDim Preserve SelectedPlayers(TotalPlayers)
                    SelectedPlayers(TotalPlayers).ID = MSPlayer(i).MSID
                    SelectedPlayers(TotalPlayers).PlayerID = MSPlayer(i).PlayerID
                    SelectedPlayers(TotalPlayers).PlayerName = MSPlayer(i).PlayerName
                    SelectedPlayers(TotalPlayers).CountryID = MSPlayer(i).CountryID
                    SelectedPlayers(TotalPlayers).CountryName = MSPlayer(i).CountryName
                    SelectedPlayers(TotalPlayers).Consistence = MSPlayer(i).Consistence
                    SelectedPlayers(TotalPlayers).Defensive = MSPlayer(i).Defensive
                    SelectedPlayers(TotalPlayers).NetShot = MSPlayer(i).NetShot
                    SelectedPlayers(TotalPlayers).Serve = MSPlayer(i).Serve
                    SelectedPlayers(TotalPlayers).Speed = MSPlayer(i).Speed
                    SelectedPlayers(TotalPlayers).Stamina = MSPlayer(i).Stamina
                    SelectedPlayers(TotalPlayers).Warmup = MSPlayer(i).Warmup
                    SelectedPlayers(TotalPlayers).AVGSkills = MSPlayer(i).AVGSkills
                    SelectedPlayers(TotalPlayers).PlayInSingle = True

                    ' Without a ranking the field stays 0, which LineUpPlayers later stores as
                    ' 999999.
                    If MSPlayer(i).Ranking > 0 Then SelectedPlayers(TotalPlayers).Ranking = MSPlayer(i).Ranking

                    'this can be varied in testing
                    If AssignTo = "Double" Then
                        ' A single player sent to doubles keeps PlayInSingle True as well, but is
                        ' counted only toward NoOfDouble below.
                        SelectedPlayers(TotalPlayers).PlayInDouble = True
                        SelectedPlayers(TotalPlayers).SkillType = "STOD"

                        'in case of injured double player
                        SelectedPlayers(TotalPlayers).ID = 0 'no DID
                    End If
                    TotalPlayers += 1
                    TotalSelectedPlayer += 1

                    ' Only the event being filled gets its counter raised, even when both flags
                    ' are set.
                    If AssignTo = "Single" Then
                        NoOfSingle += 1
                    Else
                        NoOfDouble += 1
                    End If
                    ' At most one player is added per call; the callers loop to add more.
                    GetMoreSinglePlayers = True
                    Exit For

                End If

            End If
        Next i

    End Function

    ''' <summary>
    ''' Works like GetMoreSinglePlayers but leaves ID and Ranking from the pool. When MSPlayer has
    ''' no spare player of the country, it queries V_MS directly for non-injured, non-retired rows
    ''' of the country and takes the first one not yet selected.
    ''' </summary>
    Private Function GetMoreSinglePlayers2(ByVal CountryID As Integer, ByVal AssignTo As String) As Boolean
        'to get more players in case some players are injured or retired. Not need to be sorted by ranking order
        'Priority use MS players first.

        Dim TotalPlayers As Integer
        Dim i As Integer
        Dim k As Integer
        Dim MSTable As V_MS
        Dim iIndex As Integer

        GetMoreSinglePlayers2 = False

        'get MS
        TotalPlayers = SelectedPlayers.Length
        ' Same pool scan as GetMoreSinglePlayers, but using the k-past-the-end test instead of an
        ' Exist flag.
        For i = 0 To MSPlayer.Length - 1
            If MSPlayer(i).CountryID = CountryID Then
                For k = 0 To SelectedPlayers.Length - 1
                    If MSPlayer(i).PlayerID = SelectedPlayers(k).PlayerID Then Exit For
                Next k
                ' True only when the k loop ran to completion without Exit For, meaning the player
                ' is not in the squad.
                If k > SelectedPlayers.Length - 1 Then
                    ReDim Preserve SelectedPlayers(TotalPlayers)
                    SelectedPlayers(TotalPlayers).ID = MSPlayer(i).MSID
                    SelectedPlayers(TotalPlayers).PlayerID = MSPlayer(i).PlayerID
                    SelectedPlayers(TotalPlayers).PlayerName = MSPlayer(i).PlayerName
                    SelectedPlayers(TotalPlayers).CountryID = MSPlayer(i).CountryID
                    SelectedPlayers(TotalPlayers).CountryName = MSPlayer(i).CountryName
                    SelectedPlayers(TotalPlayers).Consistence = MSPlayer(i).Consistence
                    SelectedPlayers(TotalPlayers).Defensive = MSPlayer(i).Defensive
                    SelectedPlayers(TotalPlayers).NetShot = MSPlayer(i).NetShot
                    SelectedPlayers(TotalPlayers).Serve = MSPlayer(i).Serve
                    SelectedPlayers(TotalPlayers).Speed = MSPlayer(i).Speed
                    SelectedPlayers(TotalPlayers).Stamina = MSPlayer(i).Stamina
                    SelectedPlayers(TotalPlayers).Warmup = MSPlayer(i).Warmup
                    SelectedPlayers(TotalPlayers).AVGSkills = MSPlayer(i).AVGSkills
                    SelectedPlayers(TotalPlayers).PlayInSingle = True

                    'this can be varied in testing
                    If AssignTo = "Double" Then
                        SelectedPlayers(TotalPlayers).PlayInDouble = True
                        SelectedPlayers(TotalPlayers).SkillType = "STOD"
                    End If
                    TotalPlayers += 1
                    TotalSelectedPlayer += 1

                    If AssignTo = "Single" Then
                        NoOfSingle += 1
                    Else
                        NoOfDouble += 1
                    End If

                    GetMoreSinglePlayers2 = True

                    Exit Function

                End If

            End If
        Next i

        'if still not enough
        MSTable = New V_MS
        ' Reached only after the pool scan found no one; Exit Function on success skips this
        ' query.
        With MSTable
            .ConnectionString = dbConn
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal
            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal
            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal
            ' Loads every matching row; the iIndex scan below picks the first one not already in
            ' the squad.
            .Query.Load("AND")

            ' With no rows the function keeps its False result.
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                While .EOF = False
                    For iIndex = 0 To SelectedPlayers.Length - 1
                        If .PlayerID = SelectedPlayers(iIndex).PlayerID Then Exit For
                    Next iIndex

                    ' Same past-the-end test as above, here on iIndex.
                    If iIndex > SelectedPlayers.Length - 1 Then

                        ReDim Preserve SelectedPlayers(TotalPlayers)
                        SelectedPlayers(TotalPlayers).ID = .MSID
                        SelectedPlayers(TotalPlayers).PlayerID = .PlayerID
                        SelectedPlayers(TotalPlayers).PlayerName = .PlayerName
                        SelectedPlayers(TotalPlayers).CountryID = .CountryID
                        SelectedPlayers(TotalPlayers).CountryName = .CountryName
                        SelectedPlayers(TotalPlayers).Consistence = .Consistence
                        SelectedPlayers(TotalPlayers).Defensive = .Defensive
                        SelectedPlayers(TotalPlayers).NetShot = .Netshot
                        SelectedPlayers(TotalPlayers).Serve = .Serve
                        SelectedPlayers(TotalPlayers).Speed = .Speed
                        SelectedPlayers(TotalPlayers).Stamina = .Stamina
                        SelectedPlayers(TotalPlayers).Warmup = .Warmup
                        ' Recomputes the average from the row with the same five-skill formula the
                        ' Load methods use.
                        SelectedPlayers(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                        SelectedPlayers(TotalPlayers).PlayInSingle = True

                        'this can be varied in testing
                        If AssignTo = "Double" Then
                            SelectedPlayers(TotalPlayers).PlayInDouble = True
                            SelectedPlayers(TotalPlayers).SkillType = "STOD"
                        End If
                        TotalPlayers += 1
                        TotalSelectedPlayer += 1

                        If AssignTo = "Single" Then
                            NoOfSingle += 1
                        Else
                            NoOfDouble += 1
                        End If

                        GetMoreSinglePlayers2 = True

                        Exit Function

                    End If
                    .MoveNext()
                End While
            End If
        End With

    End Function

    ''' <summary>
    ''' Appends one player of the country from MDPlayer who is not yet in SelectedPlayers, trying
    ''' player 1 of each pair before player 2, and returns True; returns False when none is left.
    ''' With AssignTo "Single" the player also becomes single-capable, with SkillType "DTOS" and ID
    ''' 0. Ranking is not copied and stays 0.
    ''' </summary>
    Private Function GetMoreDoublePlayers(ByVal CountryID As Integer, ByVal AssignTo As String) As Boolean
        'to get more players in case some players are injured or retired. Not need to be sorted by ranking order
        'Not need to look for singles first

        Dim Exist As Boolean
        Dim TotalPlayers As Integer
        Dim i As Integer
        Dim k As Integer

        GetMoreDoublePlayers = False

        'get MD

        TotalPlayers = SelectedPlayers.Length
        ' Pool pairs are visited in load order.
        For i = 0 To MDPlayer.Length - 1
            ' Player 1 is considered only when player 1 is from this country.
            If MDPlayer(i).CountryID1 = CountryID Then
                'check if p1 in seed list
                'If player no existed in list, add to list
                For k = 0 To SelectedPlayers.Length - 1
                    If MDPlayer(i).PlayerID1 = SelectedPlayers(k).PlayerID Then Exit For
                Next k
                ' Past-the-end test: k equals the length only when the scan found no match.
                If k > SelectedPlayers.Length - 1 Then
                    'put p1 in seed list
                    ReDim Preserve SelectedPlayers(TotalPlayers)
                    SelectedPlayers(TotalPlayers).ID = MDPlayer(i).MDID
                    SelectedPlayers(TotalPlayers).PlayerID = MDPlayer(i).PlayerID1
                    SelectedPlayers(TotalPlayers).PlayerName = MDPlayer(i).PlayerName1
                    SelectedPlayers(TotalPlayers).CountryID = MDPlayer(i).CountryID1
                    SelectedPlayers(TotalPlayers).CountryName = MDPlayer(i).CountryName1
                    SelectedPlayers(TotalPlayers).Consistence = MDPlayer(i).Consistence

                    SelectedPlayers(TotalPlayers).Defensive = MDPlayer(i).Defensive
                    SelectedPlayers(TotalPlayers).NetShot = MDPlayer(i).NetShot
                    SelectedPlayers(TotalPlayers).Serve = MDPlayer(i).Serve
                    SelectedPlayers(TotalPlayers).Speed = MDPlayer(i).Speed
                    SelectedPlayers(TotalPlayers).Stamina = MDPlayer(i).Stamina
                    SelectedPlayers(TotalPlayers).Warmup = MDPlayer(i).Warmup
                    SelectedPlayers(TotalPlayers).AVGSkills = MDPlayer(i).AVGSkills
                    SelectedPlayers(TotalPlayers).PlayInDouble = True

                    'this can be varied in testing
                    If AssignTo = "Single" Then
                        ' A double player sent to singles keeps PlayInDouble as well, but is
                        ' counted only toward NoOfSingle below.
                        SelectedPlayers(TotalPlayers).PlayInSingle = True
                        SelectedPlayers(TotalPlayers).SkillType = "DTOS"

                        'in case of injured double player
                        SelectedPlayers(TotalPlayers).ID = 0 'no DID
                    End If
                    TotalPlayers += 1
                    TotalSelectedPlayer += 1

                    If AssignTo = "Single" Then
                        NoOfSingle += 1
                    Else
                        NoOfDouble += 1
                    End If

                    ' Exit For ends the whole pool scan, so player 2 of this pair is not looked at
                    ' in this call.
                    GetMoreDoublePlayers = True
                    Exit For
                End If

            End If

            ' Reached when player 1 is from another country or already in the squad, so a pair
            ' whose first player is taken can still supply its second.
            If MDPlayer(i).CountryID2 = CountryID Then
                'check if p2 in list
                Exist = False
                For k = 0 To SelectedPlayers.Length - 1
                    If MDPlayer(i).PlayerID2 = SelectedPlayers(k).PlayerID Then
                        Exist = True
                    End If
                Next k

                ' Uses the Exist-flag scan rather than the past-the-end test; both find whether
                ' the PlayerID is already present.
                If Exist = False Then
                    'put p2 in list
                    ReDim Preserve SelectedPlayers(TotalPlayers)
                    SelectedPlayers(TotalPlayers).ID = MDPlayer(i).MDID
                    SelectedPlayers(TotalPlayers).PlayerID = MDPlayer(i).PlayerID2
                    SelectedPlayers(TotalPlayers).PlayerName = MDPlayer(i).PlayerName2
                    SelectedPlayers(TotalPlayers).CountryID = MDPlayer(i).CountryID2
                    SelectedPlayers(TotalPlayers).CountryName = MDPlayer(i).CountryName2
                    SelectedPlayers(TotalPlayers).Consistence = MDPlayer(i).Consistence
                    SelectedPlayers(TotalPlayers).Defensive = MDPlayer(i).Defensive
                    SelectedPlayers(TotalPlayers).NetShot = MDPlayer(i).NetShot
                    SelectedPlayers(TotalPlayers).Serve = MDPlayer(i).Serve
                    SelectedPlayers(TotalPlayers).Speed = MDPlayer(i).Speed
                    SelectedPlayers(TotalPlayers).Stamina = MDPlayer(i).Stamina
                    SelectedPlayers(TotalPlayers).Warmup = MDPlayer(i).Warmup
                    SelectedPlayers(TotalPlayers).AVGSkills = MDPlayer(i).AVGSkills
                    SelectedPlayers(TotalPlayers).PlayInDouble = True

                    'this can be varied in testing
                    If AssignTo = "Single" Then
                        ' Same conversion as for player 1.
                        SelectedPlayers(TotalPlayers).PlayInSingle = True
                        SelectedPlayers(TotalPlayers).SkillType = "DTOS"

                        'in case of injured double player
                        SelectedPlayers(TotalPlayers).ID = 0 'no DID

                    End If
                    TotalPlayers += 1
                    TotalSelectedPlayer += 1

                    If AssignTo = "Single" Then
                        NoOfSingle += 1
                    Else
                        NoOfDouble += 1
                    End If
                    GetMoreDoublePlayers = True
                    Exit For

                End If
            End If
        Next i

    End Function

    ''' <summary>
    ''' Counts the country's available players and turns the count into NeedS and NeedD. The count
    ''' uses the dOOdads aggregate, which returns the COUNT through the CountryID property. Small
    ''' squads get fixed targets, and ten or more available hand over to CheckNeed or CheckNeedUber.
    ''' A count of 0 matches no Case, leaving the targets at the 0 set by the caller's reset.
    ''' </summary>
    Private Sub CheckPlayerAvailability(ByVal CountryID As Integer)
        Dim sGender As String
        Dim tPlayer As Players

        tPlayer = New Players


        ' Level 91 counts gender "M"; every other level counts "F".
        If CurrentTournament.Level = 91 Then
            sGender = "M"
        Else
            sGender = "F"
        End If

        With tPlayer
            .ConnectionString = dbConn
            ' Turns the load into a count of matching rows instead of a row list.
            .Aggregate.CountryID.Function = AggregateParameter.Func.Count
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal

            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal

            .Where.Gender.Conjuction = WhereParameter.Conj.AND_
            .Where.Gender.Value = sGender
            .Where.Gender.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")

            ' The aggregate query returns one row holding the count.
            If .RowCount > 0 Then
                ' The CountryID property holds the count here because of the aggregate set above,
                ' not a country id.
                NoPlayersAvailable = .CountryID
            Else
                NoPlayersAvailable = 0
            End If
        End With

        ' Worked cases: 5 players give 4 singles and 4 doubles; 9 give 4 and 5; 12 go to CheckNeed
        ' or CheckNeedUber, which always pick targets that add to 10.
        Select Case NoPlayersAvailable
            Case 1 To 7
                NeedS = 4 : NeedD = 4
            Case 8, 9
                NeedS = 4 : NeedD = 5
            ' Ten or more available means the full target of 10 applies, so the split is chosen
            ' from pool counts.
            Case Is > 9
                If CurrentTournament.Level = 91 Then
                    CheckNeed(CountryID)
                Else
                    CheckNeedUber(CountryID)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Splits a target of 10 between NeedS and NeedD for level 91 teams from pool counts. NoS
    ''' counts available rows of V_MS. NoDm adds V_MD rows whose first player is from the country
    ''' and available to rows whose second player is from the country and available. A pair with
    ''' both players from the country therefore counts twice.
    ''' </summary>
    Private Sub CheckNeed(ByVal CountryID As Integer)
        Dim S As V_MS
        Dim Dm As V_MD
        Dim Dx As V_MD
        Dim PercentS As Integer
        Dim NoS As Integer
        Dim NoDm As Integer
        Dim r As System.Random

        S = New V_MS
        Dm = New V_MD
        Dx = New V_MD
        ' A new Random for each call, seeded by the runtime's default.
        r = New Random

        'get MS
        With S
            .ConnectionString = dbConn
            ' Same aggregate trick as CheckPlayerAvailability: after Load, CountryID holds the row
            ' count.
            .Aggregate.CountryID.Function = AggregateParameter.Func.Count
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal

            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal

            ' Load is run with "AND" to join the Where conditions.
            .Query.Load("AND")

            If .RowCount > 0 Then
                NoS = .CountryID
            Else
                NoS = 0
            End If
        End With

        'get M(D)
        With Dm
            ' Filters on the first player's country, injury and retirement columns, which the Load
            ' methods map to CountryID1.
            .ConnectionString = dbConn
            .Aggregate.CountryID.Function = AggregateParameter.Func.Count
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal

            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                NoDm = .CountryID
            Else
                NoDm = 0
            End If
        End With

        'get X(D)
        With Dx
            ' The fields with _1 are the second player's, so this counts pairs by their second
            ' player.
            .ConnectionString = dbConn
            ' Aggregated on the second player's country so that the count lands in CountryID_1.
            .Aggregate.CountryID_1.Function = AggregateParameter.Func.Count
            .Where.CountryID_1.Value = CountryID
            .Where.CountryID_1.Operator = WhereParameter.Operand.Equal

            .Where.Injure_1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure_1.Value = False
            .Where.Injure_1.Operator = WhereParameter.Operand.Equal

            .Where.Retire_1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire_1.Value = False
            .Where.Retire_1.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                ' Added to the first count; when no row comes back, NoDm keeps the first count.
                NoDm = NoDm + .CountryID_1
            End If
        End With

        ' Few singles: 4 singles and 6 doubles. Example: NoS = 3 gives 4/6 even when doubles are
        ' scarce, because this test comes first.
        If NoS <= 4 Then
            NeedS = 4 : NeedD = 6
        ElseIf NoDm <= 4 Then
            ' Enough singles but few doubles: 6 singles and 4 doubles.
            NeedS = 6 : NeedD = 4
        Else
            ' Draws 1 to 100. Values 1 to 79 give 5/5, so that split comes up 79 times in 100;
            ' values 80 to 100 give 4/6.
            PercentS = r.Next(1, 101)
            If PercentS < 80 Then
                NeedS = 5 : NeedD = 5
            Else
                NeedS = 4 : NeedD = 6
            End If
        End If

    End Sub

    ''' <summary>
    ''' The non-91 counterpart of CheckNeed, with the same thresholds and random split. It counts
    ''' rows of V_WS and V_WD, whose player columns are named with suffixes 1 and 2.
    ''' </summary>
    Private Sub CheckNeedUber(ByVal CountryID As Integer)
        Dim S As V_WS
        Dim Dw As V_WD
        Dim Dx As V_WD
        Dim PercentS As Integer
        Dim NoS As Integer
        Dim NoDw As Integer
        Dim r As System.Random

        S = New V_WS
        Dw = New V_WD
        Dx = New V_WD
        r = New Random

        'get WS
        With S
            .ConnectionString = dbConn
            .Aggregate.CountryID.Function = AggregateParameter.Func.Count
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal

            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                NoS = .CountryID
            Else
                NoS = 0
            End If
        End With

        'get W(D)
        With Dw
            .ConnectionString = dbConn
            ' First player's columns of V_WD; the count is read back through CountryID1.
            .Aggregate.CountryID1.Function = AggregateParameter.Func.Count
            .Where.CountryID1.Value = CountryID
            .Where.CountryID1.Operator = WhereParameter.Operand.Equal

            .Where.Injure1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure1.Value = False
            .Where.Injure1.Operator = WhereParameter.Operand.Equal

            .Where.Retire1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire1.Value = False
            .Where.Retire1.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                NoDw = .CountryID1
            Else
                NoDw = 0
            End If
        End With

        'get X(D)
        With Dx
            .ConnectionString = dbConn
            ' Second player's columns of the same view, added to NoDw below, so a pair with both
            ' players from the country counts twice.
            .Aggregate.CountryID2.Function = AggregateParameter.Func.Count
            .Where.CountryID2.Value = CountryID
            .Where.CountryID2.Operator = WhereParameter.Operand.Equal

            .Where.Injure2.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure2.Value = False
            .Where.Injure2.Operator = WhereParameter.Operand.Equal

            .Where.Retire2.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire2.Value = False
            .Where.Retire2.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                NoDw = NoDw + .CountryID2
            End If
        End With

        ' Same decision table as CheckNeed: 4/6 when singles are few, 6/4 when doubles are few,
        ' otherwise 5/5 on a draw below 80 and 4/6 above.
        If NoS <= 4 Then
            NeedS = 4 : NeedD = 6
        ElseIf NoDw <= 4 Then
            NeedS = 6 : NeedD = 4
        Else
            PercentS = r.Next(1, 101)
            If PercentS < 80 Then
                NeedS = 5 : NeedD = 5
            Else
                NeedS = 4 : NeedD = 6
            End If
        End If

    End Sub

    ''' <summary>
    ''' Splits ten places among NeedS, NeedD and a local NewD from given totals of single, double
    ''' and third-pool players. NewD is not stored anywhere, so only NeedS and NeedD survive the
    ''' call.
    ''' </summary>
    Private Sub CheckNeed_old(ByVal TotalS As Integer, ByVal TotalD As Integer, ByVal TotalX As Integer)
        Dim PercentS As Integer
        Dim R As System.Random

        R = New Random

        ' Both targets are cleared first so every path sets them from scratch.
        NeedD = 0 : NeedS = 0

        ' Declared without a type, so NewD is an Object holding integers.
        Dim NewD
        NewD = 0

        ' Few singles: every single is used and doubles fill the rest.
        If TotalS <= 4 Then
            ' Example: TotalS = 3 gives NeedS = 3.
            NeedS = TotalS
            If TotalD <= 6 Then
                NeedD = TotalD
                ' Example: TotalS 3 and TotalD 5 give NeedD 5 and NewD 2.
                NewD = 10 - NeedD - NeedS
            ElseIf TotalX > 0 Then
                ' Doubles are capped at 6 first and the loop then tops up to 10. Example: TotalS
                ' 3, TotalD 8, TotalX 2 gives NeedS 3, NeedD 6 and NewD 1, totalling 10.
                NeedD = 6
                ' One place goes to the third pool whenever singles are below 4.
                If NeedS < 4 Then
                    NewD = 1
                End If
                ' Raises NeedD while doubles remain, otherwise NewD, until the three add to 10.
                While NeedD + NewD + NeedS < 10
                    If TotalD > NeedD Then
                        NeedD += 1
                    Else
                        NewD += 1
                    End If
                End While
            Else
                ' No third-pool players: doubles take every remaining place, so TotalS 3 with
                ' TotalD 8 gives NeedD 7.
                NeedD = 10 - NeedS
            End If

        Else
            ' Same 1 to 100 draw as CheckNeed: below 80 gives NeedS 5, otherwise 4.
            PercentS = R.Next(1, 101)
            If PercentS < 80 Then
                NeedS = 5
            Else
                NeedS = 4
            End If

            ' Doubles cover the rest when there are enough of them.
            If TotalD >= 10 - NeedS Then
                NeedD = 10 - NeedS
            Else

                ' Too few doubles: use them all and move a 4 for singles up to 5.
                NeedD = TotalD
                If NeedS = 4 Then NeedS += 1
                ' The third pool fills the gap if it can; otherwise singles absorb what is left.
                If TotalX > 0 Then
                    If TotalX >= 10 - NeedS - NeedD Then
                        NewD = 10 - NeedS - NeedD
                    Else
                        NewD = TotalX
                        ' Example: TotalS 9, TotalD 3, TotalX 1, draw 50: NeedS 5, NeedD 3, NewD
                        ' 1, then NeedS becomes 10 - 3 - 1 = 6.
                        NeedS = 10 - NeedD - NewD
                    End If
                Else
                    ' No third pool: singles take every place the doubles leave.
                    NeedS = 10 - NeedD
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Appends the first XDPlayer entry of the country that is not yet in SelectedPlayers and
    ''' returns True; returns False when none is left. The player is always double-capable with ID
    ''' 0. For "Single" the player also becomes single-capable with SkillType "DTOS"; otherwise
    ''' SkillType is "XTOD".
    ''' </summary>
    Private Function GetMoreMixDoublePlayers(ByVal CountryID As Integer, ByVal AssignTo As String) As Boolean
        'to get more players in case some players are injured or retired. Not need to be sorted by ranking order
        'Not need to look for singles first

        Dim Exist As Boolean
        Dim TotalPlayers As Integer
        Dim i As Integer
        Dim k As Integer

        GetMoreMixDoublePlayers = False

        'get X(D)
        TotalPlayers = SelectedPlayers.Length
        ' XDPlayer holds one player per pool row, so each entry is checked as a single candidate.
        For i = 0 To XDPlayer.Length - 1
            If XDPlayer(i).CountryID = CountryID Then
                ' check if p1 in list
                Exist = False
                For k = 0 To SelectedPlayers.Length - 1
                    If XDPlayer(i).PlayerID = SelectedPlayers(k).PlayerID Then
                        Exist = True
                    End If
                Next k

                If Exist = False Then
                    'put p1 in list
                    ReDim Preserve SelectedPlayers(TotalPlayers)
                    ' ID is 0 for every player taken this way, so LineUpPlayers stores MSID 0 for
                    ' them.
                    SelectedPlayers(TotalPlayers).ID = 0
                    SelectedPlayers(TotalPlayers).PlayerID = XDPlayer(i).PlayerID
                    SelectedPlayers(TotalPlayers).PlayerName = XDPlayer(i).PlayerName
                    SelectedPlayers(TotalPlayers).CountryID = XDPlayer(i).CountryID
                    SelectedPlayers(TotalPlayers).CountryName = XDPlayer(i).CountryName
                    SelectedPlayers(TotalPlayers).Consistence = XDPlayer(i).Consistence
                    SelectedPlayers(TotalPlayers).Defensive = XDPlayer(i).Defensive
                    SelectedPlayers(TotalPlayers).NetShot = XDPlayer(i).NetShot
                    SelectedPlayers(TotalPlayers).Serve = XDPlayer(i).Serve
                    SelectedPlayers(TotalPlayers).Speed = XDPlayer(i).Speed
                    SelectedPlayers(TotalPlayers).Stamina = XDPlayer(i).Stamina
                    SelectedPlayers(TotalPlayers).Warmup = XDPlayer(i).Warmup
                    SelectedPlayers(TotalPlayers).AVGSkills = XDPlayer(i).AVGSkills
                    SelectedPlayers(TotalPlayers).PlayInDouble = True


                    'this can be varied in testing
                    If AssignTo = "Single" Then
                        ' Counts toward NoOfSingle below while PlayInDouble stays set as well.
                        SelectedPlayers(TotalPlayers).PlayInSingle = True
                        SelectedPlayers(TotalPlayers).SkillType = "DTOS"
                    Else
                        ' Used as a double, the player gets the "XTOD" scaling range rather than
                        ' the conversion ranges.
                        SelectedPlayers(TotalPlayers).SkillType = "XTOD"
                    End If
                    TotalPlayers += 1
                    TotalSelectedPlayer += 1

                    If AssignTo = "Single" Then
                        NoOfSingle += 1
                    Else
                        NoOfDouble += 1
                    End If

                    ' One player per call, as with the other GetMore functions.
                    GetMoreMixDoublePlayers = True
                    Exit For
                End If
            End If
        Next i

    End Function


    ''' <summary>
    ''' Draws each seed into a slot and a group letter, reorders SelectedTeam by slot, and shows the
    ''' groups in lst_Groups. Seed 1 always takes slot 1 (group A) and seed 2 always slot 4 (group
    ''' D). Seeds 3 and 4 share slots 2 and 3, and seeds 5 to 8 and 9 to 12 are spread at random
    ''' over their own ranges. Each group thus gets one team from each range.
    ''' </summary>
    Private Sub Grouping()
        Dim Group1() As String = {"A", "B", "C"}

        ' Index i has Seed i + 1 here because the Load handler stamped seeds by position and
        ' nothing has reordered SelectedTeam yet.
        For i As Integer = 0 To SelectedTeam.GetUpperBound(0)
            ReDim Preserve Group(i)
            ' Seeds above 12 match no Case, leaving slot 0 and no group letter.
            Select Case SelectedTeam(i).Seed
                Case 1
                    Group(i) = 1
                Case 2
                    Group(i) = 4
                Case 3, 4
                    ' Passing i - 1 makes GetSlot avoid every slot already given to an earlier
                    ' seed. Example: if seed 3 draws 3, seed 4 can only end up in 2.
                    Group(i) = GetSlot(2, 3, i - 1)
                Case 5, 6, 7, 8
                    ' Slots 5 to 8 are one of each letter, so every group receives exactly one of
                    ' seeds 5 to 8.
                    Group(i) = GetSlot(5, 8, i - 1)
                Case 9, 10, 11, 12
                    Group(i) = GetSlot(9, 12, i - 1)
            End Select
        Next i
        ' Groups are read off the slot number: slots 1, 5 and 9 are A, 2, 6 and 10 are B, 3, 7 and
        ' 11 are C, and 4, 8 and 12 are D.
        For i As Integer = 0 To SelectedTeam.GetUpperBound(0)
            Select Case Group(i)
                Case 1, 5, 9 : SelectedTeam(i).Group = "A"
                Case 2, 6, 10 : SelectedTeam(i).Group = "B"
                Case 3, 7, 11 : SelectedTeam(i).Group = "C"
                Case 4, 8, 12 : SelectedTeam(i).Group = "D"
            End Select
        Next i
        ' Sorts SelectedTeam by slot, so indices 0 to 3 become slots 1 to 4 (groups A to D), 4 to
        ' 7 slots 5 to 8, and 8 to 11 slots 9 to 12. SaveMatches depends on this order.
        Array.Sort(Group, SelectedTeam)

        ' Each grid row holds one slot range and each column one group letter, since indices 0 to
        ' 3 of every range are groups A to D.
        lst_Groups.Rows.Clear()
        For i As Integer = 0 To SelectedTeam.GetUpperBound(0)
            Select Case i
                ' Reads four teams from i, so twelve teams are needed for rows starting at 0, 4
                ' and 8.
                Case 0
                    lst_Groups.Rows.Add()
                    lst_Groups.Rows(i).Height = 21
                    lst_Groups.Rows(i).Cells(0).Value = SelectedTeam(i).CountryName
                    lst_Groups.Rows(i).Cells(1).Value = SelectedTeam(i + 1).CountryName
                    lst_Groups.Rows(i).Cells(2).Value = SelectedTeam(i + 2).CountryName
                    lst_Groups.Rows(i).Cells(3).Value = SelectedTeam(i + 3).CountryName
                ' Second row, slots 5 to 8; i - 3 maps index 4 to row 1.
                Case 4
                    lst_Groups.Rows.Add()
                    lst_Groups.Rows(i - 3).Height = 21
                    lst_Groups.Rows(i - 3).Cells(0).Value = SelectedTeam(i).CountryName
                    lst_Groups.Rows(i - 3).Cells(1).Value = SelectedTeam(i + 1).CountryName
                    lst_Groups.Rows(i - 3).Cells(2).Value = SelectedTeam(i + 2).CountryName
                    lst_Groups.Rows(i - 3).Cells(3).Value = SelectedTeam(i + 3).CountryName
                ' Third row, slots 9 to 12; i - 6 maps index 8 to row 2.
                Case 8
                    lst_Groups.Rows.Add()
                    lst_Groups.Rows(i - 6).Height = 21
                    lst_Groups.Rows(i - 6).Cells(0).Value = SelectedTeam(i).CountryName
                    lst_Groups.Rows(i - 6).Cells(1).Value = SelectedTeam(i + 1).CountryName
                    lst_Groups.Rows(i - 6).Cells(2).Value = SelectedTeam(i + 2).CountryName
                    lst_Groups.Rows(i - 6).Cells(3).Value = SelectedTeam(i + 3).CountryName
            End Select
        Next i
        ' Clears the highlight on the first row.
        lst_Groups.Rows(0).Selected = False
        lst_Groups.RowHeadersVisible = False

    End Sub

    ''' <summary>
    ''' Draws a random slot from min to max inclusive that is not already in Group(0) through
    ''' Group(no), and retries until it finds one. The caller must leave at least one free slot in
    ''' the range, or the loop does not end. Example: for the fourth of seeds 5 to 8, only one slot
    ''' is free, so draws repeat until that slot comes up.
    ''' </summary>
    Private Function GetSlot(ByVal min As Integer, ByVal max As Integer, ByVal no As Integer) As Integer
        GetSlot = 0
        ' 0 doubles as the "not found yet" marker, which works because real slots start at 1.
        Do While GetSlot = 0
            ' The upper bound of Random.Next is exclusive, hence max + 1.
            GetSlot = RandomNum.Next(min, max + 1)
            ' Checks only earlier teams; Group(no + 1) is the slot being filled.
            For k As Integer = 0 To no
                If Group(k) = GetSlot Then
                    GetSlot = 0
                    Exit For
                End If
            Next k
        Loop
    End Function


#End Region

    ''' <summary>
    ''' Loads the three pools for all selected countries, restricted to available players and
    ''' ordered by Performance ascending, for level 91 tournaments whose earlier events exist.
    ''' Ranking is taken from Performance, and AVGSkills is computed from five skills. The selection
    ''' helpers read the pools in this order. Each pool is left as it was when its query returns no
    ''' rows.
    ''' </summary>
    Private Sub LoadPlayersByRanking()

        Dim i As Integer
        Dim TotalPlayers As Integer
        Dim CNo As String
        Dim Seperator As String
        Dim RowIndex As Integer
        Dim S As V_MS
        Dim DM As V_MD
        Dim XD As V_XD

        S = New V_MS
        DM = New V_MD
        XD = New V_XD

        'selected country no
        CNo = ""
        ' Example: countries 3, 7 and 12 give the list "3,7,12" for the IN filters below.
        Seperator = ""
        ' SelectedTeam is in slot order here, but the order of the list does not matter to an IN
        ' filter.
        For i = 0 To SelectedTeam.Length - 1
            CNo += Seperator & SelectedTeam(i).CountryID
            Seperator = ","
        Next i

        'm/s by ranking
        With S
            .ConnectionString = dbConn
            ' Every selected country is loaded at once; the per-team helpers filter by CountryID
            ' later.
            .Where.CountryID.Value = CNo
            ' The IN operator takes the whole comma list as one value.
            .Where.CountryID.Operator = WhereParameter.Operand.In

            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal

            ' Ascending Performance puts the lowest values first, which are the players
            ' GetSinglePlayers reaches first.
            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                TotalPlayers = 0
                ' Counts rows from 1 while TotalPlayers indexes from 0, growing the array one row
                ' at a time.
                For RowIndex = 1 To .RowCount
                    ReDim Preserve MSPlayer(TotalPlayers)
                    MSPlayer(TotalPlayers).MSID = .MSID
                    MSPlayer(TotalPlayers).PlayerID = .PlayerID
                    MSPlayer(TotalPlayers).PlayerName = .PlayerName
                    MSPlayer(TotalPlayers).CountryID = .CountryID
                    MSPlayer(TotalPlayers).CountryName = .CountryName
                    ' Ranking holds the Performance value; 0 here makes GetSinglePlayers and
                    ' GetDoublePlayers skip the player.
                    MSPlayer(TotalPlayers).Ranking = .Performance
                    MSPlayer(TotalPlayers).Consistence = .Consistence
                    MSPlayer(TotalPlayers).Defensive = .Defensive
                    MSPlayer(TotalPlayers).NetShot = .Netshot
                    MSPlayer(TotalPlayers).Serve = .Serve
                    MSPlayer(TotalPlayers).Speed = .Speed
                    MSPlayer(TotalPlayers).Stamina = .Stamina
                    MSPlayer(TotalPlayers).Warmup = .Warmup
                    ' Only Consistence, Netshot, Serve, Speed and Stamina enter the average.
                    ' Example: 80 + 70 + 75 + 90 + 66 = 381, and 381 / 5 = 76.2, stored as 76.
                    MSPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
            End If

        End With

        'm/d by ranking
        With DM
            .ConnectionString = dbConn
            ' The parentheses group the two country tests so that either player's country matches,
            ' while the availability tests below apply to both players.
            .Query.OpenParenthesis()
            .Where.CountryID.Value = CNo
            .Where.CountryID.Operator = WhereParameter.Operand.In
            .Where.CountryID_1.Conjuction = WhereParameter.Conj.OR_
            .Where.CountryID_1.Value = CNo
            .Where.CountryID_1.Operator = WhereParameter.Operand.In
            .Query.CloseParenthesis()

            ' Columns without a suffix belong to the first player.
            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal

            ' Columns with _1 belong to the second player, so a pair loads only if both players
            ' are available.
            .Where.Injure_1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure_1.Value = False
            .Where.Injure_1.Operator = WhereParameter.Operand.Equal

            .Where.Retire_1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire_1.Value = False
            .Where.Retire_1.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve MDPlayer(TotalPlayers)
                    MDPlayer(TotalPlayers).MDID = .MDID
                    ' The view's first-player columns go to the 1 fields and its _1 columns to the
                    ' 2 fields.
                    MDPlayer(TotalPlayers).PlayerID1 = .PlayerID1
                    MDPlayer(TotalPlayers).PlayerName1 = .PlayerName
                    MDPlayer(TotalPlayers).PlayerID2 = .PlayerID2
                    MDPlayer(TotalPlayers).PlayerName2 = .PlayerName_1
                    MDPlayer(TotalPlayers).CountryID1 = .CountryID
                    MDPlayer(TotalPlayers).CountryName1 = .CountryName
                    MDPlayer(TotalPlayers).CountryID2 = .CountryID_1
                    MDPlayer(TotalPlayers).CountryName2 = .CountryName_1
                    MDPlayer(TotalPlayers).Ranking = .Performance
                    MDPlayer(TotalPlayers).Consistence = .Consistence
                    MDPlayer(TotalPlayers).Defensive = .Defensive
                    MDPlayer(TotalPlayers).NetShot = .Netshot
                    MDPlayer(TotalPlayers).Serve = .Serve
                    MDPlayer(TotalPlayers).Speed = .Speed
                    MDPlayer(TotalPlayers).Stamina = .Stamina
                    MDPlayer(TotalPlayers).Warmup = .Warmup
                    MDPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
            End If

        End With

        'xd by ranking
        With XD
            .ConnectionString = dbConn
            ' Filters on the second player's country; that player is the one kept for each row
            ' below.
            .Where.CountryID2.Value = CNo
            .Where.CountryID2.Operator = WhereParameter.Operand.In

            .Where.Injure1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure1.Value = False
            .Where.Injure1.Operator = WhereParameter.Operand.Equal

            .Where.Retire1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire1.Value = False
            .Where.Retire1.Operator = WhereParameter.Operand.Equal

            .Where.Injure2.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure2.Value = False
            .Where.Injure2.Operator = WhereParameter.Operand.Equal

            .Where.Retire2.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire2.Value = False
            .Where.Retire2.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve XDPlayer(TotalPlayers)
                    ' The pool row id is kept in MSID, since XDPlayer reuses the single structure.
                    XDPlayer(TotalPlayers).MSID = .XDID
                    ' Only the second player of each row enters the pool, with the row's own skill
                    ' values.
                    XDPlayer(TotalPlayers).PlayerID = .PlayerID2
                    XDPlayer(TotalPlayers).PlayerName = .PlayerName2
                    XDPlayer(TotalPlayers).CountryID = .CountryID2
                    XDPlayer(TotalPlayers).CountryName = .CountryName2
                    XDPlayer(TotalPlayers).Ranking = .Performance
                    XDPlayer(TotalPlayers).Consistence = .Consistence
                    XDPlayer(TotalPlayers).Defensive = .Defensive
                    XDPlayer(TotalPlayers).NetShot = .Netshot
                    XDPlayer(TotalPlayers).Serve = .Serve
                    XDPlayer(TotalPlayers).Speed = .Speed
                    XDPlayer(TotalPlayers).Stamina = .Stamina
                    XDPlayer(TotalPlayers).Warmup = .Warmup
                    XDPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
            End If

        End With
    End Sub

    ''' <summary>
    ''' Same as LoadPlayersByRanking for non-91 tournaments, reading V_WS and V_WD into the same
    ''' pool arrays so the selection code needs no second path. For XDPlayer it keeps the first
    ''' player of each row instead of the second.
    ''' </summary>
    Private Sub LoadPlayersByRankingUber()

        Dim i As Integer
        Dim TotalPlayers As Integer
        Dim CNo As String
        Dim Seperator As String
        Dim RowIndex As Integer
        Dim S As V_WS
        Dim DW As V_WD
        Dim XD As V_XD

        S = New V_WS
        DW = New V_WD
        XD = New V_XD

        'selected country no
        CNo = ""
        Seperator = ""
        For i = 0 To SelectedTeam.Length - 1
            CNo += Seperator & SelectedTeam(i).CountryID
            Seperator = ","
        Next i

        'w/s by ranking
        With S
            .ConnectionString = dbConn
            .Where.CountryID.Value = CNo
            .Where.CountryID.Operator = WhereParameter.Operand.In

            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve MSPlayer(TotalPlayers)
                    ' The single pool row id goes into MSID so later code can treat both kinds of
                    ' tournament alike.
                    MSPlayer(TotalPlayers).MSID = .WSID
                    MSPlayer(TotalPlayers).PlayerID = .PlayerID
                    MSPlayer(TotalPlayers).PlayerName = .PlayerName
                    MSPlayer(TotalPlayers).CountryID = .CountryID
                    MSPlayer(TotalPlayers).CountryName = .CountryName
                    MSPlayer(TotalPlayers).Ranking = .Performance
                    MSPlayer(TotalPlayers).Consistence = .Consistence
                    MSPlayer(TotalPlayers).Defensive = .Defensive
                    MSPlayer(TotalPlayers).NetShot = .Netshot
                    MSPlayer(TotalPlayers).Serve = .Serve
                    MSPlayer(TotalPlayers).Speed = .Speed
                    MSPlayer(TotalPlayers).Stamina = .Stamina
                    MSPlayer(TotalPlayers).Warmup = .Warmup
                    MSPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
            End If

        End With

        'w/d by ranking
        With DW
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            ' Here both players' columns use the 1 and 2 suffixes, unlike the no-suffix and _1
            ' naming of V_MD.
            .Where.CountryID1.Value = CNo
            .Where.CountryID1.Operator = WhereParameter.Operand.In
            .Where.CountryID2.Conjuction = WhereParameter.Conj.OR_
            .Where.CountryID2.Value = CNo
            .Where.CountryID2.Operator = WhereParameter.Operand.In
            .Query.CloseParenthesis()

            .Where.Injure1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure1.Value = False
            .Where.Injure1.Operator = WhereParameter.Operand.Equal

            .Where.Retire1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire1.Value = False
            .Where.Retire1.Operator = WhereParameter.Operand.Equal

            .Where.Injure2.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure2.Value = False
            .Where.Injure2.Operator = WhereParameter.Operand.Equal

            .Where.Retire2.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire2.Value = False
            .Where.Retire2.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve MDPlayer(TotalPlayers)
                    MDPlayer(TotalPlayers).MDID = .WDID
                    MDPlayer(TotalPlayers).PlayerID1 = .PlayerID1
                    MDPlayer(TotalPlayers).PlayerName1 = .PlayerName1
                    MDPlayer(TotalPlayers).PlayerID2 = .PlayerID2
                    MDPlayer(TotalPlayers).PlayerName2 = .PlayerName2
                    MDPlayer(TotalPlayers).CountryID1 = .CountryID1
                    MDPlayer(TotalPlayers).CountryName1 = .CountryName1
                    MDPlayer(TotalPlayers).CountryID2 = .CountryID2
                    MDPlayer(TotalPlayers).CountryName2 = .CountryName2
                    MDPlayer(TotalPlayers).Ranking = .Performance
                    MDPlayer(TotalPlayers).Consistence = .Consistence
                    MDPlayer(TotalPlayers).Defensive = .Defensive
                    MDPlayer(TotalPlayers).NetShot = .Netshot
                    MDPlayer(TotalPlayers).Serve = .Serve
                    MDPlayer(TotalPlayers).Speed = .Speed
                    MDPlayer(TotalPlayers).Stamina = .Stamina
                    MDPlayer(TotalPlayers).Warmup = .Warmup
                    MDPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
            End If

        End With

        'xd by ranking
        With XD
            .ConnectionString = dbConn
            ' Filters on the first player's country, the player kept below; the level 91 version
            ' keeps the second.
            .Where.CountryID1.Value = CNo
            .Where.CountryID1.Operator = WhereParameter.Operand.In

            .Where.Injure1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure1.Value = False
            .Where.Injure1.Operator = WhereParameter.Operand.Equal

            .Where.Retire1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire1.Value = False
            .Where.Retire1.Operator = WhereParameter.Operand.Equal

            .Where.Injure2.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure2.Value = False
            .Where.Injure2.Operator = WhereParameter.Operand.Equal

            .Where.Retire2.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire2.Value = False
            .Where.Retire2.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve XDPlayer(TotalPlayers)
                    ' As in the level 91 loader, the pool row id is kept in MSID.
                    XDPlayer(TotalPlayers).MSID = .XDID
                    ' Takes the first player of the row, matching the CountryID1 filter above.
                    XDPlayer(TotalPlayers).PlayerID = .PlayerID1
                    XDPlayer(TotalPlayers).PlayerName = .PlayerName1
                    XDPlayer(TotalPlayers).CountryID = .CountryID1
                    XDPlayer(TotalPlayers).CountryName = .CountryName1
                    XDPlayer(TotalPlayers).Ranking = .Performance
                    XDPlayer(TotalPlayers).Consistence = .Consistence
                    XDPlayer(TotalPlayers).Defensive = .Defensive
                    XDPlayer(TotalPlayers).NetShot = .Netshot
                    XDPlayer(TotalPlayers).Serve = .Serve
                    XDPlayer(TotalPlayers).Speed = .Speed
                    XDPlayer(TotalPlayers).Stamina = .Stamina
                    XDPlayer(TotalPlayers).Warmup = .Warmup
                    XDPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
            End If

        End With
    End Sub

    ''' <summary>
    ''' Loads the same three pools for level 91 when earlier events are missing. Each pool is
    ''' reordered by the five-skill sum with myReverserClass, so the selection helpers meet players
    ''' in that order rather than by Performance. Ranking still holds Performance, so the Ranking 0
    ''' checks in the helpers still apply.
    ''' </summary>
    Private Sub LoadPlayersBySkill()
        'to get players based on all of its' skill. It's a mandatory process when a new player is added
        Dim i As Integer
        Dim TotalPlayers As Integer
        Dim CNo As String
        Dim Seperator As String
        Dim RowIndex As Integer
        Dim S As V_MS
        Dim DM As V_MD
        Dim XD As V_XD
        Dim SkillSum() As Integer
        Dim SingleReverser As myReverserClass

        S = New V_MS
        DM = New V_MD
        XD = New V_XD

        SingleReverser = New myReverserClass

        ' SkillSum starts empty and is reset before each pool, keeping it exactly as long as the
        ' pool it is sorted with.
        ReDim Preserve SkillSum(-1)

        'selected country no
        CNo = ""
        Seperator = ""
        For i = 0 To SelectedTeam.Length - 1
            CNo += Seperator & SelectedTeam(i).CountryID
            Seperator = ","
        Next i

        'm/s by skill
        With S
            .ConnectionString = dbConn
            .Where.CountryID.Value = CNo
            .Where.CountryID.Operator = WhereParameter.Operand.In

            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal

            ' Unlike the ranking loader, this query has no ORDER BY, since the sort below sets the
            ' order.
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve MSPlayer(TotalPlayers)
                    ' SkillSum grows in step with MSPlayer so index n of both refers to the same
                    ' row.
                    ReDim Preserve SkillSum(TotalPlayers)
                    MSPlayer(TotalPlayers).MSID = .MSID
                    MSPlayer(TotalPlayers).PlayerID = .PlayerID
                    MSPlayer(TotalPlayers).PlayerName = .PlayerName
                    MSPlayer(TotalPlayers).CountryID = .CountryID
                    MSPlayer(TotalPlayers).CountryName = .CountryName
                    MSPlayer(TotalPlayers).Ranking = .Performance
                    MSPlayer(TotalPlayers).Consistence = .Consistence
                    MSPlayer(TotalPlayers).Defensive = .Defensive
                    MSPlayer(TotalPlayers).NetShot = .Netshot
                    MSPlayer(TotalPlayers).Serve = .Serve
                    MSPlayer(TotalPlayers).Speed = .Speed
                    MSPlayer(TotalPlayers).Stamina = .Stamina
                    MSPlayer(TotalPlayers).Warmup = .Warmup
                    MSPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    ' The plain sum is used as the key; it orders rows like the average but
                    ' without the rounding of the integer average.
                    SkillSum(TotalPlayers) = .Consistence + .Netshot + .Serve + .Speed + .Stamina
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
                ' Sorts MSPlayer by SkillSum with myReverserClass as the comparer, moving each row
                ' with its key.
                Array.Sort(SkillSum, MSPlayer, SingleReverser)
            End If

        End With

        'm/d by skill
        With DM
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            .Where.CountryID.Value = CNo
            .Where.CountryID.Operator = WhereParameter.Operand.In
            .Where.CountryID_1.Conjuction = WhereParameter.Conj.OR_
            .Where.CountryID_1.Value = CNo
            .Where.CountryID_1.Operator = WhereParameter.Operand.In
            .Query.CloseParenthesis()

            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal


            .Where.Injure_1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure_1.Value = False
            .Where.Injure_1.Operator = WhereParameter.Operand.Equal

            .Where.Retire_1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire_1.Value = False
            .Where.Retire_1.Operator = WhereParameter.Operand.Equal

            ' This ORDER BY only sets the load order; the skill sort below replaces it.
            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                ' Cleared because the MS keys from above are still in the array; Array.Sort needs
                ' the key array no longer than the pool it reorders.
                ReDim Preserve SkillSum(-1)
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve MDPlayer(TotalPlayers)
                    ReDim Preserve SkillSum(TotalPlayers)
                    MDPlayer(TotalPlayers).MDID = .MDID
                    MDPlayer(TotalPlayers).PlayerID1 = .PlayerID1
                    MDPlayer(TotalPlayers).PlayerName1 = .PlayerName
                    MDPlayer(TotalPlayers).PlayerID2 = .PlayerID2
                    MDPlayer(TotalPlayers).PlayerName2 = .PlayerName_1
                    MDPlayer(TotalPlayers).CountryID1 = .CountryID
                    MDPlayer(TotalPlayers).CountryName1 = .CountryName
                    MDPlayer(TotalPlayers).CountryID2 = .CountryID_1
                    MDPlayer(TotalPlayers).CountryName2 = .CountryName_1
                    MDPlayer(TotalPlayers).Ranking = .Performance
                    MDPlayer(TotalPlayers).Consistence = .Consistence
                    MDPlayer(TotalPlayers).Defensive = .Defensive
                    MDPlayer(TotalPlayers).NetShot = .Netshot
                    MDPlayer(TotalPlayers).Serve = .Serve
                    MDPlayer(TotalPlayers).Speed = .Speed
                    MDPlayer(TotalPlayers).Stamina = .Stamina
                    MDPlayer(TotalPlayers).Warmup = .Warmup
                    MDPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    SkillSum(TotalPlayers) = .Consistence + .Netshot + .Serve + .Speed + .Stamina
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
                ' Same skill-sum ordering for the pair pool.
                Array.Sort(SkillSum, MDPlayer, SingleReverser)
            End If

        End With

        'xd by skill
        With XD
            .ConnectionString = dbConn
            .Where.CountryID2.Value = CNo
            .Where.CountryID2.Operator = WhereParameter.Operand.In

            .Where.Injure1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure1.Value = False
            .Where.Injure1.Operator = WhereParameter.Operand.Equal

            .Where.Retire1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire1.Value = False
            .Where.Retire1.Operator = WhereParameter.Operand.Equal

            .Where.Injure2.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure2.Value = False
            .Where.Injure2.Operator = WhereParameter.Operand.Equal

            .Where.Retire2.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire2.Value = False
            .Where.Retire2.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                ' Same reset before the XD pool is loaded.
                ReDim Preserve SkillSum(-1)
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve XDPlayer(TotalPlayers)
                    ReDim Preserve SkillSum(TotalPlayers)
                    XDPlayer(TotalPlayers).MSID = .XDID
                    ' As in the ranking loader, only the second player of each row is kept.
                    XDPlayer(TotalPlayers).PlayerID = .PlayerID2
                    XDPlayer(TotalPlayers).PlayerName = .PlayerName2
                    XDPlayer(TotalPlayers).CountryID = .CountryID2
                    XDPlayer(TotalPlayers).CountryName = .CountryName2
                    XDPlayer(TotalPlayers).Ranking = .Performance
                    XDPlayer(TotalPlayers).Consistence = .Consistence
                    XDPlayer(TotalPlayers).Defensive = .Defensive
                    XDPlayer(TotalPlayers).NetShot = .Netshot
                    XDPlayer(TotalPlayers).Serve = .Serve
                    XDPlayer(TotalPlayers).Speed = .Speed
                    XDPlayer(TotalPlayers).Stamina = .Stamina
                    XDPlayer(TotalPlayers).Warmup = .Warmup
                    XDPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    SkillSum(TotalPlayers) = .Consistence + .Netshot + .Serve + .Speed + .Stamina
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
                Array.Sort(SkillSum, XDPlayer, SingleReverser)
            End If

        End With

    End Sub

    ''' <summary>
    ''' Skill-ordered loader for non-91 tournaments, combining the V_WS and V_WD column names of
    ''' LoadPlayersByRankingUber with the skill-sum sorting of LoadPlayersBySkill.
    ''' </summary>
    Private Sub LoadPlayersBySkillUber()
        'to get players based on all of its' skill. It's a mandatory process when a new player is added
        Dim i As Integer
        Dim TotalPlayers As Integer
        Dim CNo As String
        Dim Seperator As String
        Dim RowIndex As Integer
        Dim S As V_WS
        Dim DW As V_WD
        Dim XD As V_XD
        Dim SkillSum() As Integer
        Dim SingleReverser As myReverserClass

        S = New V_WS
        DW = New V_WD
        XD = New V_XD

        SingleReverser = New myReverserClass

        ReDim Preserve SkillSum(-1)

        'selected country no
        CNo = ""
        Seperator = ""
        For i = 0 To SelectedTeam.Length - 1
            CNo += Seperator & SelectedTeam(i).CountryID
            Seperator = ","
        Next i

        'w/s by skill
        With S
            .ConnectionString = dbConn
            .Where.CountryID.Value = CNo
            .Where.CountryID.Operator = WhereParameter.Operand.In

            .Where.Injure.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal

            .Where.Retire.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve MSPlayer(TotalPlayers)
                    ReDim Preserve SkillSum(TotalPlayers)
                    MSPlayer(TotalPlayers).MSID = .WSID
                    MSPlayer(TotalPlayers).PlayerID = .PlayerID
                    MSPlayer(TotalPlayers).PlayerName = .PlayerName
                    MSPlayer(TotalPlayers).CountryID = .CountryID
                    MSPlayer(TotalPlayers).CountryName = .CountryName
                    MSPlayer(TotalPlayers).Ranking = .Performance
                    MSPlayer(TotalPlayers).Consistence = .Consistence
                    MSPlayer(TotalPlayers).Defensive = .Defensive
                    MSPlayer(TotalPlayers).NetShot = .Netshot
                    MSPlayer(TotalPlayers).Serve = .Serve
                    MSPlayer(TotalPlayers).Speed = .Speed
                    MSPlayer(TotalPlayers).Stamina = .Stamina
                    MSPlayer(TotalPlayers).Warmup = .Warmup
                    MSPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    SkillSum(TotalPlayers) = .Consistence + .Netshot + .Serve + .Speed + .Stamina
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
                ' Same skill-sum sort with myReverserClass.
                Array.Sort(SkillSum, MSPlayer, SingleReverser)
            End If

        End With

        'w/d by skill
        With DW
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            .Where.CountryID1.Value = CNo
            .Where.CountryID1.Operator = WhereParameter.Operand.In
            .Where.CountryID2.Conjuction = WhereParameter.Conj.OR_
            .Where.CountryID2.Value = CNo
            .Where.CountryID2.Operator = WhereParameter.Operand.In
            .Query.CloseParenthesis()

            .Where.Injure1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure1.Value = False
            .Where.Injure1.Operator = WhereParameter.Operand.Equal

            .Where.Retire1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire1.Value = False
            .Where.Retire1.Operator = WhereParameter.Operand.Equal


            .Where.Injure2.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure2.Value = False
            .Where.Injure2.Operator = WhereParameter.Operand.Equal

            .Where.Retire2.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire2.Value = False
            .Where.Retire2.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                ' Reset so the key array matches the pair pool's length before sorting.
                ReDim Preserve SkillSum(-1)
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve MDPlayer(TotalPlayers)
                    ReDim Preserve SkillSum(TotalPlayers)
                    MDPlayer(TotalPlayers).MDID = .WDID
                    MDPlayer(TotalPlayers).PlayerID1 = .PlayerID1
                    MDPlayer(TotalPlayers).PlayerName1 = .PlayerName1
                    MDPlayer(TotalPlayers).PlayerID2 = .PlayerID2
                    MDPlayer(TotalPlayers).PlayerName2 = .PlayerName2
                    MDPlayer(TotalPlayers).CountryID1 = .CountryID1
                    MDPlayer(TotalPlayers).CountryName1 = .CountryName1
                    MDPlayer(TotalPlayers).CountryID2 = .CountryID2
                    MDPlayer(TotalPlayers).CountryName2 = .CountryName2
                    MDPlayer(TotalPlayers).Ranking = .Performance
                    MDPlayer(TotalPlayers).Consistence = .Consistence
                    MDPlayer(TotalPlayers).Defensive = .Defensive
                    MDPlayer(TotalPlayers).NetShot = .Netshot
                    MDPlayer(TotalPlayers).Serve = .Serve
                    MDPlayer(TotalPlayers).Speed = .Speed
                    MDPlayer(TotalPlayers).Stamina = .Stamina
                    MDPlayer(TotalPlayers).Warmup = .Warmup
                    MDPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    SkillSum(TotalPlayers) = .Consistence + .Netshot + .Serve + .Speed + .Stamina
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
                Array.Sort(SkillSum, MDPlayer, SingleReverser)
            End If

        End With

        'xd by skill
        With XD
            .ConnectionString = dbConn
            .Where.CountryID1.Value = CNo
            .Where.CountryID1.Operator = WhereParameter.Operand.In

            .Where.Injure1.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure1.Value = False
            .Where.Injure1.Operator = WhereParameter.Operand.Equal

            .Where.Retire1.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire1.Value = False
            .Where.Retire1.Operator = WhereParameter.Operand.Equal

            .Where.Injure2.Conjuction = WhereParameter.Conj.AND_
            .Where.Injure2.Value = False
            .Where.Injure2.Operator = WhereParameter.Operand.Equal

            .Where.Retire2.Conjuction = WhereParameter.Conj.AND_
            .Where.Retire2.Value = False
            .Where.Retire2.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                ReDim Preserve SkillSum(-1)
                .Rewind()
                TotalPlayers = 0
                For RowIndex = 1 To .RowCount
                    ReDim Preserve XDPlayer(TotalPlayers)
                    ReDim Preserve SkillSum(TotalPlayers)
                    XDPlayer(TotalPlayers).MSID = .XDID
                    ' As in LoadPlayersByRankingUber, the first player of each row is kept.
                    XDPlayer(TotalPlayers).PlayerID = .PlayerID1
                    XDPlayer(TotalPlayers).PlayerName = .PlayerName1
                    XDPlayer(TotalPlayers).CountryID = .CountryID1
                    XDPlayer(TotalPlayers).CountryName = .CountryName1
                    XDPlayer(TotalPlayers).Ranking = .Performance
                    XDPlayer(TotalPlayers).Consistence = .Consistence
                    XDPlayer(TotalPlayers).Defensive = .Defensive
                    XDPlayer(TotalPlayers).NetShot = .Netshot
                    XDPlayer(TotalPlayers).Serve = .Serve
                    XDPlayer(TotalPlayers).Speed = .Speed
                    XDPlayer(TotalPlayers).Stamina = .Stamina
                    XDPlayer(TotalPlayers).Warmup = .Warmup
                    XDPlayer(TotalPlayers).AVGSkills = (.Consistence + .Netshot + .Serve + .Speed + .Stamina) / 5
                    SkillSum(TotalPlayers) = .Consistence + .Netshot + .Serve + .Speed + .Stamina
                    TotalPlayers += 1
                    .MoveNext()
                Next RowIndex
                Array.Sort(SkillSum, XDPlayer, SingleReverser)
            End If

        End With

    End Sub

    ''' <summary>
    ''' Writes one team's squad and both line-ups in a single transaction. Squad rows go to
    ''' TeamPlayers; singles and doubles go to TeamLineUp with Events 'Single' or 'Double'.
    ''' TeamRanking is the 1-based position in each line-up array, so the array order set by sorting
    ''' and appending becomes the stored ranking.
    ''' </summary>
    Private Sub SavePlayerAndLineUp()
        Dim i As Integer
        Dim TeamLineUpID As Integer
        Dim DBCommand As Finisar.SQLite.SQLiteCommand
        Dim SQLConn As Finisar.SQLite.SQLiteConnection
        Dim SQLExpression As String

        ' A new connection per team; the code reads the transaction back through each command's
        ' Transaction property to commit or roll back.
        SQLConn = New Finisar.SQLite.SQLiteConnection(dbConn)
        DBCommand = New Finisar.SQLite.SQLiteCommand

        SQLConn.Open()
        ' Everything up to the Commit at the end belongs to this team's transaction.
        SQLConn.BeginTransaction()

        'Save TeamPlayer
        For i = 0 To SelectedPlayers.Length - 1
            ' Each insert gets a fresh command from the open connection.
            DBCommand = SQLConn.CreateCommand
            SQLExpression = "Insert into TeamPlayers (TournamentID ,CountryID,PlayerID,PlayinSingle,PlayinDouble) values ("
            SQLExpression += CurrentTournament.TournamentID.ToString & ","
            SQLExpression += SelectedPlayers(i).CountryID.ToString & ","
            SQLExpression += SelectedPlayers(i).PlayerID.ToString & ","
            ' Flags are written as -1 for True and 0 for False.
            SQLExpression += IIf(SelectedPlayers(i).PlayInSingle, "-1", "0") & ","
            SQLExpression += IIf(SelectedPlayers(i).PlayInDouble, "-1", "0") & ");"

            Try
                DBCommand.CommandText = SQLExpression
                DBCommand.ExecuteNonQuery()
            Catch ex As Exception
                ' Any failed insert rolls back all of this team's rows and raises the error to
                ' the caller.
                DBCommand.Transaction.Rollback()
                SQLConn.Close() : SQLConn = Nothing
                ' Throw with no argument rethrows the original exception, which surfaces in
                ' Worker_RunWorkerCompleted as e.Error.
                Throw
            End Try
        Next i

        ' Numbering restarts for singles: the first SingleLineUp entry gets TeamRanking 1.
        TeamLineUpID = 0
        'Save Single Line Up
        For i = 0 To SingleLineUp.Length - 1
            ' Example: the third entry written gets TeamRanking 3.
            TeamLineUpID += 1
            DBCommand = SQLConn.CreateCommand
            SQLExpression = "Insert into TeamLineUp (TournamentID , CountryID, ExistID, PlayerID1 , Events, Ranking, Consistence, Defensive, NetShot, Serve, Speed, Stamina, Warmup, AVGSkills, TeamRanking) values ("
            SQLExpression += CurrentTournament.TournamentID & ","
            SQLExpression += SingleLineUp(i).CountryID & ","
            ' ExistID is the pool row id, or 0 when the entry has none.
            SQLExpression += SingleLineUp(i).MSID & ","
            SQLExpression += SingleLineUp(i).PlayerID & ","
            SQLExpression += "'Single',"
            ' Unranked entries were stored as 999999 by the line-up builders, so that value is
            ' written here.
            SQLExpression += SingleLineUp(i).Ranking & ","
            SQLExpression += SingleLineUp(i).Consistence & ","
            SQLExpression += SingleLineUp(i).Defensive & ","
            SQLExpression += SingleLineUp(i).NetShot & ","
            SQLExpression += SingleLineUp(i).Serve & ","
            SQLExpression += SingleLineUp(i).Speed & ","
            SQLExpression += SingleLineUp(i).Stamina & ","
            SQLExpression += SingleLineUp(i).Warmup & ","
            SQLExpression += SingleLineUp(i).AVGSkills & ","
            SQLExpression += TeamLineUpID.ToString & ");"
            Try
                DBCommand.CommandText = SQLExpression
                DBCommand.ExecuteNonQuery()
            Catch ex As Exception
                DBCommand.Transaction.Rollback()
                SQLConn.Close() : SQLConn = Nothing
                Throw
            End Try

        Next i

        TeamLineUpID = 0
        'Save Double Line Up
        For i = 0 To DoubleLineUp.Length - 1
            TeamLineUpID += 1

            ' Doubles restart TeamRanking at 1 and add PlayerID2.
            DBCommand = SQLConn.CreateCommand
            SQLExpression = "Insert into TeamLineUp (TournamentID , CountryID, ExistID, PlayerID1 , PlayerID2 , Events, Ranking, Consistence, Defensive, NetShot, Serve, Speed, Stamina, Warmup, AVGSkills, TeamRanking) values ("
            SQLExpression += CurrentTournament.TournamentID & ","
            ' Stored under the first player's country.
            SQLExpression += DoubleLineUp(i).CountryID1 & ","
            SQLExpression += DoubleLineUp(i).MDID & ","
            SQLExpression += DoubleLineUp(i).PlayerID1 & ","
            SQLExpression += DoubleLineUp(i).PlayerID2 & ","
            SQLExpression += "'Double',"
            SQLExpression += DoubleLineUp(i).Ranking & ","
            SQLExpression += DoubleLineUp(i).Consistence & ","
            SQLExpression += DoubleLineUp(i).Defensive & ","
            SQLExpression += DoubleLineUp(i).NetShot & ","
            SQLExpression += DoubleLineUp(i).Serve & ","
            SQLExpression += DoubleLineUp(i).Speed & ","
            SQLExpression += DoubleLineUp(i).Stamina & ","
            SQLExpression += DoubleLineUp(i).Warmup & ","
            SQLExpression += DoubleLineUp(i).AVGSkills & ","
            SQLExpression += TeamLineUpID.ToString & ");"
            Try
                DBCommand.CommandText = SQLExpression
                DBCommand.ExecuteNonQuery()
            Catch ex As Exception
                DBCommand.Transaction.Rollback()
                SQLConn.Close() : SQLConn = Nothing
                Throw
            End Try
        Next i

        ' Commits the team's transaction once all three loops succeed.
        DBCommand.Transaction.Commit()
        SQLConn.Close() : SQLConn = Nothing

    End Sub

    ''' <summary>
    ''' Inserts one Teams row per team in SelectedTeam order, with seed, group and control and
    ''' zeroed results. It reads the new TeamID back after each Save. Runs after Grouping, so the
    ''' stored Seed and GroupName are final.
    ''' </summary>
    Private Sub SaveTeam()

        Dim i As Integer
        Dim TeamDB As Teams

        TeamDB = New Teams
        With TeamDB
            ' The dOOdads entity keeps its rows and saves each one with Save below.
            .ConnectionString = dbConn

            'Save the teams to db
            For i = 0 To SelectedTeam.GetUpperBound(0)
                ' AddNew starts a new row for each team; the With block keeps using the same
                ' entity.
                .AddNew()
                .TournamentID = CurrentTournament.TournamentID
                .CountryID = SelectedTeam(i).CountryID
                .Zone = SelectedTeam(i).Zone
                .Seed = SelectedTeam(i).Seed
                .GroupName = SelectedTeam(i).Group
                .Control = SelectedTeam(i).Control
                ' Every counter starts at 0 for a fresh tournament.
                .MatchPlay = 0
                .MatchWin = 0
                .MatchLost = 0
                .GameWin = 0
                .GameLost = 0
                .PointWin = 0
                .PointLost = 0
                .Score = 0
                ' Saving inside the loop lets TeamID be read back for the current team right after
                ' its row is written.
                .Save()

                'store the database ID into internal array
                SelectedTeam(i).TeamID = .TeamID

            Next
        End With
    End Sub

    ''' <summary>
    ''' Writes the group and knockout schedule and the empty games for each match. It relies on
    ''' SelectedTeam being in slot order from Grouping, indices 0 to 11. A failed statement rolls
    ''' back the open transaction and raises the error to the caller.
    ''' </summary>
    Private Sub SaveMatches()

        ' The first transaction creates the 23 match rows and places the teams. The second creates
        ' five empty games for each match row it loads back.
        Dim SeedNo As Integer
        Dim i As Integer
        Dim MatchNo As Integer
        Dim DBCommand As Finisar.SQLite.SQLiteCommand
        Dim SQLConn As Finisar.SQLite.SQLiteConnection
        Dim SQLExpression As String
        Dim TeamMatchDB As TeamMatches


        ' A separate connection from the per-team saves.
        SQLConn = New Finisar.SQLite.SQLiteConnection(dbConn)
        DBCommand = New Finisar.SQLite.SQLiteCommand

        SQLConn.Open()
        ' Covers the inserts and the three placement loops, up to the first Commit.
        SQLConn.BeginTransaction()


        ' 23 rows: 1 to 12 are group matches in stages Group1, Group2 and Group3, four per stage;
        ' 13 to 16 PlayOffs; 17 to 20 Quarter; 21 and 22 Semi; 23 Final. Teams and scores start at
        ' 0.
        For SeedNo = 1 To 23
            DBCommand = SQLConn.CreateCommand
            SQLExpression = "Insert into TeamMatches (TournamentID ,GroupName, Stage, MatchNo, CountryID1 ,CountryID2, CountryID1Score,CountryID2Score) "
            SQLExpression += "values (" & CurrentTournament.TournamentID.ToString & ","

            ' SeedNo is used here as the match number, not a team seed.
            Select Case SeedNo
                Case 1, 2, 3, 4
                    ' Match n takes the group letter of SelectedTeam(n - 1), which is group A to D
                    ' in turn within each block of four because of the slot order. Quotes are
                    ' doubled for the SQL literal.
                    SQLExpression += "'" & Replace(SelectedTeam(SeedNo - 1).Group, "'", "''") & "',"
                    SQLExpression += "'Group1',"
                Case 5, 6, 7, 8
                    SQLExpression += "'" & Replace(SelectedTeam(SeedNo - 1).Group, "'", "''") & "',"
                    SQLExpression += "'Group2',"
                Case 9, 10, 11, 12
                    SQLExpression += "'" & Replace(SelectedTeam(SeedNo - 1).Group, "'", "''") & "',"
                    SQLExpression += "'Group3',"
                Case 13, 14, 15, 16
                    ' Knockout matches have no group name.
                    SQLExpression += "'',"
                    SQLExpression += "'PlayOffs',"
                Case 17, 18, 19, 20
                    SQLExpression += "'',"
                    SQLExpression += "'Quarter',"
                Case 21, 22
                    SQLExpression += "'',"
                    SQLExpression += "'Semi',"
                Case 23
                    SQLExpression += "'',"
                    SQLExpression += "'Final',"
            End Select

            ' The match number closes the values list, followed by zeros for both countries and
            ' both scores.
            SQLExpression += SeedNo.ToString & ",0,0,0,0);"

            Try
                DBCommand.CommandText = SQLExpression
                DBCommand.ExecuteNonQuery()
            Catch ex As Exception
                DBCommand.Transaction.Rollback()
                SQLConn.Close() : SQLConn = Nothing
                Throw
            End Try
        Next SeedNo

        'put seed into N1
        MatchNo = 1
        ' Slots 1 to 4 fill CountryID1 of matches 1 to 4 and 9 to 12. Worked example for group A:
        ' slot 1 meets slot 9 in match 1, slot 5 meets slot 9 in match 5, and slot 1 meets slot 5
        ' in match 9. This gives a full round for three teams.
        For i = 0 To 3
            DBCommand = SQLConn.CreateCommand
            SQLExpression = "Update TeamMatches set CountryID1 = " & SelectedTeam(i).CountryID & " "

            ' A user-controlled team marks the match 'Live'; either team can set it, since each
            ' update adds it on its own.
            If SelectedTeam(i).Control = "User" Then
                SQLExpression += ", PlayType = 'Live' "
            End If

            SQLExpression += " where MatchNo = " & MatchNo.ToString & " "
            SQLExpression += " and TournamentID = " & CurrentTournament.TournamentID.ToString & ";"

            ' One command text carries two UPDATE statements separated by a semicolon.
            SQLExpression += " Update TeamMatches set CountryID1 = " & SelectedTeam(i).CountryID & " "

            If SelectedTeam(i).Control = "User" Then
                SQLExpression += ", PlayType = 'Live' "
            End If

            ' Offset 8 takes matches 1 to 4 to matches 9 to 12, the same group letters one stage
            ' later.
            SQLExpression += " where MatchNo = " & (MatchNo + 8).ToString & " "
            SQLExpression += " and TournamentID = " & CurrentTournament.TournamentID.ToString & ";"

            Try
                DBCommand.CommandText = SQLExpression
                DBCommand.ExecuteNonQuery()
            Catch ex As Exception
                DBCommand.Transaction.Rollback()
                SQLConn.Close() : SQLConn = Nothing
                Throw
            End Try
            MatchNo += 1
        Next

        'put seed into N1
        MatchNo = 5
        ' Slots 5 to 8 fill CountryID1 of matches 5 to 8 and CountryID2 of matches 9 to 12.
        For i = 4 To 7
            DBCommand = SQLConn.CreateCommand
            SQLExpression = "Update TeamMatches set CountryID1 = " & SelectedTeam(i).CountryID & " "

            If SelectedTeam(i).Control = "User" Then
                SQLExpression += ", PlayType = 'Live' "
            End If

            SQLExpression += " where MatchNo = " & MatchNo.ToString & " "
            SQLExpression += " and TournamentID = " & CurrentTournament.TournamentID.ToString & ";"

            ' The second statement places this team as the second side of the stage-three match.
            SQLExpression += " Update TeamMatches set CountryID2 = " & SelectedTeam(i).CountryID & " "

            If SelectedTeam(i).Control = "User" Then
                SQLExpression += ", PlayType = 'Live' "
            End If

            ' Offset 4 takes matches 5 to 8 to matches 9 to 12, keeping the group letter.
            SQLExpression += " where MatchNo = " & (MatchNo + 4).ToString & " "
            SQLExpression += " and TournamentID = " & CurrentTournament.TournamentID.ToString & ";"

            Try
                DBCommand.CommandText = SQLExpression
                DBCommand.ExecuteNonQuery()
            Catch ex As Exception
                DBCommand.Transaction.Rollback()
                SQLConn.Close() : SQLConn = Nothing
                Throw
            End Try
            MatchNo += 1
        Next

        'put seed into N2
        MatchNo = 1
        ' Slots 9 to 12 fill CountryID2 of matches 1 to 4 and of matches 5 to 8.
        For i = 8 To 11
            DBCommand = SQLConn.CreateCommand
            SQLExpression = "Update TeamMatches set CountryID2 = " & SelectedTeam(i).CountryID & " "

            If SelectedTeam(i).Control = "User" Then
                SQLExpression += ", PlayType = 'Live' "
            End If

            SQLExpression += " where MatchNo = " & MatchNo.ToString & " "
            SQLExpression += " and TournamentID = " & CurrentTournament.TournamentID.ToString & ";"

            SQLExpression += " Update TeamMatches set CountryID2 = " & SelectedTeam(i).CountryID & " "

            If SelectedTeam(i).Control = "User" Then
                SQLExpression += ", PlayType = 'Live' "
            End If

            ' Offset 4 takes matches 1 to 4 to matches 5 to 8.
            SQLExpression += " where MatchNo = " & (MatchNo + 4).ToString & " "
            SQLExpression += " and TournamentID = " & CurrentTournament.TournamentID.ToString & ";"

            Try
                DBCommand.CommandText = SQLExpression
                DBCommand.ExecuteNonQuery()
            Catch ex As Exception
                DBCommand.Transaction.Rollback()
                SQLConn.Close() : SQLConn = Nothing
                Throw
            End Try
            MatchNo += 1
        Next

        ' Commits the match rows and placements before reading them back, so the query below sees
        ' them with their database MatchID.
        DBCommand.Transaction.Commit()

        'Save the match games
        TeamMatchDB = New TeamMatches
        ' The dOOdads query opens its own connection from dbConn, separate from SQLConn.
        With TeamMatchDB
            .ConnectionString = dbConn

            .Where.TournamentID.Value = CurrentTournament.TournamentID : .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("MatchNo", WhereParameter.Dir.ASC)
            ' Loads every match of this tournament ordered by MatchNo, including the knockout
            ' rows.
            .Query.Load("AND")

            ' No rows means no games are written.
            If .RowCount > 0 Then
                .Rewind()
                ' Second transaction on the same open connection, for the game rows.
                SQLConn.BeginTransaction()
                For i = 1 To .RowCount
                    DBCommand = SQLConn.CreateCommand

                    ' Five inserts per match in one command text, games 1 to 5. For 23 matches
                    ' that makes 115 rows.
                    SQLExpression = "Insert into TeamMatchDetails (TournamentID ,MatchID, MatchNo, GameNo, LineUpID1, LineUpID2, WinnerID, PlayType) "
                    SQLExpression += "values (" & CurrentTournament.TournamentID.ToString & ","
                    SQLExpression += .MatchID.ToString & ","
                    SQLExpression += .MatchNo.ToString & ","
                    ' Line-ups and winner start at 0, to be set as games are played.
                    SQLExpression += "1,"
                    SQLExpression += "0,0,0,"
                    ' PlayType is copied from the match, so a 'Live' match gets 'Live' games.
                    SQLExpression += "'" & Replace(.PlayType, "'", "''") & "');"

                    SQLExpression += "Insert into TeamMatchDetails (TournamentID ,MatchID, MatchNo, GameNo, LineUpID1, LineUpID2 ,WinnerID,PlayType) "
                    SQLExpression += "values (" & CurrentTournament.TournamentID.ToString & ","
                    SQLExpression += .MatchID.ToString & ","
                    SQLExpression += .MatchNo.ToString & ","
                    SQLExpression += "2,"
                    SQLExpression += "0,0,0,"
                    SQLExpression += "'" & Replace(.PlayType, "'", "''") & "');"

                    SQLExpression += "Insert into TeamMatchDetails (TournamentID ,MatchID,  MatchNo,GameNo, LineUpID1, LineUpID2 , WinnerID,PlayType) "
                    SQLExpression += "values (" & CurrentTournament.TournamentID.ToString & ","
                    SQLExpression += .MatchID.ToString & ","
                    SQLExpression += .MatchNo.ToString & ","
                    SQLExpression += "3,"
                    SQLExpression += "0,0,0,"
                    SQLExpression += "'" & Replace(.PlayType, "'", "''") & "');"

                    SQLExpression += "Insert into TeamMatchDetails (TournamentID ,MatchID,  MatchNo, GameNo, LineUpID1, LineUpID2 , WinnerID,PlayType) "
                    SQLExpression += "values (" & CurrentTournament.TournamentID.ToString & ","
                    SQLExpression += .MatchID.ToString & ","
                    SQLExpression += .MatchNo.ToString & ","
                    SQLExpression += "4,"
                    SQLExpression += "0,0,0,"
                    SQLExpression += "'" & Replace(.PlayType, "'", "''") & "');"

                    SQLExpression += "Insert into TeamMatchDetails (TournamentID ,MatchID, MatchNo, GameNo, LineUpID1, LineUpID2 , WinnerID,PlayType) "
                    SQLExpression += "values (" & CurrentTournament.TournamentID.ToString & ","
                    SQLExpression += .MatchID.ToString & ","
                    SQLExpression += .MatchNo.ToString & ","
                    SQLExpression += "5,"
                    SQLExpression += "0,0,0,"
                    SQLExpression += "'" & Replace(.PlayType, "'", "''") & "');"

                    Try
                        DBCommand.CommandText = SQLExpression
                        DBCommand.ExecuteNonQuery()
                    Catch ex As Exception
                        DBCommand.Transaction.Rollback()
                        SQLConn.Close() : SQLConn = Nothing
                        Throw
                    End Try

                    ' Moves the dOOdads cursor to the next match row; the For counter only sets
                    ' how many rows are read.
                    .MoveNext()

                Next i
            End If
        End With
        ' Commits through the most recent command's Transaction, then closes the connection.
        DBCommand.Transaction.Commit()
        SQLConn.Close() : SQLConn = Nothing

    End Sub

    ''' <summary>
    ''' Starts the scheduling work on the BackgroundWorker and shows a progress window meanwhile.
    ''' </summary>
    Private Sub but_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Next.Click
        ' A second click while the worker runs is ignored, since RunWorkerAsync throws when the
        ' worker is busy.
        If Worker.IsBusy Then Return
        ' A new progress window per run; RunWorkerCompleted closes it.
        frm = New frmInProgress
        frm.lbl_Description.Text = "Scheduling....."

        ' Show, not ShowDialog, so this method returns and the worker starts straight away.
        frm.Show()

        ' The work runs off the UI thread, and none of the methods it calls here touch controls.
        Worker.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs the whole save sequence. It loads the pools, saves the teams, builds and saves every
    ''' team's squad and line-ups, and writes the schedule. It then marks the tournament InProgress.
    ''' Each save commits its own transaction, so rows from finished steps stay in the database if a
    ''' later step throws.
    ''' </summary>
    Private Sub Worker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Worker.DoWork

        'Select Players to Join The Tournament
        If CurrentTournament.Level = 91 Then
            ' Ranking pools are used only when TournamentHeldNo reports at least one earlier event
            ' of each of the two kinds; otherwise skill pools are used.
            ' GetUserControlSingleDoublePlayers applies the same test.
            If TournamentHeldNo("MS") >= 1 AndAlso TournamentHeldNo("MD") >= 1 Then
                LoadPlayersByRanking()
            Else
                ' Skill pools still carry Performance in Ranking, so the selection helpers work
                ' the same way on either load.
                LoadPlayersBySkill()
            End If
        Else
            ' Non-91 levels use the W-named views through the Uber loaders, filling the same pool
            ' arrays.
            If TournamentHeldNo("WS") >= 1 AndAlso TournamentHeldNo("WD") >= 1 Then
                LoadPlayersByRankingUber()
            Else
                LoadPlayersBySkillUber()
            End If
        End If

        'Save Team
        SaveTeam()

        'Select player
        SelectTeamPlayerAndLineUp()

        'Build the 3-Groups
        SaveMatches()

        ' Reached only if every step above completed without throwing.
        Call UpdateTournamentStatus(CurrentTournament.TournamentID, "InProgress")

    End Sub

    ''' <summary>
    ''' The BackgroundWorker raises this on the form's thread, so windows can be closed here.
    ''' </summary>
    Private Sub Worker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        ' The progress window is closed whether or not the work failed.
        frm.Close()
        ' Any exception thrown in DoWork arrives here as e.Error and is shown by message only.
        If e.Error IsNot Nothing Then MsgBox(e.Error.Message)
        ' Must be set before Close so the caller reads the outcome after the form has shut.
        Me.lCoutinueWizard = (e.Error Is Nothing)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves without scheduling anything.
    ''' </summary>
    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.lCoutinueWizard = False
        Me.Close()
    End Sub


End Class
