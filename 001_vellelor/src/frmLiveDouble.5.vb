' Builds the Uber Cup doubles head-to-head list for the two current sides and tallies win types
' and errors on the scoreboard labels. LoadTeamHeadtoHeadWD runs three queries that all append to
' the same Head2Head and D arrays through one shared index. It then sorts the entries by start
' date and writes them into lst_MatchResults. GetWinType turns a shot code and a skill value into
' a WinInfo, partly at random. UpdateScoreBoardWin1 and UpdateScoreBoardWin2 add that WinInfo to
' the counters of side 1 or side 2.
Partial Public Class frmLiveDouble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collects past meetings from V_MatchesWD, from Uber Cup doubles in other tournaments
    ''' (V_TeamH2H by ID), and from Uber Cup doubles in the current tournament (V_TeamH2H by
    ''' line-up). Each entry shows the winning pair, and its score is read from lID1's side.
    ''' </summary>
    Private Sub LoadTeamHeadtoHeadWD()
        Dim i As Integer
        Dim j As Integer
        Dim D() As String
        Dim Head2Head() As H2H
        Dim VM As New V_MatchesWD
        Dim V1 As New V_TeamH2H
        Dim V2 As New V_TeamH2H

        ' With an upper bound of -1, ReDim gives zero-length arrays. i is always the last filled
        ' index, and it carries on across all three queries so that their rows append one after
        ' another.
        i = -1
        ReDim Preserve Head2Head(i)
        ReDim Preserve D(i)

        ' The filter is (ID1 = lID1 AND ID2 = lID2) OR (ID1 = lID2 AND ID2 = lID1), so a meeting
        ' is found whichever side each entrant was stored on.
        With VM
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Where.ID2.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.CloseParenthesis()

            .Query.AddConjunction(MyGeneration.dOOdads.WhereParameter.Conj.Or)
            .Query.OpenParenthesis()
            With .Where.TearOff.ID1
                .Value = lID2
                .Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            End With
            With .Where.TearOff.ID2
                .Value = lID1
                .Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            End With

            .Query.CloseParenthesis()

            .Query.AddOrderBy("StartDate", MyGeneration.dOOdads.WhereParameter.Dir.ASC)

            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    ' Rows with an empty first-game score are skipped, so unplayed fixtures never
                    ' become entries.
                    If .s_Score1 <> "" Then
                        i = i + 1
                        ReDim Preserve Head2Head(i)
                        ReDim Preserve D(i)
                        ' D is kept parallel to Head2Head, with the same index, and holds the
                        ' StartDate text that serves as the sort key later.
                        D(i) = .StartDate
                        Head2Head(i).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        Head2Head(i).RoundName = RoundName(.Round)
                        ' The winning side's country and players are shown. The stored score is
                        ' kept when lID1 was on side 1 and passed through ReverseScore otherwise.
                        ' For example, if side 2 won and ID2 = lID1, the score is reversed.
                        If .WinID = .ID1 Then
                            Head2Head(i).CountryName = .CountryName1a
                            Head2Head(i).PlayerName1 = .PlayerName1a
                            Head2Head(i).PlayerName2 = .PlayerName1b
                            If .ID1 = lID1 Then
                                Head2Head(i).Score = .Score1 & " " & .Score2 & " " & .Score3
                            Else
                                Head2Head(i).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                            End If
                        Else
                            Head2Head(i).CountryName = .CountryName2a
                            Head2Head(i).PlayerName1 = .PlayerName2a
                            Head2Head(i).PlayerName2 = .PlayerName2b
                            If .ID2 = lID1 Then
                                Head2Head(i).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                            Else
                                Head2Head(i).Score = .Score1 & " " & .Score2 & " " & .Score3
                            End If

                        End If
                    End If
                    .MoveNext()
                Loop

            End If
        End With

        ' The first bracket here also requires TournamentName = "Uber Cup", but the tear-off
        ' bracket only matches the swapped IDs. For that reason the loop below checks the
        ' tournament name again.
        With V1
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Where.ID2.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Where.TournamentName.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.TournamentName.Value = "Uber Cup"
            .Where.TournamentName.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.CloseParenthesis()

            .Query.AddConjunction(MyGeneration.dOOdads.WhereParameter.Conj.Or)
            .Query.OpenParenthesis()
            With .Where.TearOff.ID1
                .Value = lID2
                .Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            End With
            With .Where.TearOff.ID2
                .Value = lID1
                .Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            End With

            .Query.CloseParenthesis()

            .Query.AddOrderBy("StartDate", MyGeneration.dOOdads.WhereParameter.Dir.ASC)

            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    ' Only scored Uber Cup doubles rows from tournaments other than lTournamentID
                    ' are taken here. Matches in the current tournament come from the line-up
                    ' query below, so the two sets never overlap.
                    If .TournamentName = "Uber Cup" AndAlso .Events1 = "Double" AndAlso .TournamentID <> lTournamentID AndAlso .s_Score1 <> "" Then

                        i = i + 1
                        ReDim Preserve Head2Head(i)
                        ReDim Preserve D(i)

                        D(i) = .StartDate
                        Head2Head(i).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        Head2Head(i).RoundName = RoundName(.Stage)
                        ' The four branches pair the winning line-up with the side lID1 is on. The
                        ' score is reversed exactly when lID1 is on side 2. If WinnerID matches
                        ' neither line-up, the entry keeps only its tournament and round text.
                        If .WinnerID = .LineUpID1 AndAlso .ID1 = lID1 Then
                            Head2Head(i).CountryName = .CountryName1
                            Head2Head(i).PlayerName1 = .PlayerName11
                            Head2Head(i).PlayerName2 = .PlayerName12
                            Head2Head(i).Score = .Score1 & " " & .Score2 & " " & .Score3
                        ElseIf .WinnerID = .LineUpID2 AndAlso .ID2 = lID1 Then
                            Head2Head(i).CountryName = .CountryName2
                            Head2Head(i).PlayerName1 = .PlayerName21
                            Head2Head(i).PlayerName2 = .PlayerName22
                            Head2Head(i).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)

                        ElseIf .WinnerID = .LineUpID1 AndAlso .ID2 = lID1 Then
                            Head2Head(i).CountryName = .CountryName1
                            Head2Head(i).PlayerName1 = .PlayerName11
                            Head2Head(i).PlayerName2 = .PlayerName12
                            Head2Head(i).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)

                        ElseIf .WinnerID = .LineUpID2 AndAlso .ID1 = lID1 Then
                            Head2Head(i).CountryName = .CountryName2
                            Head2Head(i).PlayerName1 = .PlayerName21
                            Head2Head(i).PlayerName2 = .PlayerName22
                            Head2Head(i).Score = .Score1 & " " & .Score2 & " " & .Score3

                        End If

                        j += 1
                    End If
                    .MoveNext()
                Loop

            End If
        End With

        ' Same two-bracket pattern, but keyed on the form's LineUpID1 and LineUpID2 in either
        ' order. The loop then keeps only matches in the current tournament.
        With V2
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            .Where.LineUpID1.Value = LineUpID1
            .Where.LineUpID1.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Where.LineUpID2.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.LineUpID2.Value = LineUpID2
            .Where.LineUpID2.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Where.TournamentName.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.TournamentName.Value = "Uber Cup"
            .Where.TournamentName.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.CloseParenthesis()

            .Query.AddConjunction(MyGeneration.dOOdads.WhereParameter.Conj.Or)
            .Query.OpenParenthesis()
            With .Where.TearOff.LineUpID1
                .Value = LineUpID2
                .Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            End With
            With .Where.TearOff.LineUpID2
                .Value = LineUpID1
                .Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            End With

            .Query.CloseParenthesis()

            .Query.AddOrderBy("StartDate", MyGeneration.dOOdads.WhereParameter.Dir.ASC)

            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    If .TournamentName = "Uber Cup" AndAlso .Events1 = "Double" AndAlso .TournamentID = lTournamentID AndAlso .s_Score1 <> "" Then
                        i = i + 1
                        ReDim Preserve Head2Head(i)
                        ReDim Preserve D(i)

                        D(i) = .StartDate
                        Head2Head(i).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        Head2Head(i).RoundName = RoundName(.Stage)
                        ' The score is shown from lID1's side, as in the rows above.
                        If .WinnerID = .LineUpID1 Then
                            Head2Head(i).CountryName = .CountryName1
                            Head2Head(i).PlayerName1 = .PlayerName11
                            Head2Head(i).PlayerName2 = .PlayerName12

                        Else
                            Head2Head(i).CountryName = .CountryName2
                            Head2Head(i).PlayerName1 = .PlayerName21
                            Head2Head(i).PlayerName2 = .PlayerName22

                        End If
                        If .ID1 = lID1 Then
                            Head2Head(i).Score = .Score1 & " " & .Score2 & " " & .Score3
                        Else
                            Head2Head(i).Score = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)
                        End If

                        j += 1
                    End If

                    .MoveNext()
                Loop

            End If
        End With


        ' Array.Sort(keys, items) reorders Head2Head along with D, so entries from all three
        ' queries interleave by StartDate. This is a string comparison, and equal dates may come
        ' out in any order.
        Array.Sort(D, Head2Head)

        ' j is reused here as the row index. When no entries were found, Length is 0 and the loop
        ' adds no rows.
        For j = 0 To Head2Head.Length - 1

            With Me.lst_MatchResults
                ' Rows(j) refers to the row just added only when the grid has no rows on entry.
                .Rows.Add()

                .Rows(j).Height = 21

                .Rows(j).Cells(0).Value() = j + 1
                .Rows(j).Cells(1).Value() = Head2Head(j).TournamentName
                .Rows(j).Cells(2).Value() = Head2Head(j).RoundName
                ' Cells 4 and 6 show the same flag, because both players in a pair share the one
                ' CountryName.
                .Rows(j).Cells(4).Value() = GetSamllFlagIcon(Head2Head(j).CountryName)
                .Rows(j).Cells(5).Value() = Head2Head(j).PlayerName1
                .Rows(j).Cells(6).Value() = GetSamllFlagIcon(Head2Head(j).CountryName)
                .Rows(j).Cells(7).Value() = Head2Head(j).PlayerName2
                .Rows(j).Cells(3).Value() = Head2Head(j).Score
            End With

        Next

    End Sub
    ''' <summary>
    ''' Adds one to side 1's counter for the given WinType. A WinType other than the four listed
    ''' changes nothing. The label text must parse as a number for CDbl.
    ''' </summary>
    Private Sub UpdateScoreBoardWin1(ByVal Win As WinInfo)
        Select Case Win.WinType
            Case "Smash"
                lbl_SmashWin1.Text = CDbl(lbl_SmashWin1.Text) + 1
            Case "Net"
                lbl_NetWin1.Text = CDbl(lbl_NetWin1.Text) + 1
            Case "Clear"
                lbl_ClearWin1.Text = CDbl(lbl_ClearWin1.Text) + 1

            Case "Other"
                lbl_OtherWin1.Text = CDbl(lbl_OtherWin1.Text) + 1
        End Select

        ' An error credited with this point is counted against side 2. ErrorType 1 goes to
        ' unforced errors and 2 to service errors, while 0 or any other value adds nothing.
        Select Case Win.ErrorType
            Case 1
                lbl_UnforcedError2.Text = CDbl(lbl_UnforcedError2.Text) + 1
            Case 2
                lbl_ServiceError2.Text = CDbl(lbl_ServiceError2.Text) + 1

        End Select

    End Sub
    ''' <summary>
    ''' Mirror of UpdateScoreBoardWin1: side 2's win counters go up, and errors are charged to side
    ''' 1's labels.
    ''' </summary>
    Private Sub UpdateScoreBoardWin2(ByVal Win As WinInfo)
        Select Case Win.WinType
            Case "Smash"
                lbl_SmashWin2.Text = CDbl(lbl_SmashWin2.Text) + 1
            Case "Net"
                lbl_NetWin2.Text = CDbl(lbl_NetWin2.Text) + 1
            Case "Clear"
                lbl_ClearWin2.Text = CDbl(lbl_ClearWin2.Text) + 1

            Case "Other"
                lbl_OtherWin2.Text = CDbl(lbl_OtherWin2.Text) + 1
        End Select

        Select Case Win.ErrorType
            Case 1
                lbl_UnforcedError1.Text = CDbl(lbl_UnforcedError1.Text) + 1
            Case 2
                lbl_serviceError1.Text = CDbl(lbl_serviceError1.Text) + 1

        End Select

    End Sub

    ''' <summary>
    ''' Maps a shot code (Type) to a win category and an error flag. Every branch sets both WinType
    ''' and ErrorType, so the caller always gets both fields filled.
    ''' </summary>
    Private Function GetWinType(ByVal Skill As Integer, ByVal Type As Integer) As WinInfo
        Dim Win As WinInfo
        Dim R As Integer
        Select Case Type
            Case 1 'Smash
                ' ran.Next(1, 11) returns 1 to 10. Values 1–3 and 8–10 give "Smash", so the chance
                ' is 6 in 10; 4–7 give "Other".
                R = ran.Next(1, 11)
                If R > 7 OrElse R < 4 Then Win.WinType = "Smash" Else Win.WinType = "Other"
                Win.ErrorType = 0
            Case 2 'Netkill
                ' Skill is compared only against 5, so any value of 6 or more selects the stronger
                ' outcome.
                If Skill > 5 Then
                    Win.WinType = "Smash"
                Else
                    Win.WinType = "Clear"
                End If
                Win.ErrorType = 0
            Case 3 'Netplay
                ' Values 6 to 10 give "Net", a 5 in 10 chance.
                R = ran.Next(1, 11)
                If R > 5 Then Win.WinType = "Net" Else Win.WinType = "Other"
                Win.ErrorType = 0
            Case 4 'Drop Kill
                Win.WinType = "Net"
                Win.ErrorType = 0
            Case 5 'Lob
                If Skill > 5 Then
                    Win.WinType = "Clear"
                Else
                    Win.WinType = "Other"
                End If
                Win.ErrorType = 0
            Case 6 'Rogga
                If Skill > 5 Then
                    Win.WinType = "Smash"
                Else
                    Win.WinType = "Other"
                End If
                Win.ErrorType = 0
            Case 7 'Service
                ' Two separate draws are made here. The first gives "Net" for 1, 2, 8, 9 or 10 (5
                ' in 10). The second sets ErrorType 2, a service error, for 1, 9 or 10 (3 in 10).
                R = ran.Next(1, 11)
                If R > 7 OrElse R < 3 Then Win.WinType = "Net" Else Win.WinType = "Other"
                R = ran.Next(1, 11)
                If R > 8 OrElse R < 2 Then Win.ErrorType = 2 Else Win.ErrorType = 0

            ' Codes 8 and 9 give the same result: no counted win type, and ErrorType 1, which the
            ' update methods count as an unforced error.
            Case 8 'Forced
                Win.WinType = "Other"
                Win.ErrorType = 1

            Case 9 'Unforced
                Win.WinType = "Other"
                Win.ErrorType = 1

            Case 10 'Clear
                ' Values 1, 2 and 8 to 10 give "Clear", a 5 in 10 chance.
                R = ran.Next(1, 11)
                If R > 7 OrElse R < 3 Then Win.WinType = "Clear" Else Win.WinType = "Other"
                Win.ErrorType = 0

            ' Unknown codes, including 0 and negative values, give "Other" with no error, so the
            ' scoreboard only moves its "Other" counter.
            Case Else
                Win.WinType = "Other"
                Win.ErrorType = 0
        End Select

        Return Win

    End Function

End Class
