' Fills the organisation, seed, group-stage and knockout tabs of a tournament team form from
' database views. Each loader sets the view's ConnectionString from dbConn, filters on a
' tournament ID, and adds an ORDER BY before Query.Load. It then walks the rows with Rewind,
' MoveNext and EOF and writes each value into labels or DataGridView cells. The organisation, seed
' and group loaders filter on Tournament.TournamentID, while the knockout loader filters on the
' separate field lTournamentID. Load_GroupStageTab also sets the shared ControlCountryID, and
' Load_SeedTab passes the first seed's country to Load_TeamPlayers.
Imports MyGeneration.dOOdads
Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the header labels from the shared Tournament object, with no database access.
    ''' </summary>
    Private Sub Load_OrginazationTab()

        ' Appends the first four characters of the stored StartDate string to the name, so
        ' StartDate must hold at least four characters or Substring throws.
        lbl_TournamentName.Text = Tournament.TournamentName + " " + Tournament.StartDate.Substring(0, 4)
        ' The "BWF Events" level shows the "BWF" flag; every other level shows the host country's
        ' flag.
        If Tournament.Name = "BWF Events" Then
            Pic_Country.Image = GetBigFlagIcon("BWF")
        Else
            Pic_Country.Image = GetBigFlagIcon(Tournament.HostCountry)
        End If
        lbl_Level.Text = Tournament.Name
        lbl_Host.Text = Tournament.HostCity + ", " + Tournament.HostCountry
        Dim EndDate As String
        ' The end date is six days after the start, so the range covers seven days inclusive, e.g.
        ' a start of 10-Mar-2010 gives an end of 16-Mar-2010. DateAdd returns a Date, which is
        ' implicitly turned into a string when stored in EndDate, so DisplayDate's output must be
        ' text CDate can parse.
        EndDate = DateAdd(DateInterval.Day, 6, CDate(DisplayDate(Tournament.StartDate)))
        ' Parses that string back with CDate and reformats it as "dd-MMM-yyyy".
        EndDate = Format(CDate(EndDate), "dd-MMM-yyyy")
        lbl_Date.Text = DisplayDate(Tournament.StartDate) + " - " + EndDate

    End Sub

    ''' <summary>
    ''' Lists the seeded teams in ascending Seed order and opens the player list of the top row.
    ''' </summary>
    Private Sub Load_SeedTab()

        Dim iRowIndex As Integer
        Dim VList As New V_Seeds_Teams

        With VList
            .ConnectionString = dbConn
            .Where.TournamentID.Value = Tournament.TournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Seeds_Teams.ColumnNames.Seed, WhereParameter.Dir.ASC)
            ' "AND" joins the Where parameters; only the TournamentID filter is set here.
            .Query.Load("AND")

            ' With no rows the grid is left as it is and Load_TeamPlayers is not called.
            If .RowCount > 0 Then
                .Rewind()

                ' Row indices start at 0 and lst_Seeds is not cleared here, so the grid must be
                ' empty when this runs for each new row to line up with iRowIndex.
                iRowIndex = 0
                Do Until .EOF
                    lst_Seeds.Rows.Add()
                    lst_Seeds.Rows(iRowIndex).Height = 21
                    lst_Seeds.Rows(iRowIndex).Cells(0).Value = .Seed
                    lst_Seeds.Rows(iRowIndex).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                    lst_Seeds.Rows(iRowIndex).Cells(2).Value = .CountryName
                    ' The CountryID kept in the name cell's Tag is what Load_TeamPlayers receives
                    ' for that row.
                    lst_Seeds.Rows(iRowIndex).Cells(2).Tag = .CountryID
                    lst_Seeds.Rows(iRowIndex).Cells(3).Value = .Region
                    .MoveNext()
                    iRowIndex += 1
                Loop

                ' After the Seed sort the first row holds the lowest seed number, so its team's
                ' players are shown and that row is selected.
                Call Load_TeamPlayers(lst_Seeds.Rows(0).Cells(2).Tag)
                lst_Seeds.Rows(0).Selected = True
                lst_Seeds.RowHeadersVisible = False
            End If

        End With

    End Sub

    ''' <summary>
    ''' Builds the four group tables in standings order and records which country is user-controlled
    ''' in ControlCountryID.
    ''' </summary>
    Private Sub Load_GroupStageTab()

        Dim iRowGroupA, iRowGroupB, iRowGroupC, iRowGroupD As Integer
        Dim VList As New V_Teams
        ' ControlCountryID stays 0 if no row has Control "User"; if several do, the last one in
        ' query order wins.
        ControlCountryID = 0
        With VList
            .ConnectionString = dbConn
            .Where.TournamentID.Value = Tournament.TournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            ' Rows come grouped by GroupName, and within a group by Score, then MatchWin,
            ' GameBalance and PointBalance (all descending), then Seed ascending. So two teams
            ' tied on Score and MatchWin with GameBalance 3 and 1 are listed with the 3 first.
            .Query.AddOrderBy(V_Teams.ColumnNames.GroupName, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_Teams.ColumnNames.Score, WhereParameter.Dir.DESC)
            .Query.AddOrderBy(V_Teams.ColumnNames.MatchWin, WhereParameter.Dir.DESC)
            .Query.AddOrderBy(V_Teams.ColumnNames.GameBalance, WhereParameter.Dir.DESC)
            .Query.AddOrderBy(V_Teams.ColumnNames.PointBalance, WhereParameter.Dir.DESC)
            .Query.AddOrderBy(V_Teams.ColumnNames.Seed, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()

                ' Each group has its own counter because the rows of all groups arrive interleaved
                ' in one result set.
                iRowGroupA = 0
                iRowGroupB = 0
                iRowGroupC = 0
                iRowGroupD = 0

                ' Clearing first keeps each counter equal to the index of the row just added, and
                ' lets this method be called again to refresh the tables.
                lst_GroupA.Rows.Clear()
                lst_GroupB.Rows.Clear()
                lst_GroupC.Rows.Clear()
                lst_GroupD.Rows.Clear()

                Do Until .EOF
                    If .Control = "User" Then
                        ControlCountryID = .CountryID
                    End If

                    ' Only groups "A" to "D" are shown; a row with any other GroupName is read but
                    ' ignored.
                    If .GroupName = "A" Then
                        lst_GroupA.Rows.Add()
                        lst_GroupA.Rows(iRowGroupA).Height = 21
                        ' The cell layout is: 0 country name with CountryID in Tag, 1 flag, 2
                        ' matches played, 3 won, 4 lost, 5 and 6 games won and lost, 7 and 8
                        ' points won and lost, 9 score.
                        lst_GroupA.Rows(iRowGroupA).Cells(0).Value = .CountryName
                        lst_GroupA.Rows(iRowGroupA).Cells(0).Tag = .CountryID
                        lst_GroupA.Rows(iRowGroupA).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                        lst_GroupA.Rows(iRowGroupA).Cells(2).Value = .MatchPlay
                        lst_GroupA.Rows(iRowGroupA).Cells(3).Value = .MatchWin
                        lst_GroupA.Rows(iRowGroupA).Cells(4).Value = .MatchLost
                        lst_GroupA.Rows(iRowGroupA).Cells(5).Value = .GameWin
                        lst_GroupA.Rows(iRowGroupA).Cells(6).Value = .GameLost
                        lst_GroupA.Rows(iRowGroupA).Cells(7).Value = .PointWin
                        lst_GroupA.Rows(iRowGroupA).Cells(8).Value = .PointLost
                        lst_GroupA.Rows(iRowGroupA).Cells(9).Value = .Score
                        iRowGroupA += 1
                    End If

                    If .GroupName = "B" Then
                        lst_GroupB.Rows.Add()
                        lst_GroupB.Rows(iRowGroupB).Height = 21
                        lst_GroupB.Rows(iRowGroupB).Cells(0).Value = .CountryName
                        lst_GroupB.Rows(iRowGroupB).Cells(0).Tag = .CountryID
                        lst_GroupB.Rows(iRowGroupB).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                        lst_GroupB.Rows(iRowGroupB).Cells(2).Value = .MatchPlay
                        lst_GroupB.Rows(iRowGroupB).Cells(3).Value = .MatchWin
                        lst_GroupB.Rows(iRowGroupB).Cells(4).Value = .MatchLost
                        lst_GroupB.Rows(iRowGroupB).Cells(5).Value = .GameWin
                        lst_GroupB.Rows(iRowGroupB).Cells(6).Value = .GameLost
                        lst_GroupB.Rows(iRowGroupB).Cells(7).Value = .PointWin
                        lst_GroupB.Rows(iRowGroupB).Cells(8).Value = .PointLost
                        lst_GroupB.Rows(iRowGroupB).Cells(9).Value = .Score
                        iRowGroupB += 1
                    End If

                    If .GroupName = "C" Then
                        lst_GroupC.Rows.Add()
                        lst_GroupC.Rows(iRowGroupC).Height = 21
                        lst_GroupC.Rows(iRowGroupC).Cells(0).Value = .CountryName
                        lst_GroupC.Rows(iRowGroupC).Cells(0).Tag = .CountryID
                        lst_GroupC.Rows(iRowGroupC).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                        lst_GroupC.Rows(iRowGroupC).Cells(2).Value = .MatchPlay
                        lst_GroupC.Rows(iRowGroupC).Cells(3).Value = .MatchWin
                        lst_GroupC.Rows(iRowGroupC).Cells(4).Value = .MatchLost
                        lst_GroupC.Rows(iRowGroupC).Cells(5).Value = .GameWin
                        lst_GroupC.Rows(iRowGroupC).Cells(6).Value = .GameLost
                        lst_GroupC.Rows(iRowGroupC).Cells(7).Value = .PointWin
                        lst_GroupC.Rows(iRowGroupC).Cells(8).Value = .PointLost
                        lst_GroupC.Rows(iRowGroupC).Cells(9).Value = .Score
                        iRowGroupC += 1
                    End If

                    If .GroupName = "D" Then
                        lst_GroupD.Rows.Add()
                        lst_GroupD.Rows(iRowGroupD).Height = 21
                        lst_GroupD.Rows(iRowGroupD).Cells(0).Value = .CountryName
                        lst_GroupD.Rows(iRowGroupD).Cells(0).Tag = .CountryID
                        lst_GroupD.Rows(iRowGroupD).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                        lst_GroupD.Rows(iRowGroupD).Cells(2).Value = .MatchPlay
                        lst_GroupD.Rows(iRowGroupD).Cells(3).Value = .MatchWin
                        lst_GroupD.Rows(iRowGroupD).Cells(4).Value = .MatchLost
                        lst_GroupD.Rows(iRowGroupD).Cells(5).Value = .GameWin
                        lst_GroupD.Rows(iRowGroupD).Cells(6).Value = .GameLost
                        lst_GroupD.Rows(iRowGroupD).Cells(7).Value = .PointWin
                        lst_GroupD.Rows(iRowGroupD).Cells(8).Value = .PointLost
                        lst_GroupD.Rows(iRowGroupD).Cells(9).Value = .Score
                        iRowGroupD += 1
                    End If

                    .MoveNext()
                Loop

                ' Rows(0) is indexed for every group, so each of the four groups must have
                ' received at least one row or this throws. Deselecting leaves no team highlighted
                ' in any table.
                lst_GroupA.Rows(0).Selected = False
                lst_GroupA.RowHeadersVisible = False
                lst_GroupB.Rows(0).Selected = False
                lst_GroupB.RowHeadersVisible = False
                lst_GroupC.Rows(0).Selected = False
                lst_GroupC.RowHeadersVisible = False
                lst_GroupD.Rows(0).Selected = False
                lst_GroupD.RowHeadersVisible = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the fixed bracket slots numbered 13 to 23 from the knockout view.
    ''' </summary>
    Private Sub Load_KonckOutStageTab()

        ' The filter uses lTournamentID, not Tournament.TournamentID as the other loaders do.
        Dim VList As New V_TeamKnockOut
        With VList
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            ' The query is sorted by MatchNo, and each row is taken by position with no EOF check
            ' between MoveNext calls. The result must therefore hold at least eleven rows; the
            ' first goes to slot 13 and the eleventh to slot 23.
            .Query.AddOrderBy(V_TeamKnockOut.ColumnNames.MatchNo, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()

                ' Both country IDs being 0 marks a match whose teams are not yet known, so
                ' placeholder codes are shown and the score labels are blanked. If only one ID is
                ' 0, the Else branch shows whatever names and scores are stored.
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_13a.Text = "C3"
                    lbl_13b.Text = "D2"
                    lbl_Score13a.Text = ""
                    lbl_Score13b.Text = ""
                Else
                    lbl_13a.Text = .CountryName1
                    lbl_13b.Text = .CountryName2
                    ' The scores are implicitly converted to text when assigned to the labels.
                    lbl_Score13a.Text = .CountryID1Score
                    lbl_Score13b.Text = .CountryID2Score
                End If
                ' Flags are set in both branches from CountryName1 and CountryName2, including for
                ' undecided matches.
                flag_13a.Image = GetSamllFlagIcon(.CountryName1)
                flag_13b.Image = GetSamllFlagIcon(.CountryName2)

                ' Advances to the second match, which feeds slot 14 and uses the placeholders "C2"
                ' and "D3".
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_14a.Text = "C2"
                    lbl_14b.Text = "D3"
                    lbl_Score14a.Text = ""
                    lbl_Score14b.Text = ""
                Else
                    lbl_14a.Text = .CountryName1
                    lbl_14b.Text = .CountryName2
                    lbl_Score14a.Text = .CountryID1Score
                    lbl_Score14b.Text = .CountryID2Score
                End If
                flag_14a.Image = GetSamllFlagIcon(.CountryName1)
                flag_14b.Image = GetSamllFlagIcon(.CountryName2)

                ' The third match feeds slot 15 with placeholders "A2" and "B3".
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_15a.Text = "A2"
                    lbl_15b.Text = "B3"
                    lbl_Score15a.Text = ""
                    lbl_Score15b.Text = ""
                Else
                    lbl_15a.Text = .CountryName1
                    lbl_15b.Text = .CountryName2
                    lbl_Score15a.Text = .CountryID1Score
                    lbl_Score15b.Text = .CountryID2Score
                End If
                flag_15a.Image = GetSamllFlagIcon(.CountryName1)
                flag_15b.Image = GetSamllFlagIcon(.CountryName2)

                ' The fourth match feeds slot 16 with placeholders "A3" and "B2".
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_16a.Text = "A3"
                    lbl_16b.Text = "B2"
                    lbl_Score16a.Text = ""
                    lbl_Score16b.Text = ""
                Else
                    lbl_16a.Text = .CountryName1
                    lbl_16b.Text = .CountryName2
                    lbl_Score16a.Text = .CountryID1Score
                    lbl_Score16b.Text = .CountryID2Score
                End If
                flag_16a.Image = GetSamllFlagIcon(.CountryName1)
                flag_16b.Image = GetSamllFlagIcon(.CountryName2)

                ' For slots 17 to 20 only the first side has a placeholder code; the second side
                ' stays blank until the match is filled in.
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_17a.Text = "A1"
                    lbl_17b.Text = ""
                    lbl_Score17a.Text = ""
                    lbl_Score17b.Text = ""
                Else
                    lbl_17a.Text = .CountryName1
                    lbl_17b.Text = .CountryName2
                    lbl_Score17a.Text = .CountryID1Score
                    lbl_Score17b.Text = .CountryID2Score
                End If
                flag_17a.Image = GetSamllFlagIcon(.CountryName1)
                flag_17b.Image = GetSamllFlagIcon(.CountryName2)

                ' The sixth match feeds slot 18, with "B1" as its only placeholder.
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_18a.Text = "B1"
                    lbl_18b.Text = ""
                    lbl_Score18a.Text = ""
                    lbl_Score18b.Text = ""
                Else
                    lbl_18a.Text = .CountryName1
                    lbl_18b.Text = .CountryName2
                    lbl_Score18a.Text = .CountryID1Score
                    lbl_Score18b.Text = .CountryID2Score
                End If
                flag_18a.Image = GetSamllFlagIcon(.CountryName1)
                flag_18b.Image = GetSamllFlagIcon(.CountryName2)

                ' The seventh match feeds slot 19, with "C1" as its only placeholder.
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_19a.Text = "C1"
                    lbl_19b.Text = ""
                    lbl_Score19a.Text = ""
                    lbl_Score19b.Text = ""
                Else
                    lbl_19a.Text = .CountryName1
                    lbl_19b.Text = .CountryName2
                    lbl_Score19a.Text = .CountryID1Score
                    lbl_Score19b.Text = .CountryID2Score
                End If
                flag_19a.Image = GetSamllFlagIcon(.CountryName1)
                flag_19b.Image = GetSamllFlagIcon(.CountryName2)

                ' The eighth match feeds slot 20, with "D1" as its only placeholder.
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_20a.Text = "D1"
                    lbl_20b.Text = ""
                    lbl_Score20a.Text = ""
                    lbl_Score20b.Text = ""
                Else
                    lbl_20a.Text = .CountryName1
                    lbl_20b.Text = .CountryName2
                    lbl_Score20a.Text = .CountryID1Score
                    lbl_Score20b.Text = .CountryID2Score
                End If
                flag_20a.Image = GetSamllFlagIcon(.CountryName1)
                flag_20b.Image = GetSamllFlagIcon(.CountryName2)

                ' Slots 21 to 23 have no placeholder text; their names and scores stay empty until
                ' both country IDs are set.
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_21a.Text = ""
                    lbl_21b.Text = ""
                    lbl_Score21a.Text = ""
                    lbl_Score21b.Text = ""
                Else
                    lbl_21a.Text = .CountryName1
                    lbl_21b.Text = .CountryName2
                    lbl_Score21a.Text = .CountryID1Score
                    lbl_Score21b.Text = .CountryID2Score
                End If
                flag_21a.Image = GetSamllFlagIcon(.CountryName1)
                flag_21b.Image = GetSamllFlagIcon(.CountryName2)

                ' The tenth match feeds slot 22.
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_22a.Text = ""
                    lbl_22b.Text = ""
                    lbl_Score22a.Text = ""
                    lbl_Score22b.Text = ""
                Else
                    lbl_22a.Text = .CountryName1
                    lbl_22b.Text = .CountryName2
                    lbl_Score22a.Text = .CountryID1Score
                    lbl_Score22b.Text = .CountryID2Score
                End If
                flag_22a.Image = GetSamllFlagIcon(.CountryName1)
                flag_22b.Image = GetSamllFlagIcon(.CountryName2)

                ' The eleventh and last row read feeds slot 23; any rows after it are not shown.
                .MoveNext()
                If .CountryID1 = 0 AndAlso .CountryID2 = 0 Then
                    lbl_23a.Text = ""
                    lbl_23b.Text = ""
                    lbl_Score23a.Text = ""
                    lbl_Score23b.Text = ""
                Else
                    lbl_23a.Text = .CountryName1
                    lbl_23b.Text = .CountryName2
                    lbl_Score23a.Text = .CountryID1Score
                    lbl_Score23b.Text = .CountryID2Score
                End If
                flag_23a.Image = GetSamllFlagIcon(.CountryName1)
                flag_23b.Image = GetSamllFlagIcon(.CountryName2)

            End If

        End With

    End Sub

End Class
