' Fills three grids for the team picked in lst_Seeds: the country's players in the current
' tournament with their single and double flags, then its singles lineup, then its doubles lineup.
' A click on a seed row reads the country id from the Tag of that row's third cell and passes it
' to Load_TeamPlayers. That method runs three separate filtered queries against dbConn, each
' limited to lTournamentID. Seven day labels act as a highlight group: RefreshDayButton resets
' their colour, and GetDayNo names the day from whichever label is turquoise.
Imports MyGeneration.dOOdads

Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each section clears its grid before it loads, so choosing another seed replaces the earlier
    ''' team's rows instead of adding to them.
    ''' </summary>
    Private Sub Load_TeamPlayers(ByVal CountryID As Integer)
        Dim dtmPlayers As New V_Players_Teams
        Dim dtmTeamSingle As New V_TeamLineUp
        Dim dtmTeamDouble As New V_TeamLineUp
        ' Counts doubles pairs separately from iRowNo, because each pair fills two grid rows.
        Dim intTempCount As Integer
        Dim iRowNo As Integer
        Dim cColor As Color = Nothing

        'player
        With dtmPlayers
            .ConnectionString = dbConn
            ' The country and tournament conditions are joined with AND, so only this country's
            ' entries in the current tournament come back.
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal
            .Where.TournamentID.Conjuction = WhereParameter.Conj.AND
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            ' Sorting by name makes the running number in cell 0 follow alphabetical order.
            .Query.AddOrderBy("PlayerName", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            lst_Players.Rows.Clear()

            If .RowCount > 0 Then
                ' Moves back to the first record so the EOF and MoveNext loop reads every loaded
                ' row.
                .Rewind()
                iRowNo = 0

                While Not .EOF
                    lst_Players.Rows.Add()
                    ' iRowNo matches the index of the row that Rows.Add just made, because the
                    ' grid was emptied first; for example, the third player lands at index 2 and
                    ' shows the number 3.
                    lst_Players.Rows.Item(iRowNo).Height = 21
                    lst_Players.Rows.Item(iRowNo).Cells(0).Value = iRowNo + 1
                    lst_Players.Rows.Item(iRowNo).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                    lst_Players.Rows.Item(iRowNo).Cells(2).Value = .PlayerName

                    ' Both branches write an explicit Boolean, so the checkbox cell holds True or
                    ' False and never the raw field value.
                    If .PlayinSingle = True Then
                        lst_Players.Rows.Item(iRowNo).Cells(3).Value = True
                    Else
                        lst_Players.Rows.Item(iRowNo).Cells(3).Value = False
                    End If

                    If .PlayInDouble = True Then
                        lst_Players.Rows.Item(iRowNo).Cells(4).Value = True
                    Else
                        lst_Players.Rows.Item(iRowNo).Cells(4).Value = False
                    End If

                    .MoveNext()
                    iRowNo = iRowNo + 1
                End While
            End If
            ' If the player query returns no rows, lst_Players is left empty, since Clear runs
            ' before the If.
            If lst_Players.Rows.Count > 0 Then lst_Players.Rows.Item(0).Selected = False
            lst_Players.RowHeadersVisible = False
        End With

        'single
        With dtmTeamSingle
            .ConnectionString = dbConn
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal
            .Where.Events.Conjuction = WhereParameter.Conj.AND
            ' V_TeamLineUp holds both events, so the Events filter keeps only the singles entries
            ' for this grid.
            .Where.Events.Value = "Single"
            .Where.Events.Operator = WhereParameter.Operand.Equal
            .Where.TournamentID.Conjuction = WhereParameter.Conj.AND
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            ' Lineup rows are listed by TeamRanking, lowest first.
            .Query.AddOrderBy("TeamRanking", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            lst_TeamSingleLineUp.Rows.Clear()

            If .RowCount > 0 Then
                .Rewind()
                iRowNo = 0

                While Not .EOF
                    lst_TeamSingleLineUp.Rows.Add()
                    lst_TeamSingleLineUp.Rows.Item(iRowNo).Height = 21
                    lst_TeamSingleLineUp.Rows.Item(iRowNo).Cells(0).Value = iRowNo + 1
                    lst_TeamSingleLineUp.Rows.Item(iRowNo).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                    lst_TeamSingleLineUp.Rows.Item(iRowNo).Cells(2).Value = .PlayerName1
                    ' A Ranking equal to 999999 is shown as a dash. Any other value, such as 12,
                    ' is shown as it is.
                    lst_TeamSingleLineUp.Rows.Item(iRowNo).Cells(3).Value = IIf(.Ranking = 999999, "-", .Ranking)
                    lst_TeamSingleLineUp.Rows.Item(iRowNo).Cells(4).Value = .TeamRanking
                    lst_TeamSingleLineUp.Rows.Item(iRowNo).Cells(5).Value = .AVGSkills

                    .MoveNext()
                    iRowNo = iRowNo + 1
                End While
            End If
            ' Clears the first row's selection so no lineup entry looks chosen after loading.
            If lst_TeamSingleLineUp.Rows.Count > 0 Then lst_TeamSingleLineUp.Rows.Item(0).Selected = False
            lst_TeamSingleLineUp.RowHeadersVisible = False
        End With

        'double
        With dtmTeamDouble
            .ConnectionString = dbConn
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal
            .Where.Events.Conjuction = WhereParameter.Conj.AND
            ' Same query as the singles grid, but it keeps the doubles entries, where each record
            ' carries two player names.
            .Where.Events.Value = "Double"
            .Where.Events.Operator = WhereParameter.Operand.Equal
            .Where.TournamentID.Conjuction = WhereParameter.Conj.AND
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("TeamRanking", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            lst_TeamDoubleLineUp.Rows.Clear()
            If .RowCount > 0 Then
                .Rewind()
                iRowNo = 0
                ' Pair numbering starts at 1 and steps once per record.
                intTempCount = 1

                While Not .EOF
                    'backcolor
                    If intTempCount Mod 2 = 0 Then
                        cColor = Color.LightGoldenrodYellow
                    Else
                        cColor = Color.White
                    End If

                    lst_TeamDoubleLineUp.Rows.Add()
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Height = 21
                    ' Cell 0 shows the pair number, not the row position; pair 2, for example,
                    ' fills rows 2 and 3 but shows 2.
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(0).Value = intTempCount
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(2).Value = .PlayerName1
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(3).Value = IIf(.Ranking = 999999, "-", .Ranking)
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(4).Value = .TeamRanking
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(5).Value = .AVGSkills
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).DefaultCellStyle.BackColor = cColor

                    iRowNo = iRowNo + 1

                    ' The second row of a pair holds only PlayerName2, with the ranking and skill
                    ' cells blank, so those team values appear once per pair.
                    lst_TeamDoubleLineUp.Rows.Add()
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Height = 21
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(0).Value = ""
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(2).Value = .PlayerName2
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(3).Value = ""
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(4).Value = ""
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).Cells(5).Value = ""
                    lst_TeamDoubleLineUp.Rows.Item(iRowNo).DefaultCellStyle.BackColor = cColor

                    .MoveNext()
                    ' iRowNo moves forward twice per record, once for each player row, while
                    ' intTempCount moves forward once.
                    iRowNo = iRowNo + 1
                    intTempCount = intTempCount + 1
                End While
            End If
            ' If the double query returns no rows, the grid is left empty, since Clear runs
            ' before the If.
            If lst_TeamDoubleLineUp.Rows.Count > 0 Then lst_TeamDoubleLineUp.Rows.Item(0).Selected = False
            lst_TeamDoubleLineUp.RowHeadersVisible = False
        End With
    End Sub

    Private Sub lst_Seeds_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles lst_Seeds.CellClick
        ' A RowIndex of -1 means the column header was clicked, and there is no seed row to read.
        If e.RowIndex <> -1 Then
            ' The Tag set on the seed row's third cell is passed to Load_TeamPlayers as the
            ' CountryID argument.
            Load_TeamPlayers(lst_Seeds.Rows.Item(e.RowIndex).Cells(2).Tag)
        End If
    End Sub

    ''' <summary>
    ''' Removes any turquoise highlight from all seven labels. Until one is coloured again, GetDayNo
    ''' returns "Day 1".
    ''' </summary>
    Private Sub RefreshDayButton()
        lbl_Day1.BackColor = SystemColors.Control
        lbl_Day2.BackColor = SystemColors.Control
        lbl_Day3.BackColor = SystemColors.Control
        lbl_Day4.BackColor = SystemColors.Control
        lbl_Day5.BackColor = SystemColors.Control
        lbl_Day6.BackColor = SystemColors.Control
        lbl_Day7.BackColor = SystemColors.Control
    End Sub

    ''' <summary>
    ''' Checks the labels from Day 1 to Day 7 and the first turquoise one wins; if Day 3 and Day 5
    ''' were both turquoise, it would return "Day 3". When none is highlighted, it falls back to
    ''' "Day 1".
    ''' </summary>
    Private Function GetDayNo() As String
        If lbl_Day1.BackColor = Color.Turquoise Then
            Return "Day 1"
        ElseIf lbl_Day2.BackColor = Color.Turquoise Then
            Return "Day 2"
        ElseIf lbl_Day3.BackColor = Color.Turquoise Then
            Return "Day 3"
        ElseIf lbl_Day4.BackColor = Color.Turquoise Then
            Return "Day 4"
        ElseIf lbl_Day5.BackColor = Color.Turquoise Then
            Return "Day 5"
        ElseIf lbl_Day6.BackColor = Color.Turquoise Then
            Return "Day 6"
        ElseIf lbl_Day7.BackColor = Color.Turquoise Then
            Return "Day 7"
        Else
            Return "Day 1"
        End If
    End Function
End Class
