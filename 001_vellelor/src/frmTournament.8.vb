' Turns finished tournament matches into ranking points and ranking positions, and records live
' scores on the match grid. A background worker runs three steps in order. GenerateRankingPoint
' writes a PointsWon row for each knocked-out player and for the winner. UpdateRankingTable totals
' each player's best ten results per event into new Ranking rows, over a window ending six days
' after the tournament start. UpdateCurrentRanking turns those totals into a Performance position
' in each event table. The three steps share the tournament's start date, tournament ID and
' connection string. The PlayLive functions show a score-entry dialog, then pass its result to the
' grid, the event's winner field and SaveMatchResult.
Imports System.ComponentModel
Imports Finisar.SQLite
Imports MyGeneration.dOOdads

Partial Public Class frmTournament
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one PointsWon row that credits ID with the points for Round. Round is a label from
    ''' "First" to "Winner"; the first three are stored as "1" to "3" and the rest keep their name.
    ''' A label outside the seven cases writes nothing. pts and CompletedDate here are the
    ''' form-level members of those names, not the locals declared in GenerateRankingPoint.
    ''' </summary>
    Private Sub UpdateRankingPoint(ByVal Events As String, ByVal ID As Integer, ByVal Round As String)
        Dim pw As New PointsWon
        pw.ConnectionString = dbConn

        ' pts slots follow round order: 1 to 3 for the early rounds, 4 Quarter, 5 Semi, 6 Runner
        ' Up, 7 Winner.
        Select Case Round
            Case "First"
                With pw
                    .AddNew()
                    .Events = Events
                    .TournamentID = lTournamentID
                    .Points = pts(1)
                    .Round = "1"
                    .CompletedDate = CompletedDate
                    .ID = ID
                    ' Saving inside each case writes the row at once, unlike GenerateRankingPoint,
                    ' which saves all its rows together.
                    .Save()
                End With
            Case "Second"
                With pw
                    .AddNew()
                    .Events = Events
                    .TournamentID = lTournamentID
                    .Points = pts(2)
                    .Round = "2"
                    .CompletedDate = CompletedDate
                    .ID = ID
                    .Save()
                End With
            Case "Third"
                With pw
                    .AddNew()
                    .Events = Events
                    .TournamentID = lTournamentID
                    .Points = pts(3)
                    .Round = "3"
                    .CompletedDate = CompletedDate
                    .ID = ID
                    .Save()
                End With
            Case "Quarter"
                With pw
                    .AddNew()
                    .Events = Events
                    .TournamentID = lTournamentID
                    .Points = pts(4)
                    .Round = "Quarter"
                    .CompletedDate = CompletedDate
                    .ID = ID
                    .Save()
                End With
            Case "Semi"
                With pw
                    .AddNew()
                    .Events = Events
                    .TournamentID = lTournamentID
                    .Points = pts(5)
                    .Round = "Semi"
                    .CompletedDate = CompletedDate
                    .ID = ID
                    .Save()
                End With
            Case "Runner Up"
                With pw
                    .AddNew()
                    .Events = Events
                    .TournamentID = lTournamentID
                    .Points = pts(6)
                    .Round = "Runner Up"
                    .CompletedDate = CompletedDate
                    .ID = ID
                    .Save()
                End With
            Case "Winner"

                With pw
                    .AddNew()
                    .Events = Events
                    .TournamentID = lTournamentID
                    .Points = pts(7)
                    .Round = "Winner"
                    .CompletedDate = CompletedDate
                    .ID = ID
                    .Save()
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Builds the PointsWon rows for this tournament: each player knocked out in a round gets that
    ''' round's points. In the final, the loser gets the runner-up points and the winner gets the
    ''' winner points. Points per round come from the RankSystem rows for the organiser's level; if
    ''' there are none, the method returns with nothing written.
    ''' </summary>
    Private Sub GenerateRankingPoint()
        Dim i As Integer
        ' Indexes run 0 to 7. Slot 0 stays unused and slots 1 to 7 are filled in RankSystem ID
        ' order, so the seventh row by ID supplies the winner's points.
        Dim pts(7) As Integer
        Dim level As Integer
        Dim CompletedDate As String
        Dim matchID As Matches
        Dim o As New TournamentOrg
        Dim rs As New RankSystem
        Dim pw As PointsWon

        matchID = New Matches
        pw = New PointsWon

        'get the assign point
        CompletedDate = DateAdd(DateInterval.Day, 6, CDate(DisplayDate(Tournament.StartDate)))
        ' The date is normalised to dd-MMM-yyyy text before SQLiteDate converts it for storage.
        CompletedDate = Format(CDate(CompletedDate), "dd-MMM-yyyy")
        CompletedDate = SQLiteDate(CompletedDate)


        With o
            .ConnectionString = dbConn
            .LoadByPrimaryKey(Tournament.OrgID)
            ' If the organiser is not found, level stays 0 and the RankSystem lookup below filters
            ' on level 0.
            If .RowCount > 0 Then
                level = .Level
            End If
        End With
        With rs
            .ConnectionString = dbConn
            .Where.Level.Value = level
            .Where.Level.Operator = WhereParameter.Operand.Equal
            ' Ordering by ID is what maps each row to a round slot, so changing RankSystem IDs
            ' changes which round gets which points.
            .Query.AddOrderBy(RankSystem.ColumnNames.ID, WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                i = 1
                Do While Not .EOF
                    ' Seven rows fill pts(1) to pts(7); with fewer rows, the later slots stay 0
                    ' and those rounds score nothing.
                    pts(i) = .Point
                    .MoveNext()
                    i = i + 1
                Loop
            Else
                ' Nothing is written here, but Worker_DoWork still goes on to UpdateRankingTable
                ' afterwards.
                Exit Sub
            End If
        End With

        matchID.ConnectionString = dbConn
        matchID.Where.TournamentID.Value = lTournamentID
        matchID.Where.TournamentID.Operator = WhereParameter.Operand.Equal
        ' GameNo order only affects the order in which rows are added, since all rows are saved
        ' together below.
        matchID.Query.AddOrderBy(Matches.ColumnNames.GameNo, WhereParameter.Dir.Asc)
        matchID.Query.Load()
        If matchID.RowCount > 0 Then
            matchID.Rewind()
            With pw
                .ConnectionString = dbConn
                Do While Not matchID.EOF
                    ' A match with -1 on either side gets no points.
                    If matchID.ID1 <> -1 AndAlso matchID.ID2 <> -1 Then
                        ' Only rounds "1", "2", "3", "Quarter", "Semi" and "Final" score; any
                        ' other Round value adds nothing.
                        Select Case matchID.Round
                            Case "1"
                                With pw
                                    .AddNew()
                                    .Events = matchID.Events
                                    .TournamentID = lTournamentID
                                    .Points = pts(1)
                                    .Round = "1"
                                    .CompletedDate = CompletedDate
                                    ' The loser is credited. With ID1 = 12, ID2 = 30 and WinID =
                                    ' 12, the row goes to 30. If WinID matches neither side, ID1
                                    ' is credited.
                                    If matchID.WinID = matchID.ID1 Then
                                        .ID = matchID.ID2
                                    Else
                                        .ID = matchID.ID1
                                    End If
                                End With
                            Case "2"
                                With pw
                                    .AddNew()
                                    .Events = matchID.Events
                                    .TournamentID = lTournamentID
                                    .Points = pts(2)
                                    .Round = "2"
                                    .CompletedDate = CompletedDate
                                    If matchID.WinID = matchID.ID1 Then
                                        .ID = matchID.ID2
                                    Else
                                        .ID = matchID.ID1
                                    End If
                                End With
                            Case "3"
                                With pw
                                    .AddNew()
                                    .Events = matchID.Events
                                    .TournamentID = lTournamentID
                                    .Points = pts(3)
                                    .Round = "3"
                                    .CompletedDate = CompletedDate
                                    If matchID.WinID = matchID.ID1 Then
                                        .ID = matchID.ID2
                                    Else
                                        .ID = matchID.ID1
                                    End If
                                End With
                            Case "Quarter"
                                With pw
                                    .AddNew()
                                    .Events = matchID.Events
                                    .TournamentID = lTournamentID
                                    .Points = pts(4)
                                    .Round = "Quarter"
                                    .CompletedDate = CompletedDate
                                    If matchID.WinID = matchID.ID1 Then
                                        .ID = matchID.ID2
                                    Else
                                        .ID = matchID.ID1
                                    End If
                                End With
                            Case "Semi"
                                With pw
                                    .AddNew()
                                    .Events = matchID.Events
                                    .TournamentID = lTournamentID
                                    .Points = pts(5)
                                    .Round = "Semi"
                                    .CompletedDate = CompletedDate
                                    If matchID.WinID = matchID.ID1 Then
                                        .ID = matchID.ID2
                                    Else
                                        .ID = matchID.ID1
                                    End If
                                End With
                            ' The final adds two rows: the loser with pts(6) under "Runner Up",
                            ' and the winner with pts(7) under "Winner".
                            Case "Final"
                                With pw
                                    .AddNew()
                                    .Events = matchID.Events
                                    .TournamentID = lTournamentID
                                    .Points = pts(6)
                                    .Round = "Runner Up"
                                    .CompletedDate = CompletedDate
                                    If matchID.WinID = matchID.ID1 Then
                                        .ID = matchID.ID2
                                    Else
                                        .ID = matchID.ID1
                                    End If
                                End With

                                With pw
                                    .AddNew()
                                    .Events = matchID.Events
                                    .TournamentID = lTournamentID
                                    .Points = pts(7)
                                    .Round = "Winner"
                                    .CompletedDate = CompletedDate
                                    .ID = matchID.WinID
                                End With
                        End Select
                    End If
                    matchID.MoveNext()
                Loop
                ' One Save writes every row added in the loop, so a tournament's points go in
                ' together rather than match by match.
                .Save()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker thread. Points must be generated before the ranking table is
    ''' built, because UpdateRankingTable sums the PointsWon rows just written.
    ''' </summary>
    Private Sub Worker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Worker.DoWork
        Worker.WorkerReportsProgress = True
        Call GenerateRankingPoint()
        Call UpdateRankingTable()
    End Sub

    ''' <summary>
    ''' Sums each player's points per event over the previous 360 days into new Ranking rows dated
    ''' cRankDate, then recalculates positions. Only the ten highest results per player and event
    ''' count. Point holds their sum and Total holds how many results were counted, at most 10. All
    ''' inserts share one SQLite transaction; any failure rolls it back, closes the connection and
    ''' rethrows to the worker.
    ''' </summary>
    Private Sub UpdateRankingTable()
        Dim i, x, total As Integer
        Dim cRankDate As String
        Dim pw As New PointsWon
        Dim pos As Integer
        Dim Events As String = ""
        Dim First As Boolean
        Dim eDate As String
        Dim where As WhereParameter

        'get the completed date
        eDate = DateAdd(DateInterval.Day, -360, CDate(DisplayDate(Tournament.StartDate)))
        eDate = Format(CDate(eDate), "dd-MMM-yyyy")
        eDate = SQLiteDate(eDate)

        cRankDate = DateAdd(DateInterval.Day, 6, CDate(DisplayDate(Tournament.StartDate)))
        cRankDate = Format(CDate(cRankDate), "dd-MMM-yyyy")
        cRankDate = SQLiteDate(cRankDate)

        With pw
            .ConnectionString = dbConn

            'Query from the point won 
            .Where.CompletedDate.Value = eDate
            .Where.CompletedDate.Operator = WhereParameter.Operand.GreaterThan
            ' TearOff adds a second condition on the same CompletedDate column, which gives the
            ' window its upper end.
            where = .Where.TearOff.CompletedDate
            where.Value = cRankDate
            where.Operator = WhereParameter.Operand.LessThanOrEqual
            ' Sorting by event, then ID, then points descending groups each player's results for
            ' one event with the best first; the grouping loop depends on this order.
            .Query.AddOrderBy(PointsWon.ColumnNames.Events, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(PointsWon.ColumnNames.ID, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(PointsWon.ColumnNames.Points, WhereParameter.Dir.DESC)
            .Query.Load()

            If .RowCount > 0 Then
                .Rewind()
                ' The first row seeds the current group; pos and total start at 0 so that this row
                ' is counted by the first branch.
                x = .ID
                Events = .Events
                First = True
                pos = 0
                total = 0

                i = 1
                Dim row As Integer = .RowCount

                ' A separate raw connection carries the inserts so that they run in one
                ' transaction, apart from the dOOdads object used for reading.
                Dim cn As New SQLiteConnection(dbConn)
                Dim command As New SQLiteCommand
                cn.Open()
                cn.BeginTransaction()

                Do While Not .EOF
                    'ID or event not the same, the competing begin
                    If x = .ID AndAlso Events = .Events Then
                        If pos < 10 Then
                            total = total + .Points
                            Events = .Events
                            pos = pos + 1
                        End If
                    Else
                        'Calculate Ranking table parameter
                        'insert to Ranking table
                        'insert into Rank table
                        command = cn.CreateCommand
                        ' A change of player or event closes the previous group: its sum goes into
                        ' Point and its count into Total. Single quotes in Events are doubled
                        ' inside the quoted literal, and the numbers and RankDate are written as
                        ' plain text.
                        Dim st As String = "Insert into Ranking (ID,Point,RankDate,Events,Total) values ("
                        st = st & x.ToString() & ","
                        st = st & total.ToString & ","
                        st = st & "'" & cRankDate.ToString & "',"
                        st = st & "'" & Replace(Events, "'", "''") & "',"
                        st = st & pos.ToString & ");"

                        Try
                            command.CommandText = st
                            command.ExecuteNonQuery()
                        Catch ex As Exception
                            ' The exception is rethrown after the rollback so the worker sees the
                            ' failure.
                            command.Transaction.Rollback()
                            cn.Close()
                            cn = Nothing
                            Throw
                        End Try
                        ' The current row opens the new group and already counts as its first
                        ' result, so pos restarts at 1.
                        total = .Points
                        Events = .Events
                        pos = 1
                        x = .ID
                    End If
                    .MoveNext()

                    i = i + 1

                    ' Progress is taken from the counter i over the row count; with 200 rows,
                    ' after the first row i is 2 and the report is 1 percent.
                    Dim percent As Integer = CInt((i / row) * 100)

                    Worker.ReportProgress(percent, 0)
                Loop
                Worker.ReportProgress(98, 0)

                ' The last group is never closed inside the loop, so it is inserted here after the
                ' loop ends.
                Dim st1 As String = "Insert into Ranking (ID,Point,RankDate,Events,Total) values ("
                st1 = st1 & x.ToString() & ","
                st1 = st1 & total.ToString & ","
                st1 = st1 & "'" & cRankDate.ToString & "',"
                st1 = st1 & "'" & Replace(Events, "'", "''") & "',"
                st1 = st1 & pos.ToString & ");"

                command = cn.CreateCommand
                Try
                    command.CommandText = st1
                    command.ExecuteNonQuery()
                Catch ex As Exception
                    command.Transaction.Rollback()

                    cn.Close()
                    cn = Nothing
                    Throw
                End Try
                ' All Ranking inserts are committed together, before positions are recalculated
                ' from them.
                command.Transaction.Commit()
                cn.Close()
                cn = Nothing

                ' This runs only when some PointsWon rows fell in the window; otherwise no Ranking
                ' rows are added and positions stay as they were.
                Call UpdateCurrentRanking(cRankDate)

                Worker.ReportProgress(100, 0)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Recomputes the Performance position in the MS, MD, WS, WD and XD tables from the Ranking
    ''' rows dated RankDate, all inside one transaction. Every Performance is first set to 999999,
    ''' so anyone without a row on that date keeps that value. Each event's view is then read by
    ''' points descending, and each row gets its rank.
    ''' </summary>
    Private Sub UpdateCurrentRanking(ByVal RankDate As String)
        Dim i, r As Integer
        Dim rs_md As New V_Rank_MD
        Dim rs_ms As New V_Rank_MS
        Dim rs_wd As New V_Rank_WD
        Dim rs_ws As New V_Rank_WS
        Dim rs_xd As New V_Rank_XD
        Dim cn As New SQLiteConnection(dbConn)
        Dim command As New SQLiteCommand
        Dim StrQuery As String

        Dim r_pos As Integer

        cn.Open()
        cn.BeginTransaction()
        command = cn.CreateCommand

        ' The five resets go in one command text and run as the first step inside the transaction.
        StrQuery = "Update MS set Performance = 999999; "
        StrQuery = StrQuery & "Update MD set Performance = 999999; "
        StrQuery = StrQuery & "Update WS set Performance = 999999; "
        StrQuery = StrQuery & "Update WD set Performance = 999999; "
        StrQuery = StrQuery & "Update XD set Performance = 999999; "

        Try
            command.CommandText = StrQuery
            command.ExecuteNonQuery()
        Catch ex As Exception
            command.Transaction.Rollback()

            cn.Close()
            cn = Nothing
            Throw
        End Try

        'begin to update ms table
        With rs_ms
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_MS.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                i = 1
                r = 1

                ' Ties share a rank and the next distinct total skips ahead: points 500, 400, 400,
                ' 300 give positions 1, 2, 2, 4, because r takes the row counter i only when the
                ' points change.
                r_pos = CInt(.Point)
                Do While Not .EOF
                    If r_pos <> .Point Then
                        r = i
                        r_pos = CInt(.Point)
                    End If

                    command = cn.CreateCommand
                    ' The view row's ID is matched against MSID to set that entry's position.
                    StrQuery = "Update MS set Performance = " & r.ToString & " where MSID = " & .ID.ToString & ";"

                    Try
                        command.CommandText = StrQuery
                        command.ExecuteNonQuery()
                    Catch ex As Exception
                        command.Transaction.Rollback()
                        cn.Close()
                        cn = Nothing
                        Throw
                    End Try

                    i = i + 1
                    .MoveNext()
                Loop
            End If

        End With
        'begin to update md's table
        With rs_md
            ' The MD pass follows the same tie rule, writing to MD by MDID.
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_MD.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                i = 1
                r = 1
                r_pos = CInt(.Point)
                Do While Not .EOF
                    If r_pos <> .Point Then
                        r = i
                        r_pos = CInt(.Point)
                    End If

                    command = cn.CreateCommand
                    StrQuery = "Update MD set Performance = " & r.ToString & " where MDID = " & .ID.ToString & ";"

                    Try
                        command.CommandText = StrQuery
                        command.ExecuteNonQuery()
                    Catch ex As Exception
                        command.Transaction.Rollback()
                        cn.Close()
                        cn = Nothing
                        Throw
                    End Try

                    i = i + 1
                    .MoveNext()
                Loop
            End If

        End With
        'begin to update ws's table
        With rs_ws
            ' The WS pass follows the same tie rule, writing to WS by WSID.
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_WS.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                i = 1
                r = 1
                r_pos = CInt(.Point)
                Do While Not .EOF
                    If r_pos <> .Point Then
                        r = i
                        r_pos = CInt(.Point)
                    End If

                    command = cn.CreateCommand
                    StrQuery = "Update WS set Performance = " & r.ToString & " where WSID = " & .ID.ToString & ";"

                    Try
                        command.CommandText = StrQuery
                        command.ExecuteNonQuery()
                    Catch ex As Exception
                        command.Transaction.Rollback()
                        cn.Close()
                        cn = Nothing
                        Throw
                    End Try

                    i = i + 1
                    .MoveNext()
                Loop
            End If
        End With
        'begin to update wd's table
        With rs_wd
            ' The WD pass follows the same tie rule, writing to WD by WDID.
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_WD.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                i = 1
                r = 1
                r_pos = CInt(.Point)
                Do While Not .EOF
                    If r_pos <> .Point Then
                        r = i
                        r_pos = CInt(.Point)
                    End If

                    command = cn.CreateCommand
                    StrQuery = "Update WD set Performance = " & r.ToString & " where WDID = " & .ID.ToString & ";"

                    Try
                        command.CommandText = StrQuery
                        command.ExecuteNonQuery()
                    Catch ex As Exception
                        command.Transaction.Rollback()
                        cn.Close()
                        cn = Nothing
                        Throw
                    End Try

                    i = i + 1
                    .MoveNext()
                Loop
            End If
        End With
        'begin to update xd's table
        With rs_xd
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_XD.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                i = 1
                r = 1
                ' Unlike the other four passes, XD assigns Point without CInt; the tie comparison
                ' works the same way.
                r_pos = .Point
                Do While Not .EOF
                    If r_pos <> .Point Then
                        r = i
                        r_pos = .Point
                    End If

                    command = cn.CreateCommand
                    StrQuery = "Update XD set Performance = " & r.ToString & " where XDID = " & .ID.ToString & ";"

                    Try
                        command.CommandText = StrQuery
                        command.ExecuteNonQuery()
                    Catch ex As Exception
                        command.Transaction.Rollback()
                        cn.Close()
                        cn = Nothing
                        Throw
                    End Try

                    i = i + 1
                    .MoveNext()
                Loop
            End If
        End With
        'end all steps
        command.Transaction.Commit()

        ' The resets and all five passes are committed together, so a failure in any pass rolls
        ' back the resets as well.
        cn.Close()
        cn = Nothing
    End Sub

    ''' <summary>
    ''' Opens the live-score dialog for a singles match. Once the dialog closes, any entered score
    ''' goes into grid row MatchNo: the score goes to column 8, and the winner's cell (column 3 or
    ''' 7, matched by Tag) turns bold. The winner is stored as WinMSID for "MS" and as WinWSID for
    ''' any other event, then SaveMatchResult records the three game scores. Returns the dialog's
    ''' LiveStatus whether or not a score was entered.
    ''' </summary>
    Private Function PlayLiveSingle(ByVal TournamentID As Integer, ByVal events As String, ByVal MatchID As Integer, ByVal MatchNo As Integer) As Boolean
        Dim I As New frmLiveSingle
        I.Passdata(TournamentID, events, MatchID, 0) '2 did not use
        I.Text = "Live Score"
        I.ShowDialog()
        I.Dispose()
        ' A blank score means no result was entered, so the grid and the match record stay
        ' unchanged.
        If Trim(I.Score) <> "" Then
            lst_Match.Rows(MatchNo).Cells(8).Value = I.Score
            If I.WinID = lst_Match.Rows(MatchNo).Cells(3).Tag Then
                lst_Match.Rows(MatchNo).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
            ElseIf I.WinID = lst_Match.Rows(MatchNo).Cells(7).Tag Then
                lst_Match.Rows(MatchNo).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
            End If
            lst_Match.Refresh()
            If events = "MS" Then
                WinMSID = I.WinID
            Else
                WinWSID = I.WinID
            End If
            SaveMatchResult(MatchID, MatchNo, I.WinID, I.Score1, I.Score2, I.Score3)
        End If
        PlayLiveSingle = I.LiveStatus
    End Function

    ''' <summary>
    ''' Doubles version of PlayLiveSingle: the winning side is bolded on both row MatchNo and row
    ''' MatchNo + 1. The winner goes to WinMDID, WinWDID or WinXDID by event; any other event sets
    ''' none of them, though the result is still saved.
    ''' </summary>
    Private Function PlayLiveDouble(ByVal TournamentID As Integer, ByVal events As String, ByVal MatchID As Integer, ByVal MatchNo As Integer) As Boolean
        Dim I As New frmLiveDouble
        I.Passdata(TournamentID, events, MatchID, 0) '2 did not use
        I.Text = "Live Score"
        I.ShowDialog()
        I.Dispose()
        If Trim(I.Score) <> "" Then
            lst_Match.Rows(MatchNo).Cells(8).Value = I.Score
            If I.WinID = lst_Match.Rows(MatchNo).Cells(3).Tag Then
                lst_Match.Rows(MatchNo).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                lst_Match.Rows(MatchNo + 1).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
            ElseIf I.WinID = lst_Match.Rows(MatchNo).Cells(7).Tag Then
                lst_Match.Rows(MatchNo).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                lst_Match.Rows(MatchNo + 1).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
            End If
            lst_Match.Refresh()
            If events = "MD" Then
                WinMDID = I.WinID
            ElseIf events = "WD" Then
                WinWDID = I.WinID
            ElseIf events = "XD" Then
                WinXDID = I.WinID
            End If
            SaveMatchResult(MatchID, MatchNo, I.WinID, I.Score1, I.Score2, I.Score3)
        End If
        PlayLiveDouble = I.LiveStatus
    End Function
End Class
