' Builds a head-to-head table for one lineup entry against an opposing country and shows it in the
' lst_H2H grid. Passdata is the only entry point: it stores its arguments in the form's fields,
' fills the player header through LoadPlayerDetails, then picks one of four loaders by event code.
' Each loader merges rows from three queries bounded by a date window that ends at the current
' tournament's start. The rows go into parallel Dates and H2HRec arrays, which are sorted together
' by date, and each record becomes one grid row. All queries read the shared fields and
' modGlobalConstants.CurrentTournament, so these must be set before any loader runs.
Imports MyGeneration.dOOdads
''' <summary>
''' Filled once per instance through Passdata; every loader writes grid rows by index, which assumes
''' lst_H2H starts with no rows.
''' </summary>
Public Class frmLiveTeamLineUpH2H
    ''' <summary>
    ''' Lineup row identifier. LoadPlayerDetails uses it to find the header data, and the
    ''' current-tournament team query uses it to find the focus side and to compare against
    ''' WinnerID.
    ''' </summary>
    Private lLineUpID As Integer
    ''' <summary>
    ''' Player or pair identifier, compared with ID1, ID2 and WinID in the match views and with
    ''' ID1/ID2 in the earlier team rubbers; when it is 0 no earlier team rubbers are added.
    ''' </summary>
    Private lExistID As Integer
    ''' <summary>
    ''' Opposing country name; every query matches it against the country column of the side the
    ''' focus player or lineup is not on.
    ''' </summary>
    Private lVSCountry As String
    ''' <summary>
    ''' Event code given to Passdata; LoadPlayerDetails reads it to decide whether to fill the
    ''' second player's header, so it must be assigned before that call.
    ''' </summary>
    Private lEvents As String
    ''' <summary>
    ''' One head-to-head line, always seen from the focus side: CountryName and PlayerName (plus
    ''' PlayerName2 in doubles) describe the opponent, Score is oriented to the focus side, and
    ''' Status holds "Win" or "Lost", or stays empty when a team rubber's winner fits no known case.
    ''' </summary>
    Private Structure H2H
        ''' <summary>
        ''' Text shown in grid column 1: the first four characters of the match StartDate, a space,
        ''' then the tournament name.
        ''' </summary>
        Dim TournamentName As String
        Dim RoundName As String
        Dim CountryName As String
        Dim PlayerName As String
        Dim PlayerName2 As String
        Dim Score As String
        Dim Status As String
    End Structure
    ''' <summary>
    ''' The four fields are assigned first because LoadPlayerDetails reads lLineUpID and lEvents,
    ''' and the loaders read all four. "MS" and "WS" hide the second-player group box, photo, flag
    ''' and labels and load singles history. "MD" and "WD" show them and load doubles history. Any
    ''' other code fills only the header, adds no grid rows and leaves the second-player controls as
    ''' the designer set them.
    ''' </summary>
    Public Sub Passdata(ByVal LineUpID As Integer, ByVal ExistID As Integer, ByVal VsCountry As String, ByVal Events As String)
        lLineUpID = LineUpID
        lExistID = ExistID
        lVSCountry = VsCountry
        lEvents = Events
        LoadPlayerDetails()
        ' "MS" reads V_MatchesMS plus singles rubbers from "Thomas Cup" ties.
        If Events = "MS" Then
            gbx_Picture2.Visible = False
            Pic_Player2.Visible = False
            Pic_Country2.Visible = False
            lbl_PlayerName2.Visible = False
            lbl_Country2.Visible = False
            LoadSingleH2H()
        ElseIf Events = "MD" Then
            gbx_Picture2.Visible = True
            Pic_Player2.Visible = True
            Pic_Country2.Visible = True
            lbl_PlayerName2.Visible = True
            lbl_Country2.Visible = True
            LoadDoubleH2H()
        ElseIf Events = "WS" Then
            gbx_Picture2.Visible = False
            Pic_Player2.Visible = False
            Pic_Country2.Visible = False
            lbl_PlayerName2.Visible = False
            lbl_Country2.Visible = False
            LoadSingleH2HUber()
        ElseIf Events = "WD" Then
            gbx_Picture2.Visible = True
            Pic_Player2.Visible = True
            Pic_Country2.Visible = True
            lbl_PlayerName2.Visible = True
            lbl_Country2.Visible = True
            LoadDoubleH2HUber()
        End If
    End Sub

    ''' <summary>
    ''' Closes the form; the handler does nothing else.
    ''' </summary>
    Private Sub but_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Singles history for the "Thomas Cup" side. It draws on three sources. V_MatchesMS gives
    ''' matches where lExistID met lVSCountry. V_TeamH2H gives singles rubbers from earlier Thomas
    ''' Cup ties, found by lExistID, and singles rubbers in the current tournament, found by
    ''' lLineUpID. The second source drops rows of the current TournamentID and the third keeps only
    ''' them, so a team rubber comes from one of the two queries but not both.
    ''' </summary>
    Private Sub LoadSingleH2H()
        Dim MatchesMS As New V_MatchesMS
        Dim TeamH2HI As New V_TeamH2H
        Dim TeamH2HO As New V_TeamH2H
        ' The lower bound starts from the tournament start date, passed through modLib.DisplayDate
        ' so that CDate can parse it.
        Dim StartDate As String = modLib.DisplayDate(CurrentTournament.StartDate)
        ' OldDate is a String, so the Date from DateAdd is turned into text under the current
        ' culture and parsed back by CDate before formatting.
        Dim OldDate As String
        ' Moving back 731 days from a start of 01-May-2014 gives 30-Apr-2012, which becomes
        ' "30-Apr-2012" and is then converted by SQLiteDate into the form compared in the
        ' database.
        OldDate = DateAdd(DateInterval.Day, -731, CDate(StartDate))
        OldDate = Format(CDate(OldDate), "dd-MMM-yyyy")
        OldDate = SQLiteDate(OldDate)
        ' The upper bound is the stored start date used as is; both bounds are inclusive, so
        ' matches dated on the tournament's start day still count.
        Dim OldStart As String = CurrentTournament.StartDate
        ' S is the index of the last filled slot. Starting at -1 makes H2HRec and Dates
        ' zero-length arrays, so an empty result leaves both empty and the grid loop runs no
        ' times.
        Dim S As Integer
        S = -1
        Dim H2HRec(S) As H2H
        ' Dates holds each record's StartDate at the same index as H2HRec and serves as the sort
        ' key at the end.
        Dim Dates(S) As String
        ' Individual match query: StartDate between OldDate and OldStart AND ((ID1 = lExistID AND
        ' Country2 = lVSCountry) OR (ID2 = lExistID AND Country1 = lVSCountry)). The focus player
        ' may sit on either side, and the opponent must come from lVSCountry.
        With MatchesMS
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            ' TearOff adds a second condition on the same StartDate column, giving the upper bound
            ' alongside the lower one set just above.
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            ' The explicit AND and the outer pair of parentheses keep the OR of the two side
            ' alternatives inside the date range.
            .Query.AddConjunction(WhereParameter.Conj.AND_)
            .Query.OpenParenthesis()
            .Query.OpenParenthesis()
            .Where.ID1.Value = lExistID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.Country2.Conjuction = WhereParameter.Conj.And_
            .Where.Country2.Value = lVSCountry
            .Where.Country2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()
            .Where.ID2.Value = lExistID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Where.Country1.Conjuction = WhereParameter.Conj.And_
            .Where.Country1.Value = lVSCountry
            .Where.Country1.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.CloseParenthesis()
            ' The query returns rows in date order, but the final Array.Sort decides the display
            ' order, because the three sources are appended one after another.
            .Query.AddOrderBy(V_MatchesMS.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            ' Rows with an empty s_Score1 are skipped, so fixtures without a first-game score
            ' never reach the list.
            If .RowCount > 0 Then
                .Rewind()
                Do Until .EOF
                    If .s_Score1 <> "" Then
                        ' Both arrays grow by one slot for each accepted row; ReDim Preserve keeps
                        ' the earlier entries, and the two arrays stay the same length.
                        S += 1
                        ReDim Preserve H2HRec(S)
                        ReDim Preserve Dates(S)
                        Dates(S) = .StartDate
                        ' For a StartDate beginning "2012" and a tournament named "X", the cell
                        ' reads "2012 X"; a StartDate shorter than four characters would make
                        ' Substring throw.
                        H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        ' The round label comes from modLib.RoundName using the view's Round
                        ' column; the team rows pass Stage instead.
                        H2HRec(S).RoundName = modLib.RoundName(.Round)
                        ' Opponent details come from the side the focus player is not on: side 2
                        ' when lExistID is ID1, otherwise side 1.
                        If .ID1 = lExistID Then
                            H2HRec(S).CountryName = .Country2
                            H2HRec(S).PlayerName = .Name2
                        Else
                            H2HRec(S).CountryName = .Country1
                            H2HRec(S).PlayerName = .Name1
                        End If
                        ' A row counts as a win only when WinID equals lExistID. In both branches
                        ' the raw scores stay when the focus player is side 1 (ID1) and pass
                        ' through modLib.ReverseScore when the focus is side 2. For example, a win
                        ' with WinID = ID2 shows the reversed scores.
                        If .WinID = lExistID Then
                            H2HRec(S).Status = "Win"
                            If .WinID = .ID1 Then
                                H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                            Else
                                H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            End If
                        Else
                            ' Any row whose WinID is not lExistID lands here, including one whose
                            ' WinID matches neither side.
                            H2HRec(S).Status = "Lost"
                            If .WinID = .ID1 Then
                                H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            Else
                                H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3

                            End If
                        End If

                    End If
                    ' MoveNext runs for every row, accepted or not; without it the Do Until .EOF
                    ' loop would never end.
                    .MoveNext()
                Loop
            End If
        End With
        ' Team rubbers from V_TeamH2H, with the same date bounds and the same either-side grouping
        ' as the match query; the focus player is matched by ID1/ID2 and the opponent by
        ' CountryName1/CountryName2.
        With TeamH2HI
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()
            .Query.OpenParenthesis()

            .Where.ID1.Value = lExistID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2.Value = lVSCountry
            .Where.CountryName2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.ID2.Value = lExistID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1.Value = lVSCountry
            .Where.CountryName1.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_TeamH2H.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")


            If .RowCount > 0 Then

                .Rewind()
                Do Until .EOF
                    ' Only singles rubbers ("Single" in Events1) of "Thomas Cup" ties outside the
                    ' current tournament are kept here. Rubbers from the current tournament are
                    ' left to the TeamH2HO query, so none is listed twice.
                    If .TournamentName = "Thomas Cup" Then
                        If .Events1 = "Single" Then
                            If .TournamentID <> modGlobalConstants.CurrentTournament.TournamentID Then
                                If .s_Score1 <> "" Then
                                    ' When lExistID is 0, no earlier team rubbers are added, even
                                    ' if the query returned rows.
                                    If lExistID <> 0 Then
                                        S += 1
                                        ReDim Preserve H2HRec(S)
                                        ReDim Preserve Dates(S)
                                        Dates(S) = .StartDate
                                        H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                        ' Team rows carry the round in Stage, which goes through
                                        ' the same modLib.RoundName lookup.
                                        H2HRec(S).RoundName = modLib.RoundName(.Stage)
                                        ' The focus side is found by comparing ID1 with lExistID:
                                        ' PlayerName21 and CountryName2 are used when the focus is
                                        ' side 1, and PlayerName11 and CountryName1 otherwise.
                                        If .ID1 = lExistID Then
                                            H2HRec(S).CountryName = .CountryName2
                                            H2HRec(S).PlayerName = .PlayerName21
                                        Else
                                            H2HRec(S).CountryName = .CountryName1
                                            H2HRec(S).PlayerName = .PlayerName11
                                        End If
                                        ' WinnerID is compared with the lineup IDs, not the player
                                        ' IDs, so each outcome needs both WinnerID against
                                        ' LineUpID1/LineUpID2 and lExistID against ID1/ID2. Four
                                        ' combinations are handled, and scores stay raw when the
                                        ' focus is side 1. A row that fits none of them, such as
                                        ' one whose WinnerID equals neither lineup, is still
                                        ' listed with an empty Status and Score.
                                        If (.WinnerID = .LineUpID1) And (.ID1 = lExistID) Then
                                            H2HRec(S).Status = "Win"
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        ElseIf (.WinnerID = .LineUpID2) And (.ID2 = lExistID) Then
                                            H2HRec(S).Status = "Win"
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        ElseIf (.WinnerID = .LineUpID1) And (.ID2 = lExistID) Then
                                            H2HRec(S).Status = "Lost"
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        ElseIf (.WinnerID = .LineUpID2) And (.ID1 = lExistID) Then
                                            H2HRec(S).Status = "Lost"
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' Advances for every row, including those filtered out by the nested checks
                    ' above.
                    .MoveNext()
                Loop
            End If
        End With
        ' Current-tournament rubbers, found by lineup rather than player ID. The date bounds are
        ' set as in the other queries, and the sides are matched as LineUpID1 = lLineUpID with
        ' CountryName2 = lVSCountry, or LineUpID2 = lLineUpID with CountryName1 = lVSCountry.
        With TeamH2HO
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()

            .Where.LineUpID1.Value = lLineUpID
            .Where.LineUpID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2.Value = lVSCountry
            .Where.CountryName2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.LineUpID2.Value = lLineUpID
            .Where.LineUpID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1.Value = lVSCountry
            .Where.CountryName1.Operator = WhereParameter.Operand.Equal


            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_TeamH2H.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do Until .EOF
                    ' Keeps only singles rubbers of "Thomas Cup" ties in the current tournament,
                    ' the opposite of the TeamH2HI filter. There is no lExistID check here, so
                    ' these rows appear even when lExistID is 0.
                    If .TournamentName = "Thomas Cup" Then
                        If .Events1 = "Single" Then
                            If .TournamentID = modGlobalConstants.CurrentTournament.TournamentID Then
                                If .s_Score1 <> "" Then
                                    S += 1
                                    ReDim Preserve H2HRec(S)
                                    ReDim Preserve Dates(S)
                                    Dates(S) = .StartDate
                                    H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                    H2HRec(S).RoundName = modLib.RoundName(.Stage)
                                    ' The focus side is found by comparing LineUpID1 with
                                    ' lLineUpID; the opponent's name and country come from the
                                    ' other side.
                                    If .LineUpID1 = lLineUpID Then
                                        H2HRec(S).CountryName = .CountryName2
                                        H2HRec(S).PlayerName = .PlayerName21
                                    Else
                                        H2HRec(S).CountryName = .CountryName1
                                        H2HRec(S).PlayerName = .PlayerName11
                                    End If
                                    ' Here WinnerID is compared directly with lLineUpID. Equal
                                    ' means "Win", anything else means "Lost". Example: with
                                    ' lLineUpID 7 on side 2, LineUpID1 = 3 and WinnerID = 3, the
                                    ' row is "Lost" and its scores are reversed, because the focus
                                    ' is side 2.
                                    If .WinnerID = lLineUpID Then
                                        H2HRec(S).Status = "Win"
                                        If .WinnerID = .LineUpID1 Then
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        Else
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        End If
                                    Else
                                        H2HRec(S).Status = "Lost"
                                        If .WinnerID = .LineUpID1 Then
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        Else
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With
        ' Array.Sort with two arrays reorders H2HRec by the matching Dates keys using the default
        ' string comparison. The order is chronological only as far as the StartDate text sorts
        ' that way, and rows with equal dates have no guaranteed order.
        Array.Sort(Of String, H2H)(Dates, H2HRec)
        ' Each new row is then addressed by index i, which points at it only while lst_H2H had no
        ' rows before this loop; column 0 is a 1-based running number.
        For i As Integer = 0 To H2HRec.Length - 1
            lst_H2H.Rows.Add()
            lst_H2H.Rows(i).Height = 21
            lst_H2H.Rows(i).Cells(0).Value = i + 1
            lst_H2H.Rows(i).Cells(1).Value = H2HRec(i).TournamentName
            lst_H2H.Rows(i).Cells(2).Value = H2HRec(i).RoundName
            lst_H2H.Rows(i).Cells(3).Value = H2HRec(i).Score
            ' Column 4 holds the image returned by modLib.GetSamllFlagIcon for the opponent's
            ' country name.
            lst_H2H.Rows(i).Cells(4).Value = modLib.GetSamllFlagIcon(H2HRec(i).CountryName)
            lst_H2H.Rows(i).Cells(5).Value = H2HRec(i).PlayerName
            lst_H2H.Rows(i).Cells(6).Value = H2HRec(i).Status
        Next
        ' Row 0 exists only when at least one record was found, so the deselection and the hiding
        ' of row headers are skipped for an empty list.
        If H2HRec.Length > 0 Then
            lst_H2H.Rows(0).Selected = False
            lst_H2H.RowHeadersVisible = False
        End If
    End Sub
    ''' <summary>
    ''' Singles history for the "Uber Cup" side. The flow is the same as LoadSingleH2H: V_MatchesWS
    ''' supplies the individual matches, V_TeamH2H supplies earlier Uber Cup singles rubbers by
    ''' lExistID, and a further V_TeamH2H query supplies current-tournament rubbers by lLineUpID.
    ''' Each source appends to the same arrays, which are sorted by date before the grid is filled.
    ''' </summary>
    Private Sub LoadSingleH2HUber()
        Dim MatchesMS As New V_MatchesWS
        Dim TeamH2HI As New V_TeamH2H
        Dim TeamH2HO As New V_TeamH2H
        ' The window is computed as in LoadSingleH2H: the lower bound is 731 days before the start
        ' date, converted by SQLiteDate, and the upper bound is the stored start date. Both are
        ' inclusive.
        Dim StartDate As String = modLib.DisplayDate(CurrentTournament.StartDate)
        Dim OldDate As String
        OldDate = DateAdd(DateInterval.Day, -731, CDate(StartDate))
        OldDate = Format(CDate(OldDate), "dd-MMM-yyyy")
        OldDate = SQLiteDate(OldDate)
        Dim OldStart As String = CurrentTournament.StartDate
        ' S begins at -1, so the arrays start empty and grow in step with each accepted row.
        Dim S As Integer
        S = -1
        Dim H2HRec(S) As H2H
        Dim Dates(S) As String
        ' Matches from V_MatchesWS in the window where lExistID is on one side and lVSCountry on
        ' the other; the parentheses keep the OR inside the date range.
        With MatchesMS
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.AND_)
            .Query.OpenParenthesis()
            .Query.OpenParenthesis()
            .Where.ID1.Value = lExistID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.Country2.Conjuction = WhereParameter.Conj.And_
            .Where.Country2.Value = lVSCountry
            .Where.Country2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()
            .Where.ID2.Value = lExistID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Where.Country1.Conjuction = WhereParameter.Conj.And_
            .Where.Country1.Value = lVSCountry
            .Where.Country1.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_MatchesWS.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            ' The same rules as the other match loops apply: rows without a first-game score are
            ' dropped, and the opponent comes from the side that is not lExistID.
            If .RowCount > 0 Then
                .Rewind()
                Do Until .EOF
                    If .s_Score1 <> "" Then
                        S += 1
                        ReDim Preserve H2HRec(S)
                        ReDim Preserve Dates(S)
                        Dates(S) = .StartDate
                        H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        H2HRec(S).RoundName = modLib.RoundName(.Round)
                        If .ID1 = lExistID Then
                            H2HRec(S).CountryName = .Country2
                            H2HRec(S).PlayerName = .Name2
                        Else
                            H2HRec(S).CountryName = .Country1
                            H2HRec(S).PlayerName = .Name1
                        End If
                        ' "Win" only when WinID is lExistID. Scores stay raw for a focus player on
                        ' side 1 and are reversed with modLib.ReverseScore for one on side 2.
                        If .WinID = lExistID Then
                            H2HRec(S).Status = "Win"
                            If .WinID = .ID1 Then
                                H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                            Else
                                H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            End If
                        Else
                            H2HRec(S).Status = "Lost"
                            If .WinID = .ID1 Then
                                H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            Else
                                H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3

                            End If
                        End If

                    End If
                    ' Advancing on every row keeps the EOF loop finite.
                    .MoveNext()
                Loop
            End If
        End With
        ' Earlier team rubbers, matched by lExistID on either side and lVSCountry on the other,
        ' inside the same inclusive window.
        With TeamH2HI
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()
            .Query.OpenParenthesis()

            .Where.ID1.Value = lExistID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2.Value = lVSCountry
            .Where.CountryName2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.ID2.Value = lExistID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1.Value = lVSCountry
            .Where.CountryName1.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_TeamH2H.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")


            If .RowCount > 0 Then

                .Rewind()
                Do Until .EOF
                    ' Only "Uber Cup" singles rubbers from tournaments other than the current one
                    ' are kept, and only when lExistID is non-zero.
                    If .TournamentName = "Uber Cup" Then
                        If .Events1 = "Single" Then
                            If .TournamentID <> modGlobalConstants.CurrentTournament.TournamentID Then
                                If .s_Score1 <> "" Then
                                    If lExistID <> 0 Then
                                        S += 1
                                        ReDim Preserve H2HRec(S)
                                        ReDim Preserve Dates(S)
                                        Dates(S) = .StartDate
                                        H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                        H2HRec(S).RoundName = modLib.RoundName(.Stage)
                                        If .ID1 = lExistID Then
                                            H2HRec(S).CountryName = .CountryName2
                                            H2HRec(S).PlayerName = .PlayerName21
                                        Else
                                            H2HRec(S).CountryName = .CountryName1
                                            H2HRec(S).PlayerName = .PlayerName11
                                        End If
                                        ' The outcome pairs WinnerID (a lineup ID) with the side
                                        ' on which lExistID sits. A row matching none of the four
                                        ' cases is kept with an empty Status and Score.
                                        If (.WinnerID = .LineUpID1) And (.ID1 = lExistID) Then
                                            H2HRec(S).Status = "Win"
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        ElseIf (.WinnerID = .LineUpID2) And (.ID2 = lExistID) Then
                                            H2HRec(S).Status = "Win"
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        ElseIf (.WinnerID = .LineUpID1) And (.ID2 = lExistID) Then
                                            H2HRec(S).Status = "Lost"
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        ElseIf (.WinnerID = .LineUpID2) And (.ID1 = lExistID) Then
                                            H2HRec(S).Status = "Lost"
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With
        ' Current-tournament rubbers located by lLineUpID on one side and lVSCountry on the other.
        With TeamH2HO
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()

            .Where.LineUpID1.Value = lLineUpID
            .Where.LineUpID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2.Value = lVSCountry
            .Where.CountryName2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.LineUpID2.Value = lLineUpID
            .Where.LineUpID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1.Value = lVSCountry
            .Where.CountryName1.Operator = WhereParameter.Operand.Equal


            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_TeamH2H.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do Until .EOF
                    ' The complement of the TeamH2HI filter: "Uber Cup" singles rubbers of the
                    ' current TournamentID only, so no rubber is counted twice.
                    If .TournamentName = "Uber Cup" Then
                        If .Events1 = "Single" Then
                            If .TournamentID = modGlobalConstants.CurrentTournament.TournamentID Then
                                If .s_Score1 <> "" Then
                                    S += 1
                                    ReDim Preserve H2HRec(S)
                                    ReDim Preserve Dates(S)
                                    Dates(S) = .StartDate
                                    H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                    H2HRec(S).RoundName = modLib.RoundName(.Stage)
                                    ' The focus side is decided by LineUpID1 against lLineUpID.
                                    If .LineUpID1 = lLineUpID Then
                                        H2HRec(S).CountryName = .CountryName2
                                        H2HRec(S).PlayerName = .PlayerName21
                                    Else
                                        H2HRec(S).CountryName = .CountryName1
                                        H2HRec(S).PlayerName = .PlayerName11
                                    End If
                                    ' WinnerID equal to lLineUpID means "Win". Scores are reversed
                                    ' only when the focus lineup is side 2, which is the case for
                                    ' a win by LineUpID2 and for a loss to LineUpID1.
                                    If .WinnerID = lLineUpID Then
                                        H2HRec(S).Status = "Win"
                                        If .WinnerID = .LineUpID1 Then
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        Else
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        End If
                                    Else
                                        H2HRec(S).Status = "Lost"
                                        If .WinnerID = .LineUpID1 Then
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        Else
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With
        ' Sorts both arrays together by the Dates text so that the three appended sources
        ' interleave by date.
        Array.Sort(Of String, H2H)(Dates, H2HRec)
        ' The grid layout matches LoadSingleH2H: running number, year and tournament, round,
        ' oriented score, flag, opponent name and status.
        For i As Integer = 0 To H2HRec.Length - 1
            lst_H2H.Rows.Add()
            lst_H2H.Rows(i).Height = 21
            lst_H2H.Rows(i).Cells(0).Value = i + 1
            lst_H2H.Rows(i).Cells(1).Value = H2HRec(i).TournamentName
            lst_H2H.Rows(i).Cells(2).Value = H2HRec(i).RoundName
            lst_H2H.Rows(i).Cells(3).Value = H2HRec(i).Score
            lst_H2H.Rows(i).Cells(4).Value = modLib.GetSamllFlagIcon(H2HRec(i).CountryName)
            lst_H2H.Rows(i).Cells(5).Value = H2HRec(i).PlayerName
            lst_H2H.Rows(i).Cells(6).Value = H2HRec(i).Status
        Next
        ' Skipped when nothing was found, because row 0 would not exist.
        If H2HRec.Length > 0 Then
            lst_H2H.Rows(0).Selected = False
            lst_H2H.RowHeadersVisible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills the header from V_TeamLineUp, using the row whose LineUpID is lLineUpID within the
    ''' current tournament. If no row matches, the pictures and labels keep their designer values.
    ''' Only the dataset's current row after Load is read, with RowCount above 0 as the sole check.
    ''' </summary>
    Private Sub LoadPlayerDetails()
        Dim LineUp As New V_TeamLineUp
        With LineUp
            .ConnectionString = modGlobalConstants.dbConn
            .Where.LineUpID.Value = lLineUpID
            .Where.LineUpID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.TournamentID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And_
            .Where.TournamentID.Value = modGlobalConstants.CurrentTournament.TournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' The photo and the large flag are obtained from modLib by player name and by
                ' country name.
                Pic_Player1.Image = modLib.GetPlayerPhoto(.PlayerName1)
                ' Trim strips surrounding spaces only for the flag lookup; the country label below
                ' shows the text unchanged.
                Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(.CountryName))
                lbl_PlayerName1.Text = .PlayerName1
                lbl_Country1.Text = .CountryName
                ' lEvents must already be set, which Passdata ensures. For doubles the second
                ' player gets the flag and country label from the same CountryName column as the
                ' first.
                If lEvents = "MD" Or lEvents = "WD" Then
                    Pic_Player2.Image = modLib.GetPlayerPhoto(.PlayerName2)
                    Pic_Country2.Image = modLib.GetBigFlagIcon(Trim(.CountryName))
                    lbl_PlayerName2.Text = .PlayerName2
                    lbl_Country2.Text = .CountryName
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Doubles history for the "Thomas Cup" side. The individual match source is V_MatchesMD, which
    ''' requires both opposing players' countries to equal lVSCountry. Each record also stores the
    ''' second opposing player in PlayerName2 so that the grid can show the pair. The team sources
    ''' use "Double" rubbers from V_TeamH2H, split into earlier tournaments and the current one, as
    ''' in the singles loaders.
    ''' </summary>
    Private Sub LoadDoubleH2H()
        Dim MatchesMD As New V_MatchesMD
        Dim TeamH2HI As New V_TeamH2H
        Dim TeamH2HO As New V_TeamH2H
        ' The window is 731 days back from the start date at the lower end and the stored start
        ' date at the upper end, both inclusive.
        Dim StartDate As String = modLib.DisplayDate(CurrentTournament.StartDate)
        Dim OldDate As String
        Dim countH2H As Integer
        OldDate = DateAdd(DateInterval.Day, -731, CDate(StartDate))
        OldDate = Format(CDate(OldDate), "dd-MMM-yyyy")
        OldDate = SQLiteDate(OldDate)
        Dim OldStart As String = CurrentTournament.StartDate
        ' With S at -1 both arrays start empty, and every accepted row adds one slot to each.
        Dim S As Integer
        S = -1
        Dim H2HRec(S) As H2H
        Dim Dates(S) As String
        ' Doubles match query: (ID1 = lExistID AND CountryName2a = lVSCountry AND CountryName2b =
        ' lVSCountry) OR (ID2 = lExistID AND CountryName1a and CountryName1b both = lVSCountry). A
        ' pair with one partner from another country is not found.
        With MatchesMD
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()
            .Query.OpenParenthesis()

            .Where.ID1.Value = lExistID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2a.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2a.Value = lVSCountry
            .Where.CountryName2a.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2b.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2b.Value = lVSCountry
            .Where.CountryName2b.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.ID2.Value = lExistID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1a.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1a.Value = lVSCountry
            .Where.CountryName1a.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1b.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1b.Value = lVSCountry
            .Where.CountryName1b.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_MatchesMD.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do Until .EOF
                    ' Only rows with a first-game score are kept.
                    If .s_Score1 <> "" Then
                        S += 1
                        ReDim Preserve H2HRec(S)
                        ReDim Preserve Dates(S)
                        Dates(S) = .StartDate
                        H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        H2HRec(S).RoundName = modLib.RoundName(.Round)
                        ' The opposing pair is taken from the side that is not lExistID:
                        ' PlayerName2a/2b when the focus is ID1, otherwise PlayerName1a/1b. The
                        ' country comes from the "a" column of that side.
                        If .ID1 = lExistID Then
                            H2HRec(S).CountryName = .CountryName2a
                            H2HRec(S).PlayerName = .PlayerName2a
                            H2HRec(S).PlayerName2 = .PlayerName2b
                        Else
                            H2HRec(S).CountryName = .CountryName1a
                            H2HRec(S).PlayerName = .PlayerName1a
                            H2HRec(S).PlayerName2 = .PlayerName1b
                        End If
                        ' Win only when WinID equals lExistID; scores stay raw when the focus pair
                        ' is side 1 and are reversed otherwise.
                        If .WinID = lExistID Then
                            H2HRec(S).Status = "Win"
                            If .WinID = .ID1 Then
                                H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                            Else
                                H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            End If
                        Else
                            H2HRec(S).Status = "Lost"
                            If .WinID = .ID1 Then
                                H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            Else
                                H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3

                            End If
                        End If

                    End If
                    ' Moves on for every row, whether or not it was accepted.
                    .MoveNext()
                Loop
            End If
        End With
        ' Earlier team rubbers matched by lExistID on one side and lVSCountry on the other side's
        ' country, within the window.
        With TeamH2HI
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()
            .Query.OpenParenthesis()

            .Where.ID1.Value = lExistID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2.Value = lVSCountry
            .Where.CountryName2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.ID2.Value = lExistID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1.Value = lVSCountry
            .Where.CountryName1.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_TeamH2H.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")


            If .RowCount > 0 Then

                .Rewind()
                Do Until .EOF
                    ' Keeps doubles rubbers ("Double" in Events1) of "Thomas Cup" ties from other
                    ' tournaments, and only when lExistID is non-zero.
                    If .TournamentName = "Thomas Cup" Then
                        If .Events1 = "Double" Then
                            If .TournamentID <> modGlobalConstants.CurrentTournament.TournamentID Then
                                If .s_Score1 <> "" Then
                                    If lExistID <> 0 Then
                                        S += 1
                                        ReDim Preserve H2HRec(S)
                                        ReDim Preserve Dates(S)
                                        Dates(S) = .StartDate
                                        H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                        H2HRec(S).RoundName = modLib.RoundName(.Stage)
                                        ' PlayerName21/PlayerName22 or PlayerName11/PlayerName12
                                        ' give the opposing pair, depending on which side ID1
                                        ' places the focus on.
                                        If .ID1 = lExistID Then
                                            H2HRec(S).CountryName = .CountryName2
                                            H2HRec(S).PlayerName = .PlayerName21
                                            H2HRec(S).PlayerName2 = .PlayerName22
                                        Else
                                            H2HRec(S).CountryName = .CountryName1
                                            H2HRec(S).PlayerName = .PlayerName11
                                            H2HRec(S).PlayerName2 = .PlayerName12
                                        End If
                                        ' The four WinnerID and side combinations decide Status
                                        ' and score orientation, as in the singles team loop. A
                                        ' row fitting none of them stays in the list with an empty
                                        ' Status and Score.
                                        If (.WinnerID = .LineUpID1) And (.ID1 = lExistID) Then
                                            H2HRec(S).Status = "Win"
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        ElseIf (.WinnerID = .LineUpID2) And (.ID2 = lExistID) Then
                                            H2HRec(S).Status = "Win"
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        ElseIf (.WinnerID = .LineUpID1) And (.ID2 = lExistID) Then
                                            H2HRec(S).Status = "Lost"
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        ElseIf (.WinnerID = .LineUpID2) And (.ID1 = lExistID) Then
                                            H2HRec(S).Status = "Lost"
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With
        ' Current-tournament doubles rubbers, matched by lLineUpID rather than by player ID.
        With TeamH2HO
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()

            .Where.LineUpID1.Value = lLineUpID
            .Where.LineUpID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2.Value = lVSCountry
            .Where.CountryName2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.LineUpID2.Value = lLineUpID
            .Where.LineUpID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1.Value = lVSCountry
            .Where.CountryName1.Operator = WhereParameter.Operand.Equal


            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_TeamH2H.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do Until .EOF
                    ' Only "Thomas Cup" doubles rubbers of the current TournamentID pass, so these
                    ' never overlap with the rows taken from TeamH2HI.
                    If .TournamentName = "Thomas Cup" Then
                        If .Events1 = "Double" Then
                            If .TournamentID = modGlobalConstants.CurrentTournament.TournamentID Then
                                If .s_Score1 <> "" Then
                                    S += 1
                                    ReDim Preserve H2HRec(S)
                                    ReDim Preserve Dates(S)
                                    Dates(S) = .StartDate
                                    H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                    H2HRec(S).RoundName = modLib.RoundName(.Stage)
                                    ' The side holding lLineUpID is the focus; the other side
                                    ' supplies the opposing names and country.
                                    If .LineUpID1 = lLineUpID Then
                                        H2HRec(S).CountryName = .CountryName2
                                        H2HRec(S).PlayerName = .PlayerName21
                                        H2HRec(S).PlayerName2 = .PlayerName22
                                    Else
                                        H2HRec(S).CountryName = .CountryName1
                                        H2HRec(S).PlayerName = .PlayerName11
                                        H2HRec(S).PlayerName2 = .PlayerName12
                                    End If
                                    ' Comparing WinnerID with lLineUpID sets Status; scores are
                                    ' reversed only when the focus lineup is side 2.
                                    If .WinnerID = lLineUpID Then
                                        H2HRec(S).Status = "Win"
                                        If .WinnerID = .LineUpID1 Then
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        Else
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        End If
                                    Else
                                        H2HRec(S).Status = "Lost"
                                        If .WinnerID = .LineUpID1 Then
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        Else
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        End If
                                    End If
                                    countH2H += 1
                                End If
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With
        ' Sorting by the Dates text merges the match rows and both team sources into one date
        ' order.
        Array.Sort(Of String, H2H)(Dates, H2HRec)
        ' Row indices line up with the added rows only while the grid starts empty.
        For i As Integer = 0 To H2HRec.Length - 1
            lst_H2H.Rows.Add()
            lst_H2H.Rows(i).Height = 21
            lst_H2H.Rows(i).Cells(0).Value = i + 1
            lst_H2H.Rows(i).Cells(1).Value = H2HRec(i).TournamentName
            lst_H2H.Rows(i).Cells(2).Value = H2HRec(i).RoundName
            lst_H2H.Rows(i).Cells(3).Value = H2HRec(i).Score
            lst_H2H.Rows(i).Cells(4).Value = modLib.GetSamllFlagIcon(H2HRec(i).CountryName)
            ' Doubles cells join both opposing names with " / ". Names "A" and "B" give "A / B",
            ' and an empty PlayerName2 leaves "A / ".
            lst_H2H.Rows(i).Cells(5).Value = H2HRec(i).PlayerName & " / " & H2HRec(i).PlayerName2
            lst_H2H.Rows(i).Cells(6).Value = H2HRec(i).Status
        Next
        ' Skipped for an empty list, because row 0 would not exist.
        If H2HRec.Length > 0 Then
            lst_H2H.Rows(0).Selected = False
            lst_H2H.RowHeadersVisible = False
        End If
    End Sub

    ''' <summary>
    ''' Doubles history for the "Uber Cup" side, in the same three-source pattern as LoadDoubleH2H.
    ''' V_MatchesWD supplies the individual matches, and V_TeamH2H supplies "Uber Cup" doubles
    ''' rubbers, split between earlier tournaments, found by lExistID, and the current tournament,
    ''' found by lLineUpID.
    ''' </summary>
    Private Sub LoadDoubleH2HUber()
        Dim MatchesMD As New V_MatchesWD
        Dim TeamH2HI As New V_TeamH2H
        Dim TeamH2HO As New V_TeamH2H
        ' The window is built as in the other loaders: 731 days back for the lower bound,
        ' converted with SQLiteDate, and the raw stored start date as the inclusive upper bound.
        Dim StartDate As String = modLib.DisplayDate(CurrentTournament.StartDate)
        Dim OldDate As String
        Dim countH2H As Integer
        OldDate = DateAdd(DateInterval.Day, -731, CDate(StartDate))
        OldDate = Format(CDate(OldDate), "dd-MMM-yyyy")
        OldDate = SQLiteDate(OldDate)
        Dim OldStart As String = CurrentTournament.StartDate
        ' The arrays start with zero length, so a loader that finds nothing adds no grid rows.
        Dim S As Integer
        S = -1
        Dim H2HRec(S) As H2H
        Dim Dates(S) As String
        ' Both opposing partners must come from lVSCountry, on whichever side lExistID is not.
        With MatchesMD
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()
            .Query.OpenParenthesis()

            .Where.ID1.Value = lExistID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2a.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2a.Value = lVSCountry
            .Where.CountryName2a.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2b.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2b.Value = lVSCountry
            .Where.CountryName2b.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.ID2.Value = lExistID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1a.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1a.Value = lVSCountry
            .Where.CountryName1a.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1b.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1b.Value = lVSCountry
            .Where.CountryName1b.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_MatchesWD.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do Until .EOF
                    ' Unplayed rows with an empty first-game score are skipped.
                    If .s_Score1 <> "" Then
                        S += 1
                        ReDim Preserve H2HRec(S)
                        ReDim Preserve Dates(S)
                        Dates(S) = .StartDate
                        H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                        H2HRec(S).RoundName = modLib.RoundName(.Round)
                        ' The opposing pair and their "a" country are taken from the side that
                        ' does not hold lExistID.
                        If .ID1 = lExistID Then
                            H2HRec(S).CountryName = .CountryName2a
                            H2HRec(S).PlayerName = .PlayerName2a
                            H2HRec(S).PlayerName2 = .PlayerName2b
                        Else
                            H2HRec(S).CountryName = .CountryName1a
                            H2HRec(S).PlayerName = .PlayerName1a
                            H2HRec(S).PlayerName2 = .PlayerName1b
                        End If
                        ' WinID equal to lExistID gives "Win"; any other value gives "Lost".
                        ' Scores are reversed only for a focus pair on side 2.
                        If .WinID = lExistID Then
                            H2HRec(S).Status = "Win"
                            If .WinID = .ID1 Then
                                H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                            Else
                                H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            End If
                        Else
                            H2HRec(S).Status = "Lost"
                            If .WinID = .ID1 Then
                                H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                            Else
                                H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3

                            End If
                        End If

                    End If
                    ' Moves on for every row so that the EOF loop ends.
                    .MoveNext()
                Loop
            End If
        End With
        ' Earlier team rubbers for the focus player ID against lVSCountry, within the window.
        With TeamH2HI
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()
            .Query.OpenParenthesis()

            .Where.ID1.Value = lExistID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2.Value = lVSCountry
            .Where.CountryName2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.ID2.Value = lExistID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1.Value = lVSCountry
            .Where.CountryName1.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_TeamH2H.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")


            If .RowCount > 0 Then

                .Rewind()
                Do Until .EOF
                    ' Only "Uber Cup" doubles rubbers from tournaments other than the current one
                    ' are kept, and none when lExistID is 0.
                    If .TournamentName = "Uber Cup" Then
                        If .Events1 = "Double" Then
                            If .TournamentID <> modGlobalConstants.CurrentTournament.TournamentID Then
                                If .s_Score1 <> "" Then
                                    If lExistID <> 0 Then
                                        S += 1
                                        ReDim Preserve H2HRec(S)
                                        ReDim Preserve Dates(S)
                                        Dates(S) = .StartDate
                                        H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                        H2HRec(S).RoundName = modLib.RoundName(.Stage)
                                        ' ID1 against lExistID decides which side's two player
                                        ' names and country describe the opponent.
                                        If .ID1 = lExistID Then
                                            H2HRec(S).CountryName = .CountryName2
                                            H2HRec(S).PlayerName = .PlayerName21
                                            H2HRec(S).PlayerName2 = .PlayerName22
                                        Else
                                            H2HRec(S).CountryName = .CountryName1
                                            H2HRec(S).PlayerName = .PlayerName11
                                            H2HRec(S).PlayerName2 = .PlayerName12
                                        End If
                                        ' The outcome is read from WinnerID against
                                        ' LineUpID1/LineUpID2 together with the side holding
                                        ' lExistID. Scores stay raw for side 1 and are reversed
                                        ' for side 2, and a row matching no case keeps an empty
                                        ' Status and Score.
                                        If (.WinnerID = .LineUpID1) And (.ID1 = lExistID) Then
                                            H2HRec(S).Status = "Win"
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        ElseIf (.WinnerID = .LineUpID2) And (.ID2 = lExistID) Then
                                            H2HRec(S).Status = "Win"
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        ElseIf (.WinnerID = .LineUpID1) And (.ID2 = lExistID) Then
                                            H2HRec(S).Status = "Lost"
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        ElseIf (.WinnerID = .LineUpID2) And (.ID1 = lExistID) Then
                                            H2HRec(S).Status = "Lost"
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With
        ' Current-tournament doubles rubbers, located by lLineUpID on either side with lVSCountry
        ' on the other.
        With TeamH2HO
            .ConnectionString = modGlobalConstants.dbConn
            .Where.StartDate.Value = OldDate
            .Where.StartDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
            With .Where.TearOff.StartDate
                .Value = OldStart
                .Operator = WhereParameter.Operand.LessThanOrEqual
            End With
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()

            .Where.LineUpID1.Value = lLineUpID
            .Where.LineUpID1.Operator = WhereParameter.Operand.Equal
            .Where.CountryName2.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName2.Value = lVSCountry
            .Where.CountryName2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddConjunction(WhereParameter.Conj.OR_)
            .Query.OpenParenthesis()

            .Where.LineUpID2.Value = lLineUpID
            .Where.LineUpID2.Operator = WhereParameter.Operand.Equal
            .Where.CountryName1.Conjuction = WhereParameter.Conj.And_
            .Where.CountryName1.Value = lVSCountry
            .Where.CountryName1.Operator = WhereParameter.Operand.Equal


            .Query.CloseParenthesis()
            .Query.AddOrderBy(V_TeamH2H.ColumnNames.StartDate, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do Until .EOF
                    ' "Uber Cup" doubles rubbers of the current TournamentID only, the complement
                    ' of the earlier-tournament filter.
                    If .TournamentName = "Uber Cup" Then
                        If .Events1 = "Double" Then
                            If .TournamentID = modGlobalConstants.CurrentTournament.TournamentID Then
                                If .s_Score1 <> "" Then
                                    S += 1
                                    ReDim Preserve H2HRec(S)
                                    ReDim Preserve Dates(S)
                                    Dates(S) = .StartDate
                                    H2HRec(S).TournamentName = .StartDate.Substring(0, 4) & " " & .TournamentName
                                    H2HRec(S).RoundName = modLib.RoundName(.Stage)
                                    ' LineUpID1 against lLineUpID picks the focus side; the
                                    ' opposing pair comes from the other side.
                                    If .LineUpID1 = lLineUpID Then
                                        H2HRec(S).CountryName = .CountryName2
                                        H2HRec(S).PlayerName = .PlayerName21
                                        H2HRec(S).PlayerName2 = .PlayerName22
                                    Else
                                        H2HRec(S).CountryName = .CountryName1
                                        H2HRec(S).PlayerName = .PlayerName11
                                        H2HRec(S).PlayerName2 = .PlayerName12
                                    End If
                                    ' WinnerID equal to lLineUpID gives "Win". Example: with
                                    ' lLineUpID on side 1 and WinnerID equal to LineUpID2, the row
                                    ' is "Lost" with raw scores, because the focus lineup is side
                                    ' 1.
                                    If .WinnerID = lLineUpID Then
                                        H2HRec(S).Status = "Win"
                                        If .WinnerID = .LineUpID1 Then
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        Else
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        End If
                                    Else
                                        H2HRec(S).Status = "Lost"
                                        If .WinnerID = .LineUpID1 Then
                                            H2HRec(S).Score = modLib.ReverseScore(.Score1) & " " & modLib.ReverseScore(.Score2) & " " & modLib.ReverseScore(.Score3)
                                        Else
                                            H2HRec(S).Score = .Score1 & " " & .Score2 & " " & .Score3
                                        End If
                                    End If
                                    countH2H += 1
                                End If
                            End If
                        End If
                    End If
                    .MoveNext()
                Loop
            End If
        End With
        ' Orders the merged records by their StartDate text before display.
        Array.Sort(Of String, H2H)(Dates, H2HRec)
        ' Same grid layout as LoadDoubleH2H; indices match the new rows only while the grid
        ' started empty.
        For i As Integer = 0 To H2HRec.Length - 1
            lst_H2H.Rows.Add()
            lst_H2H.Rows(i).Height = 21
            lst_H2H.Rows(i).Cells(0).Value = i + 1
            lst_H2H.Rows(i).Cells(1).Value = H2HRec(i).TournamentName
            lst_H2H.Rows(i).Cells(2).Value = H2HRec(i).RoundName
            lst_H2H.Rows(i).Cells(3).Value = H2HRec(i).Score
            lst_H2H.Rows(i).Cells(4).Value = modLib.GetSamllFlagIcon(H2HRec(i).CountryName)
            ' The opposing pair is shown as both names joined with " / ".
            lst_H2H.Rows(i).Cells(5).Value = H2HRec(i).PlayerName & " / " & H2HRec(i).PlayerName2
            lst_H2H.Rows(i).Cells(6).Value = H2HRec(i).Status
        Next
        ' Row 0 is touched only when at least one record was added.
        If H2HRec.Length > 0 Then
            lst_H2H.Rows(0).Selected = False
            lst_H2H.RowHeadersVisible = False
        End If
    End Sub

End Class
