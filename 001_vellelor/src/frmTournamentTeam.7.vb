' Builds singles and doubles lineups for a team tournament. A plan letter is drawn from a list
' that skill comparisons fill against the opponent's entries, and PlanTeamLineUp_SingleByChoose
' turns a singles letter into the three positions of the available list to use. The random
' routines instead draw three distinct singles, or two doubles that share no player, and order
' them by TeamRanking. All randomness comes from the shared ran field, and every pick routine
' writes into a ByRef array supplied by the caller.
Partial Public Class frmTournamentTeam
    Inherits Form

#Region " Team dispatching ........................................................................."

    ''' <summary>
    ''' Returns a singles plan letter. Each comparison that holds appends one more letter, and the
    ''' result is one entry of the list picked by index, so a letter appended several times has more
    ''' chances to be chosen. Both arrays need at least four entries, because indices 0 to 3 are
    ''' read without checks.
    ''' </summary>
    Private Function Choose_SinglePlan(ByVal Team1S() As TeamSD, ByVal Team2S() As TeamSD) As String

        Dim ranInt As Integer
        Dim ranPlan() As String


        ' The list is seeded with "A", so it is never empty before the draw.
        ReDim Preserve ranPlan(0)
        ranPlan(0) = "A"
        ' This block compares our entries with the opponent's at shifted positions, for example
        ' our index 3 against their index 2 and our index 1 against their index 0; "B" can be
        ' added here and again by the next block.
        If Team1S(3).AVGSkills > Team2S(2).AVGSkills Then
            If Team1S(1).AVGSkills > Team2S(0).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "B"
        End If
        If Team1S(3).AVGSkills > Team2S(2).AVGSkills Then
            If Team1S(2).AVGSkills > Team2S(1).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "C"
        End If
        If Team1S(3).AVGSkills > Team2S(2).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "D"
        If Team1S(2).AVGSkills > Team2S(1).AVGSkills Then
            If Team1S(1).AVGSkills > Team2S(0).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "B"
        End If
        ' "A" gets an extra slot if any of our four positions beats the opponent's entry at the
        ' same position.
        If Team1S(3).AVGSkills > Team2S(3).AVGSkills OrElse Team1S(2).AVGSkills > Team2S(2).AVGSkills OrElse
                Team1S(1).AVGSkills > Team2S(1).AVGSkills OrElse Team1S(0).AVGSkills > Team2S(0).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "A"
        ' Index 4 is read only when a fifth entry exists, matching the five-position plan "E".
        If Team1S.Length > 4 Then
            If Team1S(4).AVGSkills > Team2S(2).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "E"
        End If

        ' These checks repeat the pattern using only our own entries (index 3 against 2, 1 against
        ' 0), so the letters also reflect our internal skill order.
        If Team1S(3).AVGSkills > Team1S(2).AVGSkills Then
            If Team1S(1).AVGSkills > Team1S(0).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "B"
        End If
        If Team1S(3).AVGSkills > Team1S(2).AVGSkills Then
            If Team1S(2).AVGSkills > Team1S(1).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "C"
        End If
        If Team1S(3).AVGSkills > Team1S(2).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "D"
        If Team1S(2).AVGSkills > Team1S(1).AVGSkills Then
            If Team1S(1).AVGSkills > Team1S(0).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "B"
        End If
        If Team1S.Length > 4 Then
            If Team1S(4).AVGSkills > Team1S(2).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "E"
        End If
        ' A second unconditional "A" makes the smallest possible list {"A","A"}. With no
        ' comparison true, "A" is therefore certain.
        ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "A"

        ' A letter that appears k times in a list of n entries gets k of the n index slots.
        ranInt = ran.Next(0, ranPlan.Length)
        Choose_SinglePlan = ranPlan(ranInt)

    End Function

    ''' <summary>
    ''' Returns a doubles plan letter in the same way. The list starts with "Z", and "A" to "G" are
    ''' appended by the comparisons. Team1D needs at least three entries and Team2D at least two.
    ''' </summary>
    Private Function Choose_DoublePlan(ByVal Team1D() As TeamSD, ByVal Team2D() As TeamSD) As String

        Dim ranInt As Integer
        Dim ranPlan() As String
        Dim reverser As New myReverserClass
        Dim ranArray() As TeamSD
        Dim ranValue() As Integer

        ' Both arrays start empty so that each ReDim Preserve in the loop grows them by exactly
        ' one slot.
        ReDim Preserve ranValue(-1) : ReDim Preserve ranArray(-1)
        ReDim Preserve ranPlan(0)
        ranPlan(0) = "Z"
        ' Team1D is copied into ranArray, with AVGSkills as the sort key, so that sorting leaves
        ' the caller's order in Team1D untouched for the positional checks below.
        For i As Integer = 0 To Team1D.Length - 1
            ReDim Preserve ranArray(i) : ReDim Preserve ranValue(i)
            ranArray(i).ID = Team1D(i).ID
            ranArray(i).PlayerID1 = Team1D(i).PlayerID1
            ranArray(i).PlayerID2 = Team1D(i).PlayerID2
            ranArray(i).Ranking = Team1D(i).Ranking
            ranArray(i).TeamRanking = Team1D(i).TeamRanking
            ranArray(i).AVGSkills = Team1D(i).AVGSkills
            ranValue(i) = Team1D(i).AVGSkills
        Next
        ' Array.Sort reorders ranArray together with its keys, using the myReverserClass comparer.
        ' ranArray(0) is whichever entry that ordering places first.
        Array.Sort(ranValue, ranArray, reverser)
        ' An entry whose Ranking equals 999999 is excluded from every check that tests it, so its
        ' position adds no letters.
        If Team1D(2).Ranking <> 999999 Then
            If Team1D(2).AVGSkills > Team2D(1).AVGSkills AndAlso Team1D(1).AVGSkills > Team2D(0).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "B"
        End If
        If Team1D(2).Ranking <> 999999 Then
            If Team1D(2).AVGSkills > Team2D(1).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "C"
        End If
        If Team1D(1).Ranking <> 999999 Then
            If Team1D(1).AVGSkills > Team2D(1).AVGSkills OrElse Team1D(0).AVGSkills > Team2D(0).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "A"
        End If
        If Team1D(1).Ranking <> 999999 Then
            If Team1D(1).AVGSkills > Team2D(0).AVGSkills Then
                If Team1D(1).Ranking < Team2D(0).Ranking Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "G"
            End If
        End If
        ' This test is the reverse of the others: "G" is possible here only when Team1D(0) carries
        ' the 999999 Ranking.
        If Team1D(0).Ranking = 999999 Then
            If Team1D(1).AVGSkills > Team2D(0).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "G"
        End If
        If Team1D(1).Ranking <> 999999 Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "A"
        If Team1D(2).Ranking <> 999999 Then
            If Team1D(2).AVGSkills > Team1D(1).AVGSkills Then
                If Team1D(1).AVGSkills > Team1D(0).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "B"
            End If
        End If
        If Team1D(2).Ranking <> 999999 Then
            If Team1D(2).AVGSkills > Team1D(1).AVGSkills Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "C"
        End If
        If Team1D(2).Ranking <> 999999 Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "A"
        ' When the first sorted entry has higher AVGSkills than Team1D(0) and is a different team
        ' (by ID), "D" and "E" are both added. "F" follows the same rule against Team1D(1).
        If ranArray(0).AVGSkills > Team1D(0).AVGSkills Then
            If ranArray(0).ID <> Team1D(0).ID Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "D"
        End If
        If ranArray(0).AVGSkills > Team1D(0).AVGSkills Then
            If ranArray(0).ID <> Team1D(0).ID Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "E"
        End If
        If ranArray(0).AVGSkills > Team1D(1).AVGSkills Then
            If ranArray(0).ID <> Team1D(1).ID Then ReDim Preserve ranPlan(ranPlan.Length) : ranPlan(ranPlan.Length - 1) = "F"
        End If

        ranInt = ran.Next(0, ranPlan.Length)
        Choose_DoublePlan = ranPlan(ranInt)

    End Function

    ''' <summary>
    ''' Randomly fills SinglePick with three entries that have different IDs. It expects SinglePick
    ''' to arrive empty, since ic starts at 0 and indexes the output. SingleAvailable needs at least
    ''' three distinct IDs for the loop to end.
    ''' </summary>
    Private Sub PlanTeamLineUp_SingleRandom(ByVal SingleAvailable() As TeamSD, ByRef SinglePick() As TeamSD)

        Dim i As Integer
        Dim RandomValue As Integer
        Dim sortValue() As Integer
        Dim ic As Integer = 0

        ReDim Preserve sortValue(-1)
        While SinglePick.Length < 3
            RandomValue = ran.Next(0, SingleAvailable.Length)
            ' When the scan finds no matching ID, the For loop runs to completion and leaves i
            ' equal to SinglePick.Length. The test below uses this to tell a new entry from a
            ' repeat, and a repeat just triggers another draw.
            For i = 0 To SinglePick.Length - 1
                If SinglePick(i).ID = SingleAvailable(RandomValue).ID Then Exit For
            Next
            If i > SinglePick.Length - 1 Then
                ReDim Preserve SinglePick(ic) : ReDim Preserve sortValue(ic)
                SinglePick(ic).ID = SingleAvailable(RandomValue).ID
                SinglePick(ic).PlayerID1 = SingleAvailable(RandomValue).PlayerID1
                SinglePick(ic).PlayerName1 = SingleAvailable(RandomValue).PlayerName1
                SinglePick(ic).Ranking = SingleAvailable(RandomValue).Ranking
                SinglePick(ic).TeamRanking = SingleAvailable(RandomValue).TeamRanking
                SinglePick(ic).AVGSkills = SingleAvailable(RandomValue).AVGSkills
                sortValue(ic) = SingleAvailable(RandomValue).TeamRanking
                ic += 1
            End If
        End While

        ' The three picks are reordered by ascending TeamRanking, whatever order they were drawn
        ' in.
        Array.Sort(sortValue, SinglePick)

    End Sub
    ''' <summary>
    ''' Copies three positions of SingleAvailable into SinglePick according to the plan letter. For
    ''' example, "C" gives positions 0, 2 and 3, and any unknown letter behaves like "A".
    ''' </summary>
    Private Sub PlanTeamLineUp_SingleByChoose(ByVal SingleAvailable() As TeamSD, ByRef SinglePick() As TeamSD, ByVal ChoosePlan As String)

        Dim arraySingle(2) As Integer
        Dim RandomValue As Integer
        Dim i As Integer
        Dim ii As Integer
        Dim ic As Integer

        Select Case ChoosePlan
            Case "A"
                arraySingle(0) = 0 : arraySingle(1) = 1 : arraySingle(2) = 2
            Case "B"
                arraySingle(0) = 1 : arraySingle(1) = 2 : arraySingle(2) = 3
            Case "C"
                arraySingle(0) = 0 : arraySingle(1) = 2 : arraySingle(2) = 3
            Case "D"
                arraySingle(0) = 0 : arraySingle(1) = 1 : arraySingle(2) = 3
            ' "E" always uses position 0 and position 4, with a middle position from ran.Next(1,
            ' 4). It needs five available entries.
            Case "E"
                RandomValue = ran.Next(1, 4)
                arraySingle(0) = 0 : arraySingle(1) = RandomValue : arraySingle(2) = 4
            Case Else
                arraySingle(0) = 0 : arraySingle(1) = 1 : arraySingle(2) = 2
        End Select

        ic = 0
        ' Output keeps the order of arraySingle, not the order of SingleAvailable. A position
        ' beyond SingleAvailable's length matches nothing, so fewer than three picks can result.
        For i = 0 To arraySingle.Length - 1
            For ii = 0 To SingleAvailable.Length - 1
                If arraySingle(i) = ii Then
                    ReDim Preserve SinglePick(ic)
                    SinglePick(ic).ID = SingleAvailable(ii).ID
                    SinglePick(ic).PlayerID1 = SingleAvailable(ii).PlayerID1
                    SinglePick(ic).PlayerName1 = SingleAvailable(ii).PlayerName1
                    SinglePick(ic).Ranking = SingleAvailable(ii).Ranking
                    SinglePick(ic).TeamRanking = SingleAvailable(ii).TeamRanking
                    SinglePick(ic).AVGSkills = SingleAvailable(ii).AVGSkills
                    ic += 1
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Randomly fills DoublePick with two pairs that have different IDs and no player in common.
    ''' Like the singles version, it expects an empty DoublePick array and enough valid pairs in
    ''' DoubleAvailable for the loop to end.
    ''' </summary>
    Private Sub PlanTeamLineUp_DoubleRandom(ByVal DoubleAvailable() As TeamSD, ByRef DoublePick() As TeamSD)

        Dim i As Integer
        Dim RandomValue As Integer
        Dim sortValue() As Integer
        Dim ic As Integer = 0

        ReDim Preserve sortValue(-1)
        While DoublePick.Length < 2
            RandomValue = ran.Next(0, DoubleAvailable.Length)
            For i = 0 To DoublePick.Length - 1
                If DoublePick(i).ID = DoubleAvailable(RandomValue).ID Then Exit For
            Next

            ' For the second pick, a pair sharing either player with the first pick sets i to -1.
            ' That fails the append test, so the draw is repeated.
            If ic = 1 Then
                If DoubleAvailable(RandomValue).PlayerID1 = DoublePick(0).PlayerID1 _
                        OrElse DoubleAvailable(RandomValue).PlayerID1 = DoublePick(0).PlayerID2 _
                        OrElse DoubleAvailable(RandomValue).PlayerID2 = DoublePick(0).PlayerID1 _
                        OrElse DoubleAvailable(RandomValue).PlayerID2 = DoublePick(0).PlayerID2 Then i = -1
            End If

            If i > DoublePick.Length - 1 Then
                ReDim Preserve DoublePick(ic) : ReDim Preserve sortValue(ic)
                DoublePick(ic).ID = DoubleAvailable(RandomValue).ID
                DoublePick(ic).PlayerID1 = DoubleAvailable(RandomValue).PlayerID1
                DoublePick(ic).PlayerName1 = DoubleAvailable(RandomValue).PlayerName1
                DoublePick(ic).PlayerID2 = DoubleAvailable(RandomValue).PlayerID2
                DoublePick(ic).PlayerName2 = DoubleAvailable(RandomValue).PlayerName2
                DoublePick(ic).Ranking = DoubleAvailable(RandomValue).Ranking
                DoublePick(ic).TeamRanking = DoubleAvailable(RandomValue).TeamRanking
                DoublePick(ic).AVGSkills = DoubleAvailable(RandomValue).AVGSkills
                sortValue(ic) = DoubleAvailable(RandomValue).TeamRanking
                ic += 1
            End If
        End While

        ' The two pairs are ordered by ascending TeamRanking.
        Array.Sort(sortValue, DoublePick)

    End Sub

#End Region

End Class
