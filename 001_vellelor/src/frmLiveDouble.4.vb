' Fills the lst_MatchResults grid with the head-to-head record between the two entries held in
' lID1 and lID2. LoadHeadtoHeadXD reads one view and writes each scored match straight into the
' grid in StartDate order. LoadTeamHeadtoHeadMD gathers rows from three queries into an H2H array
' with a parallel array of StartDate keys, sorts both together, and only then writes the grid. The
' first query covers doubles matches, the second earlier Thomas Cup ties matched by player IDs,
' and the third current-tournament ties matched by LineUpID1 and LineUpID2. Both routines rely on
' lID1 and lID2 being set first; the team routine also needs lTournamentID and the two lineup IDs.
Imports MyGeneration.dOOdads

Partial Public Class frmLiveDouble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one grid row per scored V_MatchesXD match between lID1 and lID2. The winning pair
    ''' goes in columns 4 to 7, and the score in column 3 is read from that winner's side.
    ''' </summary>
    Private Sub LoadHeadtoHeadXD()
        Dim intRow As Integer
        Dim objH2HSingle As New V_MatchesXD
        Dim strTournamentName As String
        With objH2HSingle
            .ConnectionString = modGlobalConstants.dbConn

            ' The filter matches the pair in either order: (ID1 = lID1 AND ID2 = lID2) OR (ID1 =
            ' lID2 AND ID2 = lID1). The tear-off parameters give a second copy of the ID columns
            ' for the swapped group.
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal

            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(MyGeneration.dOOdads.WhereParameter.Conj.Or)
            .Query.OpenParenthesis()
            ' No conjunction is set between the two tear-off parameters, so they rely on the "AND"
            ' passed to Load to join them.
            With .Where.TearOff.ID1
                .Value = lID2
                .Operator = WhereParameter.Operand.Equal
            End With
            With .Where.TearOff.ID2
                .Value = lID1
                .Operator = WhereParameter.Operand.Equal
            End With
            .Query.CloseParenthesis()

            ' Ascending StartDate makes the running number in column 0 follow match order.
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)

            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                intRow = 0
                Do Until .EOF
                    ' Rows whose Score1 string is empty are skipped. intRow only advances for
                    ' written rows, so the numbering has no gaps.
                    If .s_Score1 <> "" Then

                        ' The first four characters of StartDate become a prefix, so a StartDate
                        ' of "2008-05-11" with TournamentName "Open" gives "2008 Open". A
                        ' StartDate shorter than four characters makes Substring throw.
                        strTournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        ' Rows(intRow) is taken to be the row just added, which holds only while
                        ' the grid started with no rows.
                        lst_MatchResults.Rows.Add()
                        lst_MatchResults.Rows(intRow).Height = 21
                        lst_MatchResults.Rows(intRow).Cells(0).Value = (intRow + 1)
                        lst_MatchResults.Rows(intRow).Cells(1).Value = strTournamentName
                        lst_MatchResults.Rows(intRow).Cells(2).Value = modLib.RoundName(.Round)

                        ' When side 1 won, its pair and flags are shown and the three game scores
                        ' are joined unchanged, separated by spaces.
                        If .WinID = .ID1 Then
                            lst_MatchResults.Rows(intRow).Cells(4).Value = GetSamllFlagIcon(.CountryName1a)
                            lst_MatchResults.Rows(intRow).Cells(5).Value = .PlayerName1a
                            lst_MatchResults.Rows(intRow).Cells(6).Value = GetSamllFlagIcon(.CountryName1b)
                            lst_MatchResults.Rows(intRow).Cells(7).Value = .PlayerName1b
                            lst_MatchResults.Rows(intRow).Cells(3).Value = .Score1 & " " & .Score2 & " " & .Score3

                        Else
                            ' Side 2 won, so its pair is shown and each game score passes through
                            ' modLib.ReverseScore before joining.
                            lst_MatchResults.Rows(intRow).Cells(4).Value = GetSamllFlagIcon(.CountryName2a)
                            lst_MatchResults.Rows(intRow).Cells(5).Value = .PlayerName2a
                            lst_MatchResults.Rows(intRow).Cells(6).Value = GetSamllFlagIcon(.CountryName2b)
                            lst_MatchResults.Rows(intRow).Cells(7).Value = .PlayerName2b
                            lst_MatchResults.Rows(intRow).Cells(3).Value = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)

                        End If
                        intRow = intRow + 1
                        ' Clears the selection on the first row each pass, so the grid opens with
                        ' no highlighted row.
                        lst_MatchResults.Rows.Item(0).Selected = False
                    End If
                    .MoveNext()
                Loop
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds a combined head-to-head list for the lID1/lID2 pair from individual doubles matches
    ''' and Thomas Cup ties, sorts it by StartDate and writes it to the grid. Unlike the XD routine,
    ''' every score is oriented to lID1's side.
    ''' </summary>
    Private Sub LoadTeamHeadtoHeadMD()
        Dim sorted_items() As String
        Dim H2Hs() As H2H
        Dim num_htohs As Integer
        Dim objH2HDouble As New V_MatchesMD
        Dim objTeamDT As New V_TeamH2H
        Dim objTeamMD As New V_TeamH2H
        Dim intRow As Integer

        ' Starting at -1 makes ReDim Preserve create empty arrays, so H2Hs.Length is 0 when no
        ' source yields a row. The sort and the final loop then do nothing.
        num_htohs = -1
        ReDim Preserve H2Hs(num_htohs)
        ReDim Preserve sorted_items(num_htohs)
        With objH2HDouble
            .ConnectionString = modGlobalConstants.dbConn
            ' This uses the same either-order filter as the XD query, here against V_MatchesMD.
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal

            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(MyGeneration.dOOdads.WhereParameter.Conj.Or)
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
                Do Until .EOF
                    If .s_Score1 <> "" Then
                        ' Both arrays grow together, so each index pairs a StartDate sort key with
                        ' its H2H entry. Array.Sort depends on that pairing.
                        num_htohs = num_htohs + 1
                        ReDim Preserve H2Hs(num_htohs)
                        ReDim Preserve sorted_items(num_htohs)
                        sorted_items(num_htohs) = .StartDate
                        H2Hs(num_htohs).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        H2Hs(num_htohs).RoundName = modLib.RoundName(.Round)

                        ' The pair shown is always the winner, while the score orientation depends
                        ' on which side lID1 played. For example, if WinID = ID1 but ID1 is lID2,
                        ' the side-1 pair is listed and the score is reversed.
                        If .WinID = .ID1 Then
                            H2Hs(num_htohs).CountryName = .CountryName1a
                            H2Hs(num_htohs).PlayerName1 = .PlayerName1a
                            H2Hs(num_htohs).PlayerName2 = .PlayerName1b
                            If .ID1 = lID1 Then
                                H2Hs(num_htohs).Score = .Score1 & " " & .Score2 & " " & .Score3
                            Else
                                H2Hs(num_htohs).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            End If

                        Else
                            H2Hs(num_htohs).CountryName = .CountryName2a
                            H2Hs(num_htohs).PlayerName1 = .PlayerName2a
                            H2Hs(num_htohs).PlayerName2 = .PlayerName2b
                            If .ID2 = lID1 Then
                                H2Hs(num_htohs).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            Else
                                H2Hs(num_htohs).Score = .Score1 & " " & .Score2 & " " & .Score3
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With

        'Team
        With objTeamDT
            ' Earlier Thomas Cup ties between the same two entries, found by player IDs in
            ' V_TeamH2H.
            .ConnectionString = modGlobalConstants.dbConn
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal

            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            ' The tournament filter sits only in the first group, so the swapped group returns
            ' ties from any tournament. The check inside the loop reapplies it to both groups.
            .Where.TournamentName.Conjuction = WhereParameter.Conj.And
            .Where.TournamentName.Value = "Thomas Cup"
            .Where.TournamentName.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(MyGeneration.dOOdads.WhereParameter.Conj.Or)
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
                Do Until .EOF
                    ' Only double rubbers from Thomas Cup editions other than lTournamentID are
                    ' kept here. The current edition comes from the lineup query below, so no tie
                    ' is added twice.
                    If .TournamentName = "Thomas Cup" AndAlso .Events1 = "Double" AndAlso .TournamentID <> lTournamentID Then
                        If .s_Score1 <> "" Then
                            num_htohs = num_htohs + 1
                            ReDim Preserve H2Hs(num_htohs)
                            ReDim Preserve sorted_items(num_htohs)
                            sorted_items(num_htohs) = .StartDate
                            H2Hs(num_htohs).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                            ' Team views supply the round through Stage rather than Round.
                            H2Hs(num_htohs).RoundName = modLib.RoundName(.Stage)

                            ' The four branches cover each combination of winning lineup and the
                            ' side lID1 played on. If none matches, the entry keeps only its date,
                            ' tournament and round, and the other fields stay empty.
                            If (.WinnerID = .LineUpID1) AndAlso (.ID1 = lID1) Then
                                H2Hs(num_htohs).CountryName = .CountryName1
                                H2Hs(num_htohs).PlayerName1 = .PlayerName11
                                H2Hs(num_htohs).PlayerName2 = .PlayerName12
                                H2Hs(num_htohs).Score = .Score1 & " " & .Score2 & " " & .Score3

                            ElseIf (.WinnerID = .LineUpID2) AndAlso (.ID2 = lID1) Then
                                H2Hs(num_htohs).CountryName = .CountryName2
                                H2Hs(num_htohs).PlayerName1 = .PlayerName21
                                H2Hs(num_htohs).PlayerName2 = .PlayerName22
                                H2Hs(num_htohs).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)

                            ElseIf (.WinnerID = .LineUpID1) AndAlso (.ID2 = lID1) Then
                                H2Hs(num_htohs).CountryName = .CountryName1
                                H2Hs(num_htohs).PlayerName1 = .PlayerName11
                                H2Hs(num_htohs).PlayerName2 = .PlayerName12
                                H2Hs(num_htohs).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)

                            ElseIf (.WinnerID = .LineUpID2) AndAlso (.ID1 = lID1) Then
                                H2Hs(num_htohs).CountryName = .CountryName2
                                H2Hs(num_htohs).PlayerName1 = .PlayerName21
                                H2Hs(num_htohs).PlayerName2 = .PlayerName22
                                H2Hs(num_htohs).Score = .Score1 & " " & .Score2 & " " & .Score3
                            End If
                            intRow = intRow + 1
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With


        With objTeamMD
            ' Ties in the current tournament are matched by LineUpID1 and LineUpID2, which are
            ' form members, in either order. The same Thomas Cup filter applies only to the first
            ' group.
            .ConnectionString = modGlobalConstants.dbConn
            .Query.OpenParenthesis()
            .Where.LineUpID1.Value = LineUpID1
            .Where.LineUpID1.Operator = WhereParameter.Operand.Equal

            .Where.LineUpID2.Conjuction = WhereParameter.Conj.And
            .Where.LineUpID2.Value = LineUpID2
            .Where.LineUpID2.Operator = WhereParameter.Operand.Equal
            .Where.TournamentName.Conjuction = WhereParameter.Conj.And
            .Where.TournamentName.Value = "Thomas Cup"
            .Where.TournamentName.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(MyGeneration.dOOdads.WhereParameter.Conj.Or)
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
                Do Until .EOF
                    ' Unlike the previous loop, this one keeps only rows whose TournamentID equals
                    ' lTournamentID.
                    If .TournamentName = "Thomas Cup" AndAlso .Events1 = "Double" AndAlso .TournamentID = lTournamentID Then
                        If .s_Score1 <> "" Then
                            num_htohs = num_htohs + 1
                            ReDim Preserve H2Hs(num_htohs)
                            ReDim Preserve sorted_items(num_htohs)
                            sorted_items(num_htohs) = .StartDate
                            H2Hs(num_htohs).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                            H2Hs(num_htohs).RoundName = modLib.RoundName(.Stage)

                            ' The score is shown from lID1's side: stored order is kept when lID1
                            ' is ID1 and reversed when lID1 is ID2.
                            If .WinnerID = .LineUpID1 Then
                                H2Hs(num_htohs).CountryName = .CountryName1
                                H2Hs(num_htohs).PlayerName1 = .PlayerName11
                                H2Hs(num_htohs).PlayerName2 = .PlayerName12
                                If .ID2 = lID1 Then
                                    H2Hs(num_htohs).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                Else
                                    H2Hs(num_htohs).Score = .Score1 & " " & .Score2 & " " & .Score3
                                End If

                            Else
                                H2Hs(num_htohs).CountryName = .CountryName2
                                H2Hs(num_htohs).PlayerName1 = .PlayerName21
                                H2Hs(num_htohs).PlayerName2 = .PlayerName22
                                If .ID1 = lID1 Then
                                    H2Hs(num_htohs).Score = .Score1 & " " & .Score2 & " " & .Score3
                                Else
                                    H2Hs(num_htohs).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                End If
                            End If
                            intRow = intRow + 1
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With

        'sort h2hs
        System.Array.Sort(sorted_items, H2Hs)
        ' Array.Sort has reordered H2Hs by the StartDate strings in sorted_items. Dates therefore
        ' sort as text, and entries with equal keys may end up in any order.
        For intRow = 0 To H2Hs.Length - 1
            lst_MatchResults.Rows.Add()
            lst_MatchResults.Rows(intRow).Height = 21
            lst_MatchResults.Rows(intRow).Cells(0).Value = (intRow + 1)
            lst_MatchResults.Rows(intRow).Cells(1).Value = H2Hs(intRow).TournamentName
            lst_MatchResults.Rows(intRow).Cells(2).Value = H2Hs(intRow).RoundName
            ' Both flag columns use the same CountryName, because an H2H entry holds one country
            ' for the whole pair.
            lst_MatchResults.Rows(intRow).Cells(4).Value = GetSamllFlagIcon(H2Hs(intRow).CountryName)
            lst_MatchResults.Rows(intRow).Cells(5).Value = H2Hs(intRow).PlayerName1
            lst_MatchResults.Rows(intRow).Cells(6).Value = GetSamllFlagIcon(H2Hs(intRow).CountryName)
            lst_MatchResults.Rows(intRow).Cells(7).Value = H2Hs(intRow).PlayerName2
            ' Rows are numbered from zero here too, so Rows(intRow) matches the added row only on
            ' an empty grid.
            lst_MatchResults.Rows(intRow).Cells(3).Value = H2Hs(intRow).Score
        Next
    End Sub


End Class
