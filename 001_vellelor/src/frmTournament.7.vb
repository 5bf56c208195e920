' Simulates a tournament match between two players from their stored skill ratings, shows the
' result in the lst_Match grid and saves it to the SQLite database. PlayingMatch loads both
' players' ratings into the shared arrays a, b, c and d, then calls PlayingPoint repeatedly; each
' call adds one point to the shared counters sc1 or sc2. A best-of-three match decides the winner.
' SaveMatchResult then stores the scores, moves the winner into the next-round match row and calls
' UpdatePerformance. LoadTournamentRankPoint separately fills pts with the tournament's rank
' points in ascending order.
Imports Finisar.SQLite

Partial Public Class frmTournament
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays one match shown in grid row MatchNo and saved under MatchID. Player 1's key is in the
    ''' Tag of cell 3 and player 2's key is in the Tag of cell 7. The rating arrays must be filled
    ''' before the game loop, because PlayingPoint reads only a and b.
    ''' </summary>
    Private Sub PlayingMatch(ByVal MatchID As Integer, ByVal MatchNo As Integer)
        Dim WinnerID As Integer

        Dim Score1 As String = ""
        Dim Score2 As String = ""
        Dim Score3 As String = ""

        ' Cell 1 holds the event code, and it picks the table the ratings come from. For a code
        ' not listed here, the arrays keep whatever values the previous match left in them.
        Select Case lst_Match.Rows(MatchNo).Cells(1).Value
            Case "MS"
                Dim Player As New MS()
                Player.ConnectionString = modGlobalConstants.dbConn

                ' If no row is found for the key, a and c are not overwritten and keep their
                ' earlier values.
                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(3).Tag))
                If Player.RowCount > 0 Then
                    ' Slots 1 to 7 of a hold each rating divided by 10 and rounded with
                    ' Math.Round's default banker's rounding, so 67 becomes 7, 45 becomes 4 and 55
                    ' becomes 6. PlayingPoint compares these scaled values against its random
                    ' draws.
                    a(1) = Math.Round(Player.Speed / 10)
                    a(2) = Math.Round(Player.Defensive / 10)
                    a(3) = Math.Round(Player.Warmup / 10)
                    a(4) = Math.Round(Player.Netshot / 10)
                    a(5) = Math.Round(Player.Consistence / 10)
                    a(6) = Math.Round(Player.Stamina / 10)
                    a(7) = Math.Round(Player.Serve / 10)

                    ' c keeps the unscaled ratings, plus Performance in slot 8. The point logic in
                    ' this file does not read c.
                    c(1) = CInt(Player.Speed)
                    c(2) = CInt(Player.Defensive)
                    c(3) = CInt(Player.Warmup)
                    c(4) = CInt(Player.Netshot)
                    c(5) = CInt(Player.Consistence)
                    c(6) = CInt(Player.Stamina)
                    c(7) = CInt(Player.Serve)
                    c(8) = CInt(Player.Performance)
                End If

                ' The same data object is reloaded with player 2's key from cell 7, so the values
                ' read for player 1 above are replaced here.
                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(7).Tag))
                If Player.RowCount > 0 Then
                    b(1) = Math.Round(Player.Speed / 10)
                    b(2) = Math.Round(Player.Defensive / 10)
                    b(3) = Math.Round(Player.Warmup / 10)
                    b(4) = Math.Round(Player.Netshot / 10)
                    b(5) = Math.Round(Player.Consistence / 10)
                    b(6) = Math.Round(Player.Stamina / 10)
                    b(7) = Math.Round(Player.Serve / 10)

                    d(1) = CInt(Player.Speed)
                    d(2) = CInt(Player.Defensive)
                    d(3) = CInt(Player.Warmup)
                    d(4) = CInt(Player.Netshot)
                    d(5) = CInt(Player.Consistence)
                    d(6) = CInt(Player.Stamina)
                    d(7) = CInt(Player.Serve)
                    d(8) = CInt(Player.Performance)
                End If

                Player = Nothing

            ' The WS, MD, WD and XD branches follow the same steps as MS, each against its own
            ' data class.
            Case "WS"
                Dim Player As New WS()
                Player.ConnectionString = modGlobalConstants.dbConn

                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(3).Tag))
                If Player.RowCount > 0 Then
                    a(1) = Math.Round(Player.Speed / 10)
                    a(2) = Math.Round(Player.Defensive / 10)
                    a(3) = Math.Round(Player.Warmup / 10)
                    a(4) = Math.Round(Player.Netshot / 10)
                    a(5) = Math.Round(Player.Consistence / 10)
                    a(6) = Math.Round(Player.Stamina / 10)
                    a(7) = Math.Round(Player.Serve / 10)

                    c(1) = CInt(Player.Speed)
                    c(2) = CInt(Player.Defensive)
                    c(3) = CInt(Player.Warmup)
                    c(4) = CInt(Player.Netshot)
                    c(5) = CInt(Player.Consistence)
                    c(6) = CInt(Player.Stamina)
                    c(7) = CInt(Player.Serve)
                    c(8) = CInt(Player.Performance)
                End If

                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(7).Tag))
                If Player.RowCount > 0 Then
                    b(1) = Math.Round(Player.Speed / 10)
                    b(2) = Math.Round(Player.Defensive / 10)
                    b(3) = Math.Round(Player.Warmup / 10)
                    b(4) = Math.Round(Player.Netshot / 10)
                    b(5) = Math.Round(Player.Consistence / 10)
                    b(6) = Math.Round(Player.Stamina / 10)
                    b(7) = Math.Round(Player.Serve / 10)

                    d(1) = CInt(Player.Speed)
                    d(2) = CInt(Player.Defensive)
                    d(3) = CInt(Player.Warmup)
                    d(4) = CInt(Player.Netshot)
                    d(5) = CInt(Player.Consistence)
                    d(6) = CInt(Player.Stamina)
                    d(7) = CInt(Player.Serve)
                    d(8) = CInt(Player.Performance)
                End If

                Player = Nothing

            Case "MD"
                Dim Player As New MD()
                Player.ConnectionString = modGlobalConstants.dbConn

                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(3).Tag))
                If Player.RowCount > 0 Then
                    a(1) = Math.Round(Player.Speed / 10)
                    a(2) = Math.Round(Player.Defensive / 10)
                    a(3) = Math.Round(Player.Warmup / 10)
                    a(4) = Math.Round(Player.Netshot / 10)
                    a(5) = Math.Round(Player.Consistence / 10)
                    a(6) = Math.Round(Player.Stamina / 10)
                    a(7) = Math.Round(Player.Serve / 10)

                    c(1) = CInt(Player.Speed)
                    c(2) = CInt(Player.Defensive)
                    c(3) = CInt(Player.Warmup)
                    c(4) = CInt(Player.Netshot)
                    c(5) = CInt(Player.Consistence)
                    c(6) = CInt(Player.Stamina)
                    c(7) = CInt(Player.Serve)
                    c(8) = CInt(Player.Performance)
                End If

                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(7).Tag))
                If Player.RowCount > 0 Then
                    b(1) = Math.Round(Player.Speed / 10)
                    b(2) = Math.Round(Player.Defensive / 10)
                    b(3) = Math.Round(Player.Warmup / 10)
                    b(4) = Math.Round(Player.Netshot / 10)
                    b(5) = Math.Round(Player.Consistence / 10)
                    b(6) = Math.Round(Player.Stamina / 10)
                    b(7) = Math.Round(Player.Serve / 10)

                    d(1) = CInt(Player.Speed)
                    d(2) = CInt(Player.Defensive)
                    d(3) = CInt(Player.Warmup)
                    d(4) = CInt(Player.Netshot)
                    d(5) = CInt(Player.Consistence)
                    d(6) = CInt(Player.Stamina)
                    d(7) = CInt(Player.Serve)
                    d(8) = CInt(Player.Performance)
                End If

                Player = Nothing

            Case "WD"
                Dim Player As New WD()
                Player.ConnectionString = modGlobalConstants.dbConn

                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(3).Tag))
                If Player.RowCount > 0 Then
                    a(1) = Math.Round(Player.Speed / 10)
                    a(2) = Math.Round(Player.Defensive / 10)
                    a(3) = Math.Round(Player.Warmup / 10)
                    a(4) = Math.Round(Player.Netshot / 10)
                    a(5) = Math.Round(Player.Consistence / 10)
                    a(6) = Math.Round(Player.Stamina / 10)
                    a(7) = Math.Round(Player.Serve / 10)

                    c(1) = CInt(Player.Speed)
                    c(2) = CInt(Player.Defensive)
                    c(3) = CInt(Player.Warmup)
                    c(4) = CInt(Player.Netshot)
                    c(5) = CInt(Player.Consistence)
                    c(6) = CInt(Player.Stamina)
                    c(7) = CInt(Player.Serve)
                    c(8) = CInt(Player.Performance)
                End If

                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(7).Tag))
                If Player.RowCount > 0 Then
                    b(1) = Math.Round(Player.Speed / 10)
                    b(2) = Math.Round(Player.Defensive / 10)
                    b(3) = Math.Round(Player.Warmup / 10)
                    b(4) = Math.Round(Player.Netshot / 10)
                    b(5) = Math.Round(Player.Consistence / 10)
                    b(6) = Math.Round(Player.Stamina / 10)
                    b(7) = Math.Round(Player.Serve / 10)

                    d(1) = CInt(Player.Speed)
                    d(2) = CInt(Player.Defensive)
                    d(3) = CInt(Player.Warmup)
                    d(4) = CInt(Player.Netshot)
                    d(5) = CInt(Player.Consistence)
                    d(6) = CInt(Player.Stamina)
                    d(7) = CInt(Player.Serve)
                    d(8) = CInt(Player.Performance)
                End If

                Player = Nothing

            Case "XD"
                Dim Player As New XD()
                Player.ConnectionString = modGlobalConstants.dbConn

                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(3).Tag))
                If Player.RowCount > 0 Then
                    a(1) = Math.Round(Player.Speed / 10)
                    a(2) = Math.Round(Player.Defensive / 10)
                    a(3) = Math.Round(Player.Warmup / 10)
                    a(4) = Math.Round(Player.Netshot / 10)
                    a(5) = Math.Round(Player.Consistence / 10)
                    a(6) = Math.Round(Player.Stamina / 10)
                    a(7) = Math.Round(Player.Serve / 10)

                    c(1) = CInt(Player.Speed)
                    c(2) = CInt(Player.Defensive)
                    c(3) = CInt(Player.Warmup)
                    c(4) = CInt(Player.Netshot)
                    c(5) = CInt(Player.Consistence)
                    c(6) = CInt(Player.Stamina)
                    c(7) = CInt(Player.Serve)
                    c(8) = CInt(Player.Performance)
                End If

                Player.LoadByPrimaryKey(CLng(lst_Match.Rows(MatchNo).Cells(7).Tag))
                If Player.RowCount > 0 Then
                    b(1) = Math.Round(Player.Speed / 10)
                    b(2) = Math.Round(Player.Defensive / 10)
                    b(3) = Math.Round(Player.Warmup / 10)
                    b(4) = Math.Round(Player.Netshot / 10)
                    b(5) = Math.Round(Player.Consistence / 10)
                    b(6) = Math.Round(Player.Stamina / 10)
                    b(7) = Math.Round(Player.Serve / 10)

                    d(1) = CInt(Player.Speed)
                    d(2) = CInt(Player.Defensive)
                    d(3) = CInt(Player.Warmup)
                    d(4) = CInt(Player.Netshot)
                    d(5) = CInt(Player.Consistence)
                    d(6) = CInt(Player.Stamina)
                    d(7) = CInt(Player.Serve)
                    d(8) = CInt(Player.Performance)
                End If

                Player = Nothing

        End Select

        Dim MatchIsOver As Boolean = False


        ' wc1 and wc2 count the games won by player 1 and player 2 in this match.
        Dim wc1 As Integer = 0
        Dim wc2 As Integer = 0

        Do While (MatchIsOver = False)
            Dim GameIsOver As Boolean = False

            ' sc1 and sc2 are form-level fields because PlayingPoint increments them. They must be
            ' reset at the start of each game.
            sc1 = 0
            sc2 = 0

            Do While GameIsOver = False
                PlayingPoint()

                ' A game ends when one side reaches 21 and leads by at least 2. For example, 21-19
                ' ends the game, while 21-20 does not.
                If sc1 = 21 Or sc2 = 21 Then
                    If Math.Abs(sc1 - sc2) > 1 Then
                        GameIsOver = True
                    End If
                End If
                ' Once both sides have 20 or more, play continues until one side leads by 2, or
                ' until a side reaches 30. So 22-20 ends the game, and from 29-29 the next point
                ' ends it at 30-29.
                If sc1 >= 20 And sc2 >= 20 Then
                    If Math.Abs(sc1 - sc2) > 1 Or sc1 = 30 Or sc2 = 30 Then
                        GameIsOver = True
                    End If
                End If
            Loop
            ' A finished game can never be level, because it ends only on a 2-point lead or at 30
            ' against 29 or less. So this comparison always names the real game winner.
            If sc1 > sc2 Then
                wc1 = wc1 + 1
            Else
                wc2 = wc2 + 1
            End If
            ' The number of games played so far selects which score string gets this game's score.
            ' Score3 is filled only when the first two games were split 1-1.
            If wc1 + wc2 = 1 Then
                Score1 = Score1 & sc1.ToString & "-" & sc2.ToString
            ElseIf wc1 + wc2 = 2 Then
                Score2 = Score2 & sc1.ToString & "-" & sc2.ToString
            ElseIf wc1 + wc2 = 3 Then
                Score3 = Score3 & sc1.ToString & "-" & sc2.ToString
            End If

            ' Winning two games wins the match, so a match lasts two or three games.
            If wc1 = 2 Or wc2 = 2 Then
                MatchIsOver = True

                lst_Match.Rows(MatchNo).Cells(8).Value = Score1 & " " & Score2 & " " & Score3
                ' Once the row index passes 24, the grid scrolls so that the finished row stays in
                ' view.
                If MatchNo > 24 Then lst_Match.FirstDisplayedScrollingRowIndex = MatchNo - 24
                If wc1 = 2 Then
                    WinnerID = lst_Match.Rows(MatchNo).Cells(3).Tag
                    lst_Match.Rows(MatchNo).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                ElseIf wc2 = 2 Then
                    WinnerID = lst_Match.Rows(MatchNo).Cells(7).Tag
                    lst_Match.Rows(MatchNo).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                End If

                ' For the doubles events MD, WD and XD, the row below the match row is also bolded
                ' on the winning side.
                If lst_Match.Rows(MatchNo).Cells(1).Value = "MD" OrElse lst_Match.Rows(MatchNo).Cells(1).Value = "WD" OrElse lst_Match.Rows(MatchNo).Cells(1).Value = "XD" Then
                    If wc1 = 2 Then
                        lst_Match.Rows(MatchNo + 1).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                    ElseIf wc2 = 2 Then
                        lst_Match.Rows(MatchNo + 1).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                    End If
                End If

                ' After a short pause the result is saved. SaveMatchResult then updates the
                ' bracket and the players' performance.
                modLib.Pause(0.2)
                SaveMatchResult(MatchID, MatchNo, WinnerID, Score1, Score2, Score3)
            End If
        Loop


    End Sub

    ''' <summary>
    ''' Writes a finished match's scores and winner, and places the winner into the next-round
    ''' match. Both statements run as a single command inside one transaction, so either both are
    ''' applied or the transaction is rolled back. MatchNo arrives as a string but is used as a grid
    ''' row index.
    ''' </summary>
    Private Sub SaveMatchResult(ByVal MatchID As Integer, ByVal MatchNo As String, ByVal WinID As String, ByVal Score1 As String, ByVal Score2 As String, ByVal Score3 As String)
        Dim SqliteConn As New SQLiteConnection(modGlobalConstants.dbConn)
        Dim SqliteCmd As New SQLiteCommand

        SqliteConn.Open()
        SqliteConn.BeginTransaction()
        SqliteCmd = SqliteConn.CreateCommand()

        Dim strSql As String
        ' Single quotes in the score text are doubled before being placed in the literal. WinID
        ' and MatchID are written unquoted, as numbers.
        strSql = "Update Matches set Score1 = '" & Replace(Score1, "'", "''") & "', "
        strSql &= "Score2 = '" & Replace(Score2, "'", "''") & "', "
        strSql &= "Score3 = '" & Replace(Score3, "'", "''") & "', "
        strSql &= "WinID = " & WinID & " "
        strSql &= "where MatchID = " & MatchID.ToString & ";"

        Dim MatchEvent As String = lst_Match.Rows(MatchNo).Cells(1).Value
        ' The Tag of cell 2 holds the match's position number within the event's bracket, and the
        ' next-round slot is computed from it.
        Dim id As Integer = CInt(lst_Match.Rows(MatchNo).Cells(2).Tag)

        Dim id2 As Integer

        ' id2 is id rounded up to the next even number, so each pair of positions (1 and 2, 3 and
        ' 4, and so on) maps to the same value.
        If id Mod 2 = 0 Then
            id2 = id
        Else
            id2 = id + 1
        End If

        Dim GameNo As Integer
        ' Because id2 is even, id2 / 2 is a whole number, and the rounding does not change it. For
        ' example, positions 1 and 2 both give GameNo 33, positions 33 and 34 give 49, and
        ' positions 61 and 62 give 63.
        GameNo = Math.Round(id2 / 2) + 32

        strSql &= "Update Matches Set "
        ' The winner of an odd position fills ID1 of the next game, and the winner of an even
        ' position fills ID2. For example, the winner of position 3 becomes ID1 of game 34.
        If id Mod 2 = 0 Then
            strSql &= "ID2 = " & WinID & " "
        Else
            strSql &= "ID1 = " & WinID & " "
        End If
        ' The next-round row is found by tournament, event and game number together, because game
        ' numbers repeat across events.
        strSql &= "where TournamentID = " & lTournamentID.ToString & " "
        strSql &= "and Events = '" & Replace(MatchEvent, "'", "''") & "' "
        strSql &= "and GameNo = " & GameNo.ToString & "; "


        ' The command was created after BeginTransaction, and commit and rollback are both reached
        ' through its Transaction property.
        Try
            SqliteCmd.CommandText = strSql
            SqliteCmd.ExecuteNonQuery()

            SqliteCmd.Transaction.Commit()
            SqliteConn.Close()
            SqliteConn = Nothing
        Catch ex As Exception
            ' On failure the transaction is rolled back, the connection is closed and the
            ' exception is rethrown. As a result, the event winner and UpdatePerformance below are
            ' skipped.
            SqliteCmd.Transaction.Rollback()
            SqliteConn.Close()
            SqliteConn = Nothing

            Throw
        End Try

        ' Position 63 is handled as the event's last match. Its winner is kept in the per-event
        ' field that matches the event code.
        If id = 63 Then
            Select Case MatchEvent
                Case "MS"
                    WinMSID = CInt(WinID)
                Case "MD"
                    WinMDID = CInt(WinID)
                Case "WS"
                    WinWSID = CInt(WinID)
                Case "WD"
                    WinWDID = CInt(WinID)
                Case "XD"
                    WinXDID = CInt(WinID)
            End Select
        End If
        ' Performance is updated only after the database changes have been committed.
        UpdatePerformance(MatchNo, WinID)
    End Sub

    ''' <summary>
    ''' Plays a single rally and adds one point to sc1 or sc2. The skill tested is chosen at random,
    ''' and only the scaled ratings in a and b are used. Cases 1 to 9 are handled, and any other
    ''' draw adds no point.
    ''' </summary>
    Private Sub PlayingPoint()
        Dim sPoint As Integer
        Dim x As Integer
        Dim y As Integer

        ' Cases 1 to 7 each test one skill, in the same slot order as the arrays. Cases 8 and 9
        ' give a free point to player 1 and player 2 respectively.
        sPoint = ran.Next(1, 10)
        Select Case sPoint
            Case 1
                Dim SpeedPoint As Integer
                ' A random target is drawn, and the player whose rating is closer to it wins the
                ' point. For example, with a target of 7, a(1) = 6 and b(1) = 9, the distances are
                ' 1 and 2, so sc1 gains the point.
                SpeedPoint = ran.Next(1, 11)

                If Math.Abs(SpeedPoint - a(1)) = Math.Abs(SpeedPoint - b(1)) Then
                    ' When both distances are equal, x and y are redrawn until they differ. Player
                    ' 1 wins if x is higher, giving each side an even chance.
                    x = 0 : y = 0
                    Do While x = y
                        y = ran.Next(1, 11)
                        x = ran.Next(1, 11)
                    Loop
                    If x > y Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else
                    If Math.Abs(SpeedPoint - a(1)) < Math.Abs(SpeedPoint - b(1)) Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                End If
            Case 2
                Dim DefensivePoint As Integer
                ' Defensive uses the same closest-to-target rule as speed.
                DefensivePoint = ran.Next(1, 11)

                If Math.Abs(DefensivePoint - a(2)) = Math.Abs(DefensivePoint - b(2)) Then
                    x = 0 : y = 0
                    Do While x = y
                        x = ran.Next(1, 11)
                        y = ran.Next(1, 11)
                    Loop
                    If x > y Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else
                    If Math.Abs(DefensivePoint - a(2)) < Math.Abs(DefensivePoint - b(2)) Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                End If
            Case 3
                Dim WarmupPoint As Integer
                ' Warmup uses the same closest-to-target rule as speed.
                WarmupPoint = ran.Next(1, 11)

                If Math.Abs(WarmupPoint - a(3)) = Math.Abs(WarmupPoint - b(3)) Then
                    x = 0 : y = 0
                    Do While x = y
                        y = ran.Next(1, 11)
                        x = ran.Next(1, 11)
                    Loop
                    If x > y Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else
                    If Math.Abs(WarmupPoint - a(3)) < Math.Abs(WarmupPoint - b(3)) Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                End If
            Case 4
                Dim NetshotPoint As Integer
                ' Skills 4 to 7 use a different rule. If the ratings are within 2 of each other,
                ' the point is a random toss decided the same way as the tie-break above.
                If Math.Abs(a(4) - b(4)) <= 2 Then
                    x = 0 : y = 0
                    Do While x = y
                        y = ran.Next(1, 11)
                        x = ran.Next(1, 11)
                    Loop
                    If x > y Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else
                    NetshotPoint = ran.Next(1, 11)

                    ' Otherwise the higher-rated player wins, unless the draw exactly equals the
                    ' lower rating. For example, with a(4) = 8 and b(4) = 3, a draw of 3 gives sc2
                    ' the point and any other draw gives it to sc1.
                    If a(4) > b(4) Then
                        If b(4) = NetshotPoint Then
                            sc2 = sc2 + 1
                        Else
                            sc1 = sc1 + 1
                        End If
                    Else
                        If a(4) = NetshotPoint Then
                            sc1 = sc1 + 1
                        Else
                            sc2 = sc2 + 1
                        End If
                    End If
                End If
            Case 5
                Dim ConsistencePoint As Integer
                If Math.Abs(a(5) - b(5)) <= 2 Then
                    x = 0 : y = 0
                    Do While x = y
                        x = ran.Next(1, 11)
                        y = ran.Next(1, 11)
                    Loop
                    If x > y Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else
                    ConsistencePoint = ran.Next(1, 11)

                    ' Consistence follows the same rule as net shots.
                    If a(5) > b(5) Then
                        If b(5) = ConsistencePoint Then
                            sc2 = sc2 + 1
                        Else
                            sc1 = sc1 + 1
                        End If
                    Else
                        If a(5) = ConsistencePoint Then
                            sc1 = sc1 + 1
                        Else
                            sc2 = sc2 + 1
                        End If
                    End If
                End If
            Case 6
                Dim StaminaPoint As Integer
                If Math.Abs(a(6) - b(6)) <= 2 Then
                    x = 0 : y = 0
                    Do While x = y
                        y = ran.Next(1, 11)
                        x = ran.Next(1, 11)
                    Loop
                    If x > y Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else
                    StaminaPoint = ran.Next(1, 11)

                    ' Stamina follows the same rule as net shots.
                    If a(6) > b(6) Then
                        If b(6) = StaminaPoint Then
                            sc2 = sc2 + 1
                        Else
                            sc1 = sc1 + 1
                        End If
                    Else
                        If a(6) = StaminaPoint Then
                            sc1 = sc1 + 1
                        Else
                            sc2 = sc2 + 1
                        End If
                    End If
                End If
            Case 7
                Dim ServePoint As Integer
                If Math.Abs(a(7) - b(7)) <= 2 Then
                    x = 0 : y = 0
                    Do While x = y
                        y = ran.Next(1, 11)
                        x = ran.Next(1, 11)
                    Loop
                    If x > y Then
                        sc1 = sc1 + 1
                    Else
                        sc2 = sc2 + 1
                    End If
                Else
                    ServePoint = ran.Next(1, 11)

                    ' Serve follows the same rule as net shots.
                    If a(7) > b(7) Then
                        If b(7) = ServePoint Then
                            sc2 = sc2 + 1
                        Else
                            sc1 = sc1 + 1
                        End If
                    Else
                        If a(7) = ServePoint Then
                            sc1 = sc1 + 1
                        Else
                            sc2 = sc2 + 1
                        End If
                    End If
                End If
            Case 8
                sc1 = sc1 + 1
            Case 9
                sc2 = sc2 + 1
        End Select
    End Sub

    ''' <summary>
    ''' Maps the current RoundName to a day label, from First on Day 1 to Final on Day 6. Any
    ''' unrecognised round name falls back to Day 1.
    ''' </summary>
    Private Function GetDayNo() As String
        Select Case RoundName
            Case "First"
                Return "Day 1"
            Case "Second"
                Return "Day 2"
            Case "Third"
                Return "Day 3"
            Case "Quarter"
                Return "Day 4"
            Case "Semi"
                Return "Day 5"
            Case "Final"
                Return "Day 6"
            Case Else
                Return "Day 1"
        End Select
    End Function

    ''' <summary>
    ''' Sets CompletedDate and loads the current tournament's rank points into pts in ascending
    ''' order.
    ''' </summary>
    Private Sub LoadTournamentRankPoint()
        Dim objTournamentRankPoint As New V_TournamentRankPoint

        ' The completion date is six days after the start date, which matches the Final falling on
        ' Day 6 in GetDayNo. The date is turned into text and then converted with SQLiteDate
        ' before being stored.
        CompletedDate = DateAdd(DateInterval.Day, 6, CDate(modLib.DisplayDate(Tournament.StartDate)))
        CompletedDate = Format(CType(CompletedDate, Date), "dd-MMM-yyyy")
        CompletedDate = modLib.SQLiteDate(CompletedDate)

        With objTournamentRankPoint
            .ConnectionString = modGlobalConstants.dbConn

            ' Only rows for the current tournament are loaded. Since they all share one
            ' TournamentID, the first sort key does not change their order, and they end up
            ' ordered by Point.
            .Where.TournamentID.Value = Tournament.TournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.AddOrderBy("TournamentID", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("Point", MyGeneration.dOOdads.WhereParameter.Dir.ASC)

            ' The "AND" argument joins the Where conditions with AND, although only one condition
            ' is set here.
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()

                ' Filling starts at index 1, so pts(1) receives the smallest point value and each
                ' following slot holds an equal or larger one.
                Dim i As Integer = 1
                Do While Not .EOF
                    pts(i) = CInt(.Point)

                    .MoveNext()
                    i += 1
                Loop
            End If
        End With
    End Sub
End Class
