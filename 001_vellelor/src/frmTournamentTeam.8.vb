' Part of the tournament team form: chooses which two doubles pairings to put into a line-up,
' based on a plan letter and an array of available pairings. Plans A, B and C name a fixed pair of
' indices (0 and 1, 1 and 2, 0 and 2), but only if those two pairings share no player; otherwise
' the plan is relabelled. The other plans build a copy of the pairings sorted by AVGSkills and
' pair a first pick with the first partner that shares no player and has a higher TeamRanking. If
' the chosen plan finds no such partner, it falls back to entry 0 and the first later entry that
' meets the same test.
Partial Public Class frmTournamentTeam
    Inherits Form


    ''' <summary>
    ''' Writes the result into DoublePick, which is resized to one or two entries; DoublePick(0) is
    ''' always written, and DoublePick(1) only when a partner was found. DoubleAvailable needs at
    ''' least three entries for plans A, B, C and D to E relabelling (indices 0 to 2 are read), two
    ''' for plan G, and one for the fallback. Each copy transfers ID, both player IDs and names,
    ''' Ranking, TeamRanking and AVGSkills field by field.
    ''' </summary>
    Private Sub PlanTeamLineUp_DoubleByChoose(ByVal DoubleAvailable() As TeamSD, ByRef DoublePick() As TeamSD, ByVal ChoosePlan As String)

        Dim d As Integer
        Dim i As Integer
        Dim x As Integer

        ' DoubleSort holds copies of the available pairings, and IntSort holds their AVGSkills
        ' values as sort keys; both stay aligned by index until Array.Sort reorders them together.
        Dim DoubleSort() As TeamSD
        Dim IntSort() As Integer

        ' Comparer passed to Array.Sort, so the order of DoubleSort is whatever this comparer
        ' defines for the AVGSkills keys.
        Dim rev As New myReverserClass

        Dim CombiD(1) As Integer

        ' Two fixed pairings are only valid if no player appears in both; any of the four ID
        ' matches demotes A to K. For example, players (5,7) and (7,9) share 7. No branch below
        ' handles K, so it ends in the fallback.
        If ChoosePlan = "A" Then
            If _
                DoubleAvailable(1).PlayerID1 = DoubleAvailable(0).PlayerID1 _
                OrElse DoubleAvailable(1).PlayerID1 = DoubleAvailable(0).PlayerID2 _
                OrElse DoubleAvailable(1).PlayerID2 = DoubleAvailable(0).PlayerID1 _
                OrElse DoubleAvailable(1).PlayerID2 = DoubleAvailable(0).PlayerID2 Then
                ChoosePlan = "K"
            End If
        End If

        ' Same clash test for indices 1 and 2; on a clash, plan B becomes the sorted-first plan D.
        If ChoosePlan = "B" Then
            If _
                DoubleAvailable(1).PlayerID1 = DoubleAvailable(2).PlayerID1 _
                OrElse DoubleAvailable(1).PlayerID1 = DoubleAvailable(2).PlayerID2 _
                OrElse DoubleAvailable(1).PlayerID2 = DoubleAvailable(2).PlayerID1 _
                OrElse DoubleAvailable(1).PlayerID2 = DoubleAvailable(2).PlayerID2 Then
                ChoosePlan = "D"
            End If
        End If

        ' Same clash test for indices 0 and 2; on a clash, plan C becomes plan E.
        If ChoosePlan = "C" Then
            If _
                DoubleAvailable(0).PlayerID1 = DoubleAvailable(2).PlayerID1 _
                OrElse DoubleAvailable(0).PlayerID1 = DoubleAvailable(2).PlayerID2 _
                OrElse DoubleAvailable(0).PlayerID2 = DoubleAvailable(2).PlayerID1 _
                OrElse DoubleAvailable(0).PlayerID2 = DoubleAvailable(2).PlayerID2 Then
                ChoosePlan = "E"
            End If
        End If

        ' Only an A, B or C that survived its clash test takes the fixed-index path; every other
        ' letter, including those that were just relabelled, goes to the search plans.
        If Not ChoosePlan = "A" AndAlso Not ChoosePlan = "B" AndAlso Not ChoosePlan = "C" Then GoTo OKPlan

        Select Case ChoosePlan
            Case "A"
                ' The index pair is copied in this order, so DoublePick(0) is the first index
                ' listed.
                CombiD = New Integer(1) {0, 1}
            Case "B"
                CombiD = New Integer(1) {1, 2}
            Case "C"
                CombiD = New Integer(1) {0, 2}
        End Select

        d = 0

        ' The outer loop over CombiD sets the output order; the inner scan just finds the matching
        ' index. With plan B, entries 1 and 2 land in DoublePick(0) and DoublePick(1).
        For x = 0 To CombiD.Length - 1
            For i = 0 To DoubleAvailable.Length - 1
                If CombiD(x) = i Then
                    ReDim Preserve DoublePick(d)
                    DoublePick(d).ID = DoubleAvailable(i).ID
                    DoublePick(d).PlayerID1 = DoubleAvailable(i).PlayerID1
                    DoublePick(d).PlayerName1 = DoubleAvailable(i).PlayerName1
                    DoublePick(d).PlayerID2 = DoubleAvailable(i).PlayerID2
                    DoublePick(d).PlayerName2 = DoubleAvailable(i).PlayerName2
                    DoublePick(d).Ranking = DoubleAvailable(i).Ranking
                    DoublePick(d).TeamRanking = DoubleAvailable(i).TeamRanking
                    DoublePick(d).AVGSkills = DoubleAvailable(i).AVGSkills
                    d = d + 1
                End If
            Next
        Next
        ' A fixed plan always yields exactly two picks, so none of the search logic below applies.
        Exit Sub

OKPlan:

        ' Starts both arrays empty so each loop pass can grow them by one with ReDim Preserve.
        ReDim Preserve DoubleSort(-1)
        ReDim Preserve IntSort(-1)

        'Sort
        '------------------------------------------------
        For d = 0 To DoubleAvailable.Length - 1
            ReDim Preserve DoubleSort(d)
            ReDim Preserve IntSort(d)
            DoubleSort(d).ID = DoubleAvailable(d).ID
            DoubleSort(d).PlayerID1 = DoubleAvailable(d).PlayerID1
            DoubleSort(d).PlayerName1 = DoubleAvailable(d).PlayerName1
            DoubleSort(d).PlayerID2 = DoubleAvailable(d).PlayerID2
            DoubleSort(d).PlayerName2 = DoubleAvailable(d).PlayerName2
            DoubleSort(d).Ranking = DoubleAvailable(d).Ranking
            DoubleSort(d).TeamRanking = DoubleAvailable(d).TeamRanking
            DoubleSort(d).AVGSkills = DoubleAvailable(d).AVGSkills
            IntSort(d) = DoubleAvailable(d).AVGSkills
        Next

        ' Sorts the keys and moves the matching DoubleSort items with them, so DoubleSort(0)
        ' becomes the first pairing in the comparer's order.
        Array.Sort(IntSort, DoubleSort, rev)
        '------------------------------------------------

        If ChoosePlan = "D" Then
            ' Plan D takes the first sorted pairing as the anchor. It then searches the rest of
            ' the sorted list for a pairing with no shared player and a strictly higher
            ' TeamRanking. Example: the anchor is (3,4) with TeamRanking 3, and the candidates are
            ' (3,8) with 5 and (6,9) with 4; (3,8) is skipped because it shares player 3, so (6,9)
            ' is picked.
            d = 0
            ReDim Preserve DoublePick(d)
            DoublePick(d).ID = DoubleSort(0).ID
            DoublePick(d).PlayerID1 = DoubleSort(0).PlayerID1
            DoublePick(d).PlayerName1 = DoubleSort(0).PlayerName1
            DoublePick(d).PlayerID2 = DoubleSort(0).PlayerID2
            DoublePick(d).PlayerName2 = DoubleSort(0).PlayerName2
            DoublePick(d).Ranking = DoubleSort(0).Ranking
            DoublePick(d).TeamRanking = DoubleSort(0).TeamRanking
            DoublePick(d).AVGSkills = DoubleSort(0).AVGSkills
            For i = 1 To DoubleSort.Length - 1
                If _
                    DoubleSort(i).PlayerID1 <> DoubleSort(0).PlayerID1 _
                    AndAlso DoubleSort(i).PlayerID1 <> DoubleSort(0).PlayerID2 AndAlso DoubleSort(i).PlayerID2 _
                                                                                       <> DoubleSort(0).PlayerID1 AndAlso _
                    DoubleSort(i).PlayerID2 <> DoubleSort(0).PlayerID2 AndAlso DoubleSort(i).TeamRanking > _
                    DoubleSort(0).TeamRanking Then
                    d = d + 1
                    ReDim Preserve DoublePick(d)
                    DoublePick(d).ID = DoubleSort(i).ID
                    DoublePick(d).PlayerID1 = DoubleSort(i).PlayerID1
                    DoublePick(d).PlayerName1 = DoubleSort(i).PlayerName1
                    DoublePick(d).PlayerID2 = DoubleSort(i).PlayerID2
                    DoublePick(d).PlayerName2 = DoubleSort(i).PlayerName2
                    DoublePick(d).Ranking = DoubleSort(i).Ranking
                    DoublePick(d).TeamRanking = DoubleSort(i).TeamRanking
                    DoublePick(d).AVGSkills = DoubleSort(i).AVGSkills
                    Exit For
                End If
            Next
            ' If no partner is found, d stays 0. The later plan blocks do not match "D", so
            ' control reaches the fallback, which rewrites DoublePick.
            If d = 1 Then Exit Sub
        End If

        If ChoosePlan = "E" Then
            ' Plan E uses the same anchor as D but scans partners in the original DoubleAvailable
            ' order from index 0. The anchor itself is excluded because it shares its own players.
            d = 0
            ReDim Preserve DoublePick(d)
            DoublePick(d).ID = DoubleSort(0).ID
            DoublePick(d).PlayerID1 = DoubleSort(0).PlayerID1
            DoublePick(d).PlayerName1 = DoubleSort(0).PlayerName1
            DoublePick(d).PlayerID2 = DoubleSort(0).PlayerID2
            DoublePick(d).PlayerName2 = DoubleSort(0).PlayerName2
            DoublePick(d).Ranking = DoubleSort(0).Ranking
            DoublePick(d).TeamRanking = DoubleSort(0).TeamRanking
            DoublePick(d).AVGSkills = DoubleSort(0).AVGSkills
            For i = 0 To DoubleAvailable.Length - 1
                If _
                    DoubleAvailable(i).PlayerID1 <> DoubleSort(0).PlayerID1 _
                    AndAlso DoubleAvailable(i).PlayerID1 <> DoubleSort(0).PlayerID2 AndAlso DoubleAvailable(i).PlayerID2 _
                                                                                            <> DoubleSort(0).PlayerID1 AndAlso _
                    DoubleAvailable(i).PlayerID2 <> DoubleSort(0).PlayerID2 AndAlso DoubleAvailable(i).TeamRanking > _
                    DoubleSort(0).TeamRanking Then
                    d = d + 1
                    ReDim Preserve DoublePick(d)
                    DoublePick(d).ID = DoubleAvailable(i).ID
                    DoublePick(d).PlayerID1 = DoubleAvailable(i).PlayerID1
                    DoublePick(d).PlayerName1 = DoubleAvailable(i).PlayerName1
                    DoublePick(d).PlayerID2 = DoubleAvailable(i).PlayerID2
                    DoublePick(d).PlayerName2 = DoubleAvailable(i).PlayerName2
                    DoublePick(d).Ranking = DoubleAvailable(i).Ranking
                    DoublePick(d).TeamRanking = DoubleAvailable(i).TeamRanking
                    DoublePick(d).AVGSkills = DoubleAvailable(i).AVGSkills
                    Exit For
                End If
            Next
            ' If E finds no partner, control falls through to the fallback.
            If d = 1 Then Exit Sub
        End If

        If ChoosePlan = "F" Then
            ' Plan F anchors on the first available pairing in its original order, not the first
            ' sorted one. It scans the whole sorted list for the first partner with no shared
            ' player and a higher TeamRanking than the anchor.
            d = 0
            ReDim Preserve DoublePick(d)
            DoublePick(d).ID = DoubleAvailable(0).ID
            DoublePick(d).PlayerID1 = DoubleAvailable(0).PlayerID1
            DoublePick(d).PlayerName1 = DoubleAvailable(0).PlayerName1
            DoublePick(d).PlayerID2 = DoubleAvailable(0).PlayerID2
            DoublePick(d).PlayerName2 = DoubleAvailable(0).PlayerName2
            DoublePick(d).Ranking = DoubleAvailable(0).Ranking
            DoublePick(d).TeamRanking = DoubleAvailable(0).TeamRanking
            DoublePick(d).AVGSkills = DoubleAvailable(0).AVGSkills
            ' The scan starts at 0. The anchor's own copy in DoubleSort is rejected by the player
            ' test, so no separate index check is needed.
            For i = 0 To DoubleSort.Length - 1
                If _
                    DoubleAvailable(0).PlayerID1 <> DoubleSort(i).PlayerID1 _
                    AndAlso DoubleAvailable(0).PlayerID1 <> DoubleSort(i).PlayerID2 AndAlso DoubleAvailable(0).PlayerID2 _
                                                                                            <> DoubleSort(i).PlayerID1 AndAlso _
                    DoubleAvailable(0).PlayerID2 <> DoubleSort(i).PlayerID2 AndAlso DoubleAvailable(0).TeamRanking < _
                    DoubleSort(i).TeamRanking Then
                    d = d + 1
                    ReDim Preserve DoublePick(d)
                    DoublePick(d).ID = DoubleSort(i).ID
                    DoublePick(d).PlayerID1 = DoubleSort(i).PlayerID1
                    DoublePick(d).PlayerName1 = DoubleSort(i).PlayerName1
                    DoublePick(d).PlayerID2 = DoubleSort(i).PlayerID2
                    DoublePick(d).PlayerName2 = DoubleSort(i).PlayerName2
                    DoublePick(d).Ranking = DoubleSort(i).Ranking
                    DoublePick(d).TeamRanking = DoubleSort(i).TeamRanking
                    DoublePick(d).AVGSkills = DoubleSort(i).AVGSkills
                    Exit For
                End If
            Next
            If d = 1 Then Exit Sub
        End If

        ' Plan G works like F but anchors on DoubleAvailable(1), so it needs at least two entries.
        If ChoosePlan = "G" Then
            d = 0
            ReDim Preserve DoublePick(d)
            DoublePick(d).ID = DoubleAvailable(1).ID
            DoublePick(d).PlayerID1 = DoubleAvailable(1).PlayerID1
            DoublePick(d).PlayerName1 = DoubleAvailable(1).PlayerName1
            DoublePick(d).PlayerID2 = DoubleAvailable(1).PlayerID2
            DoublePick(d).PlayerName2 = DoubleAvailable(1).PlayerName2
            DoublePick(d).Ranking = DoubleAvailable(1).Ranking
            DoublePick(d).TeamRanking = DoubleAvailable(1).TeamRanking
            DoublePick(d).AVGSkills = DoubleAvailable(1).AVGSkills
            For i = 0 To DoubleSort.Length - 1
                If _
                    DoubleAvailable(1).PlayerID1 <> DoubleSort(i).PlayerID1 _
                    AndAlso DoubleAvailable(1).PlayerID1 <> DoubleSort(i).PlayerID2 AndAlso DoubleAvailable(1).PlayerID2 _
                                                                                            <> DoubleSort(i).PlayerID1 AndAlso _
                    DoubleAvailable(1).PlayerID2 <> DoubleSort(i).PlayerID2 AndAlso DoubleAvailable(1).TeamRanking < _
                    DoubleSort(i).TeamRanking Then
                    d = d + 1
                    ReDim Preserve DoublePick(d)
                    DoublePick(d).ID = DoubleSort(i).ID
                    DoublePick(d).PlayerID1 = DoubleSort(i).PlayerID1
                    DoublePick(d).PlayerName1 = DoubleSort(i).PlayerName1
                    DoublePick(d).PlayerID2 = DoubleSort(i).PlayerID2
                    DoublePick(d).PlayerName2 = DoubleSort(i).PlayerName2
                    DoublePick(d).Ranking = DoubleSort(i).Ranking
                    DoublePick(d).TeamRanking = DoubleSort(i).TeamRanking
                    DoublePick(d).AVGSkills = DoubleSort(i).AVGSkills
                    Exit For
                End If
            Next
            ' Any plan that did not exit with two picks, and any unrecognised letter such as K,
            ' continues to the fallback below.
            If d = 1 Then Exit Sub
        End If

        ' no OK plan? To Bad :)
        d = 0
        ' Fallback: anchors on DoubleAvailable(0) and replaces whatever DoublePick held, because d
        ' restarts at 0. Example: with (5,7) TeamRanking 1, (7,9) TeamRanking 2 and (3,4)
        ' TeamRanking 3, entry 1 shares player 7, so the result is entries 0 and 2.
        ReDim Preserve DoublePick(d)
        DoublePick(d).ID = DoubleAvailable(0).ID
        DoublePick(d).PlayerID1 = DoubleAvailable(0).PlayerID1
        DoublePick(d).PlayerName1 = DoubleAvailable(0).PlayerName1
        DoublePick(d).PlayerID2 = DoubleAvailable(0).PlayerID2
        DoublePick(d).PlayerName2 = DoubleAvailable(0).PlayerName2
        DoublePick(d).Ranking = DoubleAvailable(0).Ranking
        DoublePick(d).TeamRanking = DoubleAvailable(0).TeamRanking
        DoublePick(d).AVGSkills = DoubleAvailable(0).AVGSkills
        ' The scan uses the original order and stops at the first match. If none qualifies,
        ' DoublePick is left with only the anchor.
        For i = 1 To DoubleAvailable.Length - 1
            If _
                DoubleAvailable(i).PlayerID1 <> DoubleAvailable(0).PlayerID1 _
                AndAlso DoubleAvailable(i).PlayerID1 <> DoubleAvailable(0).PlayerID2 AndAlso DoubleAvailable(i).PlayerID2 _
                                                                                        <> DoubleAvailable(0).PlayerID1 AndAlso _
                DoubleAvailable(i).PlayerID2 <> DoubleAvailable(0).PlayerID2 AndAlso DoubleAvailable(i).TeamRanking > _
                DoubleAvailable(0).TeamRanking Then
                d = d + 1
                ReDim Preserve DoublePick(d)
                DoublePick(d).ID = DoubleAvailable(i).ID
                DoublePick(d).PlayerID1 = DoubleAvailable(i).PlayerID1
                DoublePick(d).PlayerName1 = DoubleAvailable(i).PlayerName1
                DoublePick(d).PlayerID2 = DoubleAvailable(i).PlayerID2
                DoublePick(d).PlayerName2 = DoubleAvailable(i).PlayerName2
                DoublePick(d).Ranking = DoubleAvailable(i).Ranking
                DoublePick(d).TeamRanking = DoubleAvailable(i).TeamRanking
                DoublePick(d).AVGSkills = DoubleAvailable(i).AVGSkills
                Exit For
            End If
        Next
    End Sub


End Class
