' Lists the players of one gender in a grid, filters them by name or country, and shows the
' selected player's photo, flag, birthday, status and events in a details panel. Passdata must run
' first, because it sets the gender code that every query here filters on and fills the country
' box that the Find search reads. Grid rows keep the player ID in the Tag of their first cell.
' Clicking or pressing arrow keys feeds that ID into ShowPlayerDetails, which records it as the
' current player for the Edit and Delete buttons. Delete refuses any player who appears in a match
' and otherwise removes the player's event entries before the player row.
Imports MyGeneration.dOOdads

Public Class frmListPlayers
    ''' <summary>
    ''' Gender code "M" or "F" used as the filter in the list, find and event queries; stays empty
    ''' until Passdata runs.
    ''' </summary>
    Dim lGender As String
    ''' <summary>
    ''' ID of the player last passed to ShowPlayerDetails, read by the Edit and Delete handlers; it
    ''' is set even when no row was found for that ID.
    ''' </summary>
    Dim lPlayerID As Integer
    ''' <summary>
    ''' Flag image this form loaded from disk and still owns, kept so it can be disposed when a new
    ''' flag replaces it.
    ''' </summary>
    Dim lFlagImage As System.Drawing.Image

    ''' <summary>
    ''' Sets up the form for one gender, loads the full list for it and fills the country filter
    ''' from the Countries table in name order.
    ''' </summary>
    Public Sub Passdata(ByVal Gender As String)
        Dim ctrl As New Countries
        ' Details stay hidden until a player is chosen, because no player is current yet.
        TablePanelDetails.Visible = False
        ' Only the exact text "Men" gives "M"; any other value, including "Women" or an empty
        ' string, gives "F".
        lGender = IIf(Gender = "Men", "M", "F")
        LoadPlayerLists()
        ' The blank first entry has ID 0 and index 0, which but_Find_Click treats as "any
        ' country", so choosing it clears the country filter.
        cbo_Country.Items.Add(New ComboBoxItems("", 0))
        With ctrl
            .ConnectionString = modGlobalConstants.dbConn
            .Query.AddOrderBy(Countries.ColumnNames.CountryName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            ' Each country row becomes a ComboBoxItems pairing the display name with its
            ' CountryID; but_Find_Click reads the ID back from the chosen item.
            If .RowCount > 0 Then
                Do While Not .EOF
                    cbo_Country.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                    .MoveNext()
                Loop
            End If
        End With

    End Sub

    Private Sub but_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Add.Click
        ' modPopup.AddPlayer returns the new player's ID; a value of 0 or less is treated as no
        ' player added, and the list is left as it was.
        Dim PlayerID As Integer = modPopup.AddPlayer(lGender)
        If PlayerID > 0 Then
            ' The grid is rebuilt so the new player appears in its sorted place, and the loop
            ' below then finds the row by the ID stored in its Tag.
            LoadPlayerLists()
            Dim lRow As Integer
            ' The loop scans the whole grid from the bottom up, and any row whose Tag equals the
            ' new ID is selected and scrolled into view.
            For lRow = lst_Players.Rows.Count - 1 To 0 Step -1
                If lst_Players.Rows(lRow).Cells.Item(0).Tag = PlayerID Then
                    lst_Players.Rows(lRow).Selected = True
                    lst_Players.FirstDisplayedScrollingRowIndex = lRow
                End If
            Next
            lPlayerID = PlayerID
            ShowPlayerDetails(PlayerID)
        End If
    End Sub

    ''' <summary>
    ''' Loads one row from V_Players by ID and fills the details panel; the panel is made visible
    ''' only if the row exists, while the events labels are refreshed either way.
    ''' </summary>
    Private Sub ShowPlayerDetails(ByVal PlayerID As Integer)
        Dim ctrl As New V_Players
        With ctrl
            .ConnectionString = modGlobalConstants.dbConn
            .Where.PlayerID.Value = PlayerID
            .Where.PlayerID.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            lPlayerID = PlayerID
            If .RowCount > 0 Then
                Pic_Player.Image = modLib.GetPlayerPhoto(ctrl.PlayerName)
                ' The large flag is read from FLAGBPATH plus the trimmed country name plus ".gif".
                ' When no such file exists, Pic_Country keeps whatever image it already shows.
                If System.IO.File.Exists(modGlobalConstants.FLAGBPATH & Trim(ctrl.CountryName) & ".gif") Then
                    ' The previous image is held here and disposed only after the picture box has
                    ' been switched to the new one, so the box never draws a disposed image and
                    ' the old file handle is released.
                    Dim lOldFlag As System.Drawing.Image = lFlagImage
                    lFlagImage = System.Drawing.Image.FromFile(modGlobalConstants.FLAGBPATH & Trim(ctrl.CountryName) & ".gif")
                    Pic_Country.Image = lFlagImage
                    If lOldFlag IsNot Nothing Then
                        lOldFlag.Dispose()
                    End If
                End If
                lbl_PlayerName.Text = ctrl.PlayerName
                lbl_Country.Text = ctrl.CountryName
                ' Concatenating with an empty string turns the value into text, so a birthday that
                ' reads as blank leaves the label empty instead of reaching modLib.DisplayDate.
                If Trim("" & ctrl.Birthday) <> "" Then
                    lbl_Birthday.Text = modLib.DisplayDate(ctrl.Birthday)
                Else
                    lbl_Birthday.Text = ""
                End If
                ' Retire and Injure are treated as flags: any non-zero value shows the matching
                ' label, and zero hides it.
                If ctrl.Retire <> 0 Then
                    lbl_Retired.Text = "Retired"
                    lbl_Retired.Visible = True
                Else
                    lbl_Retired.Text = ""
                    lbl_Retired.Visible = False
                End If
                If ctrl.Injure <> 0 Then
                    lbl_Injured.Text = "Injured"
                    lbl_Injured.Visible = True
                Else
                    lbl_Injured.Text = ""
                    lbl_Injured.Visible = False
                End If
                TablePanelDetails.Visible = True
            End If
        End With
        ShowEventsEntered(PlayerID)

    End Sub

    Private Sub but_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Edit.Click
        ' modPopup.EditPlayer works on lPlayerID, and the details are reloaded afterwards so
        ' changes made in the popup appear at once.
        modPopup.EditPlayer(lPlayerID)
        ShowPlayerDetails(lPlayerID)
    End Sub

    ''' <summary>
    ''' Searches players of the current gender by partial name and optional country, and shows the
    ''' results sorted by name.
    ''' </summary>
    Private Sub but_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Find.Click
        Dim ctrl As New V_Players
        Dim cbo As New ComboBoxItems
        TablePanelDetails.Visible = False
        ' The check fails only when the name is blank and no country entry was ever picked.
        ' Picking the blank country entry (index 0) with no name passes it and lists every player
        ' of the gender.
        If Trim(txt_PlayerName.Text) = "" And cbo_Country.SelectedIndex = -1 Then
            MsgBox("Please enter Player Name or Country", MsgBoxStyle.Information, "Player Lists")
            txt_PlayerName.Focus()
            Exit Sub
        End If
        lst_Players.Rows.Clear()
        Dim i As Integer
        With ctrl
            .ConnectionString = modGlobalConstants.dbConn
            .Where.Gender.Value = lGender
            .Where.Gender.Operator = WhereParameter.Operand.Equal

            If Trim(txt_PlayerName.Text) <> "" Then
                ' The name condition is joined to the gender condition with AND. Wrapping the text
                ' in % makes it a substring match, so "an" finds both "Anna" and "Jordan".
                .Where.PlayerName.Conjuction = WhereParameter.Conj.And_
                .Where.PlayerName.Value = "%" & Trim(txt_PlayerName.Text) & "%"
                .Where.PlayerName.Operator = WhereParameter.Operand.Like
            End If

            ' Index 0 is the blank entry added by Passdata, so only a real country (index 1 or
            ' higher) adds the CountryID condition.
            If cbo_Country.SelectedIndex <> -1 And cbo_Country.SelectedIndex <> 0 Then
                cbo = CType(cbo_Country.Items.Item(cbo_Country.SelectedIndex), ComboBoxItems)
                .Where.CountryID.Conjuction = WhereParameter.Conj.And_
                .Where.CountryID.Value = cbo.ID
                .Where.CountryID.Operator = WhereParameter.Operand.Equal
            End If
            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                ' The cursor is rewound so the walk starts at the first loaded row.
                .Rewind()
                i = 0
                Dim lStatus As String
                Do While Not .EOF
                    lStatus = ""
                    ' Status is built as "I " and/or "R" and trimmed when stored. Injured and
                    ' retired gives "I R", injured only gives "I", retired only gives "R", and
                    ' neither gives an empty cell.
                    If .Injure <> 0 Then
                        lStatus = lStatus & "I "
                    End If
                    If .Retire <> 0 Then
                        lStatus = lStatus & "R"
                    End If
                    ' Rows are added one at a time to a grid that was cleared above, so i always
                    ' equals the index of the row just added; adding a row also raises
                    ' lst_Players_RowsAdded, which numbers the header.
                    lst_Players.Rows.Add()
                    lst_Players.Rows(i).Height = 21
                    lst_Players.Rows(i).Cells(0).Value = .PlayerName
                    ' The player ID kept in the name cell's Tag is what the click, key and add
                    ' handlers read to identify the player.
                    lst_Players.Rows(i).Cells(0).Tag = .PlayerID
                    lst_Players.Rows(i).Cells(1).Value = .CountryName
                    ' Column 2 shows the small flag that modLib.GetSamllFlagIcon returns for the
                    ' country name.
                    lst_Players.Rows(i).Cells(2).Value = modLib.GetSamllFlagIcon(.CountryName)
                    lst_Players.Rows(i).Cells(3).Value = Trim(lStatus)
                    .MoveNext()
                    i = i + 1
                Loop
                ' The grid selects its first row when rows arrive. It is cleared because the
                ' details panel is hidden and no player has been chosen.
                lst_Players.Rows(0).Selected = False
            End If
        End With
    End Sub

    Private Sub but_ListAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_ListAll.Click
        TablePanelDetails.Visible = False
        LoadPlayerLists()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid with every player of the current gender, ordered by country and then by
    ''' name; each row has the same layout as the rows made by but_Find_Click.
    ''' </summary>
    Private Sub LoadPlayerLists()
        Dim ctrl As New V_Players
        lst_Players.Rows.Clear()
        With ctrl
            .ConnectionString = modGlobalConstants.dbConn
            .Where.Gender.Value = lGender
            .Where.Gender.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Players.ColumnNames.CountryName, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                Dim lStatus As String
                .Rewind()
                Dim i As Integer = 0
                Do While Not .EOF
                    lStatus = ""
                    If .Injure <> 0 Then
                        lStatus = lStatus & "I "
                    End If
                    If .Retire <> 0 Then
                        lStatus = lStatus & "R"
                    End If

                    lst_Players.Rows.Add()
                    lst_Players.Rows(i).Height = 21
                    lst_Players.Rows(i).Cells(0).Value = .PlayerName
                    lst_Players.Rows(i).Cells(0).Tag = .PlayerID
                    lst_Players.Rows(i).Cells(1).Value = .CountryName
                    lst_Players.Rows(i).Cells(2).Value = modLib.GetSamllFlagIcon(.CountryName)
                    lst_Players.Rows(i).Cells(3).Value = Trim(lStatus)
                    .MoveNext()
                    i += 1
                Loop
                lst_Players.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills up to three event labels from the entry tables, in the order single, double, mixed,
    ''' each time taking the first empty label. For example, a man found only in MD and XD gets "Men
    ''' Double" in the first label and "Mix Double" in the second.
    ''' </summary>
    Private Sub ShowEventsEntered(ByVal PlayerID As Integer)
        Dim ctrlMS As New MS
        Dim ctrlMD As New MD
        Dim ctrlWS As New WS
        Dim ctrlWD As New WD
        Dim ctrlXD As New XD

        lbl_Event1.Text = ""
        lbl_Event2.Text = ""
        lbl_Event3.Text = ""

        ' Only the single and double tables that match lGender are queried, while the XD query
        ' below runs for either gender.
        If lGender = "M" Then
            'Single
            With ctrlMS
                .ConnectionString = modGlobalConstants.dbConn
                .Where.PlayerID.Value = PlayerID
                .Where.PlayerID.Operator = WhereParameter.Operand.Equal
                .Query.Load()
                If .RowCount > 0 Then
                    lbl_Event1.Text = "Men Single"
                End If
            End With
            With ctrlMD
                .ConnectionString = modGlobalConstants.dbConn
                ' A doubles entry has two player columns, so the ID is matched against either one
                ' with OR.
                .Where.PlayerID1.Value = PlayerID
                .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID2.Value = PlayerID
                .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
                'Double
                .Query.Load()
                If .RowCount > 0 Then
                    ' The double label moves to the second label only when the single query has
                    ' already filled the first.
                    If lbl_Event1.Text = "" Then
                        lbl_Event1.Text = "Men Double"
                    Else
                        lbl_Event2.Text = "Men Double"
                    End If
                End If
            End With
        End If
        'women
        If lGender = "F" Then
            'Single
            With ctrlWS
                .ConnectionString = modGlobalConstants.dbConn
                .Where.PlayerID.Value = PlayerID
                .Where.PlayerID.Operator = WhereParameter.Operand.Equal
                .Query.Load()
                If .RowCount > 0 Then
                    lbl_Event1.Text = "Women Single"
                End If
            End With
            With ctrlWD
                .ConnectionString = modGlobalConstants.dbConn
                .Where.PlayerID1.Value = PlayerID
                .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID2.Value = PlayerID
                .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
                'Double
                .Query.Load()
                If .RowCount > 0 Then
                    If lbl_Event1.Text = "" Then
                        lbl_Event1.Text = "Women Double"
                    Else
                        lbl_Event2.Text = "Women Double"
                    End If
                End If
            End With
        End If
        'Mixed
        With ctrlXD
            .ConnectionString = modGlobalConstants.dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or_
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            If .RowCount > 0 Then
                ' Mixed takes the first free label of the three, so the third label is used only
                ' when both single and double were found.
                If lbl_Event1.Text = "" Then
                    lbl_Event1.Text = "Mix Double"
                ElseIf lbl_Event2.Text = "" Then
                    lbl_Event2.Text = "Mix Double"
                Else
                    lbl_Event3.Text = "Mix Double"

                End If
            End If
        End With
        ' The "Events Entered" caption appears only when at least one event was found, and the
        ' first label is always the one filled first.
        If lbl_Event1.Text = "" Then
            lbl_EventsEntered.Text = ""
        Else
            lbl_EventsEntered.Text = "Events Entered"
        End If
    End Sub

    ''' <summary>
    ''' Deletes the current player after confirmation, but only when no match view lists the player;
    ''' otherwise it shows a message and leaves everything in place.
    ''' </summary>
    Private Sub but_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Delete.Click
        Dim CanDelete As Boolean
        If MsgBox("Are you sure you want to delete player " & Trim(lbl_PlayerName.Text) & " ?", MsgBoxStyle.YesNo, "Delete Player") <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        ' CanDelete starts true and becomes false at the first match found; the GoTo then skips
        ' the rest of the checks, since one match is enough to refuse.
        CanDelete = True
        Dim cntl_MatchesMS As V_MatchesMS
        Dim cntl_MatchesMD As V_MatchesMD
        Dim cntl_MatchesWS As V_MatchesWS
        Dim cntl_MatchesWD As V_MatchesWD
        Dim cntl_MatchesXD As V_MatchesXD
        If lGender = "M" Then
            cntl_MatchesMS = New V_MatchesMS
            With cntl_MatchesMS
                .ConnectionString = modGlobalConstants.dbConn
                ' Singles matches have two player columns, so the ID is checked against either
                ' side with OR.
                .Where.PlayerID1.Value = lPlayerID
                .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID2.Value = lPlayerID
                .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
                .Query.Load()
                If .RowCount > 0 Then
                    CanDelete = False
                    GoTo CheckDelete
                End If
            End With
            cntl_MatchesMD = New V_MatchesMD
            With cntl_MatchesMD
                .ConnectionString = modGlobalConstants.dbConn
                ' Doubles matches have four player positions (1a, 1b, 2a, 2b), and all four are
                ' ORed so a player on either team in either slot blocks deletion.
                .Where.PlayerID1a.Value = lPlayerID
                .Where.PlayerID1a.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID1b.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID1b.Value = lPlayerID
                .Where.PlayerID1b.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID2a.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID2a.Value = lPlayerID
                .Where.PlayerID2a.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID2b.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID2b.Value = lPlayerID
                .Where.PlayerID2b.Operator = WhereParameter.Operand.Equal
                .Query.Load()
                If .RowCount > 0 Then
                    CanDelete = False
                    GoTo CheckDelete
                End If

            End With
        End If
        If lGender = "F" Then
            cntl_MatchesWS = New V_MatchesWS
            With cntl_MatchesWS
                .ConnectionString = modGlobalConstants.dbConn
                .Where.PlayerID1.Value = lPlayerID
                .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID2.Value = lPlayerID
                .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
                .Query.Load()
                If .RowCount > 0 Then
                    CanDelete = False
                    GoTo CheckDelete
                End If
            End With
            cntl_MatchesWD = New V_MatchesWD
            With cntl_MatchesWD
                .ConnectionString = modGlobalConstants.dbConn
                .Where.PlayerID1a.Value = lPlayerID
                .Where.PlayerID1a.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID1b.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID1b.Value = lPlayerID
                .Where.PlayerID1b.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID2a.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID2a.Value = lPlayerID
                .Where.PlayerID2a.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID2b.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID2b.Value = lPlayerID
                .Where.PlayerID2b.Operator = WhereParameter.Operand.Equal
                .Query.Load()
                If .RowCount > 0 Then
                    CanDelete = False
                    GoTo CheckDelete
                End If
            End With
        End If
        ' Mixed matches are checked for either gender, after the gender-specific match views.
        cntl_MatchesXD = New V_MatchesXD
        With cntl_MatchesXD
            .ConnectionString = modGlobalConstants.dbConn
            .Where.PlayerID1a.Value = lPlayerID
            .Where.PlayerID1a.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID1b.Conjuction = WhereParameter.Conj.Or_
            .Where.PlayerID1b.Value = lPlayerID
            .Where.PlayerID1b.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2a.Conjuction = WhereParameter.Conj.Or_
            .Where.PlayerID2a.Value = lPlayerID
            .Where.PlayerID2a.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2b.Conjuction = WhereParameter.Conj.Or_
            .Where.PlayerID2b.Value = lPlayerID
            .Where.PlayerID2b.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            If .RowCount > 0 Then
                CanDelete = False
            End If
        End With
' Every path reaches this point, either by falling through with CanDelete still true or by the
' GoTo with it false.
CheckDelete:
        If CanDelete Then
            Dim cntl_Players As New Players
            ' Entry rows that hold the player ID are marked and saved before the player row itself
            ' is removed below.
            If lGender = "M" Then
                'Delete from Events
                Dim cntl_MS As MS
                cntl_MS = New MS
                With cntl_MS
                    .ConnectionString = modGlobalConstants.dbConn
                    .Where.PlayerID.Value = lPlayerID
                    .Where.PlayerID.Operator = WhereParameter.Operand.Equal
                    .Query.Load()
                    If .RowCount > 0 Then
                        ' MarkAsDeleted and Save run only when the query found rows, so a player
                        ' with no entry here skips the save.
                        .MarkAsDeleted()
                        .Save()
                    End If
                End With
                Dim cntl_MD As MD
                cntl_MD = New MD
                With cntl_MD
                    .ConnectionString = modGlobalConstants.dbConn
                    .Where.PlayerID1.Value = lPlayerID
                    .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
                    .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or_
                    .Where.PlayerID2.Value = lPlayerID
                    .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
                    .Query.Load()
                    If .RowCount > 0 Then
                        .MarkAsDeleted()
                        .Save()
                    End If
                End With
            End If
            If lGender = "F" Then
                'Delete from Events
                Dim cntl_WS As WS
                cntl_WS = New WS
                With cntl_WS
                    .ConnectionString = modGlobalConstants.dbConn
                    .Where.PlayerID.Value = lPlayerID
                    .Where.PlayerID.Operator = WhereParameter.Operand.Equal
                    .Query.Load()
                    If .RowCount > 0 Then
                        .MarkAsDeleted()
                        .Save()
                    End If
                End With
                Dim cntl_WD As WD
                cntl_WD = New WD
                With cntl_WD
                    .ConnectionString = modGlobalConstants.dbConn
                    .Where.PlayerID1.Value = lPlayerID
                    .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
                    .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or_
                    .Where.PlayerID2.Value = lPlayerID
                    .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
                    .Query.Load()
                    If .RowCount > 0 Then
                        .MarkAsDeleted()
                        .Save()
                    End If
                End With
            End If
            Dim cntl_XD As XD
            cntl_XD = New XD
            With cntl_XD
                .ConnectionString = modGlobalConstants.dbConn
                .Where.PlayerID1.Value = lPlayerID
                .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
                .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or_
                .Where.PlayerID2.Value = lPlayerID
                .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
                .Query.Load()
                If .RowCount > 0 Then
                    .MarkAsDeleted()
                    .Save()
                End If
            End With
            With cntl_Players
                .ConnectionString = modGlobalConstants.dbConn
                ' The player row is loaded by its primary key; if it is already gone, RowCount is
                ' 0 and no delete is attempted.
                .LoadByPrimaryKey(lPlayerID)
                If .RowCount > 0 Then
                    .MarkAsDeleted()
                    .Save()
                End If
            End With
            ' After a delete the grid shows the full list again, and the details panel is blanked
            ' and hidden because the shown player no longer exists.
            LoadPlayerLists()
            ClearPlayerDetails()

        Else
            MsgBox("Player already participant in tournament," & vbLf & vbCr & "record need to keep for refereance. Delete disallow.", MsgBoxStyle.Information, "Delete Player")
        End If
    End Sub

    '--- Player List ---
    Private Sub lst_Players_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Players.CellClick
        ' A row index of -1 means the column header was clicked. In that case the current row is
        ' unselected instead of loading details.
        If e.RowIndex > -1 Then
            ' The player ID comes from the Tag that LoadPlayerLists or but_Find_Click stored in
            ' the row's name cell.
            ShowPlayerDetails(lst_Players.Rows(e.RowIndex).Cells(0).Tag)
        Else
            If lst_Players.CurrentRow IsNot Nothing AndAlso lst_Players.CurrentRow.Index > -1 Then
                lst_Players.Rows(lst_Players.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub

    Private Sub lst_Players_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_Players.CellMouseMove
        ' A hand cursor over column 0 marks the name column as the place to click.
        If e.ColumnIndex = 0 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Shows the player the arrow key moves to, using the row next to CurrentRow (index + 1 for
    ''' Down, index − 1 for Up) as the destination of the move.
    ''' </summary>
    Private Sub lst_Players_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lst_Players.KeyDown
        If e.KeyCode = Keys.Down Then
            ' On the last row, Down has no next row, so the current row is unselected instead. For
            ' example, with 5 rows and the current index at 4, 4 + 1 is not less than 5, so this
            ' branch is skipped.
            If lst_Players.CurrentRow.Index > -1 AndAlso (lst_Players.CurrentRow.Index + 1) < lst_Players.RowCount Then
                ShowPlayerDetails(lst_Players.Rows(lst_Players.CurrentRow.Index + 1).Cells(0).Tag)
            Else
                lst_Players.Rows(lst_Players.CurrentRow.Index).Selected = False
            End If
        ElseIf e.KeyCode = Keys.Up Then
            ' Up at index 0 has no row above it, so the row is unselected, matching the Down case
            ' at the bottom.
            If lst_Players.CurrentRow.Index > 0 Then
                ShowPlayerDetails(lst_Players.Rows(lst_Players.CurrentRow.Index - 1).Cells(0).Tag)
            Else
                lst_Players.Rows(lst_Players.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub

    Private Sub lst_Players_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_Players.RowsAdded
        ' The row headers show 1-based numbers, so row index 0 is labelled "1". They are set as
        ' each row is added because the list code adds rows one at a time.
        lst_Players.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub

    ''' <summary>
    ''' Resets the details panel to its empty state, using the images modLib returns for the name
    ''' "Blank", and hides the panel. lPlayerID is left unchanged.
    ''' </summary>
    Private Sub ClearPlayerDetails()
        Pic_Player.Image = modLib.GetPlayerPhoto("Blank")
        Pic_Country.Image = modLib.GetBigFlagIcon("Blank")
        lbl_PlayerName.Text = ""
        lbl_Country.Text = ""
        lbl_Birthday.Text = ""
        lbl_Retired.Text = ""
        lbl_Retired.Visible = False
        lbl_Injured.Text = ""
        lbl_Injured.Visible = False
        TablePanelDetails.Visible = False
    End Sub
End Class
