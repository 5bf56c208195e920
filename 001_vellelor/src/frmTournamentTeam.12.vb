' Records team-tournament results in a SQLite database and shows them on the form. Group-stage
' results and play-type toggles are built as raw SQL batches and run in a transaction on a new
' connection per call, and the affected grid is then reloaded. The winner tab reads the Semi and
' Final matches into a four-row podium grid and fills the shared CountryIDWin array.
' CalculateRankingPoint sets the shared WinnerPoint and LoserPoint fields from a 366-day points
' window. CopyNewMD gives line-up rows with ExistID 0 a newly saved record ID, and UpdatePointsWon
' copies only rows whose ExistID is nonzero into PointsWon.
#Region " Imports "

Imports SQLite = Finisar.SQLite
Imports MyGeneration.dOOdads

#End Region

Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

#Region "Module level variables"

    'Group stage - record team detail

#End Region

#Region "group stage"
    ''' <summary>
    ''' Records one decided group-stage match. It stores the winner on the TeamMatches row whose
    ''' MatchID is the Tag of cell 1 in grid row RowIndex, then adjusts both teams' Teams totals.
    ''' The winner gets MatchPlay+1, MatchWin+1 and Score+2, and the loser gets MatchPlay+1 and
    ''' MatchLost+1. So a team starting at zero with 3 wins and 1 loss reads 4 played and a score of
    ''' 6.
    ''' </summary>
    Private Sub UpdateGroupTableStatistics(ByVal RowIndex As Integer, ByVal WinTeamID As Integer, ByVal LostTeamID As Integer)
        Dim oCmd As SQLite.SQLiteCommand
        Dim oCon As New SQLite.SQLiteConnection(dbConn)
        Dim strSQL As String

        oCmd = New SQLite.SQLiteCommand
        oCon.Open()
        oCon.BeginTransaction()
        oCmd = oCon.CreateCommand
        ' The three statements are joined with semicolons and run as one command, so they commit
        ' or roll back together.
        strSQL = "Update TeamMatches set "
        strSQL = strSQL & "WinCountryID = " & WinTeamID & " "
        strSQL = strSQL & "where TournamentID =" & lTournamentID & " "
        ' The IDs and Tag values are concatenated straight into the SQL text, so they must be
        ' numeric for the statement to parse.
        strSQL = strSQL & "and MatchID = " & lst_Match.Rows(RowIndex).Cells(1).Tag & ";"

        'Update winner record
        strSQL = strSQL & "Update Teams set "
        strSQL = strSQL & "MatchPlay = MatchPlay + 1, "
        strSQL = strSQL & "MatchWin = MatchWin + 1, "
        strSQL = strSQL & "Score = Score + 2 "
        strSQL = strSQL & "where TournamentID =" & lTournamentID & " "
        strSQL = strSQL & "and CountryID = " & WinTeamID & ";"

        'Update Lost team
        strSQL = strSQL & "Update Teams set "
        strSQL = strSQL & "MatchPlay = MatchPlay + 1, "
        strSQL = strSQL & "MatchLost = MatchLost + 1 "
        strSQL = strSQL & "where TournamentID =" & lTournamentID & " "
        strSQL = strSQL & "and CountryID = " & LostTeamID & ";"

        ' Commit goes through the command's Transaction; the command is created after
        ' BeginTransaction on the same connection.
        Try
            oCmd.CommandText = strSQL
            oCmd.ExecuteNonQuery()
            oCmd.Transaction.Commit()
            oCon.Close()
            oCon = Nothing

        Catch errdb As Exception
            ' On failure the batch is undone with no message, and the group table is reloaded
            ' anyway, so the grid then shows the unchanged stored totals.
            oCmd.Transaction.Rollback()
            oCon.Close()
            oCon = Nothing
        End Try
        'Load the group all over again
        Load_GroupStageTab()
    End Sub
    ''' <summary>
    ''' Toggles a row's play type between Auto and Live when column 10 is clicked, changing the grid
    ''' first and the database second. A nonzero Tag on cell 4 marks a match row, which switches the
    ''' match and its games together; any other row is a single game keyed by the Tag of cell 8.
    ''' </summary>
    Private Sub lst_Match_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Match.CellClick
        Dim oCmd As SQLite.SQLiteCommand
        Dim oCon As New SQLite.SQLiteConnection(dbConn)
        Dim i As Integer
        Dim strSQL As String

        oCmd = New SQLite.SQLiteCommand

        'Live or auto play
        If e.ColumnIndex <> 10 Or e.RowIndex < 0 Then Exit Sub
        'Match row: switch all games of the match
        If lst_Match.Rows(e.RowIndex).Cells(4).Tag <> 0 Then
            'If live, set all screen to live
            If lst_Match.Rows(e.RowIndex).Cells(10).Value = "Auto" Then
                ' The games are taken to follow the match row. The eight rows from it onward are
                ' changed, skipping any with a blank play-type cell, so a match row needs at least
                ' seven rows after it in the grid.
                For i = e.RowIndex To e.RowIndex + 7
                    If Trim(lst_Match.Rows(i).Cells(10).Value) <> "" Then
                        lst_Match.Rows(i).Cells(10).Value = "Live"
                        ' In this handler, bold always goes with Live and regular with Auto, so
                        ' the font follows the text.
                        lst_Match.Rows(i).Cells(10).Style.Font = New Font(Font, FontStyle.Bold)
                    End If
                Next

                ' At match level, both the detail rows and the TeamMatches row for that MatchID
                ' are set in one two-statement batch.
                strSQL = "Update TeamMatchDetails set PlayType = 'Live' where TournamentID = " & lTournamentID & _
                        " and MatchID = " & lst_Match.Rows(e.RowIndex).Cells(1).Tag & ";"
                strSQL = strSQL & "Update TeamMatches set PlayType = 'Live' where TournamentID = " & lTournamentID & _
                        " and MatchID = " & lst_Match.Rows(e.RowIndex).Cells(1).Tag & ";"

            Else
                'If auto, set all to auto
                For i = e.RowIndex To e.RowIndex + 7
                    If Trim(lst_Match.Rows(i).Cells(10).Value) <> "" Then
                        lst_Match.Rows(i).Cells(10).Value = "Auto"
                        lst_Match.Rows(i).Cells(10).Style.Font = New Font(Font, FontStyle.Regular)
                    End If
                Next

                strSQL = "Update TeamMatchDetails set PlayType = 'Auto' where TournamentID = " & lTournamentID & _
                        " and MatchID = " & lst_Match.Rows(e.RowIndex).Cells(1).Tag & ";"
                strSQL = strSQL & "Update TeamMatches set PlayType = 'Auto' where TournamentID = " & lTournamentID & _
                        " and MatchID = " & lst_Match.Rows(e.RowIndex).Cells(1).Tag & ";"
            End If
        ElseIf lst_Match.Rows(e.RowIndex).Cells(10).Value = "Auto" Then
            'Single game: set it to live
            lst_Match.Rows(e.RowIndex).Cells(10).Value = "Live"
            lst_Match.Rows(e.RowIndex).Cells(10).Style.Font = New Font(Font, FontStyle.Bold)

            ' A single game updates only its own TeamMatchDetails row, found by GameID; the
            ' match-level PlayType is left as it was.
            strSQL = "Update TeamMatchDetails set PlayType = 'Live' where TournamentID = " & lTournamentID & _
                    " and GameID = " & lst_Match.Rows(e.RowIndex).Cells(8).Tag & ";"
        Else
            'Single game: set it to auto
            lst_Match.Rows(e.RowIndex).Cells(10).Value = "Auto"
            ' Any value other than Auto, not just Live, ends up here and becomes Auto.
            lst_Match.Rows(e.RowIndex).Cells(10).Style.Font = New Font(Font, FontStyle.Regular)

            strSQL = "Update TeamMatchDetails set PlayType = 'Auto' where TournamentID = " & lTournamentID & _
                    " and GameID = " & lst_Match.Rows(e.RowIndex).Cells(8).Tag & ";"
        End If
        ' The connection and transaction are opened only after the SQL is built, so a click
        ' outside column 10 or on the header row never touches the database.
        oCon.Open()
        oCon.BeginTransaction()
        oCmd = oCon.CreateCommand

        Try
            oCmd.CommandText = strSQL
            oCmd.ExecuteNonQuery()
            oCmd.Transaction.Commit()
            oCon.Close()
            oCon = Nothing

        Catch errdb As Exception
            ' A failed update is rolled back and reported, and the match grid is reloaded from
            ' the database on the round in play.
            oCmd.Transaction.Rollback()
            oCon.Close()
            oCon = Nothing
            MsgBox("The play type could not be saved: " & errdb.Message, MsgBoxStyle.Exclamation)
            Load_MatchesTab(GetInCompleteRound())
        End Try
    End Sub
