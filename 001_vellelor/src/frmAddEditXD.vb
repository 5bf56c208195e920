' Adds or edits one mixed-double pair record (XD) through two panels: player selection and skill
' setting. PassData must be called first. It sets the mode and either loads an existing pair from
' V_XD straight onto the skills panel or fills both country combos for a new pair. Choosing a
' country reloads that side's player list: female players on side 1, male on side 2. Choosing a
' player shows their photo and the events they have already entered. Next rejects a duplicate pair
' before moving on to the skills panel, and Save checks the User-control limit and the skill total
' before writing the XD row.
Imports MyGeneration.dOOdads

Public Class frmAddEditXD

    ''' <summary>
    ''' Set by PassData and read by Save: "Add" inserts a new row, any other value loads the row by
    ''' lXDID, and "Edit" also keeps the current record out of the User-control count.
    ''' </summary>
    Private lmode As String
    ''' <summary>
    ''' Key of the pair being edited, passed in by PassData; after Save it holds the XDID of the
    ''' saved record.
    ''' </summary>
    Public lXDID As Integer

    ''' <summary>
    ''' Must run before the form is used, because lmode and lXDID drive Save. In Edit mode the
    ''' selection step is skipped entirely. In any other mode the form starts on the selection panel
    ''' with empty player lists, which fill only when a country is picked.
    ''' </summary>
    Sub PassData(ByVal Mode As String, Optional ByVal TourNo As Integer = 0, Optional ByVal XDID As Integer = 0)
        Dim Countries As New Countries
        lmode = Mode

        lXDID = XDID

        ' Edit goes straight to the skills panel with Back hidden, so the pair's players cannot be
        ' changed while editing.
        If lmode = "Edit" Then
            pnl_SetSkills.BringToFront()
            but_Back.Visible = False

            With New V_XD
                .ConnectionString = dbConn
                .Where.XDID.Value = XDID
                .Where.XDID.Operator = WhereParameter.Operand.Equal
                .Query.Load()
                ' If no row matches XDID, the controls keep their designer defaults and Save would
                ' still try to load lXDID by key.
                If .RowCount > 0 Then
                    lbl_PlayerName1.Text = .PlayerName1
                    lbl_Country1.Text = .CountryName1
                    lbl_PlayerName2.Text = .PlayerName2
                    lbl_Country2.Text = .CountryName2
                    bar_Speed.Value = .Speed
                    bar_Stamina.Value = .Stamina
                    bar_Type.Value = .Defensive
                    bar_Consistency.Value = .Consistence
                    bar_NetShot.Value = .Netshot
                    bar_Serve.Value = .Serve
                    bar_Warmup.Value = .Warmup
                    ' Any nonzero stored value counts as checked, which matches Save writing the
                    ' checkbox state back into the same field.
                    chk_end.Checked = (.EndParthner <> 0)
                    ' Save stores the caption of the chosen radio button, so this round trip, and
                    ' the User-control count in Save, depend on the User button's text being
                    ' exactly "User".
                    If .Control = "User" Then
                        rbx_User.Checked = True
                    Else
                        rbx_System.Checked = True
                    End If

                    ' Pic_Player3 and Pic_Player4 sit on the skills panel; they are set here
                    ' because edit mode never passes through the list selection handlers that
                    ' normally fill them.
                    Pic_Player3.Image = GetPlayerPhoto(.PlayerName1)
                    Pic_Player4.Image = GetPlayerPhoto(.PlayerName2)


                    ' Country names are trimmed so padding stored with the name does not reach the
                    ' flag lookup.
                    Pic_Country1.Image = GetBigFlagIcon(Trim(.CountryName1))
                    Pic_Country2.Image = GetBigFlagIcon(Trim(.CountryName2))

                End If
            End With
        Else
            pnl_SelectPlayer.BringToFront()
            ' Next stays disabled until both player lists have a real player selected; see the
            ' list selection handlers.
            but_next.Enabled = False
            but_Back.Visible = True

            ' Both combos receive identical items in the same order, sorted by country name, so a
            ' given index means the same country in either combo.
            With Countries
                .ConnectionString = dbConn
                .Query.AddOrderBy(Countries.ColumnNames.CountryName, WhereParameter.Dir.ASC)
                .Query.Load()

                If .RowCount > 0 Then
                    Do While Not .EOF
                        ' Each item pairs a display name with a database ID; the handlers below
                        ' read .ID and .Name back from the selected item.
                        cbo_Country1.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                        cbo_Country2.Items.Add(New ComboBoxItems(.CountryName, .CountryID))

                        .MoveNext()
                    Loop
                End If
            End With

        End If

    End Sub


    Private Sub but_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_next.Click

        ' Relies on both lists having a selection, which holds because Next is enabled only after
        ' each list has a real player chosen.
        If lst_Player1.Items(lst_Player1.SelectedIndex).ID = lst_Player2.Items(lst_Player2.SelectedIndex).ID Then
            MsgBox("Players cannot be the same person.", MsgBoxStyle.Information, "Add / Edit WoWomen Double")
            Exit Sub
        End If

        ' A pair may already be stored with the players in either slot, so two lookups are made.
        ' For example, a stored row (PlayerID1 12, PlayerID2 34) is missed by this query when 34
        ' is on side 1 and 12 on side 2, but caught by the swapped one below.
        With New XD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = lst_Player1.Items(lst_Player1.SelectedIndex).ID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.And
            .Where.PlayerID2.Value = lst_Player2.Items(lst_Player2.SelectedIndex).ID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            If .RowCount > 0 Then
                MsgBox("Pair " & Trim(lbl_PlayerName1.Text) & " and " & Trim(lbl_PlayerName2.Text) & vbLf & _
                        vbCr & " already entered Women Double events.", MsgBoxStyle.Information, "Add / Edit Mix Double")
                Exit Sub
            End If
        End With

        With New XD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = lst_Player2.Items(lst_Player2.SelectedIndex).ID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.And
            .Where.PlayerID2.Value = lst_Player1.Items(lst_Player1.SelectedIndex).ID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            If .RowCount > 0 Then
                MsgBox("Pair " & Trim(lbl_PlayerName1.Text) & " and " & Trim(lbl_PlayerName2.Text) & vbLf & _
                        vbCr & " already entered Women Double events.", MsgBoxStyle.Information, "Add / Edit Mix Double")
                Exit Sub
            End If
        End With

        ' Only after both order checks pass does the form move on to the skills panel; nothing is
        ' saved yet.
        pnl_SetSkills.BringToFront()


    End Sub

    ''' <summary>
    ''' Returns to selection with the earlier choices still in place, since the panels are only
    ''' reordered, not reset.
    ''' </summary>
    Private Sub but_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Back.Click
        pnl_SelectPlayer.BringToFront()
    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub

    Private Sub cbo_Country1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Country1.SelectedIndexChanged
        LoadPlayerLists1()
    End Sub

    ''' <summary>
    ''' Resets everything that depends on side 1's country before querying, so stale names, photos
    ''' or an enabled Next never survive a country change.
    ''' </summary>
    Private Sub LoadPlayerLists1()

        With New V_Players

            lst_Player1.Items.Clear()
            Pic_Player1.Image = Nothing
            Pic_Player3.Image = Nothing
            ' Image.FromFile keeps the flag file open until the image is disposed, so the old flag
            ' is released before the reference is dropped.
            If Pic_Country1.Image IsNot Nothing Then Pic_Country1.Image.Dispose()
            Pic_Country1.Image = Nothing
            lbl_PlayerName1.Text = ""
            lbl_Country1.Text = ""
            but_next.Enabled = False

            .ConnectionString = dbConn
            ' Side 1 lists female players of the chosen country only, in name order.
            .Where.Gender.Value = "F"
            .Where.Gender.Operator = WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = WhereParameter.Conj.And
            .Where.CountryID.Value = cbo_Country1.Items(cbo_Country1.SelectedIndex).ID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Query.Load()

            If .RowCount > 0 Then
                ' CountryName is read from the first row; every row shares it because the query
                ' filters on one CountryID.
                .Rewind()

                lbl_Country1.Text = cbo_Country1.Items(cbo_Country1.SelectedIndex).Name
                ' The flag is optional: when no GIF named after the country exists, the picture
                ' box stays empty.
                If System.IO.File.Exists(FLAGBPATH & Trim(.CountryName) & ".gif") Then
                    Pic_Country1.Image = Image.FromFile(FLAGBPATH & Trim(.CountryName) & ".gif")
                End If

                Do While Not .EOF

                    lst_Player1.Items.Add(New ComboBoxItems(.PlayerName, .PlayerID))

                    .MoveNext()
                Loop

            Else
                ' A placeholder with ID 0 keeps the list from looking broken; the selection
                ' handler treats ID 0 as "no player" and exits early.
                lst_Player1.Items.Add(New ComboBoxItems("No match Player.", 0))

            End If
        End With

    End Sub

    Private Sub cbo_Country2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Country2.SelectedIndexChanged
        LoadPlayerLists2()
    End Sub
    ''' <summary>
    ''' Mirror of LoadPlayerLists1 for side 2, but filtered to male players, and it drives
    ''' Pic_Country2, lbl_Country2 and lst_Player2.
    ''' </summary>
    Private Sub LoadPlayerLists2()

        With New V_Players

            lst_Player2.Items.Clear()
            Pic_Player2.Image = Nothing
            Pic_Player4.Image = Nothing
            If Pic_Country2.Image IsNot Nothing Then Pic_Country2.Image.Dispose()
            Pic_Country2.Image = Nothing
            lbl_PlayerName2.Text = ""
            lbl_Country2.Text = ""
            but_next.Enabled = False

            .ConnectionString = dbConn
            .Where.Gender.Value = "M"
            .Where.Gender.Operator = WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = WhereParameter.Conj.And
            .Where.CountryID.Value = cbo_Country1.Items(cbo_Country2.SelectedIndex).ID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal

            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Query.Load()

            If .RowCount > 0 Then
                .Rewind()

                lbl_Country2.Text = cbo_Country2.Items(cbo_Country2.SelectedIndex).Name
                If System.IO.File.Exists(FLAGBPATH & Trim(.CountryName) & ".gif") Then
                    Pic_Country2.Image = Image.FromFile(FLAGBPATH & Trim(.CountryName) & ".gif")
                End If


                Do While Not .EOF

                    lst_Player2.Items.Add(New ComboBoxItems(.PlayerName, .PlayerID))

                    .MoveNext()
                Loop

            Else
                lst_Player2.Items.Add(New ComboBoxItems("No match Player.", 0))
            End If
        End With

    End Sub

    ''' <summary>
    ''' Shows the chosen side-1 player and enables Next only when side 2 also has a real player.
    ''' </summary>
    Private Sub lst_Player1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_Player1.SelectedIndexChanged

        Dim lItem As New ComboBoxItems

        ' SelectedIndex is -1 while the list is being cleared or reloaded, so there is nothing to
        ' show.
        If lst_Player1.SelectedIndex = -1 Then
            Exit Sub
        End If

        Pic_Player1.Image = Nothing
        Pic_Player3.Image = Nothing
        lbl_PlayerName1.Text = ""

        lItem = lst_Player1.Items(lst_Player1.SelectedIndex)

        ' ID 0 is the "No match Player." placeholder; the name and photos stay cleared and Next is
        ' not enabled.
        If lItem.ID = 0 Then
            Exit Sub
        End If

        lbl_PlayerName1.Text = lItem.Name

        ' Next is enabled only when the other list also has a real player selected.
        If lst_Player2.SelectedIndex >= 0 AndAlso lst_Player2.Items(lst_Player2.SelectedIndex).ID <> 0 Then
            but_next.Enabled = True
        End If

        ' Both picture boxes share one Image object: Pic_Player1 on the selection panel and
        ' Pic_Player3 on the skills panel.
        Pic_Player1.Image = GetPlayerPhoto(lItem.Name)
        Pic_Player3.Image = Pic_Player1.Image

        ' Lists the events this player is already in, so the user can judge the new pairing before
        ' pressing Next.
        ShowEventsEntered1(lItem.ID)

    End Sub

    ''' <summary>
    ''' Mirror of the side-1 handler, driving Pic_Player2/Pic_Player4 and the side-2 events grid.
    ''' </summary>
    Private Sub lst_Player2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_Player2.SelectedIndexChanged

        Dim lItem As New ComboBoxItems

        If lst_Player2.SelectedIndex = -1 Then
            Exit Sub
        End If

        Pic_Player2.Image = Nothing
        Pic_Player4.Image = Nothing
        lbl_PlayerName2.Text = ""

        lItem = lst_Player2.Items(lst_Player2.SelectedIndex)

        If lItem.ID = 0 Then
            Exit Sub
        End If

        lbl_PlayerName2.Text = lItem.Name

        If lst_Player1.SelectedIndex >= 0 AndAlso lst_Player1.Items(lst_Player1.SelectedIndex).ID <> 0 Then
            but_next.Enabled = True
        End If

        Pic_Player2.Image = GetPlayerPhoto(lItem.Name)
        Pic_Player4.Image = Pic_Player2.Image

        ShowEventsEntered2(lItem.ID)
    End Sub

    ''' <summary>
    ''' Validates the input, writes the pair, then refreshes and closes. Any failed check leaves the
    ''' form open with nothing saved.
    ''' </summary>
    Private Sub but_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Save.Click
        Dim lok As Boolean

        ' At most two pairs may be under User control. The check runs only when User is chosen, so
        ' switching a pair to System is never blocked.
        If rbx_User.Checked = True Then
            With New XD
                .ConnectionString = dbConn
                .Where.Control.Value = "User"
                .Where.Control.Operator = WhereParameter.Operand.Equal
                ' When editing, the pair's own row is left out of the count. For example, with two
                ' User pairs stored, adding a third gives RowCount 2 and is refused, while
                ' re-saving one of those two counts only 1 and passes.
                If lmode = "Edit" Then
                    .Where.XDID.Conjuction = WhereParameter.Conj.And
                    .Where.XDID.Value = lXDID
                    .Where.XDID.Operator = WhereParameter.Operand.NotEqual
                End If

                .Query.Load()

                If .RowCount >= 2 Then
                    MsgBox("User allow to take control maximun 2 pairs.", MsgBoxStyle.Information, "Add/Edit Mix Double")
                    Exit Sub
                End If
            End With
        End If

        ' The total covers five sliders; Type (Defensive) and Warmup are not counted. For example,
        ' five values of 88 sum to 440 and pass, while five values of 90 sum to 450 and are
        ' refused.
        If bar_Speed.Value + bar_Stamina.Value + bar_Consistency.Value + bar_NetShot.Value + bar_Serve.Value > 440 Then
            MsgBox("Invalid skill setting.", MsgBoxStyle.Information, "Add/Edit Mix Double")
            Exit Sub
        End If

        With New XD
            .ConnectionString = dbConn
            ' Only a new pair gets player IDs and the mixed-country flag; an edit keeps those
            ' fields as stored and changes only control and skills.
            If lmode = "Add" Then
                If cbo_Country1.Items(cbo_Country1.SelectedIndex).ID = cbo_Country2.Items(cbo_Country2.SelectedIndex).ID Then
                    lok = False
                Else
                    lok = True
                End If

                .AddNew()
                .Performance = 999999
                .PlayerID1 = lst_Player1.Items(lst_Player1.SelectedIndex).ID
                .PlayerID2 = lst_Player2.Items(lst_Player2.SelectedIndex).ID
                ' CInt of a Boolean gives -1 for True and 0 for False, so MixCountry is stored as
                ' -1 when the two players come from different countries and 0 when they share one.
                .MixCountry = CInt(lok)
            Else
                .LoadByPrimaryKey(lXDID)
            End If
            ' The radio button caption itself is stored, and PassData and the count query above
            ' compare it with "User".
            .Control = IIf(rbx_User.Checked = True, rbx_User.Text, rbx_System.Text)
            .Speed = bar_Speed.Value
            .Stamina = bar_Stamina.Value
            .Defensive = bar_Type.Value
            .Consistence = bar_Consistency.Value
            .Netshot = bar_NetShot.Value
            .Serve = bar_Serve.Value
            .Warmup = bar_Warmup.Value
            .EndParthner = chk_end.Checked
            .Save()

            ' Read back after Save so lXDID also holds the key of a newly added pair.
            lXDID = .XDID
        End With

        LoadUserControl("XD")

        MsgBox("Mix Double " & Trim(lbl_PlayerName1.Text) & " and " & Trim(lbl_PlayerName2.Text) & vbLf & vbCr & " save sucessful!", MsgBoxStyle.Information, "Add/Edit Mix Double")

        ' The form closes only after a successful save; every validation failure above returns
        ' earlier and keeps it open.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Fills the side-1 grid with the player's women's-singles entry (one row, no partner) and one
    ''' row per women's or mixed double, each naming the partner with a country code.
    ''' </summary>
    Private Sub ShowEventsEntered1(ByVal PlayerID As Integer)
        ' Index of the last row added; it stays equal to the grid row index because the grid is
        ' cleared first and each row is appended in order.
        Dim i As Integer = -1

        lst_EventsEntered1.Rows.Clear()

        With New WS
            .ConnectionString = dbConn
            .Where.PlayerID.Value = PlayerID
            .Where.PlayerID.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            ' However many WS rows match, only one grid row is added, since a singles entry has no
            ' partner to list.
            If .RowCount > 0 Then
                i += 1

                Me.lst_EventsEntered1.Rows.Add()
                lst_EventsEntered1.Rows(i).Height = 21

                lst_EventsEntered1.Rows(i).Cells(0).Value = "WS"
                lst_EventsEntered1.Rows(i).Cells(1).Value = ""

            End If
        End With

        With New V_WD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            ' The Or joins the two slot tests, so a player stored in either PlayerID1 or PlayerID2
            ' is found.
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    i += 1

                    Me.lst_EventsEntered1.Rows.Add()
                    lst_EventsEntered1.Rows(i).Height = 21

                    lst_EventsEntered1.Rows(i).Cells(0).Value = "WD"
                    ' The partner is whichever slot does not hold this player; for example, if
                    ' PlayerID2 matches, the row shows PlayerName1 with CountryCode1.
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered1.Rows(i).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    Else
                        lst_EventsEntered1.Rows(i).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    End If

                    .MoveNext()
                Loop
            End If
        End With

        With New V_XD
            .ConnectionString = dbConn

            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    i += 1

                    Me.lst_EventsEntered1.Rows.Add()
                    lst_EventsEntered1.Rows(i).Height = 21

                    lst_EventsEntered1.Rows(i).Cells(0).Value = "XD"
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered1.Rows(i).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    Else
                        lst_EventsEntered1.Rows(i).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    End If

                    .MoveNext()
                Loop
            End If
        End With

        ' Any rows added means i is 0 or more; the first row is then deselected so the grid does
        ' not show a highlighted row.
        If i > -1 Then
            lst_EventsEntered1.Rows(0).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Side-2 counterpart of ShowEventsEntered1: it lists men's singles, men's doubles and mixed
    ''' doubles in lst_EventsEntered2, with the same row indexing and partner logic.
    ''' </summary>
    Private Sub ShowEventsEntered2(ByVal PlayerID As Integer)
        Dim i As Integer = -1

        lst_EventsEntered2.Rows.Clear()

        With New MS
            .ConnectionString = dbConn
            .Where.PlayerID.Value = PlayerID
            .Where.PlayerID.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            If .RowCount > 0 Then
                i += 1

                Me.lst_EventsEntered2.Rows.Add()
                lst_EventsEntered2.Rows(i).Height = 21

                lst_EventsEntered2.Rows(i).Cells(0).Value = "MS"
                lst_EventsEntered2.Rows(i).Cells(1).Value = ""

            End If
        End With

        With New V_MD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    i += 1

                    Me.lst_EventsEntered2.Rows.Add()
                    lst_EventsEntered2.Rows(i).Height = 21

                    lst_EventsEntered2.Rows(i).Cells(0).Value = "MD"
                    ' V_MD exposes its two players as PlayerName/CountryCode and
                    ' PlayerName_1/CountryCode_1; when this player is in PlayerID1, the _1 columns
                    ' hold the partner shown here.
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered2.Rows(i).Cells(1).Value = .PlayerName_1 & " (" & .CountryCode_1 & ")"
                    Else
                        lst_EventsEntered2.Rows(i).Cells(1).Value = .PlayerName & " (" & .CountryCode & ")"
                    End If

                    .MoveNext()
                Loop
            End If
        End With

        With New V_XD
            .ConnectionString = dbConn

            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.Or
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    i += 1

                    Me.lst_EventsEntered2.Rows.Add()
                    lst_EventsEntered2.Rows(i).Height = 21

                    lst_EventsEntered2.Rows(i).Cells(0).Value = "XD"
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered2.Rows(i).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    Else
                        lst_EventsEntered2.Rows(i).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    End If

                    .MoveNext()
                Loop
            End If
        End With

        If i > -1 Then
            lst_EventsEntered2.Rows(0).Selected = False
        End If
    End Sub
End Class
