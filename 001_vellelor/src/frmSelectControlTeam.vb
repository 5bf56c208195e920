''' <summary>
''' Lets the user pick one country and build its team for a tournament wizard, choosing between two
''' parallel paths by CurrentTournament.Level (91 uses the MS/MD/XD rank sets and Gender "M", other
''' levels the WS/WD/XD sets and Gender "F"). At load it caches the ranking rows in the form-level
''' rank objects and fills lst_Country. A click on a country fills lst_Players and writes the
''' country into UserControlTeam. Next checks the tick columns (5 selected, 6 single, 7 double),
''' copies the chosen players into UserCountrolTeamPlayer and SelectedDoubleID, and sets
''' lCoutinueWizard before closing.
''' </summary>
Public Class frmSelectControlTeam
    Dim Country As Object
    ''' <summary>
    ''' Read by the caller after the form closes; only but_Next_Click sets it True, so closing
    ''' through but_Close leaves the False set at Load.
    ''' </summary>
    Public lCoutinueWizard As Boolean
    ''' <summary>
    ''' Ranking rows loaded once at Load and scanned for every player lookup; the Get*Ranking
    ''' functions and GetDoublePair* share their cursors, which is why each scan calls Rewind first.
    ''' </summary>
    Dim MSRank As New MS
    Dim MDRank As New MD
    Dim XDRank As New XD
    Dim WSRank As New WS
    Dim WDRank As New WD


    ''' <summary>
    ''' Resets the shared UserControlTeam country before anything is chosen and hides the detail
    ''' controls; lbl_Country.Visible later tells but_Next_Click whether a country was clicked.
    ''' </summary>
    Private Sub frmSelectControlTeam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UserControlTeam.CountryName = ""
        UserControlTeam.CountryID = 0
        lCoutinueWizard = False

        lbl_Country.Visible = False
        lbl_Region.Visible = False
        Pic_Country.Visible = False
        lst_Players.Visible = False

        ' The rank sets must be loaded before any country click, because Load_Players and
        ' Load_Players_Uber read them through the lookup functions. A level other than 91 or 92
        ' loads neither the rank sets nor the country list.
        Select Case CurrentTournament.Level
            Case Is = 91
                Call LoadPlayersThomas()
                Call Load_Country_Team_Men()
            Case Is = 92
                Call LoadPlayersUber()
                Call Load_Country_Team_Women()
        End Select

    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills lst_Country from V_Country_TeamMen, one row per country: small flag in column 0, name
    ''' in column 1 with the CountryID kept in its Tag, region in column 2.
    ''' </summary>
    Private Sub Load_Country_Team_Men()
        Dim ct As New V_Country_TeamMen
        Dim rec As Integer

        lst_Country.Rows.Clear()

        With ct
            .ConnectionString = dbConn
            ' Sorting by CountryName in the query gives the grid its alphabetical order, since
            ' rows are appended as read.
            .Query.AddOrderBy(V_Country_TeamMen.ColumnNames.CountryName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()

            If .RowCount > 0 Then
                ' Moves the cursor to the first row so the EOF loop reads every loaded record.
                .Rewind()
                rec = 0
                Do Until .EOF
                    lst_Country.Rows.Add()
                    lst_Country.Rows(rec).Height = 21
                    lst_Country.Rows(rec).Cells(0).Value = GetSamllFlagIcon(.CountryName)
                    lst_Country.Rows(rec).Cells(1).Value = .CountryName
                    ' The CountryID rides in the Tag of the name cell; lst_Country_CellClick reads
                    ' it back to pick the players and fill UserControlTeam.CountryID.
                    lst_Country.Rows(rec).Cells(1).Tag = .CountryID
                    lst_Country.Rows(rec).Cells(2).Value = .Region
                    rec = rec + 1
                    .MoveNext()
                Loop
            End If
            ' Clears the grid's default first-row selection so no country looks chosen until the
            ' user clicks one.
            lst_Country.Rows(0).Selected = False
        End With

    End Sub
    ''' <summary>
    ''' Same layout as Load_Country_Team_Men, but reads the V_Country_TeamWomen view.
    ''' </summary>
    Private Sub Load_Country_Team_Women()
        Dim ct As New V_Country_TeamWomen
        Dim rec As Integer

        lst_Country.Rows.Clear()

        With ct
            .ConnectionString = dbConn
            .Query.AddOrderBy(V_Country_TeamWomen.ColumnNames.CountryName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()

            If .RowCount > 0 Then
                .Rewind()
                rec = 0
                Do Until .EOF
                    lst_Country.Rows.Add()
                    lst_Country.Rows(rec).Height = 21
                    lst_Country.Rows(rec).Cells(0).Value = GetSamllFlagIcon(.CountryName)
                    lst_Country.Rows(rec).Cells(1).Value = .CountryName
                    lst_Country.Rows(rec).Cells(1).Tag = .CountryID
                    lst_Country.Rows(rec).Cells(2).Value = .Region
                    rec = rec + 1
                    .MoveNext()
                Loop
            End If
            lst_Country.Rows(0).Selected = False
        End With

    End Sub
    
    ''' <summary>
    ''' Shows the country's details, records it as the user-controlled team and reloads lst_Players
    ''' for it.
    ''' </summary>
    Private Sub lst_Country_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Country.CellClick
        ' A RowIndex of -1 is a click on the column header row, which carries no country.
        If e.RowIndex > -1 Then

            lbl_Country.Visible = True
            lbl_Region.Visible = True
            Pic_Country.Visible = True
            lst_Players.Visible = True

            'Load Players
            lbl_Country.Text = (lst_Country.Rows(e.RowIndex).Cells(1).Value)
            lbl_Region.Text = "Region : " & lst_Country.Rows(e.RowIndex).Cells(2).Value

            Pic_Country.Image = GetBigFlagIcon(Trim(lst_Country.Rows(e.RowIndex).Cells(1).Value))

            ' UserControlTeam takes the values straight from the clicked row: ID from the name
            ' cell's Tag, name from column 1, Zone from the region in column 2.
            UserControlTeam.CountryID = lst_Country.Rows(e.RowIndex).Cells(1).Tag
            UserControlTeam.CountryName = lst_Country.Rows(e.RowIndex).Cells(1).Value
            UserControlTeam.Zone = lst_Country.Rows(e.RowIndex).Cells(2).Value
            UserControlTeam.Control = "User"

            ' Unlike the Load handler, every level other than 91 falls to the Uber loader here.
            Select Case CurrentTournament.Level
                Case Is = 91
                    Call Load_Players(lst_Country.Rows(e.RowIndex).Cells(1).Tag)
                Case Else
                    Call Load_Players_Uber(lst_Country.Rows(e.RowIndex).Cells(1).Tag)
            End Select
        Else
            ' A header click just removes the highlight from the current row, leaving the shown
            ' players unchanged.
            If lst_Country.CurrentRow.Index > -1 Then
                lst_Country.Rows(lst_Country.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the country's players that match Gender "M", the given CountryID, Injure False and
    ''' Retire False, sorted by name, with a running number and their single, double and mixed
    ''' points from the cached rank sets.
    ''' </summary>
    Private Sub Load_Players(ByVal CountryID As Integer)
        Dim idx As Integer
        Dim p As New V_Players
        Dim Point_SR As Integer
        Dim Point_DR As Integer
        Dim Point_XD As Integer

        Cursor.Current = Cursors.WaitCursor

        lst_Players.Rows.Clear()
        With p
            .ConnectionString = dbConn
            ' The four conditions are joined with AND, so a player must meet all of them to be
            ' listed.
            .Where.Gender.Value = "M"
            .Where.Gender.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND_
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.Injure.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.Retire.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                idx = 0
                Dim PlayerNo As Integer = 1
                Do Until .EOF
                    ' Each call rescans a whole rank set, so the cost grows with players times
                    ' ranking rows; a player with no matching ranking row gets 0.
                    Point_SR = GetSingleRanking(.PlayerID)
                    Point_DR = GetDoubleRanking(.PlayerID)
                    Point_XD = GetMixRanking(.PlayerID)

                    lst_Players.Rows.Add()
                    lst_Players.Rows(idx).Height = 21

                    lst_Players.Rows(idx).Cells(0).Value = PlayerNo
                    lst_Players.Rows(idx).Cells(1).Value = .PlayerName
                    ' PlayerID kept in the name cell's Tag; but_Next_Click and GetDoublePair read
                    ' it back to match players to ranking rows.
                    lst_Players.Rows(idx).Cells(1).Tag = .PlayerID

                    'Single
                    Select Case Point_SR
                        ' Both 0 (no ranking row) and 999999 are shown as 999999 in a pale colour,
                        ' so such rows sort after real points if the column is sorted ascending.
                        Case Is = 0, 999999
                            lst_Players.Rows(idx).Cells(2).Value = 999999
                            lst_Players.Rows(idx).Cells(2).Style.ForeColor = Color.MintCream
                            lst_Players.Rows(idx).Cells(2).Style.SelectionForeColor = Color.Aquamarine
                        Case Else
                            lst_Players.Rows(idx).Cells(2).Value = Point_SR
                            lst_Players.Rows(idx).Cells(2).Style.ForeColor = Color.Black
                            lst_Players.Rows(idx).Cells(2).Style.SelectionForeColor = Color.Black
                    End Select

                    'Double
                    Select Case Point_DR
                        Case Is = 0, 999999
                            lst_Players.Rows(idx).Cells(3).Value = 999999
                            lst_Players.Rows(idx).Cells(3).Style.ForeColor = Color.MintCream
                            lst_Players.Rows(idx).Cells(3).Style.SelectionForeColor = Color.Aquamarine
                        Case Else
                            lst_Players.Rows(idx).Cells(3).Value = Point_DR
                            lst_Players.Rows(idx).Cells(3).Style.ForeColor = Color.Black
                            lst_Players.Rows(idx).Cells(3).Style.SelectionForeColor = Color.Black
                    End Select

                    'Mix
                    Select Case Point_XD
                        Case Is = 0, 999999
                            lst_Players.Rows(idx).Cells(4).Value = 999999
                            lst_Players.Rows(idx).Cells(4).Style.ForeColor = Color.MintCream
                            lst_Players.Rows(idx).Cells(4).Style.SelectionForeColor = Color.Aquamarine
                        Case Else
                            lst_Players.Rows(idx).Cells(4).Value = Point_XD
                            lst_Players.Rows(idx).Cells(4).Style.ForeColor = Color.Black
                            lst_Players.Rows(idx).Cells(4).Style.SelectionForeColor = Color.Black
                    End Select

                    .MoveNext()
                    idx = idx + 1
                    PlayerNo = PlayerNo + 1
                Loop
                ' Clears the default selection of the first player row after filling.
                lst_Players.Rows(0).Selected = False
            End If
        End With
        Cursor.Current = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Same as Load_Players but filters Gender "F" and takes points from WSRank, WDRank and XDRank
    ''' through the Uber lookups.
    ''' </summary>
    Private Sub Load_Players_Uber(ByVal CountryID As Integer)
        Dim idx As Integer
        Dim p As New V_Players
        Dim Point_SR As Integer
        Dim Point_DR As Integer
        Dim Point_XD As Integer

        Cursor.Current = Cursors.WaitCursor

        lst_Players.Rows.Clear()
        With p
            .ConnectionString = dbConn
            .Where.Gender.Value = "F"
            .Where.Gender.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND_
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.Injure.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND_
            .Where.Injure.Value = False
            .Where.Injure.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.Retire.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.AND_
            .Where.Retire.Value = False
            .Where.Retire.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                idx = 0
                Dim PlayerNo As Integer = 1
                Do Until .EOF
                    ' The Uber lookups read the WS and WD sets and match XD rows on PlayerID1
                    ' instead of PlayerID2.
                    Point_SR = GetSingleRankingUber(.PlayerID)
                    Point_DR = GetDoubleRankingUber(.PlayerID)
                    Point_XD = GetMixRankingUber(.PlayerID)

                    lst_Players.Rows.Add()
                    lst_Players.Rows(idx).Height = 21

                    lst_Players.Rows(idx).Cells(0).Value = PlayerNo
                    lst_Players.Rows(idx).Cells(1).Value = .PlayerName
                    lst_Players.Rows(idx).Cells(1).Tag = .PlayerID

                    'Single
                    Select Case Point_SR
                        Case Is = 0, 999999
                            lst_Players.Rows(idx).Cells(2).Value = 999999
                            lst_Players.Rows(idx).Cells(2).Style.ForeColor = Color.MintCream
                            lst_Players.Rows(idx).Cells(2).Style.SelectionForeColor = Color.Aquamarine
                        Case Else
                            lst_Players.Rows(idx).Cells(2).Value = Point_SR
                            lst_Players.Rows(idx).Cells(2).Style.ForeColor = Color.Black
                            lst_Players.Rows(idx).Cells(2).Style.SelectionForeColor = Color.Black
                    End Select

                    'Double
                    Select Case Point_DR
                        Case Is = 0, 999999
                            lst_Players.Rows(idx).Cells(3).Value = 999999
                            lst_Players.Rows(idx).Cells(3).Style.ForeColor = Color.MintCream
                            lst_Players.Rows(idx).Cells(3).Style.SelectionForeColor = Color.Aquamarine
                        Case Else
                            lst_Players.Rows(idx).Cells(3).Value = Point_DR
                            lst_Players.Rows(idx).Cells(3).Style.ForeColor = Color.Black
                            lst_Players.Rows(idx).Cells(3).Style.SelectionForeColor = Color.Black
                    End Select

                    'Mix
                    Select Case Point_XD
                        Case Is = 0, 999999
                            lst_Players.Rows(idx).Cells(4).Value = 999999
                            lst_Players.Rows(idx).Cells(4).Style.ForeColor = Color.MintCream
                            lst_Players.Rows(idx).Cells(4).Style.SelectionForeColor = Color.Aquamarine
                        Case Else
                            lst_Players.Rows(idx).Cells(4).Value = Point_XD
                            lst_Players.Rows(idx).Cells(4).Style.ForeColor = Color.Black
                            lst_Players.Rows(idx).Cells(4).Style.SelectionForeColor = Color.Black
                    End Select

                    .MoveNext()
                    idx = idx + 1
                    PlayerNo = PlayerNo + 1
                Loop
                lst_Players.Rows(0).Selected = False
            End If
        End With
        Cursor.Current = Cursors.Arrow
    End Sub


    ''' <summary>
    ''' If a country was picked, checks the tick counts and each row's consistency, fills
    ''' UserCountrolTeamPlayer and SelectedDoubleID, then closes with lCoutinueWizard True; any
    ''' failed check shows a message and keeps the form open.
    ''' </summary>
    Private Sub but_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Next.Click

        ' lbl_Country only becomes visible after a country click, so this tells whether a team was
        ' chosen at all.
        If lbl_Country.Visible = True Then

            Dim Validate_Select As Integer
            Dim Validate_Single As Integer
            Dim Validate_Double As Integer
            Dim rcnt As Integer
            Dim PlayerCnt As Integer
            Dim ColIdx As Integer

            'Validate Selection
            Validate_Select = Me.ValidateSelectedPlayers()
            ' Each count is the number of rows whose tick column holds a non-zero value: column 5
            ' for selected, 6 for single, 7 for double.
            Validate_Single = Me.ValidateAssignedSingle()
            Validate_Double = Me.ValidateAssignedDouble

            ' Example: 11 ticked players fail here with "You have selected 11 players"; 6 ticked
            ' players pass on to the single check, where 3 singles would fail since 4 to 6 are
            ' needed.
            If Validate_Select < 4 Or Validate_Select > 10 Then
                MsgBox("You have selected " + Validate_Select.ToString + " players," & Chr(10) & Chr(13) & _
                       "Each team must consists 4 to 10 players", MsgBoxStyle.Information, "Select Control Team")
                Return
            End If

            If Validate_Single < 4 Or Validate_Single > 6 Then
                MsgBox("You have assigned " + Validate_Single.ToString + " single players," & Chr(10) & Chr(13) & _
                       "Each team must consists 4 to 6 single players", MsgBoxStyle.Information, "Select Control Team")
                Return
            End If

            If Validate_Double < 4 Or Validate_Double > 8 Then
                MsgBox("You have assigned " + Validate_Double.ToString + " double players," & Chr(10) & Chr(13) & _
                       "Each team must consists 4 to 8 double players", MsgBoxStyle.Information, "Select Control Team")
                Return
            End If

            With lst_Players
                PlayerCnt = 0
                ' Builds UserCountrolTeamPlayer in grid order, growing it by one element per
                ' selected row, so its length ends equal to the selected count.
                For rcnt = 0 To .Rows.Count - 1
                    If CBool(.Rows(rcnt).Cells(5).Value) = True Then
                        'Get the point info from the gridview
                        ReDim Preserve UserCountrolTeamPlayer(PlayerCnt)
                        ColIdx = PlayerCnt
                        UserCountrolTeamPlayer(ColIdx).CountryID = UserControlTeam.CountryID
                        UserCountrolTeamPlayer(ColIdx).PlayerID = .Rows(rcnt).Cells(1).Tag
                        UserCountrolTeamPlayer(ColIdx).PlayInSingle = .Rows(rcnt).Cells(6).Value
                        UserCountrolTeamPlayer(ColIdx).PlayInDouble = .Rows(rcnt).Cells(7).Value

                        If UserCountrolTeamPlayer(ColIdx).PlayInDouble = False And _
                          UserCountrolTeamPlayer(ColIdx).PlayInSingle = False Then
                            ' ReDim Preserve to -1 leaves the array empty, so a rejected Next
                            ' never leaves a half-built team behind.
                            ReDim Preserve UserCountrolTeamPlayer(-1)
                            MsgBox("You have selected a player" & Chr(10) & Chr(13) & _
                                   "that has not been assigned play event!", MsgBoxStyle.Information, "Select Control Team")
                            Return
                        End If
                        PlayerCnt = PlayerCnt + 1
                    Else
                        ' A row not selected must have neither event ticked; a single or double
                        ' tick on it is rejected the same way.
                        If .Rows(rcnt).Cells(6).Value = True OrElse .Rows(rcnt).Cells(7).Value = True Then
                            ReDim Preserve UserCountrolTeamPlayer(-1)
                            MsgBox("You have assigned a Single Player / Double Player" & Chr(10) & Chr(13) & _
                                   "that has not been selected!", MsgBoxStyle.Information, "Select Control Team")
                            Return
                        End If
                    End If
                Next rcnt
            End With

            'Get the double pair index
            Select Case CurrentTournament.Level
                ' Pairs come from MDRank on level 91 and from WDRank otherwise, matching the
                ' loader used for lst_Players.
                Case Is = 91
                    Call GetDoublePair()
                Case Else
                    Call GetDoublePairUber()
            End Select

            ' Both paths close the form with lCoutinueWizard True; without a country,
            ' UserControlTeam keeps the empty values set at Load.
            lCoutinueWizard = True
            Me.Close()
        Else
            lCoutinueWizard = True
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Finds the MD pairs whose two partners are both selected and ticked for doubles, and stores
    ''' their MDIDs in SelectedDoubleID.
    ''' </summary>
    Private Sub GetDoublePair()
        Dim cnt As Integer
        Dim rcnt As Integer
        Dim idx As Integer
        Dim DoubleID() As Integer

        cnt = 0
        ' Starting with one element means DoubleID holds at least a single 0, so the pairing loop
        ' below simply finds nothing when no one plays doubles.
        ReDim Preserve DoubleID(cnt)

        For rcnt = 0 To lst_Players.Rows.Count - 1
            If CBool(lst_Players.Rows(rcnt).Cells(5).Value) = True _
                    AndAlso CBool(lst_Players.Rows(rcnt).Cells(7).Value) = True Then
                ReDim Preserve DoubleID(cnt)
                With MDRank
                    If .RowCount > 0 Then
                        .Rewind()
                        For idx = 1 To .RowCount
                            ' A player can be either partner of a pair; if several rows match, the
                            ' last one scanned wins, and a player with no match keeps 0.
                            If .PlayerID1 = lst_Players.Rows(rcnt).Cells(1).Tag _
                                    OrElse .PlayerID2 = lst_Players.Rows(rcnt).Cells(1).Tag Then
                                DoubleID(cnt) = .MDID
                            End If
                            .MoveNext()
                        Next
                    End If
                End With
                ' cnt advances for every doubles player, matched or not, so each one owns exactly
                ' one slot in DoubleID.
                cnt = cnt + 1
            End If
        Next

        ' Sorting places the two partners of a pair side by side. Example: {12, 15, 12, 0} sorts
        ' to {0, 12, 12, 15}.
        Array.Sort(DoubleID)

        ReDim Preserve SelectedDoubleID(-1)
        cnt = 0
        ' An ID equal to its left neighbour means both partners were found. In {0, 12, 12, 15}
        ' only index 2 matches, giving SelectedDoubleID = {12}; the 0 slots are skipped and lone
        ' 15 is dropped.
        For rcnt = 1 To DoubleID.Length - 1
            If DoubleID(rcnt) <> 0 AndAlso DoubleID(rcnt - 1) = DoubleID(rcnt) Then
                ReDim Preserve SelectedDoubleID(cnt)
                SelectedDoubleID(cnt) = DoubleID(rcnt)
                cnt = cnt + 1
            End If
        Next

    End Sub
    ''' <summary>
    ''' Same pairing as GetDoublePair, using WDRank rows and their WDID.
    ''' </summary>
    Private Sub GetDoublePairUber()
        Dim cnt As Integer
        Dim rcnt As Integer
        Dim idx As Integer
        Dim DoubleID() As Integer

        cnt = 0
        ReDim Preserve DoubleID(cnt)

        For rcnt = 0 To lst_Players.Rows.Count - 1
            If CBool(lst_Players.Rows(rcnt).Cells(5).Value) = True _
                    AndAlso CBool(lst_Players.Rows(rcnt).Cells(7).Value) = True Then
                ReDim Preserve DoubleID(cnt)
                With WDRank
                    If .RowCount > 0 Then
                        .Rewind()
                        For idx = 1 To .RowCount
                            If .PlayerID1 = lst_Players.Rows(rcnt).Cells(1).Tag _
                                    OrElse .PlayerID2 = lst_Players.Rows(rcnt).Cells(1).Tag Then
                                DoubleID(cnt) = .WDID
                            End If
                            .MoveNext()
                        Next
                    End If
                End With
                cnt = cnt + 1
            End If
        Next

        Array.Sort(DoubleID)

        ReDim Preserve SelectedDoubleID(-1)
        cnt = 0
        For rcnt = 1 To DoubleID.Length - 1
            If DoubleID(rcnt) <> 0 AndAlso DoubleID(rcnt - 1) = DoubleID(rcnt) Then
                ReDim Preserve SelectedDoubleID(cnt)
                SelectedDoubleID(cnt) = DoubleID(rcnt)
                cnt = cnt + 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Counts rows ticked in the single column (6) of lst_Players.
    ''' </summary>
    Private Function ValidateAssignedSingle() As Integer
        Dim strValue As Integer
        Dim varRecCnt As Integer
        Dim rowCnt As Integer
        Dim objcell As DataGridViewCell

        varRecCnt = 0
        
        With lst_Players
            For rowCnt = 0 To .Rows.Count - 1
                objcell = .Item(6, rowCnt)
                ' Assigning the cell value to an Integer turns a ticked True into -1 and an unset
                ' value into 0, so any non-zero result counts as ticked.
                strValue = objcell.Value

                If strValue <> 0 Then
                    varRecCnt = varRecCnt + 1
                End If
            Next
        End With
        Return varRecCnt
    End Function

    ''' <summary>
    ''' Counts rows ticked in the double column (7), converting values the same way as
    ''' ValidateAssignedSingle.
    ''' </summary>
    Private Function ValidateAssignedDouble() As Integer
        Dim strValue As Integer
        Dim varRecCnt As Integer
        Dim rowCnt As Integer
        Dim objcell As DataGridViewCell

        varRecCnt = 0
        

        With lst_Players
            For rowCnt = 0 To .Rows.Count - 1
                objcell = .Item(7, rowCnt)
                strValue = objcell.Value

                If strValue <> 0 Then
                    varRecCnt = varRecCnt + 1
                End If
            Next
        End With

        Return varRecCnt

    End Function

    ''' <summary>
    ''' Counts rows ticked in the selection column (5), using the same non-zero rule.
    ''' </summary>
    Private Function ValidateSelectedPlayers() As Integer
        Dim strValue As Integer
        Dim varRecCnt As Integer
        Dim rowCnt As Integer
        Dim objcell As DataGridViewCell

        varRecCnt = 0

        With lst_Players
            For rowCnt = 0 To .Rows.Count - 1
                objcell = .Item(5, rowCnt)
                strValue = objcell.Value

                If strValue <> 0 Then
                    varRecCnt = varRecCnt + 1
                End If
            Next
        End With

        Return varRecCnt
    End Function

    ''' <summary>
    ''' Loads MSRank, MDRank and XDRank once at Load; the lookup and pairing routines only scan
    ''' these in-memory rows afterwards.
    ''' </summary>
    Private Sub LoadPlayersThomas()

        'Load the ranking
        With MSRank
            .ConnectionString = dbConn
            .Query.AddOrderBy(MS.ColumnNames.PlayerID, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
        End With
        With MDRank
            .ConnectionString = dbConn
            ' Only MD rows with EndParthner equal to 0 are loaded, so lookups and pairing never
            ' see rows with any other value.
            .Where.EndParthner.Value = 0
            .Where.EndParthner.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.AddOrderBy(MD.ColumnNames.PlayerID1, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
        End With
        With XDRank
            .ConnectionString = dbConn
            .Where.EndParthner.Value = 0
            .Where.EndParthner.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            ' XDRank is ordered by PlayerID2 here because GetMixRanking matches on PlayerID2.
            .Query.AddOrderBy(XD.ColumnNames.PlayerID2, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
        End With

    End Sub
    ''' <summary>
    ''' Loads WSRank, WDRank and XDRank for the Uber path; XDRank is the same object both paths use,
    ''' filled by whichever loader ran at Load.
    ''' </summary>
    Private Sub LoadPlayersUber()

        'Load the ranking
        With WSRank
            .ConnectionString = dbConn
            .Query.AddOrderBy(WS.ColumnNames.PlayerID, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
        End With
        With WDRank
            .ConnectionString = dbConn
            .Where.EndParthner.Value = 0
            .Where.EndParthner.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.AddOrderBy(WD.ColumnNames.PlayerID1, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
        End With
        With XDRank
            .ConnectionString = dbConn
            .Where.EndParthner.Value = 0
            .Where.EndParthner.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            ' Ordered by PlayerID1, the column GetMixRankingUber matches on.
            .Query.AddOrderBy(XD.ColumnNames.PlayerID1, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
        End With

    End Sub

    ''' <summary>
    ''' Linear scan of MSRank for the first row with this PlayerID, returning its Performance; with
    ''' no match the function ends without Return and gives the Integer default 0.
    ''' </summary>
    Private Function GetSingleRanking(ByVal PlayerID As Integer) As Integer
        Dim idx As Integer

        With MSRank
            If .RowCount > 0 Then
                ' Rewind is needed because the previous lookup left the shared cursor wherever its
                ' scan stopped.
                .Rewind()
                For idx = 1 To .RowCount
                    If .PlayerID = PlayerID Then
                        Return .Performance
                    End If
                    .MoveNext()
                Next
            End If
        End With
    End Function
    ''' <summary>
    ''' Same scan over WSRank; gives 0 when the player has no row.
    ''' </summary>
    Private Function GetSingleRankingUber(ByVal PlayerID As Integer) As Integer
        Dim idx As Integer

        With WSRank
            If .RowCount > 0 Then
                .Rewind()
                For idx = 1 To .RowCount
                    If .PlayerID = PlayerID Then
                        Return .Performance
                    End If
                    .MoveNext()
                Next
            End If
        End With
    End Function
    ''' <summary>
    ''' Matches the player as either partner of an MD row and returns that pair's Performance, so
    ''' both partners show the same double points; 0 when no row matches.
    ''' </summary>
    Private Function GetDoubleRanking(ByVal PlayerID As Integer) As Integer
        Dim idx As Integer

        With MDRank
            If .RowCount > 0 Then
                .Rewind()
                For idx = 1 To .RowCount
                    If .PlayerID1 = PlayerID OrElse _
                        .PlayerID2 = PlayerID Then
                        Return .Performance
                    End If
                    .MoveNext()
                Next
            End If
        End With
    End Function
    ''' <summary>
    ''' Same either-partner scan over WDRank; 0 when nothing matches.
    ''' </summary>
    Private Function GetDoubleRankingUber(ByVal PlayerID As Integer) As Integer
        Dim idx As Integer

        With WDRank
            If .RowCount > 0 Then
                .Rewind()
                For idx = 1 To .RowCount
                    If .PlayerID1 = PlayerID OrElse _
                        .PlayerID2 = PlayerID Then
                        Return .Performance
                    End If
                    .MoveNext()
                Next
            End If
        End With
    End Function
   
    ''' <summary>
    ''' Matches XD rows on PlayerID2 only, returning Performance of the first hit or 0 when none
    ''' matches.
    ''' </summary>
    Private Function GetMixRanking(ByVal PlayerID As Integer) As Integer
        Dim idx As Integer

        With XDRank
            If .RowCount > 0 Then
                .Rewind()
                For idx = 1 To .RowCount
                    If .PlayerID2 = PlayerID Then
                        Return .Performance
                    End If
                    .MoveNext()
                Next
            End If
        End With
    End Function

    ''' <summary>
    ''' Matches XD rows on PlayerID1 only, the other side from GetMixRanking; 0 when nothing
    ''' matches.
    ''' </summary>
    Private Function GetMixRankingUber(ByVal PlayerID As Integer) As Integer
        Dim idx As Integer

        With XDRank
            If .RowCount > 0 Then
                .Rewind()
                For idx = 1 To .RowCount
                    If .PlayerID1 = PlayerID Then
                        Return .Performance
                    End If
                    .MoveNext()
                Next
            End If
        End With
    End Function

End Class
