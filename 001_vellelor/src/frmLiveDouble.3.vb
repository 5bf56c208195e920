' Shows a live doubles match and starts it. The loaders query a match view by tournament and match
' ID, fill the photo, flag, name and ranking controls for both pairs, and store the pair IDs in
' lID1 and lID2. The head-to-head loaders read those IDs, so a details loader has to run first.
' The team loader also sets UserControlNo, PickID and PickName, and the Start handler reads
' UserControlNo to choose which match routine to run.
Imports System.Windows.Forms
Imports System.Drawing
Imports MyGeneration.dOOdads

Partial Public Class frmLiveDouble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets LiveStatus and disables Close and Start so the match cannot be closed or started again
    ''' while it runs. When a team game has a user-controlled side (UserControlNo &gt; 0), a 0-0
    ''' score (sc1 and sc2 both zero) runs the first-half routine and any other score runs the
    ''' second-half routine. Otherwise the plain PlayingMatch routine runs.
    ''' </summary>
    Private Sub but_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Start.Click
        LiveStatus = True

        but_Close.Enabled = False
        but_Start.Enabled = False

        If UserControlNo > 0 Then
            If sc1 = 0 And sc2 = 0 Then
                PlayingMatchFirstHalf()
            Else
                PlayingMatchSecondHalf()
            End If
        Else
            PlayingMatch()
        End If

    End Sub
    Private Sub LoadPlayerDetailsMD()

        ' Filters on TournamentID AND MatchID. Only the first loaded row is read; if no row
        ' matches, the controls and lID1, lID2 and lGameNo keep their previous values.
        Dim matches As New V_MatchesMD
        With matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                Pic_Player1a.Image = GetPlayerPhoto(.PlayerName1a)
                Pic_Country1a.Image = GetBigFlagIcon(Trim(.CountryName1a))
                lbl_PlayerName1a.Text = .PlayerName1a
                lbl_Country1a.Text = .CountryName1a

                Pic_Player1b.Image = GetPlayerPhoto(.PlayerName1b)
                Pic_Country1b.Image = GetBigFlagIcon(Trim(.CountryName1b))
                lbl_PlayerName1b.Text = .PlayerName1b
                lbl_Country1b.Text = .CountryName1b

                ' The ranking comes from GetMDRanking using the pair ID, not the player names.
                lbl_CurrentRanking1.Text = "Current Ranking : " & GetMDRanking(.ID1)


                Pic_Player2a.Image = GetPlayerPhoto(.PlayerName2a)
                Pic_Country2a.Image = GetBigFlagIcon(Trim(.CountryName2a))
                lbl_PlayerName2a.Text = .PlayerName2a
                lbl_Country2a.Text = .CountryName2a

                Pic_Player2b.Image = GetPlayerPhoto(.PlayerName2b)
                Pic_Country2b.Image = GetBigFlagIcon(Trim(.CountryName2b))
                lbl_PlayerName2b.Text = .PlayerName2b
                lbl_Country2b.Text = .CountryName2b

                lbl_CurrentRanking2.Text = "Current Ranking : " & GetMDRanking(.ID2)


                ' The head-to-head query filters on these pair IDs, and later code reads the game
                ' number.
                lID1 = .ID1
                lID2 = .ID2
                lGameNo = .GameNo
            End If
        End With
    End Sub
    ''' <summary>
    ''' Lists earlier men's doubles meetings of pairs lID1 and lID2 in either order, oldest first,
    ''' with one grid row for each match that has a first-set score.
    ''' </summary>
    Private Sub LoadHeadtoHeadMD()

        Dim k As Integer
        Dim matches As New V_MatchesMD
        Dim strDate As String

        With matches
            .ConnectionString = dbConn
            ' The two bracketed groups with OR give (ID1 = lID1 AND ID2 = lID2) OR (ID1 = lID2 AND
            ' ID2 = lID1), so a meeting is found whichever side each pair was recorded on.
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.Or)
            .Query.OpenParenthesis()
            ' TearOff creates a second parameter on the same column, so ID1 and ID2 can appear
            ' twice in the WHERE clause with different values.
            Dim reverseID1 As WhereParameter = .Where.TearOff.ID1
            reverseID1.Value = lID2
            reverseID1.Operator = WhereParameter.Operand.Equal
            Dim reverseID2 As WhereParameter = .Where.TearOff.ID2
            reverseID2.Value = lID1
            reverseID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            ' The "AND" argument is the default conjunction for parameters that set none, so the
            ' two reversed parameters are joined with AND.
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                k = 0
                While Not .EOF
                    ' Records with an empty first-set score are skipped and do not advance k. For
                    ' example, if the second record is unscored, the third record fills row index
                    ' 1 and is numbered 2.
                    If .s_Score1 <> "" Then
                        ' The first four characters of StartDate are joined to the tournament
                        ' name.
                        strDate = .StartDate.Substring(0, 4) & " " & .TournamentName
                        ' Rows.Item(k) is the row just added only when the grid is empty on entry,
                        ' since k starts at 0.
                        lst_MatchResults.Rows.Add()
                        lst_MatchResults.Rows.Item(k).Height = 21
                        lst_MatchResults.Rows.Item(k).Cells(0).Value = k + 1
                        lst_MatchResults.Rows.Item(k).Cells(1).Value = strDate
                        lst_MatchResults.Rows.Item(k).Cells(2).Value = RoundName(.Round)

                        ' The winner is judged against this record's own ID1, not lID1. This keeps
                        ' the shown pair correct for reversed records.
                        If .WinID = .ID1 Then
                            lst_MatchResults.Rows.Item(k).Cells(4).Value = GetSamllFlagIcon(.CountryName1a)
                            lst_MatchResults.Rows.Item(k).Cells(5).Value = .PlayerName1a
                            lst_MatchResults.Rows.Item(k).Cells(6).Value = GetSamllFlagIcon(.CountryName1b)
                            lst_MatchResults.Rows.Item(k).Cells(7).Value = .PlayerName1b
                            lst_MatchResults.Rows.Item(k).Cells(3).Value = .Score1 & " " & .Score2 & " " & .Score3

                        Else
                            ' Here the second pair won. Each set score goes through ReverseScore
                            ' so the score column matches the pair shown.
                            lst_MatchResults.Rows.Item(k).Cells(4).Value = GetSamllFlagIcon(.CountryName2a)
                            lst_MatchResults.Rows.Item(k).Cells(5).Value = .PlayerName2a
                            lst_MatchResults.Rows.Item(k).Cells(6).Value = GetSamllFlagIcon(.CountryName2b)
                            lst_MatchResults.Rows.Item(k).Cells(7).Value = .PlayerName2b
                            lst_MatchResults.Rows.Item(k).Cells(3).Value = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)

                        End If

                        k = k + 1
                        ' Clears the selection the grid gives its first row, so no row appears
                        ' highlighted.
                        lst_MatchResults.Rows.Item(0).Selected = False

                    End If

                    ' The loop stops when EOF is reached.
                    .MoveNext()
                End While

            End If
        End With
    End Sub
    ''' <summary>
    ''' Same as the men's doubles loader but reads the V_MatchesWD view and takes rankings from
    ''' GetWDRanking.
    ''' </summary>
    Private Sub LoadPlayerDetailsWD()

        Dim matches As New V_MatchesWD
        With matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                Pic_Player1a.Image = GetPlayerPhoto(.PlayerName1a)
                Pic_Country1a.Image = GetBigFlagIcon(Trim(.CountryName1a))
                lbl_PlayerName1a.Text = .PlayerName1a
                lbl_Country1a.Text = .CountryName1a

                Pic_Player1b.Image = GetPlayerPhoto(.PlayerName1b)
                Pic_Country1b.Image = GetBigFlagIcon(Trim(.CountryName1b))
                lbl_PlayerName1b.Text = .PlayerName1b
                lbl_Country1b.Text = .CountryName1b

                lbl_CurrentRanking1.Text = "Current Ranking : " & GetWDRanking(.ID1)

                Pic_Player2a.Image = GetPlayerPhoto(.PlayerName2a)
                Pic_Country2a.Image = GetBigFlagIcon(Trim(.CountryName2a))
                lbl_PlayerName2a.Text = .PlayerName2a
                lbl_Country2a.Text = .CountryName2a

                Pic_Player2b.Image = GetPlayerPhoto(.PlayerName2b)
                Pic_Country2b.Image = GetBigFlagIcon(Trim(.CountryName2b))
                lbl_PlayerName2b.Text = .PlayerName2b
                lbl_Country2b.Text = .CountryName2b

                lbl_CurrentRanking2.Text = "Current Ranking : " & GetWDRanking(.ID2)

                lID1 = .ID1
                lID2 = .ID2
                lGameNo = .GameNo

            End If

        End With
    End Sub
    ''' <summary>
    ''' Same head-to-head listing as the men's doubles version, run against the V_MatchesWD view
    ''' with the same two-order filter and k row indexing.
    ''' </summary>
    Private Sub LoadHeadtoHeadWD()

        Dim k As Integer
        Dim matches As New V_MatchesWD
        Dim strdate As String
        With matches
            .ConnectionString = dbConn
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID1
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.And
            .Where.ID2.Value = lID2
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.Or)
            .Query.OpenParenthesis()
            Dim reverseID1 As WhereParameter = .Where.TearOff.ID1
            reverseID1.Value = lID2
            reverseID1.Operator = WhereParameter.Operand.Equal
            Dim reverseID2 As WhereParameter = .Where.TearOff.ID2
            reverseID2.Value = lID1
            reverseID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                k = 0
                While Not .EOF
                    ' Unscored records are skipped without advancing k, so row numbers stay
                    ' consecutive.
                    If .s_Score1 <> "" Then
                        strdate = .StartDate.Substring(0, 4) & " " & .TournamentName
                        lst_MatchResults.Rows.Add()
                        lst_MatchResults.Rows.Item(k).Height = 21
                        lst_MatchResults.Rows.Item(k).Cells(0).Value = k + 1
                        lst_MatchResults.Rows.Item(k).Cells(1).Value = strdate
                        lst_MatchResults.Rows.Item(k).Cells(2).Value = RoundName(.Round)

                        ' The winner is compared with this record's ID1, so reversed records still
                        ' show the winning pair.
                        If .WinID = .ID1 Then
                            lst_MatchResults.Rows.Item(k).Cells(4).Value = GetSamllFlagIcon(.CountryName1a)
                            lst_MatchResults.Rows.Item(k).Cells(5).Value = .PlayerName1a
                            lst_MatchResults.Rows.Item(k).Cells(6).Value = GetSamllFlagIcon(.CountryName1b)
                            lst_MatchResults.Rows.Item(k).Cells(7).Value = .PlayerName1b
                            lst_MatchResults.Rows.Item(k).Cells(3).Value = .Score1 & " " & .Score2 & " " & .Score3

                        Else
                            lst_MatchResults.Rows.Item(k).Cells(4).Value = GetSamllFlagIcon(.CountryName2a)
                            lst_MatchResults.Rows.Item(k).Cells(5).Value = .PlayerName2a
                            lst_MatchResults.Rows.Item(k).Cells(6).Value = GetSamllFlagIcon(.CountryName2b)
                            lst_MatchResults.Rows.Item(k).Cells(7).Value = .PlayerName2b
                            lst_MatchResults.Rows.Item(k).Cells(3).Value = ReverseScore(.Score1) & " " & ReverseScore(.Score2) & " " & ReverseScore(.Score3)

                        End If

                        k = k + 1
                        ' Clears the default selection on the first row.
                        lst_MatchResults.Rows.Item(0).Selected = False

                    End If

                    .MoveNext()
                End While

            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the display from the V_MatchesXD view and GetXDRanking. It stores lID1, lID2 and
    ''' lGameNo only when a row is found.
    ''' </summary>
    Private Sub LoadPlayerDetailsXD()

        Dim matches As New V_MatchesXD
        With matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                Pic_Player1a.Image = GetPlayerPhoto(.PlayerName1a)
                Pic_Country1a.Image = GetBigFlagIcon(Trim(.CountryName1a))
                lbl_PlayerName1a.Text = .PlayerName1a
                lbl_Country1a.Text = .CountryName1a

                Pic_Player1b.Image = GetPlayerPhoto(.PlayerName1b)
                Pic_Country1b.Image = GetBigFlagIcon(Trim(.CountryName1b))
                lbl_PlayerName1b.Text = .PlayerName1b
                lbl_Country1b.Text = .CountryName1b

                lbl_CurrentRanking1.Text = "Current Ranking : " & GetXDRanking(.ID1)


                Pic_Player2a.Image = GetPlayerPhoto(.PlayerName2a)
                Pic_Country2a.Image = GetBigFlagIcon(Trim(.CountryName2a))
                lbl_PlayerName2a.Text = .PlayerName2a
                lbl_Country2a.Text = .CountryName2a

                Pic_Player2b.Image = GetPlayerPhoto(.PlayerName2b)
                Pic_Country2b.Image = GetBigFlagIcon(Trim(.CountryName2b))
                lbl_PlayerName2b.Text = .PlayerName2b
                lbl_Country2b.Text = .CountryName2b

                lbl_CurrentRanking2.Text = "Current Ranking : " & GetXDRanking(.ID2)

                lID1 = .ID1
                lID2 = .ID2
                lGameNo = .GameNo

            End If

        End With
    End Sub
    ''' <summary>
    ''' Loads one game of a team match, filtered by tournament, match and GameID. The ranking is
    ''' shown straight from the view's Ranking1 and Ranking2 columns.
    ''' </summary>
    Private Sub LoadTeamPlayerDetailsMD()

        Dim matches As New V_TeamMatches
        With matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = WhereParameter.Operand.Equal
            .Where.GameID.Conjuction = WhereParameter.Conj.And
            .Where.GameID.Value = lGameID
            .Where.GameID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                Pic_Player1a.Image = GetPlayerPhoto(.PlayerName11)
                ' Both players of a side share the side's single country column, so each pair uses
                ' one flag and one country name.
                Pic_Country1a.Image = GetBigFlagIcon(Trim(.CountryName1))
                lbl_PlayerName1a.Text = .PlayerName11
                lbl_Country1a.Text = .CountryName1

                Pic_Player1b.Image = GetPlayerPhoto(.PlayerName12)
                Pic_Country1b.Image = GetBigFlagIcon(Trim(.CountryName1))
                lbl_PlayerName1b.Text = .PlayerName12
                lbl_Country1b.Text = .CountryName1

                ' A stored ranking of 999999 is shown as a dash instead of the number.
                lbl_CurrentRanking1.Text = "Current Ranking : " & IIf(.Ranking1 = 999999, "-", .Ranking1.ToString)

                Pic_Player2a.Image = GetPlayerPhoto(.PlayerName21)
                Pic_Country2a.Image = GetBigFlagIcon(Trim(.CountryName2))
                lbl_PlayerName2a.Text = .PlayerName21
                lbl_Country2a.Text = .CountryName2

                Pic_Player2b.Image = GetPlayerPhoto(.PlayerName22)
                Pic_Country2b.Image = GetBigFlagIcon(Trim(.CountryName2))
                lbl_PlayerName2b.Text = .PlayerName22
                lbl_Country2b.Text = .CountryName2

                lbl_CurrentRanking2.Text = "Current Ranking : " & IIf(.Ranking2 = 999999, "-", .Ranking2.ToString)

                lID1 = .ID1
                lID2 = .ID2
                ' Line-up IDs are kept along with the pair IDs, since later code may need to know
                ' each side's team line-up.
                LineUpID1 = .LineUpID1
                LineUpID2 = .LineUpID2

                lGameNo = .GameNo

                'To run a user controll match 
                If .CountryID1 = ControlCountryID Then
                    UserControlNo = UserControlNo + 1
                    PickID = lID1
                    ' PickName is built from the label texts set above, so those labels must be
                    ' filled first.
                    PickName = lbl_PlayerName1a.Text & " (" & lbl_Country1a.Text & ") / " & lbl_PlayerName1b.Text & " (" & lbl_Country1b.Text & ")"
                ElseIf .CountryID2 = ControlCountryID Then
                    UserControlNo = UserControlNo + 1
                    PickID = lID2
                    PickName = lbl_PlayerName2a.Text & " (" & lbl_Country2a.Text & ") / " & lbl_PlayerName2b.Text & " (" & lbl_Country2b.Text & ")"
                Else
                    UserControlNo = 0
                End If

            End If
        End With
    End Sub
End Class
