' Simulates and records individual matches within a team tie on the tournament form. GetGameFormat
' runs each side's singles and doubles picks through four clash checks and merges the two results
' into one format number. PlayingMatch loads both line-ups' attributes into the shared arrays a
' and b, then calls PlayingPoint, which awards each rally to the shared counters sc1 and sc2,
' until one side takes two games. PlayLiveSingle takes the result from a modal scoring dialog
' instead. Both paths update the grid and then call SaveMatchResult, which writes everything in
' one SQLite transaction and may advance the tournament once a side reaches three wins.
Imports vellelor.modGlobalConstants
Imports DevComponents.DotNetBar
Imports Finisar.SQLite
Imports MyGeneration.dOOdads
Imports System.Math

Partial Public Class frmTournamentTeam

    Inherits System.Windows.Forms.Form

        ' Team match

        Private Function GetGameFormat() As Integer
        ' Classifies each side's line-up by the first of GameFormat1 to GameFormat4 that reports
        ' no clash, or -1 when all four clash, then merges the two classifications into one format
        ' number.
        Dim iFormat1 As Integer
        Dim iFormat2 As Integer

        ' Checks run in order 1 to 4 and the first one that passes sets the value, so a line-up
        ' passing GameFormat1 gets 1 whatever the later checks would say.
        If GameFormat1(SingleAPick, DoubleAPick) = False Then
            If GameFormat2(SingleAPick, DoubleAPick) = False Then
                If GameFormat3(SingleAPick, DoubleAPick) = False Then
                    If GameFormat4(SingleAPick, DoubleAPick) = False Then
                        iFormat1 = -1
                    Else
                        iFormat1 = 4
                    End If
                Else
                    iFormat1 = 3
                End If
            Else
                iFormat1 = 2
            End If
        Else
            iFormat1 = 1
        End If

        ' Same classification, applied to side B's picks.
        If GameFormat1(SingleBPick, DoubleBPick) = False Then
            If GameFormat2(SingleBPick, DoubleBPick) = False Then
                If GameFormat3(SingleBPick, DoubleBPick) = False Then
                    If GameFormat4(SingleBPick, DoubleBPick) = False Then
                        iFormat2 = -1
                    Else
                        iFormat2 = 4
                    End If
                Else
                    iFormat2 = 3
                End If
            Else
                iFormat2 = 2
            End If
        Else
            iFormat2 = 1
        End If

        ' Merge rules: both unclassified gives 3, one unclassified gives the other's value, the
        ' pair 2 and 3 in either order gives 5, otherwise the larger value wins. Examples: A=1,
        ' B=4 gives 4; A=2, B=3 gives 5; A=-1, B=2 gives 2.
        If iFormat1 = -1 AndAlso iFormat2 = -1 Then
            GetGameFormat = 3
        ElseIf iFormat1 = -1 Then
            GetGameFormat = iFormat2
        ElseIf iFormat2 = -1 Then
            GetGameFormat = iFormat1
        Else

            Dim iFro21 As Integer = If(iFormat1 = 2 AndAlso iFormat2 = 3, 1, 0)
            Dim iFro32 As Integer = If(iFormat1 = 3 AndAlso iFormat2 = 2, 1, 0)

            ' Or is a bitwise Or on the two 0/1 flags here; a nonzero result converts to True, so
            ' either flag alone selects 5.
            If iFro21 Or iFro32 Then
                GetGameFormat = 5
            ElseIf iFormat1 > iFormat2 Then
                GetGameFormat = iFormat1
            ElseIf iFormat2 > iFormat1 Then
                GetGameFormat = iFormat2
            ElseIf iFormat2 = iFormat1 Then
                GetGameFormat = iFormat1
            Else
                GetGameFormat = 3
            End If

        End If
    End Function
    ''' <summary>
    ''' Returns True unless a singles player also plays in the doubles pair tested against his slot:
    ''' singles 0 against doubles 0, singles 1 against both doubles pairs, singles 2 against doubles
    ''' 1. The function value is set to True first so falling off the end returns it, and each clash
    ''' returns False at once. Only PlayerID1 of a singles entry is compared, against both IDs of a
    ''' doubles entry.
    ''' </summary>
    Private Function GameFormat1(ByVal MS() As TeamSD, ByVal MD() As TeamSD) As Boolean
        GameFormat1 = True
        If MS(0).PlayerID1 = MD(0).PlayerID1 OrElse MS(0).PlayerID1 = MD(0).PlayerID2 Then
            Return False
        End If
        If MS(1).PlayerID1 = MD(0).PlayerID1 OrElse MS(1).PlayerID1 = MD(0).PlayerID2 Then
            Return False
        End If
        If MS(1).PlayerID1 = MD(1).PlayerID1 OrElse MS(1).PlayerID1 = MD(1).PlayerID2 Then
            Return False
        End If
        If MS(2).PlayerID1 = MD(1).PlayerID1 OrElse MS(2).PlayerID1 = MD(1).PlayerID2 Then
            Return False
        End If
    End Function
    ''' <summary>
    ''' Looser test: only singles 1 against doubles 0 and singles 2 against doubles 1.
    ''' </summary>
    Private Function GameFormat2(ByVal MS() As TeamSD, ByVal MD() As TeamSD) As Boolean
        GameFormat2 = True
        If MS(1).PlayerID1 = MD(0).PlayerID1 OrElse MS(1).PlayerID1 = MD(0).PlayerID2 Then
            Return False
        End If
        If MS(2).PlayerID1 = MD(1).PlayerID1 OrElse MS(2).PlayerID1 = MD(1).PlayerID2 Then
            Return False
        End If
    End Function
    ''' <summary>
    ''' Tests only singles 2 against doubles 0.
    ''' </summary>
    Private Function GameFormat3(ByVal MS() As TeamSD, ByVal MD() As TeamSD) As Boolean
        GameFormat3 = True
        If MS(2).PlayerID1 = MD(0).PlayerID1 OrElse MS(2).PlayerID1 = MD(0).PlayerID2 Then
            Return False
        End If
    End Function
    ''' <summary>
    ''' Tests only singles 2 against doubles 1.
    ''' </summary>
    Private Function GameFormat4(ByVal MS() As TeamSD, ByVal MD() As TeamSD) As Boolean
        GameFormat4 = True
        If MS(2).PlayerID1 = MD(1).PlayerID1 OrElse MS(2).PlayerID1 = MD(1).PlayerID2 Then
            Return False
        End If
    End Function
    ''' <summary>
    ''' Simulates one best-of-three match between the line-ups whose IDs sit in the Tags of cells 3
    ''' and 7 of row MatchNo, shows it in the grid, bumps the tie score on the TeamIndex row and
    ''' saves it. Game scores are kept as strings for display and as integers for SaveMatchResult.
    ''' </summary>
    Private Sub PlayingMatch(ByVal GameID As Integer, ByVal MatchNo As Integer)
        ' Playing Match  1,2,3   
        Dim Lstatus As Boolean
        Dim st_ As String
        Dim scc1_, scc2_ As Integer
        Dim Ls_ As String
        Dim Nha2_, Kh2_ As Integer
        Dim Lt_ As String
        Dim Nha3_, Kh3_ As Integer
        Dim TeamScore1, TeamScore2 As Integer
        st_ = ""
        scc1_ = 0
        scc2_ = 0
        Ls_ = ""
        Nha2_ = 0
        Kh2_ = 0
        ' Third-game values stay empty and 0 when the match ends in two games, so the point totals
        ' SaveMatchResult adds up are unaffected.
        Lt_ = ""
        Nha3_ = 0
        Kh3_ = 0

        Dim myTeamLineUp As V_TeamLineUp
        myTeamLineUp = New V_TeamLineUp
        ' The same entity object is queried twice; the second set of Where values replaces the
        ' first before reloading, so each Load returns just the one line-up asked for.
        myTeamLineUp.ConnectionString = modGlobalConstants.dbConn

        myTeamLineUp.Where.TournamentID.Value = lTournamentID
        myTeamLineUp.Where.TournamentID.Operator = WhereParameter.Operand.Equal
        myTeamLineUp.Where.LineUpID.Conjuction = WhereParameter.Conj.AND_
        myTeamLineUp.Where.LineUpID.Value = lst_Match.Rows(MatchNo).Cells(3).Tag
        myTeamLineUp.Where.LineUpID.Operator = WhereParameter.Operand.Equal
        myTeamLineUp.Query.Load("AND")
        ' Skill attributes are divided by ten and rounded with CInt so they can be compared with
        ' PlayingPoint's draws of 1 to 10; Speed 74 becomes 7, 75 becomes 8, and 85 also becomes 8
        ' because CInt rounds halves to even. If no row is found, a keeps whatever an earlier
        ' match left in it. PlayingPoint reads only slots 1 to 7.
        If myTeamLineUp.RowCount > 0 Then
            a(1) = CInt(CDbl(myTeamLineUp.Speed) / 10)
            a(2) = CInt(CDbl(myTeamLineUp.Defensive) / 10)
            a(3) = CInt(CDbl(myTeamLineUp.Warmup) / 10)
            a(4) = CInt(CDbl(myTeamLineUp.NetShot) / 10)
            a(5) = CInt(CDbl(myTeamLineUp.Consistence) / 10)
            a(6) = CInt(CDbl(myTeamLineUp.Stamina) / 10)
            a(7) = CInt(CDbl(myTeamLineUp.Serve) / 10)
            a(8) = myTeamLineUp.Ranking
            a(9) = myTeamLineUp.ExistID
            a(10) = myTeamLineUp.PointWon
        End If

        myTeamLineUp.Where.TournamentID.Value = lTournamentID
        myTeamLineUp.Where.TournamentID.Operator = WhereParameter.Operand.Equal
        myTeamLineUp.Where.LineUpID.Conjuction = WhereParameter.Conj.AND_
        myTeamLineUp.Where.LineUpID.Value = lst_Match.Rows(MatchNo).Cells(7).Tag
        myTeamLineUp.Where.LineUpID.Operator = WhereParameter.Operand.Equal
        myTeamLineUp.Query.Load("AND")
        ' The right-hand line-up, from cell 7, fills b the same way.
        If myTeamLineUp.RowCount > 0 Then
            b(1) = CInt(CDbl(myTeamLineUp.Speed) / 10)
            b(2) = CInt(CDbl(myTeamLineUp.Defensive) / 10)
            b(3) = CInt(CDbl(myTeamLineUp.Warmup) / 10)
            b(4) = CInt(CDbl(myTeamLineUp.NetShot) / 10)
            b(5) = CInt(CDbl(myTeamLineUp.Consistence) / 10)
            b(6) = CInt(CDbl(myTeamLineUp.Stamina) / 10)
            b(7) = CInt(CDbl(myTeamLineUp.Serve) / 10)
            b(8) = myTeamLineUp.Ranking
            b(9) = myTeamLineUp.ExistID
            b(10) = myTeamLineUp.PointWon
        End If
        myTeamLineUp = Nothing

        ' chạy tỷ số
        Dim win2 As Boolean = False
        Dim win1_ As Integer = 0
        Dim win1_2 As Integer = 0
        Dim Tullen As Integer

        ' The outer loop plays games until one side has two; the inner loop plays rallies. sc1 and
        ' sc2 are fields shared with PlayingPoint, so they must be reset before each game.
        Do Until win2
            Lstatus = False
            sc1 = 0
            sc2 = 0
            Do Until Lstatus
                PlayingPoint()
                ' A game ends at 21 with a lead of at least two, or past 20-all once the lead
                ' reaches two or either side hits 30. Examples: 21-19 ends, 21-20 continues, 22-20
                ' ends, 29-29 goes on to 30-29, which ends on the cap.
                If sc1 = 21 OrElse sc2 = 21 Then
                    If Abs(sc1 - sc2) > 1 Then
                        Lstatus = True
                    End If
                End If
                If sc1 >= 20 AndAlso sc2 >= 20 Then
                    If Abs(sc1 - sc2) > 1 OrElse sc1 = 30 OrElse sc2 = 30 Then
                        Lstatus = True
                    End If
                End If
            Loop
            ' The end rules make a level game score impossible, so the else branch is always a
            ' side-2 game.
            If sc1 > sc2 Then
                win1_ += 1
            Else
                win1_2 += 1
            End If
            ' The number of games played so far picks the slot for this score: first, second or
            ' third.
            If win1_ + win1_2 = 1 Then
                st_ += sc1.ToString & "-" & sc2.ToString
                scc1_ = sc1
                scc2_ = sc2
            ElseIf win1_ + win1_2 = 2 Then
                Ls_ += sc1.ToString & "-" & sc2.ToString
                Nha2_ = sc1
                Kh2_ = sc2
            ElseIf win1_ + win1_2 = 3 Then
                Lt_ += sc1.ToString & "-" & sc2.ToString
                Nha3_ = sc1
                Kh3_ = sc2
            End If
            ' Once a side has two games, the per-game scores become one display string such as
            ' "21-15 18-21 21-19" in cell 8, and the grid scrolls so rows past 24 stay visible.
            If win1_ = 2 OrElse win1_2 = 2 Then
                win2 = True
                lst_Match.Rows(MatchNo).Cells(8).Value = st_ & " " & Ls_ & " " & Lt_
                If MatchNo > 24 Then
                    lst_Match.FirstDisplayedScrollingRowIndex = MatchNo - 24
                End If
                ' The winner's line-up ID becomes Tullen, and the tie score kept in the Tags of
                ' cells 5 and 10 on the TeamIndex row goes up for the winning side; Tags of 1 and
                ' 2 plus a side-1 win show 2 - 2.
                If win1_ = 2 Then
                    Tullen = lst_Match.Rows(MatchNo).Cells(3).Tag
                    lst_Match.Rows(MatchNo).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                    TeamScore1 = lst_Match.Rows(TeamIndex).Cells(5).Tag + 1
                    lst_Match.Rows(TeamIndex).Cells(5).Tag = TeamScore1
                    TeamScore2 = lst_Match.Rows(TeamIndex).Cells(10).Tag
                ElseIf win1_2 = 2 Then
                    Tullen = lst_Match.Rows(MatchNo).Cells(7).Tag
                    lst_Match.Rows(MatchNo).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                    TeamScore2 = lst_Match.Rows(TeamIndex).Cells(10).Tag + 1
                    lst_Match.Rows(TeamIndex).Cells(10).Tag = TeamScore2
                    TeamScore1 = lst_Match.Rows(TeamIndex).Cells(5).Tag
                End If
                lst_Match.Rows(TeamIndex).Cells(8).Value = CStr(TeamScore1) & " - " & CStr(TeamScore2)
                ' For D1 and D2 rows the winning side is also bolded in the following row.
                If lst_Match.Rows(MatchNo).Cells(2).Value = "D1" OrElse lst_Match.Rows(MatchNo).Cells(2).Value = "D2" Then
                    If win1_ = 2 Then
                        lst_Match.Rows(MatchNo + 1).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                    ElseIf win1_2 = 2 Then
                        lst_Match.Rows(MatchNo + 1).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                    End If
                End If
                ' CalculateRankingPoint runs before SaveMatchResult, and the save writes PointWon
                ' only when the WinnerPoint or LoserPoint field is above zero.
                Pause(0.1)
                CalculateRankingPoint(Tullen, MatchNo)
                SaveMatchResult(GameID, MatchNo, TeamScore1, TeamScore2, Tullen, win1_, win1_2, scc1_, scc2_, Nha2_, Kh2_, Nha3_, Kh3_)
            End If
        Loop
    End Sub
    ''' <summary>
    ''' Persists one finished match: both tie scores, per-game scores and winner, optional PointWon
    ''' for both line-ups and, in the group stage, game and point totals for both countries, all in
    ''' one multi-statement batch. MatchNo arrives as a String; VB converts it back to a number for
    ''' row indexing and the &gt;= 30 test.
    ''' </summary>
    Private Sub SaveMatchResult(ByVal GameID As Integer, ByVal MatchNo As String, ByVal Team1Score As Integer, ByVal Team2Score As Integer, ByVal winID As Integer, ByVal win1 As Integer, ByVal win2 As Integer, ByVal Score11 As Integer, ByVal Score21 As Integer, ByVal Score12 As Integer, ByVal Score22 As Integer, ByVal Score13 As Integer, ByVal Score23 As Integer)
        Dim Kogelen As Integer
        Dim LoserID As Integer
        Dim Score1 As String = ""
        Dim Score2 As String = ""
        Dim Score3 As String = ""
        Dim Myconn As SQLiteConnection = New SQLiteConnection(dbConn)
        Dim MySqlCommand As SQLiteCommand = New SQLiteCommand
        ' Score3 stays empty unless three games were played, that is win1 + win2 = 3, as in a 2-1
        ' match.
        Score1 = Score1 & Score11.ToString & "-" & Score21.ToString
        Score2 = Score2 & Score12.ToString & "-" & Score22.ToString
        If win1 + win2 = 3 Then
            Score3 = Score3 & Score13.ToString & "-" & Score23.ToString
        End If
        Myconn.Open()
        ' Every update is sent as one batch inside a single transaction. If any statement fails,
        ' the whole batch is rolled back, the error is shown, and the code after the Try is skipped.
        Myconn.BeginTransaction()
        MySqlCommand = Myconn.CreateCommand()
        Dim sqlStmt As String
        ' The tie row is found by the Tag of cell 1 on row MatchNo, and GameID picks the match
        ' detail within that tie.
        sqlStmt = "Update TeamMatches set CountryID1Score = " & Team1Score.ToString & ", CountryID2Score = " & Team2Score.ToString & " "
        sqlStmt = sqlStmt & "where TournamentID = " & lTournamentID & " "
        sqlStmt = sqlStmt & "and MatchID = " & lst_Match.Rows(MatchNo).Cells(1).Tag & ";"
        sqlStmt = sqlStmt & "Update TeamMatchDetails set Score1 = '" & Score1 & "', "
        sqlStmt = sqlStmt & "Score2 = '" & Score2 & "', "
        sqlStmt = sqlStmt & "Score3 = '" & Score3 & "', "
        sqlStmt = sqlStmt & "WinnerID = " & winID.ToString & " "
        sqlStmt = sqlStmt & "where TournamentID = " & lTournamentID & " "
        sqlStmt = sqlStmt & "and MatchID = " & lst_Match.Rows(MatchNo).Cells(1).Tag & " "
        sqlStmt = sqlStmt & "and GameID = " & GameID.ToString & ";"

        ' The winner is found by comparing winID with the left line-up ID in cell 3; any other
        ' value is taken to mean the right line-up in cell 7.
        If WinnerPoint > 0 Then
            sqlStmt = sqlStmt & "Update TeamLineUp set "
            sqlStmt = sqlStmt & "PointWon = " & WinnerPoint.ToString & " "
            sqlStmt = sqlStmt & "where TournamentID =" & Tournament.TournamentID & " "
            If winID = lst_Match.Rows(MatchNo).Cells(3).Tag Then
                sqlStmt = sqlStmt & "and LineUpID =" & lst_Match.Rows(MatchNo).Cells(3).Tag & "; "
            Else
                sqlStmt = sqlStmt & "and LineUpID =" & lst_Match.Rows(MatchNo).Cells(7).Tag & "; "
            End If
        End If
        ' The loser's row is whichever line-up cell the winner test above did not choose.
        If LoserPoint > 0 Then
            sqlStmt = sqlStmt & "Update TeamLineUp set "
            sqlStmt = sqlStmt & "PointWon = " & LoserPoint.ToString & " "
            sqlStmt = sqlStmt & "where TournamentID =" & Tournament.TournamentID & " "
            If winID = lst_Match.Rows(MatchNo).Cells(3).Tag Then
                sqlStmt = sqlStmt & "and LineUpID =" & lst_Match.Rows(MatchNo).Cells(7).Tag & "; "
            Else
                sqlStmt = sqlStmt & "and LineUpID =" & lst_Match.Rows(MatchNo).Cells(3).Tag & "; "
            End If
        End If

        ' Group-stage ties, whose stage label starts with "Grou", add games and points for both
        ' countries: the cell 4 country gets win1 games won and the side-1 point sum, the cell 6
        ' country the mirror. Game scores 21-15 and 18-21 give the first country 39 points won and
        ' 36 lost.
        If lst_Match.Rows(TeamIndex).Cells(1).Value.SubString(0, 4) = "Grou" Then
            sqlStmt = sqlStmt & "Update Teams set GameWin = GameWin + " & win1.ToString & " "
            sqlStmt = sqlStmt & ", GameLost = GameLost + " & win2.ToString & " "
            sqlStmt = sqlStmt & ", PointWin = PointWin + " & (Score11 + Score12 + Score13).ToString & " "
            sqlStmt = sqlStmt & ", PointLost = PointLost + " & (Score21 + Score22 + Score23).ToString & " "
            sqlStmt = sqlStmt & "Where TournamentID = " & Tournament.TournamentID & " "
            sqlStmt = sqlStmt & "and CountryID = " & lst_Match.Rows(TeamIndex).Cells(4).Tag & ";"
            sqlStmt = sqlStmt & "Update Teams set GameWin = GameWin + " & win2.ToString & " "
            sqlStmt = sqlStmt & ", GameLost = GameLost + " & win1.ToString & " "
            sqlStmt = sqlStmt & ", PointWin = PointWin + " & (Score21 + Score22 + Score23).ToString & " "
            sqlStmt = sqlStmt & ", PointLost = PointLost + " & (Score11 + Score12 + Score13).ToString & " "
            sqlStmt = sqlStmt & "Where TournamentID = " & Tournament.TournamentID & " "
            sqlStmt = sqlStmt & "and CountryID = " & lst_Match.Rows(TeamIndex).Cells(6).Tag & ";"

        End If
        Try
            MySqlCommand.CommandText = sqlStmt
            MySqlCommand.ExecuteNonQuery()
            MySqlCommand.Transaction.Commit()
            Myconn.Close()
            Myconn = Nothing
        Catch ex As Exception
            MySqlCommand.Transaction.Rollback()
            Myconn.Close()
            Myconn = Nothing
            System.Windows.Forms.MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' A tie counts as decided at three match wins. In a knockout stage a 3-0 at once sends the
        ' winning country on to its next match through the cell 2 Tag, while group statistics wait
        ' until all five matches are in, with a sum of 5 such as 4-1 or 3-2.
        If Team1Score >= 3 OrElse Team2Score >= 3 Then
            If Team1Score >= 3 Then
                Kogelen = lst_Match.Rows(TeamIndex).Cells(4).Tag
                LoserID = lst_Match.Rows(TeamIndex).Cells(6).Tag
            Else
                Kogelen = lst_Match.Rows(TeamIndex).Cells(6).Tag
                LoserID = lst_Match.Rows(TeamIndex).Cells(4).Tag
            End If
            If lst_Match.Rows(TeamIndex).Cells(1).Value.SubString(0, 4) = "Grou" AndAlso Team1Score + Team2Score = 5 Then
                UpdateGroupTableStatistics(CInt(MatchNo), Kogelen, LoserID)
            End If
            ' When lbl_Day3 is coloured Turquoise, a completed tie on match row 30 or later
            ' triggers the move from groups to knockout in place of the next-match update.
            If lbl_Day3.BackColor = Color.Turquoise AndAlso MatchNo >= 30 AndAlso Team1Score + Team2Score = 5 Then
                UpdateGroupToKnockout()
            Else
                If lst_Match.Rows(TeamIndex).Cells(1).Value = "PlayOffs" OrElse lst_Match.Rows(TeamIndex).Cells(1).Value = "Quarter" OrElse lst_Match.Rows(TeamIndex).Cells(1).Value = "Semi" OrElse lst_Match.Rows(TeamIndex).Cells(1).Value = "Final" Then
                    UpdateWinIDToNextMatch(Kogelen, lst_Match.Rows(MatchNo).Cells(2).Tag)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Awards one rally to sc1 or sc2. ran.Next(1, 10) yields 1 to 9 with equal chance: cases 1 to
    ''' 7 each contest one attribute slot of a and b, case 8 gives the point to side 1 and case 9 to
    ''' side 2.
    ''' </summary>
    Private Sub PlayingPoint()
        Dim cresult As Integer
        Dim Spoint1 As Integer
        Dim Spoint2 As Integer
        Dim Spi As Integer
        cresult = ran.Next(1, 10)
        Select Case cresult
            ' Cases 1 to 3 draw a target from 1 to 10 and give the point to the side whose
            ' attribute is closer to it; a target of 6 with a=7 and b=3 goes to side 1. An equal
            ' distance goes to a dice-off.
            Case 1
                Spi = ran.Next(1, 11)
                If Abs(Spi - a(1)) = Abs(Spi - b(1)) Then
                    Spoint1 = 0
                    Spoint2 = 0
                    ' Dice-off: both sides roll 1 to 10 until the rolls differ and the higher roll
                    ' wins, an even chance whatever the attributes.
                    Do Until Spoint1 <> Spoint2
                        Spoint2 = ran.Next(1, 11)
                        Spoint1 = ran.Next(1, 11)
                    Loop
                    If Spoint1 > Spoint2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                ElseIf Abs(Spi - a(1)) < Abs(Spi - b(1)) Then
                    sc1 += 1
                Else
                    sc2 += 1
                End If
            Case 2
                Spi = ran.Next(1, 11)
                If Abs(Spi - a(2)) = Abs(Spi - b(2)) Then
                    Spoint1 = 0
                    Spoint2 = 0
                    Do Until Spoint1 <> Spoint2
                        Spoint1 = ran.Next(1, 11)
                        Spoint2 = ran.Next(1, 11)
                    Loop
                    If Spoint1 > Spoint2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                ElseIf Abs(Spi - a(2)) < Abs(Spi - b(2)) Then
                    sc1 += 1
                Else
                    sc2 += 1
                End If
            Case 3
                Spi = ran.Next(1, 11)
                If Abs(Spi - a(3)) = Abs(Spi - b(3)) Then
                    Spoint1 = 0
                    Spoint2 = 0
                    Do Until Spoint1 <> Spoint2
                        Spoint2 = ran.Next(1, 11)
                        Spoint1 = ran.Next(1, 11)
                    Loop
                    If Spoint1 > Spoint2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                ElseIf Abs(Spi - a(3)) < Abs(Spi - b(3)) Then
                    sc1 += 1
                Else
                    sc2 += 1
                End If
            Case 4
                ' Cases 4 to 7: attributes within 2 of each other go to a dice-off; otherwise the
                ' stronger side wins unless the 1-10 draw lands exactly on the weaker side's
                ' value. With a=8 and b=3, side 2 wins only on a draw of 3, one chance in ten, and
                ' a weaker value of 0 can never be drawn.
                If Abs(a(4) - b(4)) <= 2 Then
                    Spoint1 = 0
                    Spoint2 = 0
                    Do Until Spoint1 <> Spoint2
                        Spoint2 = ran.Next(1, 11)
                        Spoint1 = ran.Next(1, 11)
                    Loop
                    If Spoint1 > Spoint2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                Else
                    Spi = ran.Next(1, 11)
                    If a(4) > b(4) Then
                        If Spi = b(4) Then
                            sc2 += 1
                        Else
                            sc1 += 1
                        End If
                    Else
                        If Spi = a(4) Then
                            sc1 += 1
                        Else
                            sc2 += 1
                        End If
                    End If
                End If
            Case 5
                If Abs(a(5) - b(5)) <= 2 Then
                    Spoint1 = 0
                    Spoint2 = 0
                    Do Until Spoint1 <> Spoint2
                        Spoint1 = ran.Next(1, 11)
                        Spoint2 = ran.Next(1, 11)
                    Loop
                    If Spoint1 > Spoint2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                Else
                    Spi = ran.Next(1, 11)
                    If a(5) > b(5) Then
                        If Spi = b(5) Then
                            sc2 += 1
                        Else
                            sc1 += 1
                        End If
                    Else
                        If Spi = a(5) Then
                            sc1 += 1
                        Else
                            sc2 += 1
                        End If
                    End If
                End If
            Case 6
                If Abs(a(6) - b(6)) <= 2 Then
                    Spoint1 = 0
                    Spoint2 = 0
                    Do Until Spoint1 <> Spoint2
                        Spoint2 = ran.Next(1, 11)
                        Spoint1 = ran.Next(1, 11)
                    Loop
                    If Spoint1 > Spoint2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                Else
                    Spi = ran.Next(1, 11)
                    If a(6) > b(6) Then
                        If Spi = b(6) Then
                            sc2 += 1
                        Else
                            sc1 += 1
                        End If
                    Else
                        If Spi = a(6) Then
                            sc1 += 1
                        Else
                            sc2 += 1
                        End If
                    End If
                End If
            Case 7
                If Abs(a(7) - b(7)) <= 2 Then
                    Spoint1 = 0
                    Spoint2 = 0
                    Do Until Spoint1 <> Spoint2
                        Spoint2 = ran.Next(1, 11)
                        Spoint1 = ran.Next(1, 11)
                    Loop
                    If Spoint1 > Spoint2 Then
                        sc1 += 1
                    Else
                        sc2 += 1
                    End If
                Else
                    Spi = ran.Next(1, 11)
                    If a(7) > b(7) Then
                        If Spi = b(7) Then
                            sc2 += 1
                        Else
                            sc1 += 1
                        End If
                    Else
                        If Spi = a(7) Then
                            sc1 += 1
                        Else
                            sc2 += 1
                        End If
                    End If
                End If
            ' Free points, one ninth of rallies each, regardless of attributes.
            Case 8
                sc1 += 1
            Case 9
                sc2 += 1
        End Select
    End Sub
    ''' <summary>
    ''' Lets the user score a singles match in a modal frmLiveSingle dialog, then applies the result
    ''' the same way PlayingMatch does: winner bolded, tie score on the TeamIndex row bumped, result
    ''' saved. The dialog's LiveStatus is returned either way.
    ''' </summary>
    Private Function PlayLiveSingle(ByVal TournamentID As Integer, ByVal events As String, ByVal MatchID As Integer, ByVal MatchNo As Integer, ByVal GameID As Integer) As Boolean
        Dim scc1 As Integer
        Dim scc2 As Integer
        Dim Tullen As Integer
        Dim LiveScore As frmLiveSingle
        LiveScore = New frmLiveSingle
        LiveScore.Passdata(TournamentID, events, MatchID, GameID)
        LiveScore.Text = "Live Score"
        LiveScore.ShowDialog()
        LiveScore.Dispose()
        ' A blank Score leaves the grid and the database untouched.
        If Trim(LiveScore.Score) <> "" Then
            If LiveScore.win1 = 2 Then
                Tullen = lst_Match.Rows(MatchNo).Cells(3).Tag
                lst_Match.Rows(MatchNo).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                scc1 = lst_Match.Rows(TeamIndex).Cells(5).Tag + 1
                lst_Match.Rows(TeamIndex).Cells(5).Tag = scc1
                scc2 = lst_Match.Rows(TeamIndex).Cells(10).Tag
            ElseIf LiveScore.win2 = 2 Then
                Tullen = lst_Match.Rows(MatchNo).Cells(7).Tag
                lst_Match.Rows(MatchNo).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                scc2 = lst_Match.Rows(TeamIndex).Cells(10).Tag + 1
                lst_Match.Rows(TeamIndex).Cells(10).Tag = scc2
                scc1 = lst_Match.Rows(TeamIndex).Cells(5).Tag
            End If
            lst_Match.Rows(MatchNo).Cells(8).Value = LiveScore.Score
            lst_Match.Rows(TeamIndex).Cells(8).Value = CStr(scc1) & " - " & CStr(scc2)
            lst_Match.Refresh()
            ' Ranking points come from the dialog here rather than from CalculateRankingPoint, and
            ' they must be copied into the fields before SaveMatchResult reads them.
            WinnerPoint = LiveScore.WinnerPoint
            LoserPoint = LiveScore.LoserPoint
            SaveMatchResult(GameID, MatchNo, scc1, scc2, Tullen, LiveScore.win1, LiveScore.win2, LiveScore.Score11, LiveScore.Score21, LiveScore.Score12, LiveScore.Score22, LiveScore.Score13, LiveScore.Score23)
        End If

        Return LiveScore.LiveStatus
    End Function

End Class
