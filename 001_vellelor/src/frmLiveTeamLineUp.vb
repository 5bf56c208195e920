' Lets the user choose a team's line-up for one tie: three singles players and two doubles pairs,
' picked from the country's entries for the tournament. Passdata must run first; it stores the
' tournament, resets the counters and fills the two team grids through Load_TeamPlayers. Ticking a
' row in a team grid updates TotalSingle or TotalDouble and rebuilds the matching selected grid
' from every ticked row, in grid order. Confirm then copies the selected grids' tags into the
' public S, SP, D and DP fields and sets LineUpStatus, which the caller reads after the form
' closes.
Imports MyGeneration.dOOdads

Public Class frmLiveTeamLineUp
    ''' <summary>
    ''' True only after a confirm with a complete line-up. Closing the form, or a fresh Passdata,
    ''' leaves it False so the caller can tell whether the public ID fields were filled.
    ''' </summary>
    Public LineUpStatus As Boolean
    Public lCoutinueWizard As Boolean
    ''' <summary>
    ''' Filled by confirm: each S is a chosen singles entry's LineUpID and SP is its player ID, in
    ''' the order the entries appear in the singles grid.
    ''' </summary>
    Public S1, S2, S3 As Integer
    Public SP1, SP2, SP3 As Integer
    ''' <summary>
    ''' Filled by confirm: D1 and D2 are the LineUpIDs of the two chosen pairs, and DPn1 and DPn2
    ''' are the player IDs from pair n's first and second rows.
    ''' </summary>
    Public D1, D2 As Integer
    Public DP11, DP12, DP21, DP22 As Integer
    ''' <summary>
    ''' Caps checked before a tick is accepted; once the running total equals the cap, any further
    ''' tick is cancelled.
    ''' </summary>
    Private MaxSingle As Integer = 3
    Private MaxDouble As Integer = 2
    ''' <summary>
    ''' Running counts of ticked rows, kept in step with the tick column by the click handlers;
    ''' confirm relies on them rather than recounting.
    ''' </summary>
    Private TotalSingle As Integer = 0
    Private TotalDouble As Integer = 0
    Private AllowSelectSingle As Boolean
    Private AllowSelectDouble As Boolean
    Private lTournamentID As Integer
    ''' <summary>
    ''' Player IDs of the first pair in the selected doubles grid, used to stop the second pair from
    ''' reusing either player; reset to zero when no pair is ticked.
    ''' </summary>
    Private PlayerID1, PlayerID2 As Integer
    ''' <summary>
    ''' Opponent country name, passed to the head-to-head view opened from the stats icon.
    ''' </summary>
    Private VSCountry As String

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        ' Closing without confirming marks the line-up as not chosen, so the public ID fields are
        ' ignored.
        LineUpStatus = False

        Me.Close()
    End Sub

    Private Sub frmTeamLineUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Prepares the form for a new tie and must run before it is shown. lTournamentID is set before
    ''' Load_TeamPlayers because that query filters on it. The counters and selected grids are reset
    ''' here, while the team grids, and with them their ticks, are cleared inside Load_TeamPlayers.
    ''' CountryID1 picks whose players are listed; CountryID2 only supplies the opponent name.
    ''' </summary>
    Public Sub Passdata(ByVal TournamentID As Integer, ByVal GameID As Integer, ByVal CountryID1 As Integer, ByVal CountryID2 As Integer)
        lTournamentID = TournamentID
        PlayerID1 = 0
        PlayerID2 = 0
        TotalSingle = 0
        TotalDouble = 0
        lst_SelectedSingleLineUp.Rows.Clear()
        lst_SelectedDoubleLineUp.Rows.Clear()
        LineUpStatus = False
        VSCountry = GetCountryName(CountryID2)
        Load_TeamPlayers(CountryID1)
    End Sub

    Private Sub but_confirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_confirm.Click
        Dim irow As Integer

        ' TotalSingle cannot exceed MaxSingle and TotalDouble cannot exceed MaxDouble, so these
        ' checks demand exactly three singles and two pairs before anything is copied.
        If TotalSingle < 3 Then
            MsgBox("You must select 3 single players", MsgBoxStyle.Critical, "Single LineUp")
            Exit Sub
        ElseIf TotalDouble < 2 Then
            MsgBox("You must select 2 double pairs", MsgBoxStyle.Critical, "Double LineUp")
            Exit Sub
        End If


        ' Rows come from LoadSelectedSingleLineUp, where Cells(1).Tag holds the LineUpID and
        ' Cells(2).Tag the player ID; rows beyond the third are ignored.
        For irow = 0 To lst_SelectedSingleLineUp.Rows.Count - 1
            If irow = 0 Then
                S1 = lst_SelectedSingleLineUp.Rows(irow).Cells(1).Tag
                SP1 = lst_SelectedSingleLineUp.Rows(irow).Cells(2).Tag
            ElseIf irow = 1 Then
                S2 = lst_SelectedSingleLineUp.Rows(irow).Cells(1).Tag
                SP2 = lst_SelectedSingleLineUp.Rows(irow).Cells(2).Tag
            ElseIf irow = 2 Then
                S3 = lst_SelectedSingleLineUp.Rows(irow).Cells(1).Tag
                SP3 = lst_SelectedSingleLineUp.Rows(irow).Cells(2).Tag
            End If
        Next

        ' The selected doubles grid holds each pair as two consecutive rows. With four rows, irow
        ' 0 fills D1, DP11 from row 0 and DP12 from row 1; irow 2 fills D2, DP21 and DP22; irows 1
        ' and 3 match no branch and are reached only through irow + 1.
        For irow = 0 To lst_SelectedDoubleLineUp.Rows.Count - 1
            If irow = 0 Then
                D1 = lst_SelectedDoubleLineUp.Rows(irow).Cells(1).Tag
                DP11 = lst_SelectedDoubleLineUp.Rows(irow).Cells(2).Tag
                DP12 = lst_SelectedDoubleLineUp.Rows(irow + 1).Cells(2).Tag
            ElseIf irow = 2 Then
                D2 = lst_SelectedDoubleLineUp.Rows(irow).Cells(1).Tag
                DP21 = lst_SelectedDoubleLineUp.Rows(irow).Cells(2).Tag
                DP22 = lst_SelectedDoubleLineUp.Rows(irow + 1).Cells(2).Tag
            End If
        Next

        ' Set only after all five slots are copied, just before the form closes.
        LineUpStatus = True

        Me.Close()

    End Sub


    ''' <summary>
    ''' Fills both team grids for one country in this tournament, each ordered by TeamRanking
    ''' ascending. Singles get one row per record. Doubles get two rows per record: the first holds
    ''' the pair number and ranking data, the second only the partner. A pair therefore always
    ''' starts on an even row index. Column 7, the tick column, is not set here, so every row starts
    ''' unticked.
    ''' </summary>
    Private Sub Load_TeamPlayers(ByVal CountryID As Integer)
        Dim V_TeamLineUpSingle As New V_TeamLineUp
        Dim V_TeamLineUpDouble As New V_TeamLineUp
        Dim MyColor As Color = Nothing
        Dim i As Integer


        lst_TeamSingleLineUp.Rows.Clear()
        ' dOOdads where clause: CountryID equals the given country AND Events equals Single AND
        ' TournamentID equals the stored tournament.
        With V_TeamLineUpSingle
            .ConnectionString = dbConn
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal
            .Where.Events.Conjuction = WhereParameter.Conj.AND_
            .Where.Events.Value = "Single"
            .Where.Events.Operator = WhereParameter.Operand.Equal
            .Where.TournamentID.Conjuction = WhereParameter.Conj.AND_
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("TeamRanking", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                i = 0
                While Not .EOF

                    ' Column layout, shared with the doubles grid: 0 is the row number with the
                    ' LineUpID in its tag; 1 is the flag with the country name in its tag; 2 is
                    ' the player name with the player ID in its tag; 3 is the ranking with ExistID
                    ' in its tag; 4 is the team ranking; 5 is average skills; 6 is the stats icon.
                    ' Later code reads these tags by index.
                    lst_TeamSingleLineUp.Rows.Add()
                    lst_TeamSingleLineUp.Rows(i).Height = 21
                    lst_TeamSingleLineUp.Rows(i).Cells(0).Value = i + 1
                    lst_TeamSingleLineUp.Rows(i).Cells(0).Tag = .LineUpID
                    lst_TeamSingleLineUp.Rows(i).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                    lst_TeamSingleLineUp.Rows(i).Cells(1).Tag = .CountryName
                    lst_TeamSingleLineUp.Rows(i).Cells(2).Value = .PlayerName1
                    lst_TeamSingleLineUp.Rows(i).Cells(2).Tag = .PlayerID1
                    ' A Ranking of 999999 is shown as a dash instead of the number.
                    lst_TeamSingleLineUp.Rows(i).Cells(3).Value = IIf(.Ranking = 999999, "-", .Ranking)
                    lst_TeamSingleLineUp.Rows(i).Cells(3).Tag = .ExistID
                    lst_TeamSingleLineUp.Rows(i).Cells(4).Value = .TeamRanking
                    lst_TeamSingleLineUp.Rows(i).Cells(5).Value = .AVGSkills
                    lst_TeamSingleLineUp.Rows(i).Cells(6).Value = GetSamllFlagIcon("stats_icon")

                    .MoveNext()
                    i = i + 1
                End While
            End If

            If lst_TeamSingleLineUp.RowCount > 0 Then
                ' Clears the selection the grid gives its first row after filling, so no row looks
                ' chosen.
                lst_TeamSingleLineUp.Rows(0).Selected = False
            End If
            lst_TeamSingleLineUp.RowHeadersVisible = False
        End With


        lst_TeamDoubleLineUp.Rows.Clear()
        With V_TeamLineUpDouble
            .ConnectionString = dbConn
            .Where.CountryID.Value = CountryID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal
            .Where.Events.Conjuction = WhereParameter.Conj.AND_
            .Where.Events.Value = "Double"
            .Where.Events.Operator = WhereParameter.Operand.Equal
            .Where.TournamentID.Conjuction = WhereParameter.Conj.AND_
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("TeamRanking", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ' p numbers the pairs from 1 and drives the colour: odd pairs are white and even
                ' pairs light goldenrod. Both rows of one pair share that colour, so they read as
                ' a unit.
                Dim p As Integer = 1
                While Not .EOF

                    If p Mod 2 = 0 Then
                        MyColor = System.Drawing.Color.LightGoldenrodYellow
                    Else
                        MyColor = System.Drawing.Color.White
                    End If

                    lst_TeamDoubleLineUp.Rows.Add()
                    lst_TeamDoubleLineUp.Rows(i).Height = 21
                    lst_TeamDoubleLineUp.Rows(i).Cells(0).Value = p
                    lst_TeamDoubleLineUp.Rows(i).Cells(0).Tag = .LineUpID
                    lst_TeamDoubleLineUp.Rows(i).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                    lst_TeamDoubleLineUp.Rows(i).Cells(1).Tag = .CountryName
                    lst_TeamDoubleLineUp.Rows(i).Cells(2).Value = .PlayerName1
                    lst_TeamDoubleLineUp.Rows(i).Cells(2).Tag = .PlayerID1
                    lst_TeamDoubleLineUp.Rows(i).Cells(3).Value = IIf(.Ranking = 999999, "-", .Ranking)
                    lst_TeamDoubleLineUp.Rows(i).Cells(3).Tag = .ExistID
                    lst_TeamDoubleLineUp.Rows(i).Cells(4).Value = .TeamRanking
                    lst_TeamDoubleLineUp.Rows(i).Cells(5).Value = .AVGSkills
                    lst_TeamDoubleLineUp.Rows(i).Cells(6).Value = GetSamllFlagIcon("stats_icon")
                    lst_TeamDoubleLineUp.Rows(i).DefaultCellStyle.BackColor = MyColor


                    'Change to second row
                    i = i + 1
                    ' The partner row repeats the LineUpID, country and ExistID tags, so clicks on
                    ' either row find the same entry. It leaves the ranking columns empty and
                    ' shows a blank icon instead of the stats icon.
                    lst_TeamDoubleLineUp.Rows.Add()
                    lst_TeamDoubleLineUp.Rows(i).Height = 21
                    lst_TeamDoubleLineUp.Rows(i).Cells(0).Value = ""
                    lst_TeamDoubleLineUp.Rows(i).Cells(0).Tag = .LineUpID
                    lst_TeamDoubleLineUp.Rows(i).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                    lst_TeamDoubleLineUp.Rows(i).Cells(1).Tag = .CountryName
                    lst_TeamDoubleLineUp.Rows(i).Cells(2).Value = .PlayerName2
                    lst_TeamDoubleLineUp.Rows(i).Cells(2).Tag = .PlayerID2
                    lst_TeamDoubleLineUp.Rows(i).Cells(3).Value = ""
                    lst_TeamDoubleLineUp.Rows(i).Cells(3).Tag = .ExistID
                    lst_TeamDoubleLineUp.Rows(i).Cells(4).Value = ""
                    lst_TeamDoubleLineUp.Rows(i).Cells(5).Value = ""
                    lst_TeamDoubleLineUp.Rows(i).Cells(6).Value = GetSamllFlagIcon("blank")
                    lst_TeamDoubleLineUp.Rows(i).DefaultCellStyle.BackColor = MyColor

                    .MoveNext()
                    i = i + 1
                    p = p + 1
                End While
            End If

            If lst_TeamDoubleLineUp.RowCount > 0 Then
                lst_TeamDoubleLineUp.Rows(0).Selected = False
            End If
            lst_TeamDoubleLineUp.RowHeadersVisible = False

        End With


    End Sub


    ''' <summary>
    ''' Handles ticks in the doubles grid. The checked state is read from EditedFormattedValue
    ''' because the click is not yet committed. Accepting a tick raises TotalDouble, commits so the
    ''' cell Value changes, and rebuilds the selected list. Refusing a tick cancels the edit, so the
    ''' box reverts.
    ''' </summary>
    Private Sub lst_TeamDoubleLineUp_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_TeamDoubleLineUp.CellContentClick

        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            ' Odd rows hold the second player of a pair, so a click there ticks nothing.
            If (e.RowIndex Mod 2) <> 0 Then
                lst_TeamDoubleLineUp.CancelEdit()
                Exit Sub
            End If
            If Not IsNothing(lst_TeamDoubleLineUp(7, e.RowIndex).EditedFormattedValue) Then

                If lst_TeamDoubleLineUp(7, e.RowIndex).EditedFormattedValue = True Then

                    ' Recomputed on every tick, so the flag carries nothing between clicks.
                    If TotalDouble = MaxDouble Then
                        AllowSelectDouble = False
                    Else
                        AllowSelectDouble = True
                    End If

                    If AllowSelectDouble Then
                        ' With one pair already chosen, neither player of the new pair (this row
                        ' and the row below) may match PlayerID1 or PlayerID2. For example, if the
                        ' first pair holds players 12 and 30 and the new pair is 30 and 41, the
                        ' second test catches 30 and the tick is cancelled.
                        If TotalDouble = 1 Then
                            If lst_TeamDoubleLineUp(2, e.RowIndex).Tag = PlayerID1 Or lst_TeamDoubleLineUp(2, e.RowIndex).Tag = PlayerID2 Then
                                lst_TeamDoubleLineUp.CancelEdit()
                                MsgBox("Invalid selection, Please select other pair!", MsgBoxStyle.Critical, "Double LineUp")
                                Exit Sub
                            ElseIf lst_TeamDoubleLineUp(2, e.RowIndex + 1).Tag = PlayerID1 Or lst_TeamDoubleLineUp(2, e.RowIndex + 1).Tag = PlayerID2 Then
                                lst_TeamDoubleLineUp.CancelEdit()
                                MsgBox("Invalid selection, Please select other pair!", MsgBoxStyle.Critical, "Double LineUp")
                                Exit Sub
                            End If
                        End If

                        TotalDouble = TotalDouble + 1
                        ' The commit must come before the rebuild, because the rebuild reads each
                        ' cell's committed Value rather than the pending edit.
                        lst_TeamDoubleLineUp.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        LoadSelectedDoubleLineUp()
                    Else
                        lst_TeamDoubleLineUp.CancelEdit()
                        MsgBox("You have filled all Double LineUp!", MsgBoxStyle.Critical, "Double LineUp")
                    End If
                Else
                    ' Unticking always goes through. At zero the stored pair IDs are cleared; at
                    ' one, LoadSelectedDoubleLineUp resets them from whichever pair remains.
                    TotalDouble = TotalDouble - 1

                    If TotalDouble = 0 Then
                        PlayerID1 = 0
                        PlayerID2 = 0
                    End If

                    lst_TeamDoubleLineUp.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    LoadSelectedDoubleLineUp()
                End If

            End If
        End If

    End Sub


    Private Sub lst_TeamDoubleLineUp_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_TeamDoubleLineUp.CellMouseMove
        ' Column 6 holds the stats icon that opens the head-to-head view on double-click, so the
        ' hand cursor marks it as clickable.
        If e.ColumnIndex = 6 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub lst_TeamDoubleLineUp_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles lst_TeamDoubleLineUp.CellPainting
        ' Odd rows are partner rows. Painting only their background hides the checkbox in column
        ' 7, and setting Handled stops the grid from drawing it.
        If e.ColumnIndex = 7 AndAlso (e.RowIndex Mod 2) <> 0 Then
            e.PaintBackground(e.ClipBounds, True)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Singles version of the tick handler, with no duplicate-player check. A tick is accepted
    ''' while TotalSingle is below MaxSingle; unticking decrements the count and rebuilds the list.
    ''' </summary>
    Private Sub lst_TeamSingleLineUp_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_TeamSingleLineUp.CellContentClick

        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            If Not IsNothing(lst_TeamSingleLineUp(7, e.RowIndex).EditedFormattedValue) Then
                If lst_TeamSingleLineUp(7, e.RowIndex).EditedFormattedValue = True Then

                    If TotalSingle = MaxSingle Then
                        AllowSelectSingle = False
                    Else
                        AllowSelectSingle = True
                    End If

                    If AllowSelectSingle Then
                        TotalSingle = TotalSingle + 1
                        lst_TeamSingleLineUp.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        LoadSelectedSingleLineUp()
                    Else
                        lst_TeamSingleLineUp.CancelEdit()
                        MsgBox("You have filled all Single LineUp!", MsgBoxStyle.Critical, "Single LineUp")
                    End If
                Else
                    TotalSingle = TotalSingle - 1
                    lst_TeamSingleLineUp.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    LoadSelectedSingleLineUp()
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the selected singles grid by scanning every team row in grid order and copying the
    ''' ticked ones. Labels therefore follow grid order, not click order: ticks on rows 5, 1 and 3
    ''' give S1 from row 1, S2 from row 3 and S3 from row 5. The tags copied here are what confirm
    ''' reads.
    ''' </summary>
    Private Sub LoadSelectedSingleLineUp()
        Dim irow As Integer
        Dim SelectS As Integer
        Dim i As Integer
        Dim dgvc As DataGridViewCell

        lst_SelectedSingleLineUp.Rows.Clear()

        i = 0
        For irow = 0 To lst_TeamSingleLineUp.Rows.Count - 1
            dgvc = lst_TeamSingleLineUp(7, irow)
            ' True converts to -1, and False or an unset value to 0, so only ticked rows pass the
            ' test.
            SelectS = dgvc.Value
            If SelectS <> 0 Then
                lst_SelectedSingleLineUp.Rows.Add()
                lst_SelectedSingleLineUp.Rows(i).Height = 21
                lst_SelectedSingleLineUp.Rows(i).Cells(0).Value = "S" + Trim((i + 1).ToString)
                lst_SelectedSingleLineUp.Rows(i).Cells(1).Value = GetSamllFlagIcon(lst_TeamSingleLineUp(1, irow).Tag)
                ' The LineUpID from the team row's first column goes into this tag, and confirm
                ' reads it as the S value.
                lst_SelectedSingleLineUp.Rows(i).Cells(1).Tag = lst_TeamSingleLineUp(0, irow).Tag
                lst_SelectedSingleLineUp.Rows(i).Cells(2).Value = lst_TeamSingleLineUp(2, irow).Value
                lst_SelectedSingleLineUp.Rows(i).Cells(2).Tag = lst_TeamSingleLineUp(2, irow).Tag
                i = i + 1
            End If
        Next

        If lst_SelectedSingleLineUp.RowCount > 0 Then
            lst_SelectedSingleLineUp.Rows(0).Selected = False
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the selected doubles grid from ticked rows in grid order, writing each pair as two
    ''' rows labelled with the same D number. x counts the pairs found so far, so the first ticked
    ''' pair also sets PlayerID1 and PlayerID2 for the duplicate check. If the pair at rows 4-5 is
    ''' ticked before the pair at rows 0-1, the rebuild still makes rows 0-1 D1 and takes the stored
    ''' IDs from them.
    ''' </summary>
    Private Sub LoadSelectedDoubleLineUp()
        Dim irow As Integer, SelectD As Integer, k As Integer, x As Integer
        Dim MyColor As Color = Nothing
        Dim dgvc As DataGridViewCell

        lst_SelectedDoubleLineUp.Rows.Clear()


        k = 0
        x = 1

        For irow = 0 To lst_TeamDoubleLineUp.Rows.Count - 1

            ' The colour depends on x, so D1 rows are white and D2 rows seashell. It is set before
            ' the tick test but is used only for a ticked row.
            If x Mod 2 = 0 Then
                MyColor = System.Drawing.Color.SeaShell
            Else
                MyColor = System.Drawing.Color.White
            End If

            dgvc = lst_TeamDoubleLineUp(7, irow)
            SelectD = dgvc.Value

            If SelectD <> 0 Then

                'Assign the playerID of the 1st selected double 
                If x = 1 Then
                    PlayerID1 = lst_TeamDoubleLineUp(2, irow).Tag 'Playerid for first player for the first selected double
                    PlayerID2 = lst_TeamDoubleLineUp(2, irow + 1).Tag 'Playerid for second player for the first selected double
                End If

                lst_SelectedDoubleLineUp.Rows.Add()
                lst_SelectedDoubleLineUp.Rows(k).Height = 21
                lst_SelectedDoubleLineUp.Rows(k).Cells(0).Value = "D" + Trim(x.ToString)
                lst_SelectedDoubleLineUp.Rows(k).Cells(1).Value = GetSamllFlagIcon(lst_TeamDoubleLineUp(1, irow).Tag)
                lst_SelectedDoubleLineUp.Rows(k).Cells(1).Tag = lst_TeamDoubleLineUp(0, irow).Tag 'The Double line up child table id
                lst_SelectedDoubleLineUp.Rows(k).Cells(2).Value = lst_TeamDoubleLineUp(2, irow).Value
                lst_SelectedDoubleLineUp.Rows(k).Cells(2).Tag = lst_TeamDoubleLineUp(2, irow).Tag
                lst_SelectedDoubleLineUp.Rows(k).DefaultCellStyle.BackColor = MyColor
                k = k + 1

                ' Reads the partner row at irow + 1; a pair's tick sits on its first row, so the
                ' row below belongs to the same pair.
                lst_SelectedDoubleLineUp.Rows.Add()
                lst_SelectedDoubleLineUp.Rows(k).Height = 21
                lst_SelectedDoubleLineUp.Rows(k).Cells(0).Value = "D" + Trim(x.ToString)
                lst_SelectedDoubleLineUp.Rows(k).Cells(1).Value = GetSamllFlagIcon(lst_TeamDoubleLineUp(1, irow + 1).Tag)
                lst_SelectedDoubleLineUp.Rows(k).Cells(1).Tag = lst_TeamDoubleLineUp(0, irow + 1).Tag 'The Double line up child table id
                lst_SelectedDoubleLineUp.Rows(k).Cells(2).Value = lst_TeamDoubleLineUp(2, irow + 1).Value
                lst_SelectedDoubleLineUp.Rows(k).Cells(2).Tag = lst_TeamDoubleLineUp(2, irow + 1).Tag
                lst_SelectedDoubleLineUp.Rows(k).DefaultCellStyle.BackColor = MyColor
                k = k + 1
                x = x + 1
            End If

        Next

        If lst_SelectedDoubleLineUp.RowCount > 0 Then
            lst_SelectedDoubleLineUp.Rows(0).Selected = False
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the single-click handler, so a rapid second click on the checkbox, which the grid
    ''' reports as a content double-click, still updates TotalSingle and the selected list.
    ''' </summary>
    Private Sub lst_TeamSingleLineUp_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_TeamSingleLineUp.CellContentDoubleClick
        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            If Not IsNothing(lst_TeamSingleLineUp(7, e.RowIndex).EditedFormattedValue) Then
                If lst_TeamSingleLineUp(7, e.RowIndex).EditedFormattedValue = True Then

                    If TotalSingle = MaxSingle Then
                        AllowSelectSingle = False
                    Else
                        AllowSelectSingle = True
                    End If


                    If AllowSelectSingle Then
                        TotalSingle = TotalSingle + 1
                        lst_TeamSingleLineUp.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        LoadSelectedSingleLineUp()
                    Else
                        lst_TeamSingleLineUp.CancelEdit()
                        MsgBox("You have filled all Single LineUp!", MsgBoxStyle.Critical, "Single LineUp")
                    End If
                Else
                    TotalSingle = TotalSingle - 1
                    lst_TeamSingleLineUp.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    LoadSelectedSingleLineUp()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A double-click on the stats icon passes the row's LineUpID and ExistID tags, the opponent
    ''' name and an event code to LiveTeamLineUpH2H. Tournament level 91 selects MS and any other
    ''' level WS. A double-click on the header row instead clears the current row's selection.
    ''' </summary>
    Private Sub lst_TeamSingleLineUp_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_TeamSingleLineUp.CellDoubleClick

        If e.RowIndex > -1 Then
            If e.ColumnIndex = 6 Then
                If CurrentTournament.Level = 91 Then
                    LiveTeamLineUpH2H(lst_TeamSingleLineUp.Rows(e.RowIndex).Cells(0).Tag, lst_TeamSingleLineUp.Rows(e.RowIndex).Cells(3).Tag, VSCountry, "MS")
                Else
                    LiveTeamLineUpH2H(lst_TeamSingleLineUp.Rows(e.RowIndex).Cells(0).Tag, lst_TeamSingleLineUp.Rows(e.RowIndex).Cells(3).Tag, VSCountry, "WS")
                End If

            End If
        Else
            If lst_TeamSingleLineUp.CurrentRow IsNot Nothing AndAlso lst_TeamSingleLineUp.CurrentRow.Index > -1 Then
                lst_TeamSingleLineUp.Rows(lst_TeamSingleLineUp.CurrentRow.Index).Selected = False
            End If
        End If

    End Sub

    Private Sub lst_TeamSingleLineUp_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_TeamSingleLineUp.CellMouseMove
        ' Same hand-cursor hint over the stats icon column as in the doubles grid.
        If e.ColumnIndex = 6 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub
   
    ''' <summary>
    ''' Same logic as the doubles single-click handler. It is repeated so that a quick second click
    ''' on a checkbox, reported as a content double-click, is still counted and checked for
    ''' duplicate players.
    ''' </summary>
    Private Sub lst_TeamDoubleLineUp_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_TeamDoubleLineUp.CellContentDoubleClick
        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            If (e.RowIndex Mod 2) <> 0 Then
                lst_TeamDoubleLineUp.CancelEdit()
                Exit Sub
            End If
            If Not IsNothing(lst_TeamDoubleLineUp(7, e.RowIndex).EditedFormattedValue) Then

                If lst_TeamDoubleLineUp(7, e.RowIndex).EditedFormattedValue = True Then

                    If TotalDouble = MaxDouble Then
                        AllowSelectDouble = False
                    Else
                        AllowSelectDouble = True
                    End If

                    If AllowSelectDouble Then
                        If TotalDouble = 1 Then
                            If lst_TeamDoubleLineUp(2, e.RowIndex).Tag = PlayerID1 Or lst_TeamDoubleLineUp(2, e.RowIndex).Tag = PlayerID2 Then
                                lst_TeamDoubleLineUp.CancelEdit()
                                MsgBox("Invalid selection, Please select other pair!", MsgBoxStyle.Critical, "Double LineUp")
                                Exit Sub
                            ElseIf lst_TeamDoubleLineUp(2, e.RowIndex + 1).Tag = PlayerID1 Or lst_TeamDoubleLineUp(2, e.RowIndex + 1).Tag = PlayerID2 Then
                                lst_TeamDoubleLineUp.CancelEdit()
                                MsgBox("Invalid selection, Please select other pair!", MsgBoxStyle.Critical, "Double LineUp")
                                Exit Sub
                            End If
                        End If

                        TotalDouble = TotalDouble + 1
                        lst_TeamDoubleLineUp.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        LoadSelectedDoubleLineUp()
                    Else
                        lst_TeamDoubleLineUp.CancelEdit()
                        MsgBox("You have filled all Double LineUp!", MsgBoxStyle.Critical, "Double LineUp")
                    End If
                Else
                    TotalDouble = TotalDouble - 1

                    If TotalDouble = 0 Then
                        PlayerID1 = 0
                        PlayerID2 = 0
                    End If

                    lst_TeamDoubleLineUp.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    LoadSelectedDoubleLineUp()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Doubles version of the stats double-click: level 91 gives MD and other levels WD. Partner
    ''' rows carry the same tags, so double-clicking column 6 on either row of a pair sends the same
    ''' IDs.
    ''' </summary>
    Private Sub lst_TeamDoubleLineUp_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_TeamDoubleLineUp.CellDoubleClick

        If e.RowIndex > -1 Then
            If e.ColumnIndex = 6 Then
                If CurrentTournament.Level = 91 Then
                    LiveTeamLineUpH2H(lst_TeamDoubleLineUp.Rows(e.RowIndex).Cells(0).Tag, lst_TeamDoubleLineUp.Rows(e.RowIndex).Cells(3).Tag, VSCountry, "MD")
                Else
                    LiveTeamLineUpH2H(lst_TeamDoubleLineUp.Rows(e.RowIndex).Cells(0).Tag, lst_TeamDoubleLineUp.Rows(e.RowIndex).Cells(3).Tag, VSCountry, "WD")
                End If
            End If
        Else
            If lst_TeamDoubleLineUp.CurrentRow IsNot Nothing AndAlso lst_TeamDoubleLineUp.CurrentRow.Index > -1 Then
                lst_TeamDoubleLineUp.Rows(lst_TeamDoubleLineUp.CurrentRow.Index).Selected = False
            End If
        End If


    End Sub
End Class
