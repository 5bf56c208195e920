' Shows one singles player's profile, match history and tournament record, and lets the user edit
' or delete that player. Passdata is the entry point: it stores the event code ("MS" or "WS") and
' the player ID in fields that every later handler reads, so it must run before any button or grid
' event. From there it loads the player's attributes, then the singles and team match rows, then
' the tournament rows, in that order. The edit and delete buttons act on the same stored ID, and
' delete is only shown when the match loaders found no match rows for the player.
Imports MyGeneration.dOOdads
Imports DevComponents.DotNetBar

Public Class frmPlayerDetailsSingle
    ''' <summary>
    ''' Event code set by Passdata: "MS" selects the MS tables and views, "WS" the WS ones; any
    ''' other value loads only the tournament results and makes both buttons do nothing
    ''' event-specific.
    ''' </summary>
    Private lEvents As String
    Private lID As Integer
    ''' <summary>
    ''' Number of tournament result rows found by LoadTournamentResults; it is 0 when there are none
    ''' and is passed to AddMS/AddWS when editing.
    ''' </summary>
    Private TNo As Integer

#Region "Subs Call from Form Main"
    Public Sub Passdata(ByVal Events As String, ByVal ID As Integer)
        lEvents = Events
        lID = ID

        ' The ranking label is filled after the match list so it reflects the same ID;
        ' LoadTournamentResults runs for every event code because it filters by lEvents itself.
        If lEvents = "MS" Then
            LoadPlayerDetailsMS()
            LoadMatchResultsMS()
            lbl_CurrentRanking.Text = "Current Ranking : " & GetMSRanking(lID)
        ElseIf lEvents = "WS" Then
            LoadPlayerDetailsWS()
            LoadMatchResultsWS()
            lbl_CurrentRanking.Text = "Current Ranking : " & GetWSRanking(lID)
        End If
        LoadTournamentResults()

    End Sub
    ''' <summary>
    ''' Reads the single V_MS row whose MSID equals lID; when no row matches, every label, bar and
    ''' picture keeps its previous value.
    ''' </summary>
    Private Sub LoadPlayerDetailsMS()
        Dim v As New V_MS
        With v
            .ConnectionString = dbConn
            .Where.MSID.Value = lID
            .Where.MSID.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")
        End With
        If v.RowCount > 0 Then
            lbl_PlayerName.Text = v.PlayerName
            lbl_Country.Text = v.CountryName
            bar_Speed.Value = v.Speed
            bar_Stamina.Value = v.Stamina
            bar_Type.Value = v.Defensive
            bar_Consistency.Value = v.Consistence
            bar_NetShot.Value = v.Netshot
            bar_Serve.Value = v.Serve
            bar_Warmup.Value = v.Warmup

            ' Only the exact value "User" selects the user radio button; any other value,
            ' including an empty one, selects system control.
            If v.Control = "User" Then
                rbx_User.Checked = True
            Else
                rbx_System.Checked = True
            End If
            Pic_Player2.Image = GetPlayerPhoto(v.PlayerName)
            Pic_Country.Image = GetBigFlagIcon(Trim(v.CountryName))
        End If
    End Sub
    ''' <summary>
    ''' Same as the MS loader but filtered on WSID in the V_WS view.
    ''' </summary>
    Private Sub LoadPlayerDetailsWS()
        Dim v As New V_WS
        With v
            .ConnectionString = dbConn
            .Where.WSID.Value = lID
            .Where.WSID.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")
        End With
        If v.RowCount > 0 Then
            lbl_PlayerName.Text = v.PlayerName
            lbl_Country.Text = v.CountryName
            bar_Speed.Value = v.Speed
            bar_Stamina.Value = v.Stamina
            bar_Type.Value = v.Defensive
            bar_Consistency.Value = v.Consistence
            bar_NetShot.Value = v.Netshot
            bar_Serve.Value = v.Serve
            bar_Warmup.Value = v.Warmup

            If v.Control = "User" Then
                rbx_User.Checked = True
            Else
                rbx_System.Checked = True
            End If
            Pic_Player2.Image = GetPlayerPhoto(v.PlayerName)
            Pic_Country.Image = GetBigFlagIcon(Trim(v.CountryName))
        End If
    End Sub
    ''' <summary>
    ''' Builds the match list from singles rows where the player is on either side, then appends
    ''' Thomas Cup team rows, sorts everything by a date-plus-match-number key, and finally replaces
    ''' that key with a running 1-based number.
    ''' </summary>
    Private Sub LoadMatchResultsMS()
        Dim count As Integer
        Dim v As New V_MatchesMS
        Dim sno As String
        Dim sevents As String = ""
        Dim t As New V_TeamMatchesMS

        ' Delete starts shown and enabled; each loop below hides it as soon as one match row
        ' exists for this player.
        but_delete.Enabled = True
        but_delete.Visible = True
        '----------------USER-----------------
        With v
            .ConnectionString = dbConn
            ' The two conditions on ID1 and ID2 are joined with OR, so the player is found whether
            ' listed first or second.
            .Where.ID1.Value = lID
            .Where.ID1.Operator = WhereParameter.Operand.Equal

            .Where.ID2.Conjuction = WhereParameter.Conj.Or
            .Where.ID2.Value = lID
            .Where.ID2.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("GameNo", WhereParameter.Dir.ASC)

            .Query.Load("AND")
        End With
        ' Any row, even one without a score, is enough to hide delete here, because this check
        ' comes before the score filter inside the loop.
        If v.RowCount > 0 Then
            but_delete.Enabled = False
            but_delete.Visible = False

            v.Rewind()
            ' count is both the number of rows written and the index of the row just added, so it
            ' only lines up while the grid starts empty.
            count = 0
            Do Until v.EOF
                ' Rows without a first-game score are skipped and leave no grid row, so count is
                ' not advanced for them.
                If v.s_Score1 <> "" Then
                    sevents = v.StartDate.Substring(0, 4) & " " & v.TournamentName
                    ' The game number is zero-padded to two digits so the string sort key orders
                    ' correctly: with date "X", game 7 gives "X07", which sorts before "X12",
                    ' while "X7" would sort after it.
                    If v.GameNo < 10 Then
                        sno = "0" & Trim(v.GameNo.ToString)
                    Else
                        sno = v.GameNo.ToString
                    End If
                    
                    lst_MatchResults.Rows.Add()
                    lst_MatchResults.Rows(count).Height = 21
                    ' Column 0 temporarily holds date plus padded game number as the sort key; it
                    ' is overwritten with a sequence number after sorting.
                    lst_MatchResults.Rows(count).Cells(0).Value = v.StartDate & sno
                    lst_MatchResults.Rows(count).Cells(1).Value = sevents
                    ' The tournament ID is kept in the tag of the event cell; the grid's
                    ' double-click handler here reads tags only on the tournament grid.
                    lst_MatchResults.Rows(count).Cells(1).Tag = v.TournamentID
                    lst_MatchResults.Rows(count).Cells(2).Value = RoundName(v.Round)
                    ' A singles win is decided by comparing the stored winner ID directly with the
                    ' player ID.
                    If v.WinID = lID Then
                        lst_MatchResults.Rows(count).Cells(3).Value = "Win"
                    Else
                        lst_MatchResults.Rows(count).Cells(3).Value = "Lost"

                    End If
                    ' When the player is on side 1 the opponent comes from side 2 and the scores
                    ' are shown as stored; otherwise the opponent comes from side 1 and each game
                    ' score is passed through ReverseScore.
                    If v.ID1 = lID Then
                        lst_MatchResults.Rows(count).Cells(4).Value = v.Name2
                        lst_MatchResults.Rows(count).Cells(5).Value = GetSamllFlagIcon(v.Country2)
                        lst_MatchResults.Rows(count).Cells(6).Value = v.Score1 & " " & v.Score2 & " " & v.Score3

                    Else
                        lst_MatchResults.Rows(count).Cells(4).Value = v.Name1
                        lst_MatchResults.Rows(count).Cells(5).Value = GetSamllFlagIcon(v.Country1)
                        lst_MatchResults.Rows(count).Cells(6).Value = ReverseScore(v.Score1) & " " & ReverseScore(v.Score2) & " " & ReverseScore(v.Score3)

                    End If
                    count = count + 1
                End If
                v.MoveNext()
            Loop
           
        End If
        ' count is not reset here, so team rows are added after the singles rows; if no singles
        ' row was found it is still at its default of 0.
        v = Nothing

        'TEAM

        With t
            .ConnectionString = dbConn
            ' The team query reads as TournamentName = "Thomas Cup" AND (ID1 = player OR ID2 =
            ' player); the explicit parentheses keep the OR from applying to the tournament
            ' filter.
            .Where.TournamentName.Value = "Thomas Cup"
            .Where.TournamentName.Operator = WhereParameter.Operand.Equal
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()

            .Where.ID1.Value = lID
            .Where.ID1.Operator = WhereParameter.Operand.Equal

            .Where.ID2.Conjuction = WhereParameter.Conj.Or
            .Where.ID2.Value = lID
            .Where.ID2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()

            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            ' Team rows are ordered by GameID instead of GameNo, but the grid key below is built
            ' from MatchNo.
            .Query.AddOrderBy("GameID", WhereParameter.Dir.ASC)


            .Query.Load("AND")
        End With


        t.Rewind()
        Do Until t.EOF
            
            ' Delete is hidden inside the loop, so it happens once per team row and only when at
            ' least one row exists.
            but_delete.Enabled = False
            but_delete.Visible = False

            If t.s_Score1 <> "" Then
                sevents = t.StartDate.Substring(0, 4) & " " & t.TournamentName
                ' MatchNo is padded the same way as GameNo so team and singles keys sort together
                ' on one string column.
                If t.MatchNo < 10 Then
                    sno = "0" & Trim(t.MatchNo.ToString)
                Else
                    sno = t.MatchNo.ToString
                End If
                lst_MatchResults.Rows.Add()
                lst_MatchResults.Rows(count).Height = 21
                lst_MatchResults.Rows(count).Cells(0).Value = t.StartDate & sno
                lst_MatchResults.Rows(count).Cells(1).Value = sevents
                lst_MatchResults.Rows(count).Cells(1).Tag = t.TournamentID
                ' Team rows use Stage as the round passed to RoundName.
                lst_MatchResults.Rows(count).Cells(2).Value = RoundName(t.Stage)
                ' A team win needs both that the winning line-up is the side the player is on and
                ' that the player is that side's ID; every other combination is shown as "Lost".
                If t.WinnerID = t.LineUpID1 AndAlso t.ID1 = lID Then
                    lst_MatchResults.Rows(count).Cells(3).Value = "Win"
                ElseIf t.WinnerID = t.LineUpID2 AndAlso t.ID2 = lID Then
                    lst_MatchResults.Rows(count).Cells(3).Value = "Win"
                Else
                    lst_MatchResults.Rows(count).Cells(3).Value = "Lost"
                End If

                If t.ID1 = lID Then
                    lst_MatchResults.Rows(count).Cells(4).Value = t.PlayerName2
                    lst_MatchResults.Rows(count).Cells(5).Value = GetSamllFlagIcon(t.CountryName2)
                    lst_MatchResults.Rows(count).Cells(6).Value = t.Score1 & " " & t.Score2 & " " & t.Score3

                Else
                    lst_MatchResults.Rows(count).Cells(4).Value = t.PlayerName1
                    lst_MatchResults.Rows(count).Cells(5).Value = GetSamllFlagIcon(t.CountryName1)
                    lst_MatchResults.Rows(count).Cells(6).Value = ReverseScore(t.Score1) & " " & ReverseScore(t.Score2) & " " & ReverseScore(t.Score3)

                End If
                count = count + 1
            End If
            t.MoveNext()
        Loop
        
        t = Nothing

        ' The sort runs over the combined singles and team rows, then column 0 is renumbered 1, 2,
        ' 3 in the sorted order, so the key is no longer visible.
        If lst_MatchResults.Rows.Count > 0 Then
            lst_MatchResults.Sort(lst_MatchResults.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For count = 0 To lst_MatchResults.RowCount - 1
                lst_MatchResults.Rows(count).Cells(0).Value = count + 1
            Next
            ' Clears the grid's default selection of the first row so nothing looks selected on
            ' open.
            lst_MatchResults.Rows(0).Selected = False
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the MS loader, using the WS match views and the Uber Cup team rows.
    ''' </summary>
    Private Sub LoadMatchResultsWS()
        Dim count As Integer
        Dim v As New V_MatchesWS
        Dim sno As String
        Dim sevents As String = ""
        Dim t As New V_TeamMatchesWS

        but_delete.Enabled = True
        but_delete.Visible = True
        '----------------USER-----------------
        With v
            .ConnectionString = dbConn
            .Where.ID1.Value = lID
            .Where.ID1.Operator = WhereParameter.Operand.Equal

            ' ID1 and ID2 are joined with OR, matching either side of the match.
            .Where.ID2.Conjuction = WhereParameter.Conj.Or
            .Where.ID2.Value = lID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("GameNo", WhereParameter.Dir.ASC)
            .Query.Load("AND")
        End With
        If v.RowCount > 0 Then
            but_delete.Enabled = False
            but_delete.Visible = False

            v.Rewind()
            count = 0
            Do Until v.EOF
                ' Unscored rows are skipped but have already hidden the delete button above.
                If v.s_Score1 <> "" Then
                    sevents = v.StartDate.Substring(0, 4) & " " & v.TournamentName
                    If v.GameNo < 10 Then
                        sno = "0" & Trim(v.GameNo.ToString)
                    Else
                        sno = v.GameNo.ToString
                    End If

                    lst_MatchResults.Rows.Add()
                    lst_MatchResults.Rows(count).Height = 21
                    lst_MatchResults.Rows(count).Cells(0).Value = v.StartDate & sno
                    lst_MatchResults.Rows(count).Cells(1).Value = sevents
                    lst_MatchResults.Rows(count).Cells(1).Tag = v.TournamentID
                    lst_MatchResults.Rows(count).Cells(2).Value = RoundName(v.Round)
                    If v.WinID = lID Then
                        lst_MatchResults.Rows(count).Cells(3).Value = "Win"
                    Else
                        lst_MatchResults.Rows(count).Cells(3).Value = "Lost"

                    End If
                    If v.ID1 = lID Then
                        lst_MatchResults.Rows(count).Cells(4).Value = v.Name2
                        lst_MatchResults.Rows(count).Cells(5).Value = GetSamllFlagIcon(v.Country2)
                        lst_MatchResults.Rows(count).Cells(6).Value = v.Score1 & " " & v.Score2 & " " & v.Score3

                    Else
                        lst_MatchResults.Rows(count).Cells(4).Value = v.Name1
                        lst_MatchResults.Rows(count).Cells(5).Value = GetSamllFlagIcon(v.Country1)
                        lst_MatchResults.Rows(count).Cells(6).Value = ReverseScore(v.Score1) & " " & ReverseScore(v.Score2) & " " & ReverseScore(v.Score3)

                    End If
                    count = count + 1
                End If

                v.MoveNext()
            Loop
        End If
        v = Nothing

        'TEAM

        With t
            .ConnectionString = dbConn
            ' The tournament name filter is ANDed with the parenthesised ID1-or-ID2 group, as in
            ' the Thomas Cup query.
            .Where.TournamentName.Value = "Uber Cup"
            .Where.TournamentName.Operator = WhereParameter.Operand.Equal
            .Query.AddConjunction(WhereParameter.Conj.And_)
            .Query.OpenParenthesis()

            .Where.ID1.Value = lID
            .Where.ID1.Operator = WhereParameter.Operand.Equal

            .Where.ID2.Conjuction = WhereParameter.Conj.Or
            .Where.ID2.Value = lID
            .Where.ID2.Operator = WhereParameter.Operand.Equal

            .Query.CloseParenthesis()
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("GameID", WhereParameter.Dir.ASC)
            .Query.Load("AND")
        End With

        t.Rewind()
        Do Until t.EOF

            but_delete.Enabled = False
            but_delete.Visible = False

            ' Zero-padding, win logic and score handling below match the MS team loop exactly.
            If t.s_Score1 <> "" Then
                sevents = t.StartDate.Substring(0, 4) & " " & t.TournamentName
                If t.MatchNo < 10 Then
                    sno = "0" & Trim(t.MatchNo.ToString)
                Else
                    sno = t.MatchNo.ToString
                End If
                lst_MatchResults.Rows.Add()
                lst_MatchResults.Rows(count).Height = 21
                lst_MatchResults.Rows(count).Cells(0).Value = t.StartDate & sno
                lst_MatchResults.Rows(count).Cells(1).Value = sevents
                lst_MatchResults.Rows(count).Cells(1).Tag = t.TournamentID
                lst_MatchResults.Rows(count).Cells(2).Value = RoundName(t.Stage)
                If t.WinnerID = t.LineUpID1 AndAlso t.ID1 = lID Then
                    lst_MatchResults.Rows(count).Cells(3).Value = "Win"
                ElseIf t.WinnerID = t.LineUpID2 AndAlso t.ID2 = lID Then
                    lst_MatchResults.Rows(count).Cells(3).Value = "Win"
                Else
                    lst_MatchResults.Rows(count).Cells(3).Value = "Lost"
                End If

                If t.ID1 = lID Then
                    lst_MatchResults.Rows(count).Cells(4).Value = t.PlayerName2
                    lst_MatchResults.Rows(count).Cells(5).Value = GetSamllFlagIcon(t.CountryName2)
                    lst_MatchResults.Rows(count).Cells(6).Value = t.Score1 & " " & t.Score2 & " " & t.Score3

                Else
                    lst_MatchResults.Rows(count).Cells(4).Value = t.PlayerName1
                    lst_MatchResults.Rows(count).Cells(5).Value = GetSamllFlagIcon(t.CountryName1)
                    lst_MatchResults.Rows(count).Cells(6).Value = ReverseScore(t.Score1) & " " & ReverseScore(t.Score2) & " " & ReverseScore(t.Score3)

                End If
                count = count + 1
            End If
            t.MoveNext()
        Loop

        t = Nothing

        ' Sorting then renumbering column 0 turns the hidden date key into a visible sequence
        ' number.
        If lst_MatchResults.Rows.Count > 0 Then
            lst_MatchResults.Sort(lst_MatchResults.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For count = 0 To lst_MatchResults.RowCount - 1
                lst_MatchResults.Rows(count).Cells(0).Value = count + 1
            Next
            lst_MatchResults.Rows(0).Selected = False
        End If

    End Sub
    ''' <summary>
    ''' Lists the tournaments in the player's record for the current event code, oldest
    ''' CompletedDate first, and records their count in TNo.
    ''' </summary>
    Private Sub LoadTournamentResults()
        Dim v As New V_PointsWon
        Dim addres As String
        Dim events As String
        Dim index As Integer
        With v
            .ConnectionString = dbConn
            ' Both the player ID and the event code must match, because the same view holds rows
            ' for both events.
            .Where.ID.Value = lID
            .Where.ID.Operator = WhereParameter.Operand.Equal

            .Where.Events.Value = lEvents
            .Where.Events.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy("CompletedDate", WhereParameter.Dir.ASC)

            .Query.Load("AND")
        End With
        ' TNo is reset before loading so a reload with no rows leaves it at 0 rather than a stale
        ' count.
        TNo = 0
        If v.RowCount > 0 Then
            TNo = v.RowCount
            v.Rewind()
            index = 0
            Do Until v.EOF
                ' Event text is the first four characters of StartDate, the tournament name and
                ' the row's Name, separated by spaces.
                events = v.StartDate.Substring(0, 4) & " " & v.TournamentName & " " & v.Name
                addres = v.HostCity & ", " & v.HostCountry
                lst_TournamentResults.Rows.Add()
                lst_TournamentResults.Rows(index).Height = 21
                lst_TournamentResults.Rows(index).Cells(0).Value = index + 1
                ' A PermanentHost value of 0 shows the icon looked up by "BWF"; any other value
                ' shows the host country's flag.
                If v.PermanentHost = 0 Then
                    lst_TournamentResults.Rows(index).Cells(1).Value = GetSamllFlagIcon("BWF")
                Else
                    lst_TournamentResults.Rows(index).Cells(1).Value = GetSamllFlagIcon(v.HostCountry)
                End If
                ' The two tags are read by the double-click handler: cell 1 holds the tournament
                ' ID and cell 2 the name followed by the four-character year.
                lst_TournamentResults.Rows(index).Cells(1).Tag = v.TournamentID
                lst_TournamentResults.Rows(index).Cells(2).Value = events
                lst_TournamentResults.Rows(index).Cells(2).Tag = v.TournamentName & " " & v.StartDate.Substring(0, 4)
                lst_TournamentResults.Rows(index).Cells(3).Value = addres
                lst_TournamentResults.Rows(index).Cells(4).Value = RoundName(v.Round)
                ' MoveNext happens before index is incremented, so index is the row just filled
                ' and row numbers start at 1.
                v.MoveNext()
                index = index + 1
            Loop
            ' Clears the automatic selection of the first row; this runs only when at least one
            ' row was added.
            lst_TournamentResults.Rows(0).Selected = False
        End If
        v = Nothing

    End Sub
#End Region


    ''' <summary>
    ''' Opens the add/edit routine for the current event with the tournament count and player ID,
    ''' then reloads the details so edits show; the match and tournament grids are not reloaded.
    ''' </summary>
    Private Sub but_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Edit.Click

        If lEvents = "MS" Then
            AddMS("Edit", TNo, lID)
            LoadPlayerDetailsMS()

        ElseIf lEvents = "WS" Then
            AddWS("Edit", TNo, lID)
            LoadPlayerDetailsWS()

        End If
       
    End Sub

    ''' <summary>
    ''' Double-clicking a data row opens the tournament form using the ID and name stored in that
    ''' row's tags.
    ''' </summary>
    Private Sub lst_TournamentResults_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_TournamentResults.CellDoubleClick
        If e.RowIndex > -1 Then
            Dim TourID As Integer
            Dim Tname As String
            TourID = lst_TournamentResults.Rows(e.RowIndex).Cells(1).Tag
            Tname = lst_TournamentResults.Rows(e.RowIndex).Cells(2).Tag
            frmMain.LoadfrmTournament(TourID, Tname)
        Else
            ' A header double-click (row index -1) only clears the selection of the current row,
            ' if there is one.
            If lst_TournamentResults.CurrentRow IsNot Nothing AndAlso lst_TournamentResults.CurrentRow.Index > -1 Then
                lst_TournamentResults.Rows(lst_TournamentResults.CurrentRow.Index).Selected = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletion asks for confirmation, then checks whether the player appears in any singles match
    ''' row and deletes the MS or WS record only when none is found.
    ''' </summary>
    Private Sub but_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_delete.Click
        If MsgBox("Are you sure you want to delete " & lEvents & " " & Trim(lbl_PlayerName.Text) & " ?", MsgBoxStyle.YesNo, "Delete " & lEvents) = MsgBoxResult.Yes Then
            Dim DeleteRecord As Boolean = True
            ' The check uses only the singles match views; team matches are not queried here.
            If lEvents = "MS" Then
                Dim v As New V_MatchesMS
                With v
                    .ConnectionString = dbConn
                    .Where.ID1.Value = lID
                    .Where.ID1.Operator = WhereParameter.Operand.Equal

                    .Where.ID2.Conjuction = WhereParameter.Conj.Or
                    .Where.ID2.Value = lID
                    .Where.ID2.Operator = WhereParameter.Operand.Equal

                    .Query.Load("AND")
                End With
                ' One matching row is enough to block deletion and show the message below.
                If v.RowCount > 0 Then
                    DeleteRecord = False
                Else
                    v = Nothing
                End If
            End If
            If lEvents = "WS" Then
                Dim v As New V_MatchesWS
                With v
                    .ConnectionString = dbConn
                    .Where.ID1.Value = lID
                    .Where.ID1.Operator = WhereParameter.Operand.Equal

                    .Where.ID2.Conjuction = WhereParameter.Conj.Or
                    .Where.ID2.Value = lID
                    .Where.ID2.Operator = WhereParameter.Operand.Equal

                    .Query.Load("AND")
                End With
                If v.RowCount > 0 Then
                    DeleteRecord = False
                Else
                    v = Nothing

                End If
            End If
            ' Only this branch removes data: the record is loaded by ID, marked deleted and saved,
            ' then the form closes; when no record matches the form still closes.
            If DeleteRecord = True Then
                If lEvents = "MS" Then
                    Dim v As New MS
                    With v
                        .ConnectionString = dbConn
                        .Where.MSID.Value = lID
                        .Where.MSID.Operator = WhereParameter.Operand.Equal

                        .Query.Load("AND")
                    End With
                    If v.RowCount > 0 Then
                        ' MarkAsDeleted only flags the loaded row; Save is what sends the delete
                        ' to the database.
                        v.MarkAsDeleted()
                        v.Save()
                    End If
                    v = Nothing
                End If
                If lEvents = "WS" Then
                    Dim v As New WS
                    With v
                        .ConnectionString = dbConn
                        .Where.WSID.Value = lID
                        .Where.WSID.Operator = WhereParameter.Operand.Equal

                        .Query.Load("AND")
                    End With
                    If v.RowCount > 0 Then
                        v.MarkAsDeleted()
                        v.Save()
                    End If
                    v = Nothing
                End If
                Me.Close()
            Else
                ' Reached when the player has singles match rows; the record is kept and the form
                ' stays open.
                MsgBox("Player already participant in tournament," & vbLf & vbCr & "record need to keep for refereance. Delete disallow.", MsgBoxStyle.Information, "Delete " & lEvents)
            End If


        End If
    End Sub

    ''' <summary>
    ''' Column 2 holds the tournament event text, so a hand cursor over it signals that a
    ''' double-click opens the tournament.
    ''' </summary>
    Private Sub lst_TournamentResults_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_TournamentResults.CellMouseMove


        If e.ColumnIndex = 2 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If

    End Sub

   
End Class
