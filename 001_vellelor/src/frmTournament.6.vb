' Lists a tournament's matches for one chosen round in the lst_Match grid and plays them one after
' another. A day label click calls LoadMatches, which highlights that label, queries V_Matches for
' the round and the current lTournamentID, and writes one grid row per singles match and two per
' doubles match. Cells(1).Tag holds the MatchID that the other handlers read back. Clicking the
' play-type column switches a match between Auto and Live and saves that to its Matches record.
' The Play button walks the grid from the first unscored match, hands each match to PlayingMatch,
' PlayLiveSingle or PlayLiveDouble, and on Day 6 stores event winners and the completed status in
' the Tournaments record, while the Playing flag and disabled day labels keep another run or
' reload from starting.
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Math
Imports System.data
Imports MyGeneration.dOOdads

Partial Public Class frmTournament
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills lst_Match with the matches of one round, where Round is "1", "2", "3", "Quarter",
    ''' "Semi" or "Final" as passed by the day label handlers. It also decides whether Play is
    ''' enabled: ret stays True only while every shown match has both ID1 and ID2 filled.
    ''' </summary>
    Private Sub LoadMatches(ByVal Round As String)
        Dim ret As Boolean = True

        Dim m As New V_Matches
        Dim ID1, ID2 As Integer
        Dim bgColor As Color = New Color
        Dim intCount As Integer
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Resets all six labels first, so only the label for this round ends up highlighted.
        RefreshDayButton()

        ret = True

        ' Rounds 1 to 3 show as "First", "Second" and "Third" in the Round column, and the
        ' knockout rounds show their own name. A value outside these six leaves RoundName as it
        ' was.
        Select Case Round
            Case "1"
                lbl_Day1.BackColor = Color.MediumSpringGreen
                RoundName = "First"
            Case "2"
                lbl_Day2.BackColor = Color.MediumSpringGreen
                RoundName = "Second"
            Case "3"
                lbl_Day3.BackColor = Color.MediumSpringGreen
                RoundName = "Third"
            Case "Quarter"
                lbl_Day4.BackColor = Color.MediumSpringGreen
                RoundName = Round
            Case "Semi"
                lbl_Day5.BackColor = Color.MediumSpringGreen
                RoundName = Round
            Case "Final"
                lbl_Day6.BackColor = Color.MediumSpringGreen
                RoundName = Round
        End Select

        ' Cleared before the query, so a reload never appends to the previous round's rows.
        lst_Match.Rows.Clear()

        With m
            .ConnectionString = dbConn
            ' Selects rows whose Round equals the passed value and whose TournamentID equals
            ' lTournamentID, joined with AND and ordered by MatchNo, so grid order follows match
            ' numbering.
            .Where.Round.Value = Round
            .Where.Round.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.TournamentID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.[And]
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Matches.ColumnNames.MatchNo, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                ' count is the match number shown in column 0 and drives row shading. intCount is
                ' the grid row index, which moves one further ahead of count for each doubles
                ' match because those take two rows.
                Dim count As Integer = 1

                Do While Not .EOF

                    ' Rows whose GameNo is one of these eight values get no grid row and don't
                    ' advance count; the record pointer just moves on.
                    If .GameNo <> 1 And .GameNo <> 5 And .GameNo <> 9 And .GameNo <> 13 And .GameNo <> 20 And .GameNo <> 24 And .GameNo <> 28 And .GameNo <> 32 Then


                        ' A blank ID means that side isn't set yet, so the tag gets 0 and ret
                        ' turns False, which disables Play after loading.
                        If .s_ID1 <> "" Then
                            ID1 = .ID1
                        Else
                            ID1 = 0
                            ret = False
                        End If
                        If .s_ID2 <> "" Then
                            ID2 = .ID2
                        Else
                            ID2 = 0
                            ret = False
                        End If

                        ' Shading follows the match number, not the row, so both rows of a doubles
                        ' match share a colour: with MS, MD, WS the rows are white, linen, linen,
                        ' white.
                        If count Mod 2 = 0 Then
                            bgColor = Color.Linen
                        Else
                            bgColor = Color.White
                        End If

                        ' On the first row of a match, column 1 holds the event code tagged with
                        ' MatchID and column 2 the round name tagged with GameNo. Columns 3 and 7
                        ' hold the first players tagged with their IDs, column 8 the three scores
                        ' joined by spaces, and column 10 the play type.
                        lst_Match.Rows.Add()
                        lst_Match.Rows(intCount).Height = 21
                        lst_Match.Rows(intCount).Cells(0).Value = count.ToString
                        lst_Match.Rows(intCount).Cells(1).Value = .Events
                        lst_Match.Rows(intCount).Cells(1).Tag = .MatchID
                        lst_Match.Rows(intCount).Cells(2).Value = RoundName
                        lst_Match.Rows(intCount).Cells(2).Tag = .GameNo
                        lst_Match.Rows(intCount).Cells(3).Value = .PlayerName1a
                        lst_Match.Rows(intCount).Cells(3).Tag = ID1
                        lst_Match.Rows(intCount).Cells(4).Value = GetSamllFlagIcon(.CountryName1a)
                        lst_Match.Rows(intCount).Cells(5).Value = " - "
                        lst_Match.Rows(intCount).Cells(6).Value = GetSamllFlagIcon(.CountryName2a)
                        lst_Match.Rows(intCount).Cells(7).Value = .PlayerName2a
                        lst_Match.Rows(intCount).Cells(7).Tag = ID2
                        ' With all three scores empty this becomes two spaces, which
                        ' but_Play_Click trims to "" to spot an unplayed match.
                        lst_Match.Rows(intCount).Cells(8).Value = .Score1 & " " & .Score2 & " " & .Score3
                        lst_Match.Rows(intCount).Cells(9).Value = GetSamllFlagIcon("stats_icon")
                        lst_Match.Rows(intCount).Cells(10).Value = .PlayType
                        lst_Match.Rows(intCount).DefaultCellStyle.BackColor = bgColor
                        ' The winner's name is bolded by comparing the string form of WinID with
                        ' each side's ID; when it matches neither side, neither name is bold.
                        If .s_WinID = .s_ID1 Then
                            lst_Match.Rows(intCount).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                        ElseIf .s_WinID = .s_ID2 Then
                            lst_Match.Rows(intCount).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                        End If

                        ' Any play type other than "Auto" is shown bold, matching the toggle in
                        ' lst_Match_CellClick.
                        If .PlayType = "Auto" Then
                            lst_Match.Rows(intCount).Cells(10).Style.Font = New Font(Me.Font, FontStyle.Regular)
                        Else
                            lst_Match.Rows(intCount).Cells(10).Style.Font = New Font(Me.Font, FontStyle.Bold)
                        End If

                        ' MS and WS take one row, and every other event code gets a second row for
                        ' the partner players, the b fields.
                        If .Events = "MS" Or .Events = "WS" Then
                            .MoveNext()
                        Else
                            intCount = intCount + 1
                            lst_Match.Rows.Add()
                            lst_Match.Rows(intCount).Height = 21
                            ' The partner row leaves columns 0 to 2, 5 and 8 empty, and column 10
                            ' becomes a new text cell with no value. So only the first row of a
                            ' doubles match carries the event code, MatchID, score and play type.
                            lst_Match.Rows(intCount).Cells(0).Value = ""
                            lst_Match.Rows(intCount).Cells(1).Value = ""
                            lst_Match.Rows(intCount).Cells(2).Value = ""
                            lst_Match.Rows(intCount).Cells(3).Value = .PlayerName1b
                            lst_Match.Rows(intCount).Cells(4).Value = GetSamllFlagIcon(.CountryName1b)
                            lst_Match.Rows(intCount).Cells(6).Value = GetSamllFlagIcon(.CountryName2b)
                            lst_Match.Rows(intCount).Cells(7).Value = .PlayerName2b
                            lst_Match.Rows(intCount).Cells(9).Value = GetSamllFlagIcon("blank")
                            lst_Match.Rows(intCount).Cells(10) = New DataGridViewTextBoxCell
                            lst_Match.Rows(intCount).DefaultCellStyle.BackColor = bgColor
                            If .s_WinID = .s_ID1 Then
                                lst_Match.Rows(intCount).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                            ElseIf .s_WinID = .s_ID2 Then
                                lst_Match.Rows(intCount).Cells(7).Style.Font = New Font(Me.Font, FontStyle.Bold)
                            End If
                            .MoveNext()
                        End If
                        ' Counts the row just written; for doubles intCount already moved once for
                        ' the partner row.
                        intCount = intCount + 1

                        count = count + 1

                    Else
                        .MoveNext()
                    End If
                Loop
            End If

        End With

        If ret = False Then
            but_Play.Enabled = False
        Else
            but_Play.Enabled = True
        End If

        ' Clears the selection on the first row so no match starts out highlighted.
        lst_Match.Rows(0).Selected = False
        m = Nothing
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Puts all six day labels back to the default control colour.
    ''' </summary>
    Private Sub RefreshDayButton()
        lbl_Day1.BackColor = SystemColors.Control
        lbl_Day2.BackColor = SystemColors.Control
        lbl_Day3.BackColor = SystemColors.Control
        lbl_Day4.BackColor = SystemColors.Control
        lbl_Day5.BackColor = SystemColors.Control
        lbl_Day6.BackColor = SystemColors.Control
    End Sub
    ''' <summary>
    ''' Each day label loads its round: labels 1 to 3 load the numbered rounds, and labels 4 to 6
    ''' load Quarter, Semi and Final.
    ''' </summary>
    Private Sub lbl_Day1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day1.Click
        LoadMatches("1")
    End Sub
    Private Sub lbl_Day2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day2.Click
        LoadMatches("2")
    End Sub
    Private Sub lbl_Day3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day3.Click
        LoadMatches("3")
    End Sub

    Private Sub lbl_Day4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day4.Click
        LoadMatches("Quarter")
    End Sub

    Private Sub lbl_Day5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day5.Click
        LoadMatches("Semi")
    End Sub

    Private Sub lbl_Day6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day6.Click
        LoadMatches("Final")

    End Sub

    ''' <summary>
    ''' Clicking column 10 of a data row switches "Auto" to "Live"; any other value, including an
    ''' empty one, becomes "Auto". The font is set to match what LoadMatches uses.
    ''' </summary>
    Private Sub lst_Match_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Match.CellClick
        If e.ColumnIndex = 10 AndAlso e.RowIndex >= 0 Then
            If lst_Match.Rows(e.RowIndex).Cells(10).Value = "Auto" Then
                lst_Match.Rows(e.RowIndex).Cells(10).Value = "Live"
                lst_Match.Rows(e.RowIndex).Cells(10).Style.Font = New Font(Me.Font, FontStyle.Bold)
            Else
                lst_Match.Rows(e.RowIndex).Cells(10).Value = "Auto"
                lst_Match.Rows(e.RowIndex).Cells(10).Style.Font = New Font(Me.Font, FontStyle.Regular)
            End If

            ' Writes the new play type straight to the Matches record keyed by the MatchID in
            ' Cells(1).Tag; if no record is found, nothing is saved.
            Dim m As New Matches
            With m
                .ConnectionString = dbConn
                .LoadByPrimaryKey(lst_Match.Rows(e.RowIndex).Cells(1).Tag)
                If .RowCount > 0 Then
                    .PlayType = lst_Match.Rows(e.RowIndex).Cells(10).Value
                    .Save()
                End If
            End With
            m = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Plays the current round's matches in turn, starting from the first match without a score and
    ''' continuing to the last grid row.
    ''' </summary>
    Private Sub but_Play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Play.Click
        ' Playing keeps a second run from starting while one is in progress.
        If Playing = True Then Exit Sub

        Dim l_Event As String
        Dim contin As Boolean
        Dim i, iMin As Integer

        ' Checks only the first row of each match: doubles step by 2 because their partner row
        ' always has an empty score cell and would otherwise look unplayed. Example: rows MS
        ' (scored) then MD on rows 1 and 2 (unscored) give iMin = 1.
        Dim j As Integer = 0
        iMin = -1
        While j <= lst_Match.Rows.Count - 1
            If Trim(lst_Match.Rows(j).Cells(8).Value) = "" Then
                iMin = j
                Exit While
            End If
            If lst_Match.Rows(j).Cells(1).Value = "MD" Then
                j = j + 2
            ElseIf lst_Match.Rows(j).Cells(1).Value = "WD" Then
                j = j + 2
            ElseIf lst_Match.Rows(j).Cells(1).Value = "XD" Then
                j = j + 2
            Else
                j = j + 1
            End If
        End While
        ' iMin stays -1 when every match already has a score.
        If iMin = -1 Then
            MsgBox("All match for " & GetDayNo() & " completed.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "")
            Exit Sub
        End If


        ' Day labels are disabled so the grid can't be reloaded under the running loop; the
        ' Finally block turns them back on.
        lbl_Day1.Enabled = False
        lbl_Day2.Enabled = False
        lbl_Day3.Enabled = False
        lbl_Day4.Enabled = False
        lbl_Day5.Enabled = False
        lbl_Day6.Enabled = False

        contin = True
        Playing = True
        ' Winner IDs for each event start at 0 for this run, and on Day 6 the value for the event
        ' just played is written to the tournament record.
        WinMDID = 0
        WinMSID = 0
        WinWDID = 0
        WinWSID = 0
        WinXDID = 0

        i = iMin

        ' A failed save ends the run with its error; Play can then be pressed again.
        Try
            While contin = True
                ' Auto matches go to PlayingMatch. Live ones go to PlayLiveDouble for MD, WD and
                ' XD and to PlayLiveSingle otherwise, each with the MatchID from Cells(1).Tag and
                ' the row index.
                If lst_Match.Rows(i).Cells(10).Value = "Auto" Then
                    PlayingMatch(CInt(lst_Match.Rows(i).Cells(1).Tag), i)
                Else
                    If lst_Match.Rows(i).Cells(1).Value = "MD" Then
                        If Not PlayLiveDouble(CInt(lTournamentID), CStr(lst_Match.Rows(i).Cells(1).Value), CInt(lst_Match.Rows(i).Cells(1).Tag), i) Then
                            ' A False result stops the run, and Exit Sub still runs the Finally
                            ' block.
                            contin = False
                            lbl_Day1.Enabled = True
                            lbl_Day2.Enabled = True
                            lbl_Day3.Enabled = True
                            lbl_Day4.Enabled = True
                            lbl_Day5.Enabled = True
                            lbl_Day6.Enabled = True
                            Playing = False
                            Exit Sub
                        Else
                            contin = True
                        End If
                    ElseIf lst_Match.Rows(i).Cells(1).Value = "WD" Then
                        If Not PlayLiveDouble(CInt(lTournamentID), CStr(lst_Match.Rows(i).Cells(1).Value), CInt(lst_Match.Rows(i).Cells(1).Tag), i) Then
                            contin = False
                            lbl_Day1.Enabled = True
                            lbl_Day2.Enabled = True
                            lbl_Day3.Enabled = True
                            lbl_Day4.Enabled = True
                            lbl_Day5.Enabled = True
                            lbl_Day6.Enabled = True
                            Playing = False
                            Exit Sub
                        Else
                            contin = True
                        End If
                    ElseIf lst_Match.Rows(i).Cells(1).Value = "XD" Then
                        If Not PlayLiveDouble(CInt(lTournamentID), CStr(lst_Match.Rows(i).Cells(1).Value), CInt(lst_Match.Rows(i).Cells(1).Tag), i) Then
                            contin = False
                            lbl_Day1.Enabled = True
                            lbl_Day2.Enabled = True
                            lbl_Day3.Enabled = True
                            lbl_Day4.Enabled = True
                            lbl_Day5.Enabled = True
                            lbl_Day6.Enabled = True
                            Playing = False
                            Exit Sub
                        Else
                            contin = True
                        End If

                    Else
                        If Not PlayLiveSingle(CInt(lTournamentID), CStr(lst_Match.Rows(i).Cells(1).Value), CInt(lst_Match.Rows(i).Cells(1).Tag), i) Then
                            contin = False
                            lbl_Day1.Enabled = True
                            lbl_Day2.Enabled = True
                            lbl_Day3.Enabled = True
                            lbl_Day4.Enabled = True
                            lbl_Day5.Enabled = True
                            lbl_Day6.Enabled = True
                            Playing = False
                            Exit Sub
                        Else
                            contin = True
                        End If
                    End If
                End If
                ' The event code is kept before i moves on, because the Day 6 save below needs the
                ' event of the match just played.
                l_Event = lst_Match.Rows(i).Cells(1).Value
                ' Uses the same step as the scan, 2 rows for doubles and 1 otherwise, so i lands
                ' on the first row of the next match.
                If lst_Match.Rows(i).Cells(1).Value = "MD" Then
                    i = i + 2
                ElseIf lst_Match.Rows(i).Cells(1).Value = "WD" Then
                    i = i + 2
                ElseIf lst_Match.Rows(i).Cells(1).Value = "XD" Then
                    i = i + 2
                Else
                    i = i + 1
                End If

                ' On the final day, the winner of each played event is stored in the Tournaments
                ' record. Once i has passed the last row, the same save also sets the status to
                ' "Completed".
                If GetDayNo() = "Day 6" Then
                    Dim t As New Tournaments
                    With t
                        .ConnectionString = dbConn
                        .LoadByPrimaryKey(lTournamentID)
                        If .RowCount > 0 Then
                            Select Case l_Event
                                Case "MS"
                                    .MSWin = WinMSID
                                Case "MD"
                                    .MDWin = WinMDID
                                Case "WS"
                                    .WSWin = WinWSID
                                Case "WD"
                                    .WDWin = WinWDID
                                Case "XD"
                                    .XDWin = WinXDID
                            End Select
                            If i = lst_Match.Rows.Count Then
                                .Status = "Completed"
                            End If
                            .Save()
                        End If
                    End With
                    t = Nothing
                End If

                ' i equals the row count only after the rows of the last match have been passed.
                If i = lst_Match.Rows.Count Then

                    ' After the last Final-day match, the tournament is reloaded, a progress form
                    ' is shown with the main form disabled, and Worker starts in the background.
                    If GetDayNo() = "Day 6" Then
                        Call LoadCurrentTournament()

                        frm = New frmInProgress()
                        frm.lbl_Description.Text = "Calculate ranking points....."
                        frm.Show()
                        frmMain.Enabled = False
                        Me.Worker.RunWorkerAsync()
                    Else
                        MsgBox("All match for " & GetDayNo() & " completed.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "")
                    End If
                    contin = False
                End If
            End While
        Finally
            ' Runs on a normal end, on Exit Sub and on exceptions alike, so the flag and labels
            ' are reset in every case.
            Playing = False

            lbl_Day1.Enabled = True
            lbl_Day2.Enabled = True
            lbl_Day3.Enabled = True
            lbl_Day4.Enabled = True
            lbl_Day5.Enabled = True
            lbl_Day6.Enabled = True
        End Try
    End Sub

End Class