#End Region

#Region "Winner tab"

    ''' <summary>
    ''' Builds the four-row podium from this tournament's V_Winners rows in MatchNo order. A Final
    ''' row fills slot 0 with the winner and slot 1 with the runner-up. Each Semi row puts its
    ''' loser, the side that is not WinCountryID, in slot 3 for an even MatchNo and slot 2 for an
    ''' odd one. For example, Semi MatchNo 5 won by CountryID1 puts CountryName2 in slot 2. The
    ''' matching IDs go into the same slots of the shared CountryIDWin array.
    ''' </summary>
    Private Sub Load_WinnerTab()
        Dim oWinners As New V_Winners
        Dim i As Integer
        Dim Winner(4) As String
        Dim Country(4) As String

        lst_Winner.Rows.Clear()
        With oWinners
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("MatchNo", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            ' With no rows the grid stays empty, but the grid and the cup picture are still made
            ' visible below.
            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    If .Stage = "Semi" Then
                        If .MatchNo Mod 2 = 0 Then
                            If .WinCountryID = .CountryID1 Then
                                Winner(3) = Trim(.CountryName2)
                                CountryIDWin(3) = .CountryID2
                            Else
                                Winner(3) = Trim(.CountryName1)
                                CountryIDWin(3) = .CountryID1
                            End If
                        Else
                            If .WinCountryID = .CountryID1 Then
                                Winner(2) = Trim(.CountryName2)
                                CountryIDWin(2) = .CountryID2
                            Else
                                Winner(2) = Trim(.CountryName1)
                                CountryIDWin(2) = .CountryID1
                            End If
                        End If
                    End If
                    If .Stage = "Final" Then
                        If .WinCountryID = .CountryID1 Then
                            Winner(0) = Trim(.CountryName1)
                            CountryIDWin(0) = .CountryID1
                            Winner(1) = Trim(.CountryName2)
                            CountryIDWin(1) = .CountryID2
                        Else
                            Winner(0) = Trim(.CountryName2)
                            CountryIDWin(0) = .CountryID2
                            Winner(1) = Trim(.CountryName1)
                            CountryIDWin(1) = .CountryID1
                        End If
                    End If
                    .MoveNext()
                Loop
                Country(0) = "Winner"
                Country(1) = "Runner Up"
                Country(2) = "Semi-finalists"
                Country(3) = "Semi-finalists"

                ' A slot never filled by a Semi or Final row stays Nothing and is passed as such
                ' to GetBigFlagIcon and shown as the name. Rows(i) matches the row just added
                ' because the grid is cleared on entry.
                For i = 0 To 3
                    lst_Winner.Rows.Add()
                    lst_Winner.Rows(i).Height = 29
                    lst_Winner.Rows(i).Cells(0).Value = Country(i)
                    lst_Winner.Rows(i).Cells(1).Value = GetBigFlagIcon(Winner(i))
                    lst_Winner.Rows(i).Cells(2).Value = Winner(i)
                Next
                lst_Winner.Rows(0).Selected = False
                lst_Winner.RowHeadersVisible = False
            End If

        End With
        lst_Winner.Visible = True
        Pic_Cup.Visible = True
    End Sub
    ''' <summary>
    ''' Sets the shared WinnerPoint and LoserPoint fields for the match in grid row MatchNo; both
    ''' start at 0. Each side's value comes from its ten best V_RankDetails point entries for the
    ''' event within the 366 days up to the tournament start. A field changes only when the new
    ''' value exceeds the threshold read alongside that side's ID.
    ''' </summary>
    Private Sub CalculateRankingPoint(ByVal WinID As Integer, ByVal MatchNo As Integer)
        Dim sFromDate As String
        Dim sToDate As String

        Dim CheckEarned As Integer
        Dim pointEarned As Integer
        Dim winPosd As Integer
        Dim IDd As Integer
        Dim Wind As Integer
        Dim CheckEarnedd As Integer
        Dim Events As String
        Dim r1 As New V_RankDetails
        Dim r2 As New V_RankDetails
        Dim fromParam As WhereParameter
        Dim lostFromParam As WhereParameter


        WinnerPoint = 0
        LoserPoint = 0
        ' The side whose ID equals the Tag of cell 3 takes positions 8 to 10 of a for the winner
        ' and of b for the loser; otherwise the roles swap.
        If WinID = lst_Match.Rows(MatchNo).Cells(3).Tag Then
            'win team is a()
            'lost team is b()
            CheckEarnedd = a(8)
            IDd = a(9)
            pointEarned = a(10)
            'Setup Lost Team value
            Wind = b(8)
            winPosd = b(9)
            CheckEarned = b(10)
        Else
            CheckEarnedd = b(8)
            IDd = b(9)
            pointEarned = b(10)
            'Setup Lost Team value
            Wind = a(8)
            winPosd = a(9)
            CheckEarned = a(10)
        End If

        ' The event code depends on whether cell 2 contains an S and on the tournament level:
        ' level 91 gives MS or MD, and any other level gives WS or WD.
        If InStr(lst_Match.Rows(MatchNo).Cells(2).Value, "S") Then
            If CurrentTournament.Level = 91 Then
                Events = "MS"
            Else
                Events = "WS"
            End If
        Else
            If CurrentTournament.Level = 91 Then
                Events = "MD"
            Else
                Events = "WD"
            End If
        End If

        ' Despite the names, sToDate is the start of the window (start date minus 366 days) and
        ' sFromDate is its end, the tournament start date itself.
        sToDate = DateAdd(DateInterval.Day, -366, CDate(DisplayDate(Tournament.StartDate)))
        sToDate = Format(CDate(sToDate), "dd-MMM-yyyy")
        sToDate = SQLiteDate(sToDate)
        sFromDate = Tournament.StartDate

        Dim win As Integer = 0
        Dim perc As Integer = 0
        Dim lostWin As Integer = 0
        Dim lostPerc As Integer = 0
        Dim winCount As Integer = 0
        Dim lostCount As Integer = 0

        ' A side is skipped, leaving its sum at 0, when its first value is 999999 or its ID is 0.
        If CheckEarnedd <> 999999 And IDd <> 0 Then
            With r1
                .ConnectionString = dbConn
                .Where.CompletedDate.Value = sToDate
                .Where.CompletedDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
                ' TearOff adds a second condition on the same CompletedDate column, so the two
                ' conditions form a closed range rather than one replacing the other.
                fromParam = .Where.TearOff.CompletedDate
                fromParam.Value = sFromDate
                fromParam.Operator = WhereParameter.Operand.LessThanOrEqual
                .Where.ID.Conjuction = WhereParameter.Conj.[And]
                .Where.ID.Value = IDd
                .Where.ID.Operator = WhereParameter.Operand.Equal
                .Where.Events.Conjuction = WhereParameter.Conj.[And]
                .Where.Events.Value = Events
                .Where.Events.Operator = WhereParameter.Operand.Equal

                .Query.AddOrderBy("Events", WhereParameter.Dir.ASC)
                .Query.AddOrderBy("ID", WhereParameter.Dir.ASC)
                .Query.AddOrderBy("Points", WhereParameter.Dir.DESC)
                ' With Points sorted descending and Top 10, the loop sums that ID's ten largest
                ' entries. winCount records how many rows were found, at most ten.
                .Query.Top = 10

                .Query.Load("AND")
                If .RowCount > 0 Then
                    winCount = .RowCount
                    .Rewind()
                    Do While Not .EOF
                        win = CInt(win + .Points)
                        .MoveNext()
                    Loop
                End If
            End With
        End If

        If Wind <> 999999 And winPosd <> 0 Then
            With r2
                .ConnectionString = dbConn
                .Where.CompletedDate.Value = sToDate
                .Where.CompletedDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
                lostFromParam = .Where.TearOff.CompletedDate
                lostFromParam.Value = sFromDate
                lostFromParam.Operator = WhereParameter.Operand.LessThanOrEqual
                .Where.ID.Conjuction = WhereParameter.Conj.[And]
                .Where.ID.Value = winPosd
                .Where.ID.Operator = WhereParameter.Operand.Equal
                .Where.Events.Conjuction = WhereParameter.Conj.[And]
                .Where.Events.Value = Events
                .Where.Events.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("Events", WhereParameter.Dir.ASC)
                .Query.AddOrderBy("ID", WhereParameter.Dir.ASC)
                .Query.AddOrderBy("Points", WhereParameter.Dir.DESC)
                .Query.Top = 10

                .Query.Load("AND")
                If .RowCount > 0 Then
                    lostCount = .RowCount
                    .Rewind()
                    Do While Not .EOF
                        lostWin = CInt(lostWin + .Points)
                        .MoveNext()
                    Loop
                End If
            End With
        End If

        'Innitialize value
        If win = 0 And lostWin = 0 Then
            ' perc and lostPerc are Integers, so each Double result is rounded to the nearest
            ' whole number, with halves going to the even one. With no points on either side, the
            ' winner value is 2. With only lostWin 250 it is 1 + 2.5 = 3.5, stored as 4. With win
            ' 300 over 3 rows and lostWin 150 it is 100 + 1.5 = 101.5, stored as 102.
            perc = 2
        Else
            If win = 0 Then
                perc = 1 + lostWin / 100
            Else
                perc = win / winCount + lostWin / 100
            End If
        End If

        'it not execute when win, dont change value
        If lostWin > 0 Then
            ' A lostWin above 0 means rows were found, so lostCount is at least 1 here. For
            ' example, 450 over 3 rows gives 150; otherwise lostPerc stays 0.
            lostPerc = lostWin / lostCount
        End If
        ' Each field is raised only when its value is above its threshold; otherwise it keeps the
        ' 0 set on entry.
        If perc > pointEarned Then WinnerPoint = perc
        If lostPerc > CheckEarned Then LoserPoint = lostPerc
    End Sub
#End Region

#Region "Point Won"
    ''' <summary>
    ''' Copies each line-up result of this tournament with a nonzero ExistID and a PointWon above 0
    ''' into PointsWon. Each row is stamped with a completion date six days after the tournament
    ''' start. All inserts share one transaction, and the commit after the loop is reached only if
    ''' every insert succeeded.
    ''' </summary>
    Private Sub UpdatePointsWon()
        Dim sCompleteDate As String
        Dim sql As String
        Dim oPointsWon As New PointsWon
        Dim oTeamLineUp As New TeamLineUp
        Dim oCmd As SQLite.SQLiteCommand
        Dim oCon As SQLite.SQLiteConnection

        ' The date goes through DisplayDate, a dd-MMM-yyyy string and SQLiteDate, the same
        ' conversion used for the ranking window.
        sCompleteDate = DateAdd(DateInterval.Day, 6, CDate(DisplayDate(Tournament.StartDate)))
        sCompleteDate = Format(CDate(sCompleteDate), "dd-MMM-yyyy")
        sCompleteDate = SQLiteDate(sCompleteDate)
        With oTeamLineUp
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            ' The parentheses group the last two conditions, giving TournamentID AND (ExistID <> 0
            ' AND PointWon > 0).
            .Query.AddConjunction(WhereParameter.Conj.[And])
            .Query.OpenParenthesis()
            .Where.ExistID.Value = 0
            .Where.ExistID.Operator = WhereParameter.Operand.NotEqual
            .Where.PointWon.Conjuction = WhereParameter.Conj.[And]
            .Where.PointWon.Value = 0
            .Where.PointWon.Operator = WhereParameter.Operand.GreaterThan
            .Query.CloseParenthesis()
            .Query.AddOrderBy("Events", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("ExistID", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                oCon = New SQLite.SQLiteConnection(dbConn)
                oCmd = New SQLite.SQLiteCommand
                oCon.Open()
                oCon.BeginTransaction()
                .Rewind()
                Do Until .EOF
                    oCmd = oCon.CreateCommand
                    sql = "Insert into PointsWon (TournamentID,CompletedDate,Events, ID, Points, Round) values ("
                    sql = sql & lTournamentID.ToString & ","
                    sql = sql & "'" & sCompleteDate & "',"
                    ' Events Single maps to MS or WS and anything else to MD or WD, with level 91
                    ' choosing the first of each pair. These are the same codes
                    ' CalculateRankingPoint filters on.
                    If CurrentTournament.Level = 91 Then
                        sql = sql & "'" & IIf(oTeamLineUp.Events = "Single", "MS", "MD") & "',"
                    Else
                        sql = sql & "'" & IIf(oTeamLineUp.Events = "Single", "WS", "WD") & "',"
                    End If
                    sql = sql & oTeamLineUp.ExistID.ToString & ","
                    sql = sql & oTeamLineUp.PointWon.ToString & ","
                    ' Round is the only text value taken from the row, so its single quotes are
                    ' doubled to keep the literal intact.
                    sql = sql & "'" & Replace(oTeamLineUp.Round, "'", "''") & "');"
                    Try
                        oCmd.CommandText = sql
                        oCmd.ExecuteNonQuery()
                    Catch errStage As Exception
                        ' Any failed insert rolls back every row already inserted in this call and
                        ' passes the error on, so nothing is stored.
                        oCmd.Transaction.Rollback()
                        oCon.Close()
                        oCon = Nothing
                        Throw
                    End Try
                    .MoveNext()
                Loop
                oCmd.Transaction.Commit()
                oCon.Close()
                oCon = Nothing
            End If
        End With
    End Sub
    ''' <summary>
    ''' For each Double line-up row of this tournament with ExistID 0 and a PointWon above 0, saves
    ''' a new MD record. The record takes the row's players and attributes, with Control set to
    ''' System and Performance to 999999. The new MDID is then written back into that row's ExistID,
    ''' so UpdatePointsWon's nonzero-ExistID filter includes the row afterwards.
    ''' </summary>
    Private Sub CopyNewMD()


        Dim oTeamLineUp As New TeamLineUp
        Dim newMSID, newMDID As Integer
        Dim oMS As New MS
        Dim oMD As New MD
        Dim oCmd As SQLite.SQLiteCommand
        Dim oCon As SQLite.SQLiteConnection
        Dim sql As String

        With oTeamLineUp
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.Events.Conjuction = WhereParameter.Conj.[And]
            .Where.Events.Value = "Double"
            .Where.Events.Operator = WhereParameter.Operand.Equal
            .Where.ExistID.Conjuction = WhereParameter.Conj.[And]
            .Where.ExistID.Value = 0
            .Where.ExistID.Operator = WhereParameter.Operand.Equal
            .Where.PointWon.Conjuction = WhereParameter.Conj.[And]
            .Where.PointWon.Value = 0
            .Where.PointWon.Operator = WhereParameter.Operand.GreaterThan
            .Query.AddOrderBy("Events", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("ExistID", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                oCon = New SQLite.SQLiteConnection(dbConn)
                oCmd = New SQLite.SQLiteCommand

                ' No transaction is opened here. Each Save and each update stands alone, so a
                ' failed update removes the just-saved MD record and passes the error on, with
                ' earlier rows already linked.
                oCon.Open()

                Do Until .EOF
                    If .Events = "Single" Then
                        oMS = New MS
                        oMS.ConnectionString = dbConn

                        oMS.AddNew()
                        oMS.Performance = 999999
                        oMS.PlayerID = .PlayerID1
                        oMS.Control = "System"
                        oMS.Speed = .Speed
                        oMS.Stamina = .Stamina
                        oMS.Defensive = .Defensive
                        oMS.Consistence = .Consistence
                        oMS.Netshot = .NetShot
                        oMS.Serve = .Serve
                        oMS.Warmup = .Warmup
                        oMS.Save()
                        newMSID = oMS.MSID

                        'Update New ID
                        oCmd = oCon.CreateCommand
                        sql = "Update TeamLineUp Set ExistID = "
                        sql = sql & newMSID.ToString & " "
                        sql = sql & "Where LineUpID = "
                        sql = sql & .LineUpID.ToString & ";"
                        Try
                            oCmd.CommandText = sql
                            oCmd.ExecuteNonQuery()
                        Catch errStage As Exception
                            oCon.Close()
                            oCon = Nothing
                            Exit Sub
                        End Try
                    Else
                        oMD = New MD
                        oMD.ConnectionString = dbConn

                        oMD.AddNew()
                        oMD.Performance = 999999
                        oMD.PlayerID1 = .PlayerID1
                        oMD.PlayerID2 = .PlayerID2
                        oMD.Control = "System"
                        oMD.Speed = .Speed
                        oMD.Stamina = .Stamina
                        oMD.Defensive = .Defensive
                        oMD.Consistence = .Consistence
                        oMD.Netshot = .NetShot
                        oMD.Serve = .Serve
                        oMD.Warmup = .Warmup
                        oMD.EndParthner = 1
                        oMD.MixCountry = 0
                        oMD.Save()
                        ' The update stores whatever MDID holds after Save, which links the
                        ' line-up row to the record just saved.
                        newMDID = oMD.MDID

                        'Update New ID
                        oCmd = oCon.CreateCommand
                        sql = "Update TeamLineUp Set ExistID = "
                        sql = sql & newMDID.ToString & " "
                        sql = sql & "Where LineUpID = "
                        sql = sql & .LineUpID.ToString & ";"

                        Try
                            oCmd.CommandText = sql
                            oCmd.ExecuteNonQuery()
                        Catch errStage As Exception
                            oCon.Close()
                            oCon = Nothing
                            oMD.MarkAsDeleted()
                            oMD.Save()
                            Throw
                        End Try
                    End If
                    .MoveNext()
                Loop
                oCon.Close()
                oCon = Nothing
            End If
        End With

    End Sub

#End Region

End Class
