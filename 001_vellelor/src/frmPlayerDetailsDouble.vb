' Shows one doubles pair's profile for the men's, women's or mixed event, along with its match
' history and tournament finishes, and lets the user edit or delete the pair. Passdata is the
' entry point. It stores the event code and pair ID in fields, then calls the detail and match
' loaders for that event and the shared tournament loader. All of these read those fields and
' query dOOdads view classes through dbConn. The match loaders decide whether the delete button is
' shown, and the tournament loader sets TNo, which the edit handler passes on to the popup. Grid
' rows are written by index, so each loader assumes its grid starts empty.
Imports MyGeneration.dOOdads

Public Class frmPlayerDetailsDouble
    ''' <summary>
    ''' Form state set by Passdata and read by every loader and handler. lEvents holds the event
    ''' code ("MD", "WD" or "XD"), lID is the pair's record ID in that event, and TNo is the number
    ''' of tournament-result rows last loaded (0 when there are none).
    ''' </summary>
    Private lEvents As String, lID As Integer, TNo As Integer

    ''' <summary>
    ''' Must be called before anything else on the form, because every loader and handler reads
    ''' lEvents and lID. The load order is details, matches, ranking label, then tournament results.
    ''' An event code other than the three handled skips straight to the tournament results, which
    ''' still run with that code as their filter.
    ''' </summary>
    Public Sub Passdata(ByVal Events As String, ByVal ID As Integer)
        lEvents = Events
        lID = ID
        If lEvents = "MD" Then
            LoadPlayerDetailsMD()
            LoadMatchResultsMD()
            ' The ranking text is built only here, so the edit handler does not refresh it.
            Me.lbl_CurrentRanking.Text = "Current Ranking : " & modLib.GetMDRanking(lID)
        ElseIf lEvents = "WD" Then
            LoadPlayerDetailsWD()
            LoadMatchResultsWD()
            Me.lbl_CurrentRanking.Text = "Current Ranking : " & modLib.GetWDRanking(lID)
        ElseIf lEvents = "XD" Then
            LoadPlayerDetailsXD()
            LoadMatchResultsXD()
            Me.lbl_CurrentRanking.Text = "Current Ranking : " & modLib.GetXDRanking(lID)
        End If
        ' Runs for every event code, after the event-specific loaders, and sets TNo, which the
        ' Edit button later passes on.
        LoadTournamentResults()
    End Sub

    ''' <summary>
    ''' Fills the name and country labels, skill bars, end-partner check, control radio buttons and
    ''' photos from the V_MD row whose MDID equals lID. When no row matches, nothing is touched, so
    ''' the controls keep their designer values or those from an earlier load.
    ''' </summary>
    Private Sub LoadPlayerDetailsMD()
        Dim MD As New V_MD
        With MD
            .ConnectionString = dbConn
            .Where.MDID.Value = lID
            .Where.MDID.Operator = WhereParameter.Operand.Equal
            ' Load("AND") joins the set where parameters with AND. Only one is set here, so this
            ' is a plain equality lookup on the pair ID.
            .Query.Load("AND")
        End With
        If MD.RowCount > 0 Then
            Me.lbl_PlayerName1.Text = MD.PlayerName
            Me.lbl_Country1.Text = MD.CountryName
            Me.lbl_PlayerName2.Text = MD.PlayerName_1
            Me.lbl_Country2.Text = MD.CountryName_1
            Me.bar_Speed.Value = MD.Speed
            Me.bar_Stamina.Value = MD.Stamina
            Me.bar_Type.Value = MD.Defensive
            Me.bar_Consistency.Value = MD.Consistence
            Me.bar_NetShot.Value = MD.Netshot
            Me.bar_Serve.Value = MD.Serve
            Me.bar_Warmup.Value = MD.Warmup
            ' CBool turns the stored value into the check state; a nonzero number gives a checked
            ' box.
            Me.chk_end.Checked = CBool(MD.EndParthner)
            ' Only the exact string "User" selects the user radio button; any other value,
            ' including an empty one, selects System.
            If MD.Control = "User" Then
                Me.rbx_User.Checked = True
            Else
                Me.rbx_System.Checked = True
            End If
            Me.Pic_Player1.Image = modLib.GetPlayerPhoto(MD.PlayerName)
            ' Country names are trimmed before the flag lookup, while player names go to the photo
            ' lookup exactly as stored.
            Me.Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(MD.CountryName))
            Me.Pic_Player2.Image = modLib.GetPlayerPhoto(MD.PlayerName_1)
            Me.Pic_Country2.Image = modLib.GetBigFlagIcon(Trim(MD.CountryName_1))
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the MD loader, but reading V_WD by WDID, whose columns use 1 and 2 suffixes
    ''' for the two partners.
    ''' </summary>
    Private Sub LoadPlayerDetailsWD()
        Dim WD As New V_WD
        With WD
            .ConnectionString = dbConn
            .Where.WDID.Value = lID
            .Where.WDID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
        End With
        If WD.RowCount > 0 Then
            Me.lbl_PlayerName1.Text = WD.PlayerName1
            Me.lbl_Country1.Text = WD.CountryName1
            Me.lbl_PlayerName2.Text = WD.PlayerName2
            Me.lbl_Country2.Text = WD.CountryName2
            Me.bar_Speed.Value = WD.Speed
            Me.bar_Stamina.Value = WD.Stamina
            Me.bar_Type.Value = WD.Defensive
            Me.bar_Consistency.Value = WD.Consistence
            Me.bar_NetShot.Value = WD.Netshot
            Me.bar_Serve.Value = WD.Serve
            Me.bar_Warmup.Value = WD.Warmup
            Me.chk_end.Checked = CBool(WD.EndParthner)
            If WD.Control = "User" Then
                Me.rbx_User.Checked = True
            Else
                Me.rbx_System.Checked = True
            End If
            Me.Pic_Player1.Image = modLib.GetPlayerPhoto(WD.PlayerName1)
            Me.Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(WD.CountryName1))
            Me.Pic_Player2.Image = modLib.GetPlayerPhoto(WD.PlayerName2)
            Me.Pic_Country2.Image = modLib.GetBigFlagIcon(Trim(WD.CountryName2))
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the MD loader, but reading V_XD by XDID with the same 1 and 2 column suffixes
    ''' as the WD view.
    ''' </summary>
    Private Sub LoadPlayerDetailsXD()
        Dim XD As New V_XD
        With XD
            .ConnectionString = dbConn
            .Where.XDID.Value = lID
            .Where.XDID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
        End With
        If XD.RowCount > 0 Then
            Me.lbl_PlayerName1.Text = XD.PlayerName1
            Me.lbl_Country1.Text = XD.CountryName1
            Me.lbl_PlayerName2.Text = XD.PlayerName2
            Me.lbl_Country2.Text = XD.CountryName2
            Me.bar_Speed.Value = XD.Speed
            Me.bar_Stamina.Value = XD.Stamina
            Me.bar_Type.Value = XD.Defensive
            Me.bar_Consistency.Value = XD.Consistence
            Me.bar_NetShot.Value = XD.Netshot
            Me.bar_Serve.Value = XD.Serve
            Me.bar_Warmup.Value = XD.Warmup
            Me.chk_end.Checked = CBool(XD.EndParthner)
            If XD.Control = "User" Then
                Me.rbx_User.Checked = True
            Else
                Me.rbx_System.Checked = True
            End If
            Me.Pic_Player1.Image = modLib.GetPlayerPhoto(XD.PlayerName1)
            Me.Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(XD.CountryName1))
            Me.Pic_Player2.Image = modLib.GetPlayerPhoto(XD.PlayerName2)
            Me.Pic_Country2.Image = modLib.GetBigFlagIcon(Trim(XD.CountryName2))
        End If
    End Sub

    ''' <summary>
    ''' Builds the match grid for a men's doubles pair from two sources: individual matches in
    ''' V_MatchesMD and "Thomas Cup" team matches in V_TeamMatchesMD. Rows from both are appended
    ''' with a text sort key in column 0. The grid is then sorted on that key, and column 0 is
    ''' renumbered. The delete button starts visible and is hidden as soon as either source returns
    ''' a row for the pair.
    ''' </summary>
    Private Sub LoadMatchResultsMD()
        Dim Matches As New V_MatchesMD, No As String, Tour As String, X As Integer, _
            TeamMatches As New V_TeamMatchesMD
        but_delete.Enabled = True
        but_delete.Visible = True
        With Matches
            .ConnectionString = dbConn
            .Where.ID1.Value = lID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            ' Overriding ID2's conjunction yields ID1 = lID OR ID2 = lID, so matches are loaded
            ' whichever side the pair played on.
            .Where.ID2.Conjuction = WhereParameter.Conj.OR
            .Where.ID2.Value = lID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("GameNo", WhereParameter.Dir.ASC)
            .Query.Load("AND")
        End With
        ' Any loaded match, scored or not, hides the delete button. This matches the row-count
        ' check the delete handler repeats against the same view.
        If Matches.RowCount > 0 Then
            but_delete.Enabled = False
            but_delete.Visible = False
            Matches.Rewind()
            X = 0
            Do Until Matches.EOF
                ' A match with an empty first-game score counts as not yet played and is skipped.
                ' X advances only for added rows, so Rows(X) is always the row just added,
                ' provided the grid began empty.
                If Matches.s_Score1 <> "" Then
                    ' StartDate's first four characters come before the tournament name as the
                    ' year shown in column 1.
                    Tour = Matches.StartDate.Substring(0, 4) & " " & Matches.TournamentName
                    ' The game number is zero-padded to two digits so the text key sorts in game
                    ' order. With StartDate "2010-03-15", game 7 gives "2010-03-1507" and game 12
                    ' gives "2010-03-1512", which compare in order. Unpadded, "2010-03-157" would
                    ' sort after "2010-03-1512", because '7' is greater than '1'.
                    If Matches.GameNo < 10 Then
                        No = "0" & Trim(Matches.GameNo.ToString)
                    Else
                        No = Matches.GameNo.ToString
                    End If
                    lst_MatchResults.Rows.Add()
                    lst_MatchResults.Rows(X).Height = 21

                    lst_MatchResults.Rows(X).Cells(0).Value = Matches.StartDate & No
                    lst_MatchResults.Rows(X).Cells(1).Value = Tour
                    lst_MatchResults.Rows(X).Cells(1).Tag = Matches.TournamentID
                    lst_MatchResults.Rows(X).Cells(2).Value = modLib.RoundName(Matches.Round)
                    ' The row reads "Win" only when the winner ID equals the pair's own ID; any
                    ' other value, including an unset winner, gives "Lost".
                    If Matches.WinID = lID Then
                        lst_MatchResults.Rows(X).Cells(3).Value = "Win"
                    Else
                        lst_MatchResults.Rows(X).Cells(3).Value = "Lost"
                    End If
                    ' When the pair is side 1, the opponent is side 2 and the scores are shown as
                    ' stored. When the pair is side 2, the opponent is side 1 and each game score
                    ' goes through modLib.ReverseScore. Either way, the grid lists the opponent
                    ' and gives scores from the pair's own side.
                    If Matches.ID1 = lID Then
                        lst_MatchResults.Rows(X).Cells(4).Value = Matches.PlayerName2a
                        lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(Matches.CountryName2a)
                        lst_MatchResults.Rows(X).Cells(6).Value = Matches.PlayerName2b
                        lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(Matches.CountryName2b)
                        lst_MatchResults.Rows(X).Cells(8).Value = Matches.Score1 & " " & Matches.Score2 & " " & Matches.Score3
                    Else
                        lst_MatchResults.Rows(X).Cells(4).Value = Matches.PlayerName1a
                        lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(Matches.CountryName1a)
                        lst_MatchResults.Rows(X).Cells(6).Value = Matches.PlayerName1b
                        lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(Matches.CountryName1b)
                        lst_MatchResults.Rows(X).Cells(8).Value = modLib.ReverseScore(Matches.Score1) & " " & modLib.ReverseScore(Matches.Score2) & " " & modLib.ReverseScore(Matches.Score3)
                    End If
                    X += 1
                End If
                Matches.MoveNext()
            Loop
        End If

        ' Thomas Load
        With TeamMatches
            ' The tournament-name condition and the parenthesised ID pair give TournamentName =
            ' 'Thomas Cup' AND (ID1 = lID OR ID2 = lID). Without the parentheses, AND would bind
            ' first and the ID2 condition would admit the pair's team matches from any tournament.
            .ConnectionString = dbConn
            .Where.TournamentName.Value = "Thomas Cup"
            .Where.TournamentName.Operator = WhereParameter.Operand.Equal
            .Query.AddConjunction(WhereParameter.Conj.AND_)
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.OR
            .Where.ID2.Value = lID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.Load("AND")
            ' X carries on from where the individual loop stopped, so team rows are appended after
            ' the individual ones. An empty result just ends the loop at once.
            .Rewind()
        End With
        Do Until TeamMatches.EOF
            ' This is inside the loop, so any team match row for the pair hides the delete button,
            ' even one with no score.
            but_delete.Enabled = False
            but_delete.Visible = False
            If TeamMatches.s_Score1 <> "" Then
                Tour = TeamMatches.StartDate.Substring(0, 4) & " " & TeamMatches.TournamentName
                ' MatchNo is padded the same way as GameNo, so team rows share the key format and
                ' interleave by date with the individual rows after the sort.
                If TeamMatches.MatchNo < 10 Then
                    No = "0" & Trim(TeamMatches.MatchNo.ToString)
                Else
                    No = TeamMatches.MatchNo.ToString
                End If
                lst_MatchResults.Rows.Add()
                lst_MatchResults.Rows(X).Height = 21

                lst_MatchResults.Rows(X).Cells(0).Value = TeamMatches.StartDate & No
                lst_MatchResults.Rows(X).Cells(1).Value = Tour
                lst_MatchResults.Rows(X).Cells(1).Tag = TeamMatches.TournamentID
                ' Team rows take their round text from Stage rather than Round.
                lst_MatchResults.Rows(X).Cells(2).Value = modLib.RoundName(TeamMatches.Stage)
                ' A team match counts as a win only when the winner is the pair's own lineup:
                ' LineUpID1 when the pair is ID1, LineUpID2 when it is ID2. For example, with ID2
                ' = lID and WinnerID = LineUpID1, neither branch matches and the row reads "Lost".
                If TeamMatches.WinnerID = TeamMatches.LineUpID1 AndAlso TeamMatches.ID1 = lID Then
                    lst_MatchResults.Rows(X).Cells(3).Value = "Win"
                ElseIf TeamMatches.WinnerID = TeamMatches.LineUpID2 AndAlso TeamMatches.ID2 = lID Then
                    lst_MatchResults.Rows(X).Cells(3).Value = "Win"
                Else
                    lst_MatchResults.Rows(X).Cells(3).Value = "Lost"
                End If
                If TeamMatches.ID1 = lID Then
                    lst_MatchResults.Rows(X).Cells(4).Value = TeamMatches.PlayerName21
                    ' Team rows carry one country per side, so the same flag fills both country
                    ' columns.
                    lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(TeamMatches.CountryName2)
                    lst_MatchResults.Rows(X).Cells(6).Value = TeamMatches.PlayerName22
                    lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(TeamMatches.CountryName2)
                    lst_MatchResults.Rows(X).Cells(8).Value = TeamMatches.Score1 & " " & TeamMatches.Score2 & " " & TeamMatches.Score3
                Else
                    lst_MatchResults.Rows(X).Cells(4).Value = TeamMatches.PlayerName11
                    lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(TeamMatches.CountryName1)
                    lst_MatchResults.Rows(X).Cells(6).Value = TeamMatches.PlayerName12
                    lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(TeamMatches.CountryName1)
                    lst_MatchResults.Rows(X).Cells(8).Value = modLib.ReverseScore(TeamMatches.Score1) & " " & modLib.ReverseScore(TeamMatches.Score2) & " " & modLib.ReverseScore(TeamMatches.Score3)
                End If
                X += 1
            End If
            TeamMatches.MoveNext()
        Loop

        ' The sort compares the string keys, and then column 0 is overwritten with 1..n in sorted
        ' order. After this block the key is gone, and column 0 shows only the display position.
        If lst_MatchResults.Rows.Count > 0 Then
            Me.lst_MatchResults.Sort(Me.lst_MatchResults.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For X = 0 To Me.lst_MatchResults.RowCount - 1
                Me.lst_MatchResults.Rows(X).Cells(0).Value = X + 1
            Next
            ' Clears the selection the grid gives its first row, so no row starts highlighted.
            Me.lst_MatchResults.Rows(0).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the MD loader, using V_MatchesWD for individual matches and V_TeamMatchesWD
    ''' filtered to "Uber Cup" for team matches.
    ''' </summary>
    Private Sub LoadMatchResultsWD()
        Dim Matches As New V_MatchesWD, No As String, Tour As String, X As Integer, _
            TeamMatches As New V_TeamMatchesWD
        but_delete.Enabled = True
        but_delete.Visible = True
        With Matches
            .ConnectionString = dbConn
            .Where.ID1.Value = lID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.OR
            .Where.ID2.Value = lID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("GameNo", WhereParameter.Dir.ASC)
            .Query.Load("AND")
        End With
        If Matches.RowCount > 0 Then
            but_delete.Enabled = False
            but_delete.Visible = False
            Matches.Rewind()
            X = 0
            Do Until Matches.EOF
                If Matches.s_Score1 <> "" Then
                    Tour = Matches.StartDate.Substring(0, 4) & " " & Matches.TournamentName
                    If Matches.GameNo < 10 Then
                        No = "0" & Trim(Matches.GameNo.ToString)
                    Else
                        No = Matches.GameNo.ToString
                    End If
                    lst_MatchResults.Rows.Add()
                    lst_MatchResults.Rows(X).Height = 21

                    lst_MatchResults.Rows(X).Cells(0).Value = Matches.StartDate & No
                    lst_MatchResults.Rows(X).Cells(1).Value = Tour
                    lst_MatchResults.Rows(X).Cells(1).Tag = Matches.TournamentID
                    lst_MatchResults.Rows(X).Cells(2).Value = modLib.RoundName(Matches.Round)
                    If Matches.WinID = lID Then
                        lst_MatchResults.Rows(X).Cells(3).Value = "Win"
                    Else
                        lst_MatchResults.Rows(X).Cells(3).Value = "Lost"
                    End If
                    If Matches.ID1 = lID Then
                        lst_MatchResults.Rows(X).Cells(4).Value = Matches.PlayerName2a
                        lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(Matches.CountryName2a)
                        lst_MatchResults.Rows(X).Cells(6).Value = Matches.PlayerName2b
                        lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(Matches.CountryName2b)
                        lst_MatchResults.Rows(X).Cells(8).Value = Matches.Score1 & " " & Matches.Score2 & " " & Matches.Score3
                    Else
                        lst_MatchResults.Rows(X).Cells(4).Value = Matches.PlayerName1a
                        lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(Matches.CountryName1a)
                        lst_MatchResults.Rows(X).Cells(6).Value = Matches.PlayerName1b
                        lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(Matches.CountryName1b)
                        lst_MatchResults.Rows(X).Cells(8).Value = modLib.ReverseScore(Matches.Score1) & " " & modLib.ReverseScore(Matches.Score2) & " " & modLib.ReverseScore(Matches.Score3)
                    End If
                    X += 1
                End If
                Matches.MoveNext()
            Loop
        End If

        ' Uber Load
        With TeamMatches
            ' Same grouping as the men's team query, giving TournamentName = 'Uber Cup' AND (ID1 =
            ' lID OR ID2 = lID).
            .ConnectionString = dbConn
            .Where.TournamentName.Value = "Uber Cup"
            .Where.TournamentName.Operator = WhereParameter.Operand.Equal
            .Query.AddConjunction(WhereParameter.Conj.AND_)
            .Query.OpenParenthesis()
            .Where.ID1.Value = lID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.OR
            .Where.ID2.Value = lID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.CloseParenthesis()
            .Query.Load("AND")
            .Rewind()
        End With
        Do Until TeamMatches.EOF
            but_delete.Enabled = False
            but_delete.Visible = False
            If TeamMatches.s_Score1 <> "" Then
                Tour = TeamMatches.StartDate.Substring(0, 4) & " " & TeamMatches.TournamentName
                If TeamMatches.MatchNo < 10 Then
                    No = "0" & Trim(TeamMatches.MatchNo.ToString)
                Else
                    No = TeamMatches.MatchNo.ToString
                End If
                lst_MatchResults.Rows.Add()
                lst_MatchResults.Rows(X).Height = 21

                lst_MatchResults.Rows(X).Cells(0).Value = TeamMatches.StartDate & No
                lst_MatchResults.Rows(X).Cells(1).Value = Tour
                ' The tournament ID is stored in column 1's Tag, as in the individual rows.
                lst_MatchResults.Rows(X).Cells(1).Tag = TeamMatches.TournamentID
                lst_MatchResults.Rows(X).Cells(2).Value = modLib.RoundName(TeamMatches.Stage)
                If TeamMatches.WinnerID = TeamMatches.LineUpID1 AndAlso TeamMatches.ID1 = lID Then
                    lst_MatchResults.Rows(X).Cells(3).Value = "Win"
                ElseIf TeamMatches.WinnerID = TeamMatches.LineUpID2 AndAlso TeamMatches.ID2 = lID Then
                    lst_MatchResults.Rows(X).Cells(3).Value = "Win"
                Else
                    lst_MatchResults.Rows(X).Cells(3).Value = "Lost"
                End If
                If TeamMatches.ID1 = lID Then
                    lst_MatchResults.Rows(X).Cells(4).Value = TeamMatches.PlayerName21
                    lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(TeamMatches.CountryName2)
                    lst_MatchResults.Rows(X).Cells(6).Value = TeamMatches.PlayerName22
                    lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(TeamMatches.CountryName2)
                    lst_MatchResults.Rows(X).Cells(8).Value = TeamMatches.Score1 & " " & TeamMatches.Score2 & " " & TeamMatches.Score3
                Else
                    lst_MatchResults.Rows(X).Cells(4).Value = TeamMatches.PlayerName11
                    lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(TeamMatches.CountryName1)
                    lst_MatchResults.Rows(X).Cells(6).Value = TeamMatches.PlayerName12
                    lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(TeamMatches.CountryName1)
                    lst_MatchResults.Rows(X).Cells(8).Value = modLib.ReverseScore(TeamMatches.Score1) & " " & modLib.ReverseScore(TeamMatches.Score2) & " " & modLib.ReverseScore(TeamMatches.Score3)
                End If
                X += 1
            End If
            TeamMatches.MoveNext()
        Loop

        If lst_MatchResults.Rows.Count > 0 Then
            Me.lst_MatchResults.Sort(Me.lst_MatchResults.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For X = 0 To Me.lst_MatchResults.RowCount - 1
                Me.lst_MatchResults.Rows(X).Cells(0).Value = X + 1
            Next
            Me.lst_MatchResults.Rows(0).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Mixed doubles reads only individual matches from V_MatchesXD; there is no team-cup source.
    ''' Rows are numbered as they are added, relying on the query's StartDate then GameNo order, and
    ''' the grid is not sorted afterwards.
    ''' </summary>
    Private Sub LoadMatchResultsXD()
        Dim Matches As New V_MatchesXD, Tour As String, X As Integer
        With Matches
            .ConnectionString = dbConn
            .Where.ID1.Value = lID
            .Where.ID1.Operator = WhereParameter.Operand.Equal
            .Where.ID2.Conjuction = WhereParameter.Conj.OR
            .Where.ID2.Value = lID
            .Where.ID2.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("GameNo", WhereParameter.Dir.ASC)
            .Query.Load("AND")
        End With
        ' The delete button is set in both branches here rather than before the query: it is
        ' hidden when any match row exists, scored or not, and shown only when there are none.
        If Matches.RowCount > 0 Then
            but_delete.Enabled = False
            but_delete.Visible = False
            Matches.Rewind()
            X = 0
            Do Until Matches.EOF
                If Matches.s_Score1 <> "" Then
                    Tour = Matches.StartDate.Substring(0, 4) & " " & Matches.TournamentName
                    lst_MatchResults.Rows.Add()
                    lst_MatchResults.Rows(X).Height = 21

                    ' The running number counts only scored matches. For example, if the second
                    ' match loaded has no score, the third one loaded is numbered 2.
                    lst_MatchResults.Rows(X).Cells(0).Value = X + 1
                    lst_MatchResults.Rows(X).Cells(1).Value = Tour
                    lst_MatchResults.Rows(X).Cells(1).Tag = Matches.TournamentID
                    lst_MatchResults.Rows(X).Cells(2).Value = modLib.RoundName(Matches.Round)
                    If Matches.WinID = lID Then
                        lst_MatchResults.Rows(X).Cells(3).Value = "Win"
                    Else
                        lst_MatchResults.Rows(X).Cells(3).Value = "Lost"
                    End If
                    If Matches.ID1 = lID Then
                        lst_MatchResults.Rows(X).Cells(4).Value = Matches.PlayerName2a
                        lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(Matches.CountryName2a)
                        lst_MatchResults.Rows(X).Cells(6).Value = Matches.PlayerName2b
                        lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(Matches.CountryName2b)
                        lst_MatchResults.Rows(X).Cells(8).Value = Matches.Score1 & " " & Matches.Score2 & " " & Matches.Score3
                    Else
                        lst_MatchResults.Rows(X).Cells(4).Value = Matches.PlayerName1a
                        lst_MatchResults.Rows(X).Cells(5).Value = modLib.GetSamllFlagIcon(Matches.CountryName1a)
                        lst_MatchResults.Rows(X).Cells(6).Value = Matches.PlayerName1b
                        lst_MatchResults.Rows(X).Cells(7).Value = modLib.GetSamllFlagIcon(Matches.CountryName1b)
                        lst_MatchResults.Rows(X).Cells(8).Value = modLib.ReverseScore(Matches.Score1) & " " & modLib.ReverseScore(Matches.Score2) & " " & modLib.ReverseScore(Matches.Score3)
                    End If
                    X += 1
                End If
                Matches.MoveNext()
            Loop
            If lst_MatchResults.Rows.Count > 0 Then
                Me.lst_MatchResults.Rows(0).Selected = False
            End If
        Else
            but_delete.Enabled = True
            but_delete.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the tournament grid from the V_PointsWon rows matching both the pair ID and the event
    ''' code, oldest CompletedDate first, and records the row count in TNo. TNo is reset to 0 first,
    ''' so a pair with no results passes 0 to the edit popup.
    ''' </summary>
    Private Sub LoadTournamentResults()
        Dim PointsWon As New V_PointsWon
        With PointsWon
            .ConnectionString = dbConn
            .Where.ID.Value = lID
            .Where.ID.Operator = WhereParameter.Operand.Equal
            .Where.Events.Value = lEvents
            .Where.Events.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("CompletedDate", WhereParameter.Dir.ASC)
            .Query.Load("AND")
        End With
        Dim Host As String, Tour As String, X As Integer
        TNo = 0
        If PointsWon.RowCount > 0 Then
            TNo = PointsWon.RowCount
            PointsWon.Rewind()
            X = 0
            Do Until PointsWon.EOF
                ' Column 2 shows the year, the tournament name and the Name column, joined by
                ' spaces.
                Tour = PointsWon.StartDate.Substring(0, 4) & " " & PointsWon.TournamentName & " " & PointsWon.Name
                Host = PointsWon.HostCity & ", " & PointsWon.HostCountry
                lst_TournamentResults.Rows.Add()
                lst_TournamentResults.Rows(X).Height = 21
                lst_TournamentResults.Rows(X).Cells(0).Value = X + 1
                ' A PermanentHost of 0 shows the icon stored under the key "BWF" instead of a
                ' country flag; any other value uses the host country's flag.
                If PointsWon.PermanentHost = 0 Then
                    lst_TournamentResults.Rows(X).Cells(1).Value = modLib.GetSamllFlagIcon("BWF")
                Else
                    lst_TournamentResults.Rows(X).Cells(1).Value = modLib.GetSamllFlagIcon(PointsWon.HostCountry)
                End If
                ' The two tags carry what the double-click handler needs: the tournament ID on
                ' column 1, and the name followed by the year on column 2. The order is reversed
                ' from the displayed text, so a row showing "2010 X ..." is tagged "X 2010".
                lst_TournamentResults.Rows(X).Cells(1).Tag = PointsWon.TournamentID
                lst_TournamentResults.Rows(X).Cells(2).Value = Tour
                lst_TournamentResults.Rows(X).Cells(2).Tag = PointsWon.TournamentName & " " & PointsWon.StartDate.Substring(0, 4)
                lst_TournamentResults.Rows(X).Cells(3).Value = Host
                lst_TournamentResults.Rows(X).Cells(4).Value = modLib.RoundName(PointsWon.Round)
                PointsWon.MoveNext()
                X += 1
            Loop
            ' Safe to index row 0 here because RowCount was above zero, so at least one row was
            ' added.
            Me.lst_TournamentResults.Rows(0).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the popup for the event in "Edit" mode with the tournament count and pair ID, then
    ''' reloads only the detail labels, bars and photos. The match grid, tournament grid and ranking
    ''' label keep their earlier contents. Passdata must have run first so that lEvents, lID and TNo
    ''' are set.
    ''' </summary>
    Private Sub but_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Edit.Click
        If lEvents = "MD" Then
            modPopup.AddMD("Edit", TNo, lID)
            LoadPlayerDetailsMD()
        ElseIf lEvents = "WD" Then
            modPopup.AddWD("Edit", TNo, lID)
            LoadPlayerDetailsWD()
        ElseIf lEvents = "XD" Then
            modPopup.AddXD("Edit", TNo, lID)
            LoadPlayerDetailsXD()
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking a data row opens the tournament form with the tags stored by
    ''' LoadTournamentResults. RowIndex is -1 for the column header; there the handler only clears
    ''' the current row's selection.
    ''' </summary>
    Private Sub lst_TournamentResults_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_TournamentResults.CellDoubleClick
        If e.RowIndex > -1 Then
            ' Tag is an Object, so these assignments to Integer and String depend on Visual
            ' Basic's implicit narrowing conversion.
            Dim lTourID As Integer = Me.lst_TournamentResults.Rows(e.RowIndex).Cells(1).Tag
            Dim lName As String = Me.lst_TournamentResults.Rows(e.RowIndex).Cells(2).Tag
            frmMain.LoadfrmTournament(lTourID, lName)
        ElseIf Me.lst_TournamentResults.CurrentRow IsNot Nothing AndAlso Me.lst_TournamentResults.CurrentRow.Index > -1 Then
            Me.lst_TournamentResults.Rows(Me.lst_TournamentResults.CurrentRow.Index).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the hand cursor only while the mouse is over column 2, the tournament text. The
    ''' double-click handler itself responds on any column of a data row.
    ''' </summary>
    Private Sub lst_TournamentResults_CellMouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_TournamentResults.CellMouseMove
        If e.ColumnIndex = 2 Then
            System.Windows.Forms.Cursor.Current = Cursors.Hand
        Else
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then refuses the delete if the pair appears in any individual match
    ''' of its event; otherwise it deletes the pair record and closes the form. The check counts
    ''' rows in V_MatchesMD, V_MatchesWD or V_MatchesXD whether or not they were scored. Team-cup
    ''' matches are not queried here.
    ''' </summary>
    Private Sub but_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_delete.Click

        ' The prompt uses the trimmed partner names from the labels, so it shows whatever the last
        ' detail load put there.
        If MsgBox("Are you sure you want to delete " & lEvents & " " & Trim(Me.lbl_PlayerName1.Text) & "/" & Trim(Me.lbl_PlayerName2.Text) & " ?", MsgBoxStyle.YesNo, "Delete " & lEvents) = MsgBoxResult.Yes Then
            ' act starts True and is cleared only by the match check below. Because lEvents holds
            ' a single code, at most one of the three check blocks runs.
            Dim act As Boolean = True
            If lEvents = "MD" Then
                Dim MD As New V_MatchesMD
                With MD
                    .ConnectionString = dbConn
                    .Where.ID1.Value = lID
                    .Where.ID1.Operator = WhereParameter.Operand.Equal
                    .Where.ID2.Conjuction = WhereParameter.Conj.OR
                    .Where.ID2.Value = lID
                    .Where.ID2.Operator = WhereParameter.Operand.Equal
                    .Query.Load("AND")
                End With
                ' One match row is enough to block the delete.
                If MD.RowCount > 0 Then
                    act = False
                Else
                    MD = Nothing
                End If
            End If
            If lEvents = "WD" Then
                Dim WD As New V_MatchesWD
                With WD
                    .ConnectionString = dbConn
                    .Where.ID1.Value = lID
                    .Where.ID1.Operator = WhereParameter.Operand.Equal
                    .Where.ID2.Conjuction = WhereParameter.Conj.OR
                    .Where.ID2.Value = lID
                    .Where.ID2.Operator = WhereParameter.Operand.Equal
                    .Query.Load("AND")
                End With
                If WD.RowCount > 0 Then
                    act = False
                Else
                    WD = Nothing
                End If
            End If
            If lEvents = "XD" Then
                Dim XD As New V_MatchesXD
                With XD
                    .ConnectionString = dbConn
                    .Where.ID1.Value = lID
                    .Where.ID1.Operator = WhereParameter.Operand.Equal
                    .Where.ID2.Conjuction = WhereParameter.Conj.OR
                    .Where.ID2.Value = lID
                    .Where.ID2.Operator = WhereParameter.Operand.Equal
                    .Query.Load("AND")
                End With
                If XD.RowCount > 0 Then
                    act = False
                Else
                    XD = Nothing
                End If
            End If
            ' The delete goes through the vellelor.MD, vellelor.WD or vellelor.XD table class, not through the V_
            ' views used for reading.
            If act = True Then
                If lEvents = "MD" Then
                    Dim MD As New vellelor.MD
                    With MD
                        .ConnectionString = dbConn
                        .Where.MDID.Value = lID
                        .Where.MDID.Operator = WhereParameter.Operand.Equal
                        .Query.Load("AND")
                        ' Nothing is deleted when no pair row matches, but the form still closes
                        ' below.
                        If .RowCount > 0 Then
                            ' MarkAsDeleted only flags the loaded row; the deletion reaches the
                            ' database when Save runs.
                            .MarkAsDeleted()
                            .Save()
                        End If
                    End With
                End If
                If lEvents = "WD" Then
                    Dim WD As New vellelor.WD
                    With WD
                        .ConnectionString = dbConn
                        .Where.WDID.Value = lID
                        .Where.WDID.Operator = WhereParameter.Operand.Equal
                        .Query.Load("AND")
                        If .RowCount > 0 Then
                            .MarkAsDeleted()
                            .Save()
                        End If
                    End With
                End If
                If lEvents = "XD" Then
                    Dim XD As New vellelor.XD
                    With XD
                        .ConnectionString = dbConn
                        .Where.XDID.Value = lID
                        .Where.XDID.Operator = WhereParameter.Operand.Equal
                        .Query.Load("AND")
                        If .RowCount > 0 Then
                            .MarkAsDeleted()
                            .Save()
                        End If
                    End With
                End If
                ' Closes the form after a confirmed delete attempt, whether or not a record was
                ' found.
                Me.Close()
            Else
                ' Reached when the match check found at least one row for the pair, so the record
                ' stays and the form stays open.
                MsgBox("Player already participant in tournament," & ChrW(10) & ChrW(13) & "record need to keep for refereance. Delete disallow.", MsgBoxStyle.Information, "Delete " & lEvents)
            End If
        End If
    End Sub
End Class
