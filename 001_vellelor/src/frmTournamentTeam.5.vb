' Shows one stage of a team tournament in the lst_Match grid and decides whether but_Play is
' enabled. The day-label click handlers at the end pass a stage string to Load_MatchesTab.
' Load_MatchesTab highlights the matching label, asks GetInCompleteRound for the earliest stage
' that still has a match without a winner, and loads that stage's game records ordered by match
' and game number. For each match it writes one bold header row, then one or two player rows per
' game. The grid cell Tags carry the IDs and scores that go with each displayed value. Both
' methods read the form's dbConn and lTournamentID.
Imports MyGeneration.dOOdads
Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds lst_Match for the given stage. It sets the form-level RoundName and turns but_Play
    ''' off when the viewed stage cannot be played yet. MatchCount is the index of the next grid
    ''' row, while lmatch is the 1-based number shown on each match header.
    ''' </summary>
    Private Sub Load_MatchesTab(ByVal Round As String)

        Dim obDcollsMatch As New V_TeamMatches
        Dim obColor As New Color
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim lmatch As Integer
        Dim MatchCount As Integer
        ' RefreshDayButton runs before the Select Case, so the turquoise highlight set below is
        ' applied after it.
        RefreshDayButton()
        ' IsPlayOff starts True and can only be cleared inside the loop. Once any match clears it,
        ' it stays False for the rest of the load.
        Dim IsPlayOff As Boolean = True
        Dim LastRound As String

        ' Each stage string maps to one day label. The three group stages all collapse RoundName
        ' to "Group", and the other stages keep their own name. An unrecognised string highlights
        ' no label and leaves RoundName unchanged, but it is still used as the Stage filter below.
        Select Case Round
            Case "Group1"
                lbl_Day1.BackColor = Color.Turquoise
                RoundName = "Group"
            Case "Group2"
                lbl_Day2.BackColor = Color.Turquoise
                RoundName = "Group"
            Case "Group3"
                lbl_Day3.BackColor = Color.Turquoise
                RoundName = "Group"
            Case "PlayOffs"
                lbl_Day4.BackColor = Color.Turquoise
                RoundName = Round
            Case "Quarter"
                lbl_Day5.BackColor = Color.Turquoise
                RoundName = Round
            Case "Semi"
                lbl_Day6.BackColor = Color.Turquoise
                RoundName = Round
            Case "Final"
                lbl_Day7.BackColor = Color.Turquoise
                RoundName = Round
        End Select

        ' Computed once, before the loop, so every match in the stage is tested against the same
        ' earliest incomplete stage.
        LastRound = GetInCompleteRound()

        ' Rows are cleared first, so MatchCount starting at 0 always matches the index of the row
        ' that Rows.Add has just appended.
        lst_Match.Rows.Clear()
        ' Loads only the games whose Stage equals Round exactly and whose TournamentID is the
        ' current tournament, combined with AND.
        With obDcollsMatch
            .ConnectionString = dbConn
            .Where.Stage.Value = Round
            .Where.Stage.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.TournamentID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            ' Sorting by MatchNo and then GameNo puts each match's GameNo 1 record first, so its
            ' header row comes before that match's game rows.
            .Query.AddOrderBy("MatchNo", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("GameNo", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")
            ' With no records the loop is skipped and IsPlayOff stays True.
            If .RowCount > 0 Then
                .Rewind()
                lmatch = 1
                MatchCount = 0

                Do While Not .EOF

                    ' A header row and the play check are only produced on a GameNo 1 record. A
                    ' match with no GameNo 1 record gets player rows but no header.
                    If .GameNo = 1 Then
                        ' While the earliest incomplete stage is a group stage, the viewed stage
                        ' is unplayable if it lies past that stage. For example, LastRound
                        ' "Group2" with Round "Group3" clears the flag, while Round "Group1" or
                        ' "Group2" leaves it set. Any knockout stage is always cleared here.
                        If LastRound = "Group1" OrElse LastRound = "Group2" OrElse LastRound = "Group3" Then
                            If Round = "Quarter" OrElse Round = "Semi" OrElse Round = "Final" OrElse Round = "PlayOffs" Then
                                IsPlayOff = False
                            ElseIf LastRound = "Group1" AndAlso Round <> LastRound Then
                                IsPlayOff = False
                            ElseIf LastRound = "Group2" AndAlso Round = "Group3" Then
                                IsPlayOff = False
                            ElseIf LastRound = "Group3" AndAlso (Round <> "Group1" AndAlso Round <> "Group2" AndAlso Round <> "Group3") Then
                                IsPlayOff = False
                            End If
                        Else
                            If .CountryName1 = "" OrElse .CountryName2 = "" Then
                                IsPlayOff = False
                            End If
                        End If

                        ' Header row: taller than game rows and bold. It shows the running match
                        ' number, the stage label and both countries with their flags.
                        lst_Match.Rows.Add()
                        lst_Match.Rows(MatchCount).Height = 25
                        lst_Match.Rows(MatchCount).Cells.Item(0).Value = lmatch.ToString()
                        lst_Match.Rows(MatchCount).Cells.Item(0).Tag = .GroupName
                        lst_Match.Rows(MatchCount).Cells.Item(0).Style.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                        If .GroupName <> "" Then
                            ' When a group name exists, the first five characters of Stage are
                            ' kept and the group name is appended. For example, Stage "Group2"
                            ' with GroupName "B" shows "Group B". Stage must be at least five
                            ' characters long here, or Substring throws.
                            lst_Match.Rows(MatchCount).Cells.Item(1).Value = .Stage.Substring(0, 5) & " " & .GroupName
                        Else
                            lst_Match.Rows(MatchCount).Cells.Item(1).Value = .Stage
                        End If

                        lst_Match.Rows(MatchCount).Cells.Item(1).Style.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                        ' The Tags on cells 1 and 2 carry MatchID and MatchNo, so handlers reading
                        ' a row can identify the match without parsing the displayed text.
                        lst_Match.Rows(MatchCount).Cells.Item(1).Tag = .MatchID

                        lst_Match.Rows(MatchCount).Cells.Item(2).Value = ""
                        lst_Match.Rows(MatchCount).Cells.Item(2).Tag = .MatchNo

                        lst_Match.Rows(MatchCount).Cells.Item(3).Value = .CountryName1
                        lst_Match.Rows(MatchCount).Cells.Item(3).Tag = 0
                        lst_Match.Rows(MatchCount).Cells.Item(3).Style.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                        lst_Match.Rows(MatchCount).Cells.Item(4).Value = modLib.GetSamllFlagIcon(.CountryName1)
                        lst_Match.Rows(MatchCount).Cells.Item(4).Tag = .CountryID1
                        lst_Match.Rows(MatchCount).Cells.Item(5).Value = " - "
                        ' The header's two country scores are split between Tags: CountryID1Score
                        ' sits on cell 5 and CountryID2Score on cell 10.
                        lst_Match.Rows(MatchCount).Cells.Item(5).Tag = .CountryID1Score

                        lst_Match.Rows(MatchCount).Cells.Item(6).Value = modLib.GetSamllFlagIcon(.CountryName2)
                        lst_Match.Rows(MatchCount).Cells.Item(6).Tag = .CountryID2
                        lst_Match.Rows(MatchCount).Cells.Item(7).Style.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                        lst_Match.Rows(MatchCount).Cells.Item(7).Value = .CountryName2
                        lst_Match.Rows(MatchCount).Cells.Item(7).Tag = 0

                        ' A 0 - 0 header shows no score at all. An unplayed match and a match
                        ' where both scores are 0 therefore look the same.
                        If .CountryID1Score = 0 AndAlso .CountryID2Score = 0 Then
                            lst_Match.Rows(MatchCount).Cells.Item(8).Value = ""
                        Else
                            lst_Match.Rows(MatchCount).Cells.Item(8).Value = .CountryID1Score & " - " & .CountryID2Score
                        End If

                        lst_Match.Rows(MatchCount).Cells.Item(8).Tag = .GameID
                        lst_Match.Rows(MatchCount).Cells.Item(8).Style.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                        lst_Match.Rows(MatchCount).Cells.Item(9).Value = modLib.GetSamllFlagIcon("stats_icon")
                        lst_Match.Rows(MatchCount).Cells.Item(9).Tag = .GameNo

                        lst_Match.Rows(MatchCount).Cells.Item(10).Value = .PlayType
                        lst_Match.Rows(MatchCount).Cells.Item(10).Tag = .CountryID2Score
                        ' The PlayType cell is regular for "Auto" and bold for any other value,
                        ' including an empty one.
                        If .PlayType = "Auto" Then
                            lst_Match.Rows(MatchCount).Cells.Item(10).Style.Font = New Font(Me.Font, FontStyle.Regular)
                        Else
                            lst_Match.Rows(MatchCount).Cells.Item(10).Style.Font = New Font(Me.Font, FontStyle.Bold)
                        End If
                        ' PeachPuff marks header rows. Only headers advance lmatch, while every
                        ' added row advances MatchCount.
                        lst_Match.Rows(MatchCount).DefaultCellStyle.BackColor = Color.PeachPuff
                        MatchCount += 1
                        lmatch += 1
                    End If

                    obColor = Color.White

                    ' Games 2 and 4 are shaded Linen and all other game numbers White. The same
                    ' colour is reused for a game's optional second row, so both rows of one game
                    ' share a shade.
                    If .GameNo = 2 OrElse .GameNo = 4 Then
                        obColor = Color.Linen
                    Else
                        obColor = Color.White
                    End If


                    ' First player row for this game: the play event code, the first player of
                    ' each side with their lineup IDs as Tags, and the game type.
                    lst_Match.Rows.Add()
                    lst_Match.Rows(MatchCount).Height = 21
                    lst_Match.Rows(MatchCount).Cells.Item(0).Value = ""
                    lst_Match.Rows(MatchCount).Cells.Item(0).Tag = .GroupName

                    lst_Match.Rows(MatchCount).Cells.Item(1).Value = ""
                    lst_Match.Rows(MatchCount).Cells.Item(1).Tag = .MatchID

                    lst_Match.Rows(MatchCount).Cells.Item(2).Value = .PlayEvents
                    lst_Match.Rows(MatchCount).Cells.Item(2).Tag = .MatchNo

                    lst_Match.Rows(MatchCount).Cells.Item(3).Value = .PlayerName11
                    lst_Match.Rows(MatchCount).Cells.Item(3).Tag = .LineUpID1

                    lst_Match.Rows(MatchCount).Cells.Item(4).Value = modLib.GetSamllFlagIcon(.CountryName1)
                    lst_Match.Rows(MatchCount).Cells.Item(4).Tag = 0
                    lst_Match.Rows(MatchCount).Cells.Item(5).Value = " - "

                    lst_Match.Rows(MatchCount).Cells.Item(6).Value = modLib.GetSamllFlagIcon(.CountryName2)
                    lst_Match.Rows(MatchCount).Cells.Item(6).Tag = 0
                    lst_Match.Rows(MatchCount).Cells.Item(7).Value = .PlayerName21
                    lst_Match.Rows(MatchCount).Cells.Item(7).Tag = .LineUpID2

                    ' The three set scores are joined with single spaces. For example, Score1
                    ' "11", Score2 "9" and an empty Score3 give "11 9 ". The same string is kept
                    ' in the cell 10 Tag.
                    lst_Match.Rows(MatchCount).Cells.Item(8).Value = .Score1 & " " & .Score2 & " " & .Score3
                    lst_Match.Rows(MatchCount).Cells.Item(8).Tag = .GameID

                    lst_Match.Rows(MatchCount).Cells.Item(9).Value = modLib.GetSamllFlagIcon("stats_icon")
                    lst_Match.Rows(MatchCount).Cells.Item(9).Tag = .GameNo

                    lst_Match.Rows(MatchCount).Cells.Item(10).Value = .GamePlayType
                    lst_Match.Rows(MatchCount).Cells.Item(10).Tag = .Score1 & " " & .Score2 & " " & .Score3


                    lst_Match.Rows(MatchCount).DefaultCellStyle.BackColor = obColor

                    ' The winner is found by comparing the string forms of WinnerID and the two
                    ' lineup IDs, and that side's player name is bolded. When neither matches, for
                    ' example with no winner yet, both names stay regular.
                    If .s_WinnerID = .s_LineUpID1 Then
                        lst_Match.Rows(MatchCount).Cells.Item(3).Style.Font = _
                            New Font(Me.Font, FontStyle.Bold)
                    ElseIf .s_WinnerID = .s_LineUpID2 Then
                        lst_Match.Rows(MatchCount).Cells.Item(7).Style.Font = _
                            New Font(Me.Font, FontStyle.Bold)
                    End If


                    If .GamePlayType = "Auto" Then
                        lst_Match.Rows(MatchCount).Cells.Item(10).Style.Font = _
                        New Font(Me.Font, FontStyle.Regular)
                    Else
                        lst_Match.Rows(MatchCount).Cells.Item(10).Style.Font = _
                            New Font(Me.Font, FontStyle.Bold)
                    End If
                    MatchCount += 1

                    ' A second player row, using PlayerName12 and PlayerName22, is added for games
                    ' 2 and 4 when PlayEvents is empty, or for any game whose PlayEvents is "D1"
                    ' or "D2". Any other PlayEvents value gives a single row.
                    If .PlayEvents = "" Then
                        If .GameNo = 2 OrElse .GameNo = 4 Then
                            lst_Match.Rows.Add()
                            lst_Match.Rows(MatchCount).Height = 21
                            lst_Match.Rows(MatchCount).Cells.Item(0).Value = ""
                            lst_Match.Rows(MatchCount).Cells.Item(0).Tag = .GroupName

                            lst_Match.Rows(MatchCount).Cells.Item(1).Value = ""
                            lst_Match.Rows(MatchCount).Cells.Item(1).Tag = .MatchID

                            lst_Match.Rows(MatchCount).Cells.Item(2).Value = .PlayEvents
                            lst_Match.Rows(MatchCount).Cells.Item(2).Tag = .MatchNo

                            lst_Match.Rows(MatchCount).Cells.Item(3).Value = .PlayerName12
                            lst_Match.Rows(MatchCount).Cells.Item(3).Tag = .LineUpID1

                            lst_Match.Rows(MatchCount).Cells.Item(4).Value = modLib.GetSamllFlagIcon(.CountryName1)
                            lst_Match.Rows(MatchCount).Cells.Item(4).Tag = 0
                            lst_Match.Rows(MatchCount).Cells.Item(5).Value = " - "
                            ' On second rows the Tag of cell 5 carries GameNo, which first player
                            ' rows leave unset.
                            lst_Match.Rows(MatchCount).Cells.Item(5).Tag = .GameNo

                            lst_Match.Rows(MatchCount).Cells.Item(6).Value = modLib.GetSamllFlagIcon(.CountryName2)
                            lst_Match.Rows(MatchCount).Cells.Item(6).Tag = 0
                            lst_Match.Rows(MatchCount).Cells.Item(7).Value = .PlayerName22
                            lst_Match.Rows(MatchCount).Cells.Item(7).Tag = .LineUpID2

                            ' The score appears only on the first row of a game. The second row
                            ' has a blank score cell and keeps the scores only in the cell 10 Tag.
                            lst_Match.Rows(MatchCount).Cells.Item(8).Value = ""
                            lst_Match.Rows(MatchCount).Cells.Item(8).Tag = .GameID

                            lst_Match.Rows(MatchCount).Cells.Item(9).Value = modLib.GetSamllFlagIcon("stats_icon")
                            lst_Match.Rows(MatchCount).Cells.Item(9).Tag = .GameNo

                            lst_Match.Rows(MatchCount).Cells.Item(10).Value = .GamePlayType
                            lst_Match.Rows(MatchCount).Cells.Item(10).Tag = .Score1 & " " & .Score2 & " " & .Score3

                            lst_Match.Rows(MatchCount).DefaultCellStyle.BackColor = obColor
                            If .GamePlayType = "Auto" Then
                                lst_Match.Rows(MatchCount).Cells.Item(10).Style.Font = _
                                New Font(Me.Font, FontStyle.Regular)
                            Else
                                lst_Match.Rows(MatchCount).Cells.Item(10).Style.Font = _
                                    New Font(Me.Font, FontStyle.Bold)
                            End If
                            MatchCount += 1
                        End If
                    ' This second row differs from the one above in three ways: it shows a blank
                    ' icon instead of the stats icon, it replaces cell 10 with a new plain text
                    ' cell, and it bolds the winner.
                    ElseIf .PlayEvents = "D1" OrElse .PlayEvents = "D2" Then
                        lst_Match.Rows.Add()
                        lst_Match.Rows(MatchCount).Height = 21
                        lst_Match.Rows(MatchCount).Cells.Item(0).Value = ""
                        lst_Match.Rows(MatchCount).Cells.Item(0).Tag = .GroupName

                        lst_Match.Rows(MatchCount).Cells.Item(1).Value = ""
                        lst_Match.Rows(MatchCount).Cells.Item(1).Tag = .MatchID

                        lst_Match.Rows(MatchCount).Cells.Item(2).Value = .PlayEvents
                        lst_Match.Rows(MatchCount).Cells.Item(2).Tag = .MatchNo

                        lst_Match.Rows(MatchCount).Cells.Item(3).Value = .PlayerName12
                        lst_Match.Rows(MatchCount).Cells.Item(3).Tag = .LineUpID1

                        lst_Match.Rows(MatchCount).Cells.Item(4).Value = modLib.GetSamllFlagIcon(.CountryName1)
                        lst_Match.Rows(MatchCount).Cells.Item(4).Tag = 0
                        lst_Match.Rows(MatchCount).Cells.Item(5).Value = " - "
                        lst_Match.Rows(MatchCount).Cells.Item(5).Tag = .GameNo

                        lst_Match.Rows(MatchCount).Cells.Item(6).Value = modLib.GetSamllFlagIcon(.CountryName2)
                        lst_Match.Rows(MatchCount).Cells.Item(6).Tag = 0
                        lst_Match.Rows(MatchCount).Cells.Item(7).Value = .PlayerName22
                        lst_Match.Rows(MatchCount).Cells.Item(7).Tag = .LineUpID2

                        lst_Match.Rows(MatchCount).Cells.Item(8).Value = ""
                        lst_Match.Rows(MatchCount).Cells.Item(8).Tag = .GameID

                        lst_Match.Rows(MatchCount).Cells.Item(9).Value = modLib.GetSamllFlagIcon("blank")
                        lst_Match.Rows(MatchCount).Cells.Item(9).Tag = .GameNo

                        ' Replacing the cell leaves column 10 of this row with no value, only a
                        ' Tag. The font set below applies to this new cell.
                        lst_Match.Rows(MatchCount).Cells.Item(10) = New DataGridViewTextBoxCell
                        lst_Match.Rows(MatchCount).Cells.Item(10).Tag = .Score1 & " " & .Score2 & " " & .Score3

                        lst_Match.Rows(MatchCount).DefaultCellStyle.BackColor = obColor

                        If .s_WinnerID = .s_LineUpID1 Then
                            lst_Match.Rows(MatchCount).Cells.Item(3).Style.Font = _
                                New Font(Me.Font, FontStyle.Bold)
                        ElseIf .s_WinnerID = .s_LineUpID2 Then
                            lst_Match.Rows(MatchCount).Cells.Item(7).Style.Font = _
                                New Font(Me.Font, FontStyle.Bold)
                        End If


                        If .GamePlayType = "Auto" Then
                            lst_Match.Rows(MatchCount).Cells.Item(10).Style.Font = _
                            New Font(Me.Font, FontStyle.Regular)
                        Else
                            lst_Match.Rows(MatchCount).Cells.Item(10).Style.Font = _
                                New Font(Me.Font, FontStyle.Bold)
                        End If
                        MatchCount += 1
                    End If
                    ' Advancing must stay last in the loop, because every row above reads the
                    ' current record's fields.
                    .MoveNext()
                Loop
            End If
        End With
        ' but_Play reflects the accumulated check. It stays enabled when no GameNo 1 record was
        ' seen.
        If IsPlayOff = False Then
            but_Play.Enabled = False
        Else
            but_Play.Enabled = True
        End If
        ' Clears the selection the grid gives its first row, so no match appears chosen after a
        ' reload.
        lst_Match.Rows(0).Selected = False
        lst_Match.RowHeadersVisible = False
        ' Resets the cursor set at the start of the method, because the loading is finished.
        obDcollsMatch = Nothing
        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Checks match numbers 4, 8, 12, 16, 20, 22 and 23 in that order and returns the label of the
    ''' first one that has no winning country yet. Example: a winner on match 4 but none on match 8
    ''' gives "Group2"; no winner on match 4 gives "Group1" without running the later checks.
    ''' </summary>
    Private Function GetInCompleteRound() As String
        ' One TeamMatches object serves all seven probes. Each block assigns the same three
        ' conditions again, changing only the MatchNo value and the label it returns.
        Dim Matches As New TeamMatches
        ' This starting value is also the result when every probed match already has a winner,
        ' because the Final probe sets its label only when a row lacks one.
        GetInCompleteRound = "Group1"

        With Matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchNo.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.MatchNo.Value = 4
            .Where.WinCountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            ' IsNull needs no Value, so the query selects rows of this match number where
            ' WinCountryID is null. A match number with no rows at all counts as complete.
            .Where.WinCountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.IsNull
            .Query.Load("AND")
            ' Finding even one row without a winner stops the search, so later stages are never
            ' queried once an earlier one is found incomplete.
            If .RowCount > 0 Then
                GetInCompleteRound = "Group1"
                Exit Function
            End If
        End With

        With Matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchNo.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.MatchNo.Value = 8
            .Where.WinCountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.WinCountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.IsNull
            .Query.Load("AND")
            If .RowCount > 0 Then
                GetInCompleteRound = "Group2"
                Exit Function
            End If
        End With

        With Matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchNo.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.MatchNo.Value = 12
            .Where.WinCountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.WinCountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.IsNull
            .Query.Load("AND")
            If .RowCount > 0 Then
                GetInCompleteRound = "Group3"
                Exit Function
            End If
        End With


        With Matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchNo.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.MatchNo.Value = 16
            .Where.WinCountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.WinCountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.IsNull
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' Match 16 being unfinished marks "PlayOffs" as the earliest incomplete stage,
                ' after the three group checks at 4, 8 and 12.
                GetInCompleteRound = "PlayOffs"
                Exit Function
            End If
        End With


        With Matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchNo.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.MatchNo.Value = 20
            .Where.WinCountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.WinCountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.IsNull
            .Query.Load("AND")
            If .RowCount > 0 Then
                GetInCompleteRound = "Quarter"
                Exit Function
            End If
        End With

        With Matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchNo.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.MatchNo.Value = 22
            .Where.WinCountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.WinCountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.IsNull
            .Query.Load("AND")
            If .RowCount > 0 Then
                GetInCompleteRound = "Semi"
                Exit Function
            End If
        End With

        With Matches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchNo.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.MatchNo.Value = 23
            .Where.WinCountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND
            .Where.WinCountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.IsNull
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' There is no Exit Function here because this is the last probe. The result is
                ' "Final" only if match 23 has no winner, and otherwise remains "Group1".
                GetInCompleteRound = "Final"
            End If
        End With

    End Function

    ''' <summary>
    ''' Each day label passes a string that Load_MatchesTab uses both in its Select Case and as the
    ''' exact Stage filter, so these strings must match the stored stage values.
    ''' </summary>
    Private Sub lbl_Day1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day1.Click
        Load_MatchesTab("Group1")
    End Sub

    Private Sub lbl_Day2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day2.Click
        Load_MatchesTab("Group2")
    End Sub

    Private Sub lbl_Day3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day3.Click
        Load_MatchesTab("Group3")
    End Sub

    ''' <summary>
    ''' "PlayOffs" keeps its own name as RoundName, unlike the three group labels above.
    ''' </summary>
    Private Sub lbl_Day4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day4.Click
        Load_MatchesTab("PlayOffs")
    End Sub

    Private Sub lbl_Day5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day5.Click
        Load_MatchesTab("Quarter")
    End Sub

    Private Sub lbl_Day6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day6.Click
        Load_MatchesTab("Semi")
    End Sub

    ''' <summary>
    ''' "Final" is also the last label GetInCompleteRound can return, so viewing it stays playable
    ''' only when the group stages are done and every final match has both countries.
    ''' </summary>
    Private Sub lbl_Day7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Day7.Click
        Load_MatchesTab("Final")
    End Sub

End Class
