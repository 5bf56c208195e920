' Works out a tournament's progress and updates players once match results come in.
' GetInCompleteRound queries Matches through dOOdads, filtered by dbConn and lTournamentID. The
' Worker handlers report ranking-point progress on frm and then refresh the winner tab and the
' main ranking panel. The lst_Match grid is shared state: column 1 holds a table name, column 9
' opens statistics, and the Tag values of columns 3 and 7 hold the two players' IDs.
' UpdatePerformance uses those cells, the c and d arrays and ran to change one stat per player in
' a single SQLite transaction.
Imports MyGeneration.dOOdads

Partial Public Class frmTournament
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks rounds in the fixed order 1, 2, 3, Quarter, Semi, Final and returns the first round
    ''' that still has a match without a WinID. Returns "1" when every round is decided.
    ''' </summary>
    Private Function GetInCompleteRound() As String
        ' One Matches object is reused for every round, and each query sets a new Round value on
        ' the same Where parameters before loading again.
        Dim r As New Matches
        Dim retstr As String

        ' This default is also what the function returns when the tournament has no match rows at
        ' all, because every query then has RowCount 0.
        retstr = "1"
        'Who win round 1
        With r
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal

            .Where.Round.Conjuction = WhereParameter.Conj.And
            .Where.Round.Value = "1"
            .Where.Round.Operator = WhereParameter.Operand.Equal

            .Where.WinID.Conjuction = WhereParameter.Conj.And
            .Where.WinID.Operator = WhereParameter.Operand.IsNull
            ' The filter is TournamentID = lTournamentID AND Round = value AND WinID IS NULL, so
            ' any row found is a match in that round with no winner yet.
            .Query.Load("AND")

            ' A RowCount above zero stops the search at that round. For example, if rounds 1 and 2
            ' have no open matches but round 3 has two, the result is "3".
            If .RowCount > 0 Then
                retstr = "1"
            Else
                'who win round 2
                With r
                    ' Each nested block repeats the whole filter setup and changes only the Round
                    ' string, so the checks run strictly in order from the earliest round.
                    .ConnectionString = dbConn
                    .Where.TournamentID.Value = lTournamentID
                    .Where.TournamentID.Operator = WhereParameter.Operand.Equal

                    .Where.Round.Conjuction = WhereParameter.Conj.And
                    .Where.Round.Value = "2"
                    .Where.Round.Operator = WhereParameter.Operand.Equal

                    .Where.WinID.Conjuction = WhereParameter.Conj.And
                    .Where.WinID.Operator = WhereParameter.Operand.IsNull
                    .Query.Load("AND")
                End With
                If .RowCount > 0 Then
                    retstr = "2"
                Else
                    'who win round 3
                    With r
                        .ConnectionString = dbConn
                        .Where.TournamentID.Value = lTournamentID
                        .Where.TournamentID.Operator = WhereParameter.Operand.Equal

                        .Where.Round.Conjuction = WhereParameter.Conj.And
                        .Where.Round.Value = "3"
                        .Where.Round.Operator = WhereParameter.Operand.Equal

                        .Where.WinID.Conjuction = WhereParameter.Conj.And
                        .Where.WinID.Operator = WhereParameter.Operand.IsNull
                        .Query.Load("AND")
                    End With
                    If .RowCount > 0 Then
                        retstr = "3"
                    Else
                        'who win round 1/4
                        With r
                            .ConnectionString = dbConn
                            .Where.TournamentID.Value = lTournamentID
                            .Where.TournamentID.Operator = WhereParameter.Operand.Equal

                            .Where.Round.Conjuction = WhereParameter.Conj.And
                            .Where.Round.Value = "Quarter"
                            .Where.Round.Operator = WhereParameter.Operand.Equal

                            .Where.WinID.Conjuction = WhereParameter.Conj.And
                            .Where.WinID.Operator = WhereParameter.Operand.IsNull
                            .Query.Load("AND")
                        End With
                        If .RowCount > 0 Then
                            retstr = "Quarter"
                        Else
                            'who win half
                            With r
                                .ConnectionString = dbConn
                                .Where.TournamentID.Value = lTournamentID
                                .Where.TournamentID.Operator = WhereParameter.Operand.Equal

                                .Where.Round.Conjuction = WhereParameter.Conj.And
                                .Where.Round.Value = "Semi"
                                .Where.Round.Operator = WhereParameter.Operand.Equal

                                .Where.WinID.Conjuction = WhereParameter.Conj.And
                                .Where.WinID.Operator = WhereParameter.Operand.IsNull
                                .Query.Load("AND")
                            End With
                            If .RowCount > 0 Then
                                retstr = "Semi"
                            Else
                                'who win Final
                                With r
                                    .ConnectionString = dbConn
                                    .Where.TournamentID.Value = lTournamentID
                                    .Where.TournamentID.Operator = WhereParameter.Operand.Equal

                                    .Where.Round.Conjuction = WhereParameter.Conj.And
                                    .Where.Round.Value = "Final"
                                    .Where.Round.Operator = WhereParameter.Operand.Equal

                                    .Where.WinID.Conjuction = WhereParameter.Conj.And
                                    .Where.WinID.Operator = WhereParameter.Operand.IsNull
                                    .Query.Load("AND")
                                End With
                                ' If even the Final has no open match, retstr keeps its starting
                                ' "1".
                                If .RowCount > 0 Then
                                    retstr = "Final"
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End With
        ' Callers get one of the strings "1", "2", "3", "Quarter", "Semi" or "Final".
        Return retstr
    End Function

    Private Sub Worker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles Worker.ProgressChanged
        ' The worker's ReportProgress percentage is shown on the progress form's label.
        frm.lbl_Description.Text = "Calculate ranking points " & e.ProgressPercentage & "%"
    End Sub

    Private Sub Worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        ' The main form is enabled again and the progress form closed before any error is shown.
        frmMain.Enabled = True
        frm.Close()
        If e.Error IsNot Nothing Then MsgBox(e.Error.Message, MsgBoxStyle.Critical)

        ' The winner tab and ranking panel reload even when the worker ended with an error.
        Load_WinnerTab()
        frmMain.RefreshMainPanel_Ranking()
    End Sub
    Private Sub lst_Match_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Match.CellDoubleClick
        ' Only column 9 reacts, and RowIndex >= 0 skips the header row.
        If e.ColumnIndex = 9 AndAlso e.RowIndex >= 0 Then
            ' Column 1 supplies both its Tag and its Value, and column 8 supplies its Value.
            MatchStatistics(lTournamentID, lst_Match.Rows(e.RowIndex).Cells(1).Tag, lst_Match.Rows(e.RowIndex).Cells(1).Value, lst_Match.Rows(e.RowIndex).Cells(8).Value)
        End If
    End Sub

    Private Sub lst_Match_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_Match.CellMouseMove
        ' The hand cursor marks column 9 as the clickable statistics column.
        If e.ColumnIndex = 9 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub
    'Khi da co KQ tran dau trong tournament se update lai performance cua player de tran dau sau thay doi hon

    Private Sub UpdatePerformance(ByVal MatchNo As Integer, ByVal WinID As Integer)
        ' dcount is the change for c and the row ID in column 3, and pcount is the change for d
        ' and the row ID in column 7. j and i pick the stat index, from 1 to 7.
        Dim dcount, pcount, i, j, k As Integer
        Dim p_sqlstr As String = ""
        Dim p_sqlstr1 As String = ""
        ' Nothing happens when both c(8) and d(8) equal 999999.
        If c(8) <> 999999 OrElse d(8) <> 999999 Then
            ' Random.Next(1, 4) returns 1 to 3, and Next(1, 8) returns 1 to 7, matching the seven
            ' stat cases below.
            dcount = ran.Next(1, 4)
            pcount = ran.Next(1, 4)
            j = ran.Next(1, 8)
            i = ran.Next(1, 8)
            'Change point
            If lst_Match.Rows(MatchNo).Cells(3).Tag = WinID AndAlso c(8) > d(8) Then
                pcount = -pcount
            ElseIf lst_Match.Rows(MatchNo).Cells(7).Tag = WinID AndAlso d(8) > c(8) Then
                dcount = -dcount
            Else
                pcount = 0
                dcount = 0
            End If
            ' A nonzero dcount is turned from a delta into the new absolute stat value.
            If dcount <> 0 Then
                ' Example: c(j) = 50 and dcount = 2 gives 52, or dcount = -2 gives 48.
                dcount = dcount + c(j)
                ' A result outside 1 to 99 falls back to the old value, so the UPDATE then writes
                ' the stat unchanged.
                If dcount < 1 OrElse dcount > 99 Then
                    dcount = c(j)
                End If
                ' For stats other than indexes 2 and 3, the new value is stored in c(j) and the
                ' sum of c(1) to c(7) is checked. A sum above 630 resets dcount to the old value.
                If j <> 2 AndAlso j <> 3 Then
                    Dim p_old As Integer
                    p_old = c(j)
                    c(j) = dcount
                    Dim pc As Integer = 0
                    For k = 1 To 7
                        pc = pc + c(k)
                    Next
                    If pc > (630) Then
                        dcount = p_old
                    End If
                End If
                ' The table name comes from the text in grid column 1.
                p_sqlstr = "Update " & lst_Match.Rows(MatchNo).Cells(1).Value & " set "
                Select Case j
                    Case 1
                        p_sqlstr += ( _
                         " speed = " & dcount.ToString & " ")
                    Case 2
                        p_sqlstr += ( _
                         " Defensive = " & dcount.ToString & " ")
                    Case 3
                        p_sqlstr += ( _
                         " Warmup = " & dcount.ToString & " ")
                    Case 4
                        p_sqlstr += ( _
                         " Netshot = " & dcount.ToString & " ")
                    Case 5
                        p_sqlstr += ( _
                         " Consistence = " & dcount.ToString & " ")
                    Case 6
                        p_sqlstr += ( _
                         " Stamina = " & dcount.ToString & " ")
                    Case 7
                        p_sqlstr += ( _
                         " Serve = " & dcount.ToString & " ")
                End Select
                ' The key column is the table name followed by "ID", matched against the column 3
                ' player's Tag.
                p_sqlstr += ( _
                 "where " & lst_Match.Rows(MatchNo).Cells(1).Value & "ID = " & CInt(lst_Match.Rows(MatchNo).Cells(3).Tag) & ";")
            End If
            ' This block mirrors the c block for d, stat index i and the column 7 player.
            If pcount <> 0 Then
                pcount = pcount + d(i)
                If pcount < 1 OrElse pcount > 99 Then
                    pcount = d(i)
                End If
                If i <> 2 AndAlso i <> 3 Then
                    Dim p_old As Integer
                    p_old = d(i)
                    d(i) = pcount
                    Dim pc As Integer = 0
                    For k = 1 To 7
                        pc = pc + d(k)
                    Next
                    If pc > (630) Then
                        pcount = p_old
                    End If
                End If
                ' The second statement targets the same table as the first.
                p_sqlstr1 = "Update " & lst_Match.Rows(MatchNo).Cells(1).Value & " set "
                Select Case i
                    Case 1
                        p_sqlstr1 += ( _
                         " speed = " & pcount.ToString & " ")
                    Case 2
                        p_sqlstr1 += ( _
                         " Defensive = " & pcount.ToString & " ")
                    Case 3
                        p_sqlstr1 += ( _
                         " Warmup = " & pcount.ToString & " ")
                    Case 4
                        p_sqlstr1 += ( _
                         " Netshot = " & pcount.ToString & " ")
                    Case 5
                        p_sqlstr1 += ( _
                         " Consistence = " & pcount.ToString & " ")
                    Case 6
                        p_sqlstr1 += ( _
                         " Stamina = " & pcount.ToString & " ")
                    Case 7
                        p_sqlstr1 += ( _
                         " Serve = " & pcount.ToString & " ")
                End Select
                ' Both statements end with a semicolon, so they can be joined into one command
                ' text.
                p_sqlstr1 += ( _
                   "where " & lst_Match.Rows(MatchNo).Cells(1).Value & "ID = " & CInt(lst_Match.Rows(MatchNo).Cells(7).Tag) & ";")
            End If
            ' Both deltas are set together or cleared together by the branch above, so both
            ' updates normally run together.
            If pcount <> 0 OrElse dcount <> 0 Then
                Dim cnn As New Finisar.SQLite.SQLiteConnection(dbConn)
                Dim cmd As New Finisar.SQLite.SQLiteCommand
                cnn.Open()
                ' The updates run inside one transaction, so either both players change or neither
                ' does.
                cnn.BeginTransaction()

                cmd = cnn.CreateCommand

                Try
                    ' Both UPDATE statements go through in a single ExecuteNonQuery call.
                    cmd.CommandText = p_sqlstr & p_sqlstr1
                    cmd.ExecuteNonQuery()
                    cmd.Transaction.Commit()
                    cnn.Close()
                    cnn = Nothing
                Catch ex As Exception
                    ' On any exception the transaction is rolled back and the connection closed.
                    ' The error is not reported to the user.
                    cmd.Transaction.Rollback()
                    cnn.Close()
                    cnn = Nothing
                End Try
            End If
        End If
    End Sub
End Class
