' Finishes a tournament's ranking work on a background worker. Worker_DoWork runs CopyNewMD or
' CopyNewWD, then UpdatePointsWon, then UpdateRankingTable, which sums recent PointsWon results
' into Ranking rows and then calls UpdateCurrentRanking to rewrite the Performance rank in the MS,
' MD, WS, WD and XD tables. Reads go through dOOdads entity objects with Where filters, while
' writes are SQL strings run on Finisar.SQLite connections that each method opens for itself.
' Progress goes to the label on frm, and when the work ends the completion handler marks the
' tournament Completed with its winners and reloads the views. The methods share the form's
' lTournamentID, Tournament, CountryIDWin and Worker, and the global dbConn.
Imports Finisar.SQLite
Imports MyGeneration.dOOdads
Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    Private Structure TeamSD
        Public ID As Integer
        Public PlayerID1 As Integer
        Public PlayerID2 As Integer
        Public PlayerName1 As String
        Public PlayerName2 As String
        Public Ranking As Integer
        Public TeamRanking As Integer
        Public AVGSkills As Integer
    End Structure

#Region "Update Ranking"
    ''' <summary>
    ''' Gives each doubles pair of this tournament that won points but has no WD record yet (ExistID
    ''' 0) a new WD row. It then writes the new WDID back into the lineup's ExistID, so a later run
    ''' leaves that pair out. The new row starts at Performance 999999, the unranked value that
    ''' UpdateCurrentRanking also resets to. It takes the pair's skills from the lineup and is set
    ''' to system control. Each pair gets its own Save and its own UPDATE, so pairs handled before a
    ''' failure keep their WD rows.
    ''' </summary>
    Private Sub CopyNewWD()
        Dim ts As New TeamLineUp
        Dim iExistID As Integer
        Dim tw As New WD
        Dim DBcomm As SQLiteCommand
        Dim DBconn As SQLiteConnection
        Dim strSQL As String

        With ts
            .ConnectionString = modGlobalConstants.dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.Events.Conjuction = WhereParameter.Conj.And
            .Where.Events.Value = "Double"
            .Where.Events.Operator = WhereParameter.Operand.Equal
            .Where.ExistID.Conjuction = WhereParameter.Conj.And
            .Where.ExistID.Value = 0
            .Where.ExistID.Operator = WhereParameter.Operand.Equal
            .Where.PointWon.Conjuction = WhereParameter.Conj.And
            .Where.PointWon.Value = 0
            ' The value is 0 with GreaterThan, so pairs that scored no points get no WD row.
            .Where.PointWon.Operator = WhereParameter.Operand.GreaterThan
            .Query.AddOrderBy(TeamLineUp.ColumnNames.Events, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(TeamLineUp.ColumnNames.ExistID, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()

                DBconn = New SQLiteConnection(modGlobalConstants.dbConn)
                DBcomm = New SQLiteCommand

                DBconn.Open()

                While .EOF = False
                    tw = New WD
                    With tw
                        .ConnectionString = modGlobalConstants.dbConn
                        .AddNew()

                        .Performance = 999999
                        .PlayerID1 = ts.PlayerID1
                        .PlayerID2 = ts.PlayerID2
                        .Control = "System"

                        .Speed = ts.Speed
                        .Stamina = ts.Stamina
                        .Defensive = ts.Defensive
                        .Consistence = ts.Consistence
                        .Netshot = ts.NetShot
                        .Serve = ts.Serve
                        .Warmup = ts.Warmup

                        .EndParthner = 1
                        .MixCountry = 0
                        .Save()

                        ' WDID is read only after Save, when the new row has its key.
                        iExistID = .WDID
                    End With

                    DBcomm = DBconn.CreateCommand()

                    ' A non-zero ExistID ties the lineup row to its WD row and keeps that row out
                    ' of the query above next time.
                    strSQL = "Update TeamLineUp Set ExistID = "
                    strSQL = strSQL + iExistID.ToString + " "
                    strSQL = strSQL + "Where LineUpID = "
                    strSQL = strSQL + ts.LineUpID.ToString + ";"

                    ' If this update fails the loop stops, the WD row saved above is removed and the
                    ' error is passed on.
                    Try
                        DBcomm.CommandText = strSQL
                        DBcomm.ExecuteNonQuery()
                    Catch ex As Exception
                        DBconn.Close()
                        DBconn = Nothing
                        tw.MarkAsDeleted()
                        tw.Save()
                        Throw
                    End Try
                    .MoveNext()
                End While
                DBconn.Close()
                DBconn = Nothing
            End If
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Rebuilds the Performance column of MS, MD, WS, WD and XD from the ranking totals for
    ''' RankDate, all in one transaction. Every row is first reset to 999999, so an entry with no
    ''' total for that date keeps that unranked value. Each V_Rank_* view is then read by descending
    ''' points, and ranks are written row by row. Any failing statement rolls the transaction back
    ''' and returns without raising, so the earlier Performance values stay in place.
    ''' </summary>
    Private Sub UpdateCurrentRanking(ByVal RankDate As String)

        Dim vRankingMS As New V_Rank_MS
        Dim vRankingMD As New V_Rank_MD
        Dim vRankingWS As New V_Rank_WS
        Dim vRankingWD As New V_Rank_WD
        Dim vRankingXD As New V_Rank_XD

        Dim sb As SQLiteConnection
        Dim sc As SQLiteCommand

        Dim strSQL As String
        Dim iRank, iTeamRank As Integer
        Dim prevPoint As Integer

        sb = New SQLiteConnection(dbConn)
        sc = New SQLiteCommand

        sb.Open()
        sb.BeginTransaction()

        sc = sb.CreateCommand

        ' One command carries all five resets, separated by semicolons, so with the transaction
        ' they stand or fall together.
        strSQL = "Update MS set Performance = 999999; "
        strSQL = strSQL + "Update MD set Performance = 999999; "
        strSQL = strSQL + "Update WS set Performance = 999999; "
        strSQL = strSQL + "Update WD set Performance = 999999; "
        strSQL = strSQL + "Update XD set Performance = 999999; "
        Try
            sc.CommandText = strSQL
            sc.ExecuteNonQuery()
        Catch ex As Exception
            sc.Transaction.Rollback()
            sb.Close()
            sb = Nothing
            Exit Sub
        End Try
        ' Group MS 
        With vRankingMS
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_MS.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                ' Tied totals share a rank and the next distinct total skips ahead. iRank counts
                ' rows, and iTeamRank moves to iRank only when the points change. For points 50,
                ' 50, 40, 30 the ranks written are 1, 1, 3, 4.
                iRank = 1
                iTeamRank = 1
                ' prevPoint is seeded with the first row's points, so the first row keeps rank 1.
                prevPoint = .Point
                While .EOF = False
                    If prevPoint <> .Point Then
                        iTeamRank = iRank
                        prevPoint = .Point
                    End If

                    sc = sb.CreateCommand
                    ' The view's ID is matched against MSID, so each view row updates its own MS
                    ' row.
                    strSQL = "Update MS set Performance = " + iTeamRank.ToString + " where MSID = " + .ID.ToString + ";"
                    Try
                        sc.CommandText = strSQL
                        sc.ExecuteNonQuery()
                    Catch ex As Exception
                        sc.Transaction.Rollback()
                        sb.Close()
                        sb = Nothing
                        Exit Sub
                    End Try
                    iRank = iRank + 1
                    .MoveNext()
                End While
            End If
        End With

        '  Group MD 
        With vRankingMD
            ' The same ranking walk as MS, applied to MD rows keyed by MDID.
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_MD.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                iRank = 1
                iTeamRank = 1
                prevPoint = .Point
                While .EOF = False
                    If prevPoint <> .Point Then
                        iTeamRank = iRank
                        prevPoint = .Point
                    End If

                    sc = sb.CreateCommand
                    strSQL = "Update MD set Performance = " + iTeamRank.ToString + " where MDID = " + .ID.ToString + ";"
                    Try
                        sc.CommandText = strSQL
                        sc.ExecuteNonQuery()
                    Catch ex As Exception
                        sc.Transaction.Rollback()
                        sb.Close()
                        sb = Nothing
                        Exit Sub
                    End Try
                    iRank = iRank + 1
                    .MoveNext()
                End While
            End If
        End With

        '  Group WS 
        With vRankingWS
            ' The same ranking walk, applied to WS rows keyed by WSID.
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_WS.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                iRank = 1
                iTeamRank = 1
                prevPoint = .Point
                While .EOF = False
                    If prevPoint <> .Point Then
                        iTeamRank = iRank
                        prevPoint = .Point
                    End If

                    sc = sb.CreateCommand
                    strSQL = "Update WS set Performance = " + iTeamRank.ToString + " where WSID = " + .ID.ToString + ";"
                    Try
                        sc.CommandText = strSQL
                        sc.ExecuteNonQuery()
                    Catch ex As Exception
                        sc.Transaction.Rollback()
                        sb.Close()
                        sb = Nothing
                        Exit Sub
                    End Try
                    iRank = iRank + 1
                    .MoveNext()
                End While
            End If
        End With

        '  Group WD 
        With vRankingWD
            ' The same ranking walk, applied to WD rows keyed by WDID.
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_WD.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                iRank = 1
                iTeamRank = 1
                prevPoint = .Point
                While .EOF = False
                    If prevPoint <> .Point Then
                        iTeamRank = iRank
                        prevPoint = .Point
                    End If

                    sc = sb.CreateCommand
                    strSQL = "Update WD set Performance = " + iTeamRank.ToString + " where WDID = " + .ID.ToString + ";"
                    Try
                        sc.CommandText = strSQL
                        sc.ExecuteNonQuery()
                    Catch ex As Exception
                        sc.Transaction.Rollback()
                        sb.Close()
                        sb = Nothing
                        Exit Sub
                    End Try
                    iRank = iRank + 1
                    .MoveNext()
                End While
            End If
        End With

        '  Group XD 
        With vRankingXD
            ' The same ranking walk, applied to XD rows keyed by XDID.
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Rank_XD.ColumnNames.Point, WhereParameter.Dir.DESC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                iRank = 1
                iTeamRank = 1
                prevPoint = .Point
                While .EOF = False
                    If prevPoint <> .Point Then
                        iTeamRank = iRank
                        prevPoint = .Point
                    End If

                    sc = sb.CreateCommand
                    strSQL = "Update XD set Performance = " + iTeamRank.ToString + " where XDID = " + .ID.ToString + ";"
                    Try
                        sc.CommandText = strSQL
                        sc.ExecuteNonQuery()
                    Catch ex As Exception
                        sc.Transaction.Rollback()
                        sb.Close()
                        sb = Nothing
                        Exit Sub
                    End Try
                    iRank = iRank + 1
                    .MoveNext()
                End While
            End If
        End With

        ' Commit is reached only when every update above succeeded. sc is the last command created
        ' on sb, and its Transaction is the one begun at the start.
        sc.Transaction.Commit()
        sb.Close()
        sb = Nothing
    End Sub
    ''' <summary>
    ''' Builds one Ranking row per ID and event from PointsWon rows completed between 360 days
    ''' before the tournament start and 6 days after it. At most the 10 best results of each group
    ''' are summed. Every row gets the window end as its RankDate, and once the rows are committed
    ''' UpdateCurrentRanking turns those totals into positions.
    ''' </summary>
    Private Sub UpdateRankingTable()
        'Rank 1 is the best

        Dim prevDate As String
        Dim nextDate As String
        Dim prevID As Integer
        Dim RowCount As Integer
        Dim Evt As String = ""
        Dim First As Boolean
        Dim j, TotalRec, idx As Integer

        Dim pw As New PointsWon

        'Collect points by competition days
        prevDate = CStr(DateAdd(DateInterval.Day, -4 * 90, CDate(DisplayDate(Tournament.StartDate))))
        prevDate = Format(CDate(prevDate), "dd-MMM-yyyy")
        prevDate = SQLiteDate(prevDate)

        ' The window ends 6 days after the start date. This same value becomes the RankDate of
        ' every inserted row and is the date UpdateCurrentRanking ranks by.
        nextDate = CStr(DateAdd(DateInterval.Day, 6, CDate(DisplayDate(Tournament.StartDate))))
        nextDate = Format(CDate(nextDate), "dd-MMM-yyyy")
        nextDate = SQLiteDate(nextDate)

        With pw
            .ConnectionString = dbConn
            .Where.CompletedDate.Value = prevDate
            .Where.CompletedDate.Operator = WhereParameter.Operand.GreaterThanOrEqual

            ' TearOff adds a second condition on the same CompletedDate column, so both bounds
            ' apply and each end of the window is inclusive.
            With .Where.TearOff.CompletedDate
                .Value = nextDate
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With

            ' The sort keeps each event and ID together with points descending inside the group,
            ' so the first 10 rows of a group are its 10 best.
            .Query.AddOrderBy(PointsWon.ColumnNames.Events, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(PointsWon.ColumnNames.ID, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(PointsWon.ColumnNames.Points, WhereParameter.Dir.DESC)
            .Query.Load("AND")
        End With

        ' If no results fall in the window, nothing is inserted and UpdateCurrentRanking is not
        ' called.
        If pw.RowCount > 0 Then
            pw.Rewind()

            ' Seeding prevID and Evt from the first row makes that row take the first branch and
            ' open the first group.
            prevID = pw.ID
            Evt = pw.Events
            First = True
            RowCount = 0
            Dim TotalPoint As Integer = 0
            Dim strSQL As String
            Dim DBcomm As SQLiteCommand
            Dim DBconn As SQLiteConnection

            idx = 1
            TotalRec = pw.RowCount
            DBconn = New SQLiteConnection(modGlobalConstants.dbConn)
            DBcomm = New SQLiteCommand

            DBconn.Open()
            DBconn.BeginTransaction()
            While pw.EOF = False
                ' Rows of the current group are summed while fewer than 10 have been taken. An
                ' 11th or later row of the same group matches neither branch and is skipped. For
                ' example, ID 7 in MS with 12 results adds its top 10 points and ignores 2. The
                ' first row of the next group then writes (7, total, window end, MS, 10).
                If prevID = pw.ID AndAlso Evt = pw.Events AndAlso RowCount < 10 Then
                    TotalPoint += pw.Points
                    Evt = pw.Events
                    RowCount += 1
                ElseIf prevID <> pw.ID OrElse Evt <> pw.Events Then

                    DBcomm = DBconn.CreateCommand()

                    strSQL = "Insert into Ranking (ID,Point,RankDate,Events,Total) values ("
                    strSQL = strSQL & prevID.ToString & ","
                    strSQL = strSQL & TotalPoint.ToString & ","
                    strSQL = strSQL & "'" & nextDate.ToString & "',"
                    ' Quotes in the event name are doubled so the SQL literal stays well formed.
                    strSQL = strSQL & "'" & Replace(Evt, "'", "''") & "',"
                    strSQL = strSQL & RowCount.ToString & ");"

                    Try
                        DBcomm.CommandText = strSQL
                        DBcomm.ExecuteNonQuery()
                    Catch ex As Exception
                        DBcomm.Transaction.Rollback()
                        DBconn.Close()
                        DBconn = Nothing
                        Exit Sub
                    End Try

                    TotalPoint = pw.Points
                    Evt = pw.Events

                    RowCount = 1
                    prevID = pw.ID
                End If
                pw.MoveNext()
                idx += 1
                j = CInt((idx / TotalRec) * 100.0)
                Worker.ReportProgress(j, 0)
            End While

            'Process the final list
            Worker.ReportProgress(98, 0)
            ' The loop inserts a group only when the next one begins, so the last group is written
            ' here, after the loop.
            DBcomm = DBconn.CreateCommand()
            strSQL = "Insert into Ranking (ID,Point,RankDate,Events,Total) values ("
            strSQL = strSQL & prevID.ToString & ","
            strSQL = strSQL & TotalPoint.ToString & ","
            strSQL = strSQL & "'" & nextDate.ToString & "',"
            strSQL = strSQL & "'" & Replace(Evt, "'", "''") & "',"
            strSQL = strSQL & RowCount.ToString & ");"

            Try
                DBcomm.CommandText = strSQL
                DBcomm.ExecuteNonQuery()
            Catch ex As Exception
                DBcomm.Transaction.Rollback()
                DBconn.Close()
                DBconn = Nothing
                Exit Sub
            End Try
            ' The inserts are committed before UpdateCurrentRanking runs, and that method opens
            ' its own connection and transaction.
            DBcomm.Transaction.Commit()
            DBconn.Close()
            DBconn = Nothing

            'Update current ranking for all events
            UpdateCurrentRanking(nextDate)

            Worker.ReportProgress(100, 0)
        End If
    End Sub

    'Worker
    Private Sub Worker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Worker.DoWork
        ' ReportProgress, called later in UpdateRankingTable, needs this flag set, so it is set
        ' before any step runs.
        Worker.WorkerReportsProgress = True

        ' Tournaments of level 91 copy new MD pairs and all others copy new WD pairs; points and
        ' ranking totals are then rebuilt in that order. An exception from any step ends the work
        ' and reaches RunWorkerCompleted as e.Error.
        If CurrentTournament.Level = 91 Then
            CopyNewMD()
        Else
            CopyNewWD()
        End If
        UpdatePointsWon()
        UpdateRankingTable()
    End Sub
    ''' <summary>
    ''' Runs on the thread that started the worker, so the label on frm can be set here.
    ''' </summary>
    Private Sub Worker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles Worker.ProgressChanged
        frm.lbl_Description.Text = "Calculate ranking points " & e.ProgressPercentage & "%"
    End Sub
    ''' <summary>
    ''' Runs once the ranking work ends, on the starting thread. It re-enables the main form, closes
    ''' the progress form, reports an error the work ended with, then records the result.
    ''' </summary>
    Private Sub Worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted

        'Completed
        frmMain.Enabled = True
        frm.Close()
        If e.Error IsNot Nothing Then MsgBox("The ranking points could not be saved: " & e.Error.Message, MsgBoxStyle.Exclamation)

        ' These steps run whether or not e.Error is set, so the tournament is marked Completed
        ' even when the ranking work ended with an error.
        Load_WinnerTab()
        ' The status is written before LoadCurrentTournament, so the reload sees Completed.
        UpdateTournamentStatusCompleted()
        LoadCurrentTournament()
        frmMain.RefreshMainPanel_Ranking()
    End Sub

    'Update Tournament table
    Private Sub UpdateTournamentStatusCompleted()
        ' Marks the tournament Completed and stores its winners from CountryIDWin: index 0 goes to
        ' MSWin, 1 to MDWin, 2 to WSWin and 3 to WDWin. A failing update is caught and only closes
        ' the connection, so the caller gets no exception.
        Dim DBcomm As SQLiteCommand
        Dim DBconn As SQLiteConnection
        Dim strSQL As String

        DBconn = New SQLiteConnection(modGlobalConstants.dbConn)
        DBcomm = New SQLiteCommand

        DBconn.Open()
        DBcomm = DBconn.CreateCommand

        strSQL = "Update Tournaments set "
        strSQL = strSQL & "Status = 'Completed',"
        strSQL = strSQL & "MSWin = " & CountryIDWin(0).ToString & ", "
        strSQL = strSQL & "MDWin = " & CountryIDWin(1).ToString & ", "
        strSQL = strSQL & "WSWin = " & CountryIDWin(2).ToString & ", "
        strSQL = strSQL & "WDWin = " & CountryIDWin(3).ToString & " "
        strSQL = strSQL & "where TournamentID =" & lTournamentID & ";"
        Try
            DBcomm.CommandText = strSQL
            DBcomm.ExecuteNonQuery()

            DBconn.Close()
            DBconn = Nothing
        Catch ex As Exception
            DBconn.Close()
            DBconn = Nothing
        End Try
    End Sub

    'DGV event
    Private Sub lst_Match_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Match.CellDoubleClick
        ' Column 9 opens match statistics, with the match of cell 1, the game code of cell 2 and the score of cell 8.
        If e.ColumnIndex = 9 AndAlso e.RowIndex >= 0 Then
            Call MatchStatistics(lTournamentID, lst_Match.Rows(e.RowIndex).Cells(1).Tag, lst_Match.Rows(e.RowIndex).Cells(2).Value, lst_Match.Rows(e.RowIndex).Cells(8).Value)
        End If
    End Sub
    ''' <summary>
    ''' The hand cursor shows only over column 9, the column whose double-click opens match
    ''' statistics.
    ''' </summary>
    Private Sub lst_Match_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_Match.CellMouseMove
        If e.ColumnIndex = 9 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub
End Class
