' Fills a single-match form with both players' details and a head-to-head results grid, reading
' database views through dOOdads query objects. LoadPlayerDetailsWS reads one match by
' lTournamentID and lMatchID and stores the players' names, IDs and game number in form fields.
' The head-to-head loaders then query by lID1 and lID2, so those fields must already hold the
' current pair. Each loader matches the pair in either order, skips rows whose first score is
' blank and writes grid rows from index 0. The team variant merges ordinary matches with singles
' rubbers from Thomas Cup ties and sorts the merged list by start date before filling the grid.
Imports MyGeneration.dOOdads

Partial Public Class frmLiveSingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the current match from V_MatchesWS and copies both players into the two display
    ''' panels. It also stores the names, IDs and game number in form fields, and lID1 and lID2 are
    ''' what the head-to-head loaders below query by. If no row matches, nothing is changed and the
    ''' fields keep whatever values they held before.
    ''' </summary>
    Private Sub LoadPlayerDetailsWS()
        Dim oRecordList As New V_MatchesWS()
        With oRecordList
            ' The filter is TournamentID = lTournamentID AND MatchID = lMatchID. Only the first
            ' loaded row is read, through the object's current-row properties.
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then

                Pic_Player1.Image = modlib.GetPlayerPhoto(.Name1)
                ' Country1 is trimmed before the flag lookup, but lbl_Country1 shows the value
                ' untrimmed.
                Pic_Country1.Image = modlib.GetBigFlagIcon(Trim(.Country1))
                lbl_PlayerName1.Text = .Name1
                lbl_Country1.Text = .Country1
                lbl_CurrentRanking1.Text = "Current Ranking : " & modlib.GetWSRanking(.ID1)

                Pic_Player2.Image = modlib.GetPlayerPhoto(.Name2)
                Pic_Country2.Image = modlib.GetBigFlagIcon(Trim(.Country2))
                lbl_PlayerName2.Text = .Name2
                lbl_Country2.Text = .Country2
                lbl_CurrentRanking2.Text = "Current Ranking : " & modlib.GetWSRanking(.ID2)

                ' These form fields feed the head-to-head queries, so this block has to run before
                ' any of them.
                lPlayerName1 = .Name1
                lPlayerName2 = .Name2
                lID1 = .ID1
                lID2 = .ID2
                lGameNo = .GameNo
            End If
        End With
    End Sub
    ''' <summary>
    ''' Lists every earlier meeting of lID1 and lID2 from V_MatchesMS in lst_MatchResults, oldest
    ''' first. The winner's flag and name go in columns 4 and 5, and the score goes in column 3.
    ''' </summary>
    Private Sub LoadHeadtoHeadMS()
        Dim row As Integer, Datee As String

        Dim oRecordList As New V_MatchesMS()
        With oRecordList
            .ConnectionString = dbConn
            ' Builds (ID1 = lID1 AND ID2 = lID2) OR (ID1 = lID2 AND ID2 = lID1), which finds the
            ' pair whichever side each player was entered on. TearOff adds a second set of
            ' conditions on the same columns for the second group.
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()

            .Query.AddConjunction(WhereParameter.Conj.OR)

            .Query.OpenParenthesis()
            With .Where.TearOff
                .ID1.Value = lID2
                .ID1.Operator = WhereParameter.Operand.Equal
                .ID2.Value = lID1
                .ID2.Operator = WhereParameter.Operand.Equal
            End With
            .Query.CloseParenthesis()

            ' StartDate ascending makes the grid's numbering in column 0 follow date order.
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)

            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                ' row indexes the grid from 0 and only moves on when a row is added, so the grid
                ' is expected to be empty on entry. Any existing rows would be written over, and
                ' the rows added here would be left blank.
                row = 0
                Do Until .EOF

                    ' A blank Score1 means the row has no result, so it is skipped without taking
                    ' a grid row or a number.
                    If .s_Score1 = "" Then
                    Else
                        ' Column 1 is the first four characters of StartDate followed by the
                        ' tournament name. StartDate must be at least four characters long, or
                        ' Substring throws.
                        Datee = .StartDate.Substring(0, 4) & " " & .TournamentName
                        lst_MatchResults.Rows.Add()
                        lst_MatchResults.Rows(row).Height = 21
                        lst_MatchResults.Rows.Item(row).Cells(0).Value = row + 1
                        lst_MatchResults.Rows.Item(row).Cells(1).Value = Datee
                        lst_MatchResults.Rows(row).Cells(2).Value = RoundName(.Round)
                        ' When the winner is the second participant, player 2's flag and name are
                        ' shown, and each game score is passed through ReverseScore.
                        If .WinID = .ID1 Then
                            lst_MatchResults.Rows(row).Cells(4).Value = modlib.GetSamllFlagIcon(.Country1)
                            lst_MatchResults.Rows(row).Cells(5).Value = .Name1
                            lst_MatchResults.Rows.Item(row).Cells(3).Value = .Score1 & " " & .Score2 & " " & .Score3
                        Else
                            lst_MatchResults.Rows(row).Cells(4).Value = modlib.GetSamllFlagIcon(.Country2)
                            lst_MatchResults.Rows(row).Cells(5).Value = .Name2
                            lst_MatchResults.Rows.Item(row).Cells(3).Value = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)

                        End If
                        row = row + 1
                        ' Once at least one row has been added, the default selection on the first
                        ' grid row is cleared.
                        lst_MatchResults.Rows(0).Selected = False
                    End If

                    .MoveNext()
                Loop

            End If
        End With
    End Sub
    ''' <summary>
    ''' Does the same as LoadHeadtoHeadMS, but reads the V_MatchesWS view, so the same grid rules
    ''' apply: the grid must start empty, blank-score rows are skipped, and rows are numbered in
    ''' StartDate order.
    ''' </summary>
    Private Sub LoadHeadtoHeadWS()
        Dim row As Integer, Datee As String

        Dim oRecordList As New V_MatchesWS()
        With oRecordList
            .ConnectionString = dbConn
            ' Gives the same either-order condition as in the MS loader: (ID1 = lID1 AND ID2 =
            ' lID2) OR the swapped pair.
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()

            .Query.AddConjunction(WhereParameter.Conj.OR)

            .Query.OpenParenthesis()
            With .Where.TearOff
                .ID1.Value = lID2
                .ID1.Operator = WhereParameter.Operand.Equal
                .ID2.Value = lID1
                .ID2.Operator = WhereParameter.Operand.Equal
            End With
            .Query.CloseParenthesis()

            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)

            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                row = 0
                Do Until .EOF

                    ' Unscored rows are dropped here as well, so the numbering in column 0 has no
                    ' gaps.
                    If .s_Score1 = "" Then
                    Else
                        Datee = .StartDate.Substring(0, 4) & " " & .TournamentName
                        lst_MatchResults.Rows.Add()
                        lst_MatchResults.Rows(row).Height = 21
                        lst_MatchResults.Rows.Item(row).Cells(0).Value = row + 1
                        lst_MatchResults.Rows.Item(row).Cells(1).Value = Datee
                        lst_MatchResults.Rows(row).Cells(2).Value = RoundName(.Round)
                        ' When the winner is ID2, the second participant's flag and name are shown
                        ' and the scores go through ReverseScore.
                        If .WinID = .ID1 Then
                            lst_MatchResults.Rows(row).Cells(4).Value = modlib.GetSamllFlagIcon(.Country1)
                            lst_MatchResults.Rows(row).Cells(5).Value = .Name1
                            lst_MatchResults.Rows.Item(row).Cells(3).Value = .Score1 & " " & .Score2 & " " & .Score3
                        Else
                            lst_MatchResults.Rows(row).Cells(4).Value = modlib.GetSamllFlagIcon(.Country2)
                            lst_MatchResults.Rows(row).Cells(5).Value = .Name2
                            lst_MatchResults.Rows.Item(row).Cells(3).Value = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)

                        End If
                        row = row + 1
                        lst_MatchResults.Rows(0).Selected = False
                    End If

                    .MoveNext()
                Loop

            End If
        End With
    End Sub
    ''' <summary>
    ''' Collects three sources into one list of H2H entries and then fills the grid. The sources are
    ''' ordinary meetings of the pair, singles rubbers between them at Thomas Cup ties in other
    ''' tournaments, and singles rubbers between the two lineups at the current tournament. sXX
    ''' holds each entry's StartDate at the same index, so the two arrays can be sorted together.
    ''' </summary>
    Private Sub LoadTeamHeadtoHeadMS()
        Dim sXX() As String
        Dim H2HsMS() As H2H

        Dim oRecordListTN As Integer
        Dim oRecordListTNS As Integer

        Dim oRecordList As New V_MatchesMS()

        Dim oRecordListTN1 As New V_TeamH2H()

        Dim oRecordListTNSS As New V_TeamH2H()

        ' With an upper bound of -1, ReDim makes zero-length arrays. If no source returns a row,
        ' the final loop runs from 0 to -1 and adds nothing.
        oRecordListTNS = -1

        '''''''''''''Get Head2Head single
        ReDim Preserve H2HsMS(oRecordListTNS)
        ReDim Preserve sXX(oRecordListTNS)
        With oRecordList
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()

            .Query.AddConjunction(WhereParameter.Conj.OR)

            .Query.OpenParenthesis()
            With .Where.TearOff
                .ID1.Value = lID2
                .ID1.Operator = WhereParameter.Operand.Equal
                .ID2.Value = lID1
                .ID2.Operator = WhereParameter.Operand.Equal
            End With
            .Query.CloseParenthesis()

            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)

            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                Do Until .EOF

                    If .s_Score1 = "" Then
                    Else
                        ' Each accepted row grows both arrays by one so that sXX and H2HsMS stay
                        ' the same length and stay aligned by index.
                        oRecordListTNS = oRecordListTNS + 1
                        ReDim Preserve H2HsMS(oRecordListTNS)
                        ReDim Preserve sXX(oRecordListTNS)
                        sXX(oRecordListTNS) = .StartDate
                        ' Unlike LoadHeadtoHeadMS, the score here is oriented by lID1's side, not
                        ' by the winner. Rows with ID1 = lID1 keep the stored scores, and the
                        ' others go through ReverseScore.
                        H2HsMS(oRecordListTNS).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        H2HsMS(oRecordListTNS).RoundName = RoundName(.Round)
                        If .WinID = .ID1 Then
                            H2HsMS(oRecordListTNS).CountryName = .Country1
                            H2HsMS(oRecordListTNS).PlayerName = .Name1
                            If .ID1 = lID1 Then
                                H2HsMS(oRecordListTNS).Score = .Score1 & " " & .Score2 & " " & .Score3
                            Else
                                H2HsMS(oRecordListTNS).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                            End If
                        Else
                            H2HsMS(oRecordListTNS).CountryName = .Country2
                            H2HsMS(oRecordListTNS).PlayerName = .Name2
                            If .ID2 = lID1 Then
                                H2HsMS(oRecordListTNS).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                            Else
                                H2HsMS(oRecordListTNS).Score = .Score1 & " " & .Score2 & " " & .Score3
                            End If
                        End If

                    End If

                    .MoveNext()
                Loop

            End If
        End With
        ''''''''Get Team Head to Head  from WorldCups
        With oRecordListTN1

            ' Only the first group is limited to "Thomas Cup"; the swapped group is not. This is
            ' why the loop below checks TournamentName again for every row.
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal

            .Where.TournamentName.Conjuction = WhereParameter.Conj.And
            .Where.TournamentName.Value = "Thomas Cup"
            .Where.TournamentName.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()

            .Query.AddConjunction(WhereParameter.Conj.OR)

            .Query.OpenParenthesis()
            With .Where.TearOff
                .ID1.Value = lID2
                .ID1.Operator = WhereParameter.Operand.Equal
                .ID2.Value = lID1
                .ID2.Operator = WhereParameter.Operand.Equal
            End With
            .Query.CloseParenthesis()


            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)


            .Query.Load("AND")


            If .RowCount > 0 Then

                .Rewind()

                Do Until .EOF


                    ' Keeps only Thomas Cup singles rubbers that are outside the current
                    ' tournament. The current tournament's rubbers are read by the lineup query
                    ' further down.
                    If .TournamentName = "Thomas Cup" Then
                        If .Events1 = "Single" Then
                            If .TournamentID <> lTournamentID Then
                                If .s_Score1 = "" Then
                                Else
                                    oRecordListTNS = oRecordListTNS + 1
                                    ReDim Preserve H2HsMS(oRecordListTNS)
                                    ReDim Preserve sXX(oRecordListTNS)
                                    sXX(oRecordListTNS) = .StartDate
                                    H2HsMS(oRecordListTNS).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                    ' Team rows take their round label from Stage, while ordinary
                                    ' matches use Round.
                                    H2HsMS(oRecordListTNS).RoundName = RoundName(.Stage)
                                    ' The four branches combine which lineup won with which side
                                    ' lID1 is on. The score is reversed exactly when lID1 is ID2.
                                    ' For example, WinnerID = LineUpID1 with ID2 = lID1 takes the
                                    ' third branch: side 1's country and player, with reversed
                                    ' scores.
                                    If .WinnerID = .LineUpID1 AndAlso .ID1 = lID1 Then
                                        H2HsMS(oRecordListTNS).CountryName = .CountryName1
                                        H2HsMS(oRecordListTNS).PlayerName = .PlayerName11
                                        H2HsMS(oRecordListTNS).Score = .Score1 & " " & .Score2 & " " & .Score3
                                    ' If WinnerID matches neither lineup, no branch runs. The
                                    ' entry is still kept, with only the tournament and round
                                    ' filled in.
                                    ElseIf .WinnerID = .LineUpID2 AndAlso .ID2 = lID1 Then   ''ParticipantID2 is our Player1 and   LineUpID2 win TheID
                                        H2HsMS(oRecordListTNS).CountryName = .CountryName2
                                        H2HsMS(oRecordListTNS).PlayerName = .PlayerName21
                                        H2HsMS(oRecordListTNS).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                                    ElseIf .WinnerID = .LineUpID1 AndAlso .ID2 = lID1 Then  ''ParticipantID2 is our Player1 and   LineUpID1 win TheID
                                        H2HsMS(oRecordListTNS).CountryName = .CountryName1
                                        H2HsMS(oRecordListTNS).PlayerName = .PlayerName11
                                        H2HsMS(oRecordListTNS).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                                    ElseIf .WinnerID = .LineUpID2 AndAlso .ID1 = lID1 Then   ''ParticipantID1 is our Player1 and   LineUpID2 win TheID
                                        H2HsMS(oRecordListTNS).CountryName = .CountryName2
                                        H2HsMS(oRecordListTNS).PlayerName = .PlayerName21
                                        H2HsMS(oRecordListTNS).Score = .Score1 & " " & .Score2 & " " & .Score3
                                    End If
                                    ' Counts the team rows added so far.
                                    oRecordListTN = oRecordListTN + 1
                                End If
                            End If
                        End If
                    End If
                    .MoveNext()

                Loop

            End If

        End With

        ''' Team between ParticipantID1 and ParticipantID2

        With oRecordListTNSS
            ' This query matches on the form's LineUpID1 and LineUpID2 values in either order
            ' rather than on player IDs. Again, only the first group carries the Thomas Cup
            ' condition.
            .ConnectionString = dbConn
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

            .Query.AddConjunction(WhereParameter.Conj.OR)

            .Query.OpenParenthesis()
            With .Where.TearOff
                .LineUpID1.Value = LineUpID2
                .LineUpID1.Operator = WhereParameter.Operand.Equal
                .LineUpID2.Value = LineUpID1
                .LineUpID2.Operator = WhereParameter.Operand.Equal
            End With
            .Query.CloseParenthesis()


            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)


            .Query.Load("AND")


            If .RowCount > 0 Then

                .Rewind()

                Do Until .EOF


                    If .TournamentName = "Thomas Cup" Then
                        If .Events1 = "Single" Then
                            ' Here only the current tournament is kept. Together with the earlier
                            ' <> test, the same rubber cannot be added from both queries.
                            If .TournamentID = lTournamentID Then
                                If .s_Score1 = "" Then
                                Else

                                    oRecordListTNS = oRecordListTNS + 1
                                    ReDim Preserve H2HsMS(oRecordListTNS)
                                    ReDim Preserve sXX(oRecordListTNS)
                                    sXX(oRecordListTNS) = .StartDate
                                    H2HsMS(oRecordListTNS).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                    H2HsMS(oRecordListTNS).RoundName = RoundName(.Stage)
                                    ' The score is shown from lID1's side, as in the rows above.
                                    If .WinnerID = .LineUpID1 Then

                                        ' The winner is side 1 only when WinnerID equals
                                        ' LineUpID1; any other WinnerID, including one matching
                                        ' neither lineup, shows side 2.
                                        H2HsMS(oRecordListTNS).CountryName = .CountryName1
                                        H2HsMS(oRecordListTNS).PlayerName = .PlayerName11


                                    Else
                                        H2HsMS(oRecordListTNS).CountryName = .CountryName2
                                        H2HsMS(oRecordListTNS).PlayerName = .PlayerName21


                                    End If
                                    ' The orientation follows lID1 separately from the winner. The
                                    ' stored scores are used when lID1 is ID1, and reversed scores
                                    ' otherwise.
                                    If .ID1 = lID1 Then
                                        H2HsMS(oRecordListTNS).Score = .Score1 & " " & .Score2 & " " & .Score3
                                    Else
                                        H2HsMS(oRecordListTNS).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                                    End If
                                    ' Keeps the same count as in the previous team block.
                                    oRecordListTN = oRecordListTN + 1
                                End If
                            End If
                        End If
                    End If
                    .MoveNext()

                Loop

            End If

        End With

        ''' Sorting data by start date
        System.Array.Sort(sXX, H2HsMS)

        ' Each source was ordered only within itself, so the merged list is sorted here.
        ' Array.Sort reorders H2HsMS by the StartDate strings in sXX using the default string
        ' comparison. The order is chronological only if StartDate's format sorts that way, for
        ' example year first. An entry dated "2014…" from the team query would then come before
        ' one dated "2016…" from the first query. oRecordListTN is reused as the grid row index,
        ' so the grid must be empty here too.
        For oRecordListTN = 0 To H2HsMS.Length - 1
            lst_MatchResults.Rows.Add()
            lst_MatchResults.Rows(oRecordListTN).Height = 21
            lst_MatchResults.Rows.Item(oRecordListTN).Cells(0).Value = oRecordListTN + 1
            lst_MatchResults.Rows.Item(oRecordListTN).Cells(1).Value = H2HsMS(oRecordListTN).TournamentName
            lst_MatchResults.Rows(oRecordListTN).Cells(2).Value = H2HsMS(oRecordListTN).RoundName
            ' Column 4 is filled with the small flag image looked up from the stored country name,
            ' and columns 5 and 3 get the winner name and score prepared above.
            lst_MatchResults.Rows(oRecordListTN).Cells(4).Value = modlib.GetSamllFlagIcon(H2HsMS(oRecordListTN).CountryName)
            lst_MatchResults.Rows(oRecordListTN).Cells(5).Value = H2HsMS(oRecordListTN).PlayerName
            lst_MatchResults.Rows.Item(oRecordListTN).Cells(3).Value = H2HsMS(oRecordListTN).Score
        Next

    End Sub
End Class
