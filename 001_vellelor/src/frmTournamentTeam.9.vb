' Writes a tie's chosen line-up into the TeamMatchDetails table of the SQLite database, then
' reloads the matches tab. SaveTeamLineUp reads the game format from GetGameFormat. It pairs five
' game rows that follow RowIndex in lst_Match with singles or doubles picks from the form's
' SingleAPick, SingleBPick, DoubleAPick and DoubleBPick arrays. All five UPDATE statements are
' sent as one batch inside a transaction. Before the call, the form must have lst_Match in row
' order, the tags set in its columns 1 and 8, lTournamentID set, and the pick arrays filled.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient

Imports DevComponents.DotNetBar
Imports Finisar.SQLite
Imports MyGeneration.dOOdads
Imports ColorTrackBar

Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

#Region "SaveTeamLineUp"
    ''' <summary>
    ''' The game rows sit at offsets 1, 2, 4, 5 and 7 after RowIndex, so rows RowIndex+3 and
    ''' RowIndex+6 are never written. The grid must reach at least row RowIndex+7, SingleAPick and
    ''' SingleBPick must hold indices 0 to 2, and DoubleAPick and DoubleBPick must hold indices 0
    ''' and 1. Otherwise the lookups throw while the batch is being built, before anything is
    ''' executed.
    ''' </summary>
    Private Sub SaveTeamLineUp(ByVal RowIndex As Integer)

        Dim SelectBackColor As New Color
        Dim BackColor As New Color

        ' GameFormat holds one value, so at most one branch below opens this connection; Open is
        ' therefore called no more than once per call.
        Dim cn As New SQLiteConnection(dbConn)
        Dim cm As New SQLiteCommand
        Dim sql As String = ""
        ' The format decides which offset row receives which event label and pick index. A value
        ' outside 1 to 5 matches no branch, so nothing is opened or written, yet the matches tab
        ' is still reloaded at the end.
        Dim GameFormat As Integer = GetGameFormat()
        SelectBackColor = lst_Match.Rows(RowIndex + 1).DefaultCellStyle.BackColor
        If SelectBackColor = Color.Linen Then
            BackColor = Color.White
        Else
            BackColor = Color.Linen
        End If
        ' The Finally guarantees the connection is closed whether the batch commits, rolls back or
        ' throws. The commit at the end of this block runs only when cm carries a transaction,
        ' which is not the case when no format branch ran.
        Try
            ' Format 1 interleaves singles and doubles: offsets +1, +2, +4, +5 and +7 get S1, D1,
            ' S2, D2 and S3.
            If GameFormat = 1 Then
                cn.Open()
                ' The object returned here is not stored in a local variable; the rollback and the
                ' commit below reach the transaction through cm.Transaction.
                cn.BeginTransaction()
                cm = cn.CreateCommand
                ' Each statement sets one game's event label plus both line-up IDs. The A arrays
                ' feed LineUpID1 and the B arrays feed LineUpID2. The row is found by tournament,
                ' the match tag in column 1 and the game tag in column 8 of the target grid row.
                sql = "Update TeamMatchDetails Set PlayEvents = 'S1', "
                sql &= "LineUpID1 = " & SingleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 1).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 1).Cells(8).Tag & ";"
                ' Statements are joined with semicolons, so the single ExecuteNonQuery below runs
                ' all five as one command text.
                sql &= "Update TeamMatchDetails Set PlayEvents = 'D1', "
                sql &= "LineUpID1 = " & DoubleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 2).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 2).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S2', "
                sql &= "LineUpID1 = " & SingleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 4).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 4).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'D2', "
                sql &= "LineUpID1 = " & DoubleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 5).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 5).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S3', "
                sql &= "LineUpID1 = " & SingleAPick(2).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(2).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 7).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 7).Cells(8).Tag & ";"


                ' Because the whole batch goes through one call, a failure in any of the five
                ' statements lands in this Catch.
                Try
                    cm.CommandText = sql
                    cm.ExecuteNonQuery()

                Catch Exp As Exception
                    ' Rolling back before rethrowing undoes any statement of the batch that
                    ' already ran. The rethrow then skips the commit and the reload, while the
                    ' outer Finally still closes the connection.
                    cm.Transaction.Rollback()
                    Throw

                End Try
            End If

            ' Format 2 plays two singles first: +1 S1, +2 S2, +4 D1, +5 D2, +7 S3. For example,
            ' with RowIndex = 10, rows 11, 12, 14, 15 and 17 get S1, S2, D1, D2 and S3, and rows
            ' 13 and 16 keep their stored values.
            If GameFormat = 2 Then
                cn.Open()
                cn.BeginTransaction()
                cm = cn.CreateCommand
                sql = "Update TeamMatchDetails Set PlayEvents = 'S1', "
                sql &= "LineUpID1 = " & SingleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 1).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 1).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S2', "
                sql &= "LineUpID1 = " & SingleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 2).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 2).Cells(8).Tag & ";"

                ' Compared with format 1, the labels and picks at offsets +2 and +4 are swapped:
                ' S2 comes second and D1 comes third.
                sql &= "Update TeamMatchDetails Set PlayEvents = 'D1', "
                sql &= "LineUpID1 = " & DoubleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 4).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 4).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'D2', "
                sql &= "LineUpID1 = " & DoubleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 5).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 5).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S3', "
                sql &= "LineUpID1 = " & SingleAPick(2).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(2).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 7).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 7).Cells(8).Tag & ";"


                Try
                    cm.CommandText = sql
                    cm.ExecuteNonQuery()

                Catch Exp As Exception
                    cm.Transaction.Rollback()
                    Throw

                End Try
            End If

            ' Format 3 runs three singles and then two doubles: +1 S1, +2 S2, +4 S3, +5 D1, +7 D2.
            If GameFormat = 3 Then
                cn.Open()
                cn.BeginTransaction()
                cm = cn.CreateCommand
                sql = "Update TeamMatchDetails Set PlayEvents = 'S1', "
                sql &= "LineUpID1 = " & SingleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 1).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 1).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S2', "
                sql &= "LineUpID1 = " & SingleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 2).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 2).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S3', "
                sql &= "LineUpID1 = " & SingleAPick(2).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(2).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 4).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 4).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'D1', "
                sql &= "LineUpID1 = " & DoubleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 5).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 5).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'D2', "
                sql &= "LineUpID1 = " & DoubleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 7).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 7).Cells(8).Tag & ";"


                Try
                    cm.CommandText = sql
                    cm.ExecuteNonQuery()

                Catch Exp As Exception
                    cm.Transaction.Rollback()
                    Throw

                End Try
            End If

            ' Format 4 equals format 3 except the doubles trade places. Offset +5 gets D2 with
            ' pick index 1, and offset +7 gets D1 with pick index 0.
            If GameFormat = 4 Then
                cn.Open()
                cn.BeginTransaction()
                cm = cn.CreateCommand
                sql = "Update TeamMatchDetails Set PlayEvents = 'S1', "
                sql &= "LineUpID1 = " & SingleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 1).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 1).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S2', "
                sql &= "LineUpID1 = " & SingleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 2).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 2).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S3', "
                sql &= "LineUpID1 = " & SingleAPick(2).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(2).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 4).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 4).Cells(8).Tag & ";"

                ' The D2 statement here uses index 1 of both doubles arrays even though it targets
                ' the earlier row, +5.
                sql &= "Update TeamMatchDetails Set PlayEvents = 'D2', "
                sql &= "LineUpID1 = " & DoubleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 5).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 5).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'D1', "
                sql &= "LineUpID1 = " & DoubleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 7).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 7).Cells(8).Tag & ";"


                Try
                    cm.CommandText = sql
                    cm.ExecuteNonQuery()

                Catch Exp As Exception
                    cm.Transaction.Rollback()
                    Throw

                End Try
            End If

            ' Format 5 reverses the singles: +1 gets S3 with pick index 2, +2 gets S2, and +4 gets
            ' S1 with index 0. Then +5 gets D1 and +7 gets D2.
            If GameFormat = 5 Then
                cn.Open()
                cn.BeginTransaction()
                cm = cn.CreateCommand

                ' Appending with &= from the first statement gives the same text as the assignment
                ' used in the other branches. This holds because sql is still empty here: only one
                ' branch runs per call.
                sql &= "Update TeamMatchDetails Set PlayEvents = 'S3', "
                sql &= "LineUpID1 = " & SingleAPick(2).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(2).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 1).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 1).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S2', "
                sql &= "LineUpID1 = " & SingleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 2).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 2).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'S1', "
                sql &= "LineUpID1 = " & SingleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & SingleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 4).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 4).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'D1', "
                sql &= "LineUpID1 = " & DoubleAPick(0).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(0).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 5).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 5).Cells(8).Tag & ";"

                sql &= "Update TeamMatchDetails Set PlayEvents = 'D2', "
                sql &= "LineUpID1 = " & DoubleAPick(1).ID & ", "
                sql &= "LineUpID2 = " & DoubleBPick(1).ID & " "
                sql &= "where TournamentID = " & lTournamentID & " "
                sql &= "and MatchID = " & lst_Match.Rows(RowIndex + 7).Cells(1).Tag & " "
                sql &= "and GameID = " & lst_Match.Rows(RowIndex + 7).Cells(8).Tag & ";"


                Try
                    cm.CommandText = sql
                    cm.ExecuteNonQuery()

                Catch Exp As Exception
                    cm.Transaction.Rollback()
                    Throw

                End Try
            End If


            'Save Data.
            If cm.Transaction IsNot Nothing Then cm.Transaction.Commit()
        Finally
            ' Closing here releases the connection on every path, including a rollback followed by
            ' a rethrow.
            cn.Close()
        End Try
        ' Only the local reference is cleared; the connection was already closed in the Finally.
        cn = Nothing

        ' Reloads the matches tab for the round returned by GetInCompleteRound, so the grid shows
        ' the saved line-up. This line is reached only after a successful commit or when no format
        ' matched, because any failure rethrows before it.
        Call Load_MatchesTab(GetInCompleteRound)


    End Sub
#End Region

End Class
