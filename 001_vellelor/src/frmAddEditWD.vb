' Runs a two-step form for adding or editing a women's doubles pair (a WD row). PassData is called
' first and picks the path. Add mode fills both country combos; choosing a country fills that
' side's player list, and choosing a player shows her photo and current events. but_next checks
' the chosen pair before moving to the skills panel. Edit mode opens straight on the skills panel
' from the V_WD view row, and but_Save writes the skills either way. The form-level fields lmode
' and lWDID carry the mode and row key between these handlers.
Imports MyGeneration.dOOdads

Public Class frmAddEditWD
    ''' <summary>
    ''' Holds the mode passed to PassData. PassData treats any value other than "Edit" as adding,
    ''' while but_Save treats any value other than "Add" as editing, so only these two exact strings
    ''' give matching behaviour.
    ''' </summary>
    Private lmode As String
    ''' <summary>
    ''' Key of the WD row being edited; after a save it holds the key of the row just written.
    ''' </summary>
    Public lWDID As Integer

    ''' <summary>
    ''' Must be called before the form is used, because it sets lmode and lWDID, which later
    ''' handlers read, and it fills the controls for the chosen mode. TourNo is accepted but not
    ''' read here.
    ''' </summary>
    Public Sub PassData(ByVal Mode As String, Optional ByVal TourNo As Integer = 0, Optional ByVal WDID As Integer = 0)
        Dim vcontry As New Countries
        lmode = Mode
        lWDID = WDID

        ' Edit skips player selection entirely and hides Back, so the pair cannot be changed; only
        ' skills and control type can be edited.
        If lmode = "Edit" Then
            pnl_SetSkills.BringToFront()
            but_Back.Visible = False

            Dim vWD As New V_WD
            With vWD
                .ConnectionString = dbConn
                .Where.WDID.Value = WDID
                .Where.WDID.Operator = WhereParameter.Operand.Equal
                .Query.Load("AND")
            End With

            ' If no view row matches WDID, the labels, bars and pictures keep their designer
            ' defaults.
            If vWD.RowCount > 0 Then
                With vWD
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

                    ' A nonzero stored value ticks the box; but_Save writes -1 or 0 back.
                    chk_end.Checked = .EndParthner <> 0
                    ' Only the exact text "User" selects the user button, and any other stored
                    ' value selects the system button.
                    If .Control = "User" Then
                        rbx_User.Checked = True
                    Else
                        rbx_System.Checked = True
                    End If

                    Pic_Player3.Image = GetPlayerPhoto(.PlayerName1)
                    Pic_Player4.Image = GetPlayerPhoto(.PlayerName2)

                    Pic_Country1.Image = GetBigFlagIcon(Trim(.CountryName1))
                    Pic_Country2.Image = GetBigFlagIcon(Trim(.CountryName2))
                End With
            End If
        Else
            pnl_SelectPlayer.BringToFront()
            ' Next stays disabled until a real player is picked in both lists; the list handlers
            ' re-enable it.
            but_next.Enabled = False

            but_Back.Visible = True
            ' Both country combos are filled from the same name-ordered query, each item carrying
            ' the CountryID that LoadPlayerLists1/2 filter on.
            With vcontry
                .ConnectionString = dbConn
                .Query.AddOrderBy(Countries.ColumnNames.CountryName, WhereParameter.Dir.ASC)
                .Query.Load("AND")
                If .RowCount > 0 Then
                    Do While Not .EOF
                        cbo_Country1.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                        cbo_Country2.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                        .MoveNext()
                    Loop
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Rejects a pair made of one player twice, and any pair already stored in either order, before
    ''' showing the skills panel.
    ''' </summary>
    Private Sub but_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_next.Click
        Dim vWDPlayer1 As New WD
        Dim vWDPlayer2 As New WD

        If lst_Player1.Items(lst_Player1.SelectedIndex).ID = lst_Player2.Items(lst_Player2.SelectedIndex).ID Then
            MsgBox("Players cannot be the same person.", MsgBoxStyle.Information, "Add / Edit WoWomen Double")
            Exit Sub
        End If

        ' Looks for an existing row with these players in the same positions; the second query
        ' below covers the swapped order, so A+B and B+A are both caught.
        With vWDPlayer1
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = lst_Player1.Items(lst_Player1.SelectedIndex).ID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.AND
            .Where.PlayerID2.Value = lst_Player2.Items(lst_Player2.SelectedIndex).ID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                ' The message uses the name labels, which the list handlers fill when a real
                ' player is selected.
                MsgBox("Pair " & Trim(lbl_PlayerName1.Text) & " and " & Trim(lbl_PlayerName2.Text) & _
                       vbLf & vbCr & " already entered Women Double events.", MsgBoxStyle.Information, _
                       "Add / Edit Women Double")
                Exit Sub
            End If
        End With

        With vWDPlayer2
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = lst_Player2.Items(lst_Player2.SelectedIndex).ID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.AND
            .Where.PlayerID2.Value = lst_Player1.Items(lst_Player1.SelectedIndex).ID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                MsgBox("Pair " & Trim(lbl_PlayerName1.Text) & " and " & Trim(lbl_PlayerName2.Text) & _
                       vbLf & vbCr & " already entered Women Double events.", MsgBoxStyle.Information, _
                       "Add / Edit Women Double")
                Exit Sub
            End If
        End With

        pnl_SetSkills.BringToFront()

    End Sub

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
    ''' Rebuilds the first player list for the country chosen in cbo_Country1. It clears every
    ''' control tied to the previous choice first and disables Next, so a stale selection cannot be
    ''' carried forward.
    ''' </summary>
    Private Sub LoadPlayerLists1()
        Dim vplayer As New V_Players

        lst_Player1.Items.Clear()
        Pic_Player1.Image = Nothing
        Pic_Player3.Image = Nothing
        ' Image.FromFile keeps the file open until the image is disposed, so the old flag is
        ' disposed before the picture box lets go of it.
        If Pic_Country1.Image IsNot Nothing Then Pic_Country1.Image.Dispose()
        Pic_Country1.Image = Nothing
        lbl_PlayerName1.Text = ""

        lbl_Country1.Text = ""
        but_next.Enabled = False

        With vplayer
            .ConnectionString = dbConn
            ' Only female players of the selected country are listed, ordered by name.
            .Where.Gender.Value = "F"
            .Where.Gender.Operator = WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = WhereParameter.Conj.And
            .Where.CountryID.Value = cbo_Country1.Items(cbo_Country1.SelectedIndex).ID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                lbl_Country1.Text = cbo_Country1.Items(cbo_Country1.SelectedIndex).Name
                'Get Flag pic
                If Not (System.IO.File.Exists(FLAGBPATH & Trim(.CountryName) & ".gif")) Then GoTo GetNextPlayer
                Pic_Country1.Image = Image.FromFile(FLAGBPATH & Trim(.CountryName) & ".gif")

GetNextPlayer:
                Do While Not .EOF
                    lst_Player1.Items.Add(New ComboBoxItems(.PlayerName, .PlayerID))
                    .MoveNext()
                Loop
            Else
                ' A placeholder with ID 0 is added when the country has no players. The selection
                ' handlers treat ID 0 as "no player", so Next cannot be enabled from it.
                lst_Player1.Items.Add(New ComboBoxItems("No match Player.", 0))
            End If
        End With
    End Sub

    Private Sub cbo_Country2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Country2.SelectedIndexChanged
        LoadPlayerLists2()
    End Sub

    ''' <summary>
    ''' Same steps as LoadPlayerLists1, applied to the second country combo, list, labels and
    ''' pictures.
    ''' </summary>
    Private Sub LoadPlayerLists2()
        Dim vplayer As New V_Players

        lst_Player2.Items.Clear()
        Pic_Player2.Image = Nothing
        Pic_Player4.Image = Nothing
        ' Disposed first for the same file-handle reason as the first side.
        If Pic_Country2.Image IsNot Nothing Then Pic_Country2.Image.Dispose()
        Pic_Country2.Image = Nothing
        lbl_PlayerName2.Text = ""
        lbl_Country2.Text = ""
        but_next.Enabled = False

        With vplayer
            .ConnectionString = dbConn
            .Where.Gender.Value = "F"
            .Where.Gender.Operator = WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = WhereParameter.Conj.And
            .Where.CountryID.Value = cbo_Country2.Items(cbo_Country2.SelectedIndex).ID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                lbl_Country2.Text = cbo_Country2.Items(cbo_Country2.SelectedIndex).Name

                'Get Flag pic
                If Not (System.IO.File.Exists(FLAGBPATH & Trim(.CountryName) & ".gif")) Then GoTo GetNextPlayer
                Pic_Country2.Image = Image.FromFile(FLAGBPATH & Trim(.CountryName) & ".gif")

GetNextPlayer:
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
    ''' Fires for every selection change, including the -1 produced when the list is cleared, which
    ''' is ignored.
    ''' </summary>
    Private Sub lst_Player1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_Player1.SelectedIndexChanged
        Dim vItem As New ComboBoxItems

        If lst_Player1.SelectedIndex = -1 Then Exit Sub

        Pic_Player1.Image = Nothing
        Pic_Player3.Image = Nothing
        lbl_PlayerName1.Text = ""

        ' The photo and name are cleared before the ID check, so picking the ID-0 placeholder
        ' leaves the side blank.
        vItem = Me.lst_Player1.Items(lst_Player1.SelectedIndex)
        If vItem.ID = 0 Then Exit Sub


        lbl_PlayerName1.Text = vItem.Name

        ' Next needs a real player selected in both lists.
        If lst_Player2.SelectedIndex >= 0 AndAlso lst_Player2.Items(lst_Player2.SelectedIndex).ID <> 0 Then but_next.Enabled = True

        Pic_Player1.Image = GetPlayerPhoto(vItem.Name)
        ' Both picture boxes show the same Image object, one on each panel.
        Pic_Player3.Image = Pic_Player1.Image

        ' Fills the first events grid with the player's singles, doubles and mixed-doubles
        ' entries.
        ShowEventsEntered1(vItem.ID)
    End Sub

    ''' <summary>
    ''' Mirror of the first-list handler. Next is enabled only when the first list also holds a real
    ''' player.
    ''' </summary>
    Private Sub lst_Player2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_Player2.SelectedIndexChanged
        Dim vItem As New ComboBoxItems

        If lst_Player2.SelectedIndex = -1 Then Exit Sub

        Pic_Player2.Image = Nothing
        Pic_Player4.Image = Nothing
        lbl_PlayerName2.Text = ""
        vItem = Me.lst_Player2.Items(lst_Player2.SelectedIndex)
        If vItem.ID = 0 Then Exit Sub

        lbl_PlayerName2.Text = vItem.Name

        If lst_Player1.SelectedIndex >= 0 AndAlso lst_Player1.Items(lst_Player1.SelectedIndex).ID <> 0 Then but_next.Enabled = True

        Pic_Player2.Image = GetPlayerPhoto(vItem.Name)
        Pic_Player4.Image = Pic_Player2.Image

        ShowEventsEntered2(vItem.ID)
    End Sub

    ''' <summary>
    ''' Validates, then inserts (Add) or updates (Edit) the WD row, closing the form only after a
    ''' successful save. Each failed check shows a message and returns without writing.
    ''' </summary>
    Private Sub but_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Save.Click
        Dim boolMixCountry As Boolean
        Dim cWithDouble As WD

        ' Counts the other user-controlled pairs. In Edit the current row is excluded, so
        ' re-saving a pair that is already user-controlled does not count itself. With two others
        ' already present, the save is refused.
        If rbx_User.Checked = True Then
            Dim vWD As New WD
            vWD.ConnectionString = dbConn
            With vWD
                .ConnectionString = dbConn
                .Where.Control.Value = "User"
                .Where.Control.Operator = WhereParameter.Operand.Equal
                If lmode = "Edit" Then
                    .Where.WDID.Conjuction = WhereParameter.Conj.AND
                    .Where.WDID.Value = lWDID
                    .Where.WDID.Operator = WhereParameter.Operand.NotEqual
                End If
                .Query.Load("AND")
                If .RowCount >= 2 Then
                    MsgBox("User allow to take control maximun 2 pairs.", MsgBoxStyle.Information, "Add/Edit Women Double")
                    Exit Sub
                End If
            End With
        End If

        'Check Skills setting
        If (bar_Speed.Value + bar_Stamina.Value + bar_Consistency.Value + bar_NetShot.Value + bar_Serve.Value) > 440 Then
            MsgBox("Invalid skill setting.", MsgBoxStyle.Information, "Add/Edit Women Double")
            Exit Sub
        End If

        cWithDouble = New WD

        With cWithDouble
            .ConnectionString = dbConn

            ' A new row is created only in Add mode, which is the only path where the country
            ' combos and player lists were filled. Edit reloads the existing row by lWDID, so its
            ' players and mix-country flag stay unchanged.
            If lmode = "Add" Then
                ' Different CountryIDs on the two sides mark a mixed-country pair, stored as -1;
                ' the same country is stored as 0.
                If cbo_Country1.Items(cbo_Country1.SelectedIndex).ID = cbo_Country2.Items(cbo_Country2.SelectedIndex).ID Then
                    boolMixCountry = False
                Else
                    boolMixCountry = True
                End If


                .AddNew()
                ' New rows start with Performance set to 999999.
                .Performance = 999999
                .PlayerID1 = lst_Player1.Items(lst_Player1.SelectedIndex).ID
                .PlayerID2 = lst_Player2.Items(lst_Player2.SelectedIndex).ID
                .MixCountry = IIf(boolMixCountry, -1, 0)
            Else
                .LoadByPrimaryKey(lWDID)
            End If

            With cWithDouble
                ' Stores the radio button's Text. PassData and the user-count query compare
                ' against "User", so rbx_User's text has to stay exactly "User" for the value to
                ' round-trip.
                .Control = IIf(rbx_User.Checked, rbx_User.Text, rbx_System.Text)
                .Speed = bar_Speed.Value
                .Stamina = bar_Stamina.Value
                .Defensive = bar_Type.Value
                .Consistence = bar_Consistency.Value
                .Netshot = bar_NetShot.Value
                .Serve = bar_Serve.Value
                .Warmup = bar_Warmup.Value
                .EndParthner = IIf(chk_end.Checked, -1, 0)
                .Save()
            End With
        End With

        ' Read after Save so that, in Add mode, lWDID holds the key given to the new row.
        lWDID = cWithDouble.WDID
        ' LoadUserControl is called with "WD" before the confirmation message and the close.
        LoadUserControl("WD")

        MsgBox("Women Double " & Trim(lbl_PlayerName1.Text) & " and " & Trim(lbl_PlayerName2.Text) & _
               vbLf & vbCr & " save sucessful!", MsgBoxStyle.Information, _
               "Add/Edit Women Double")

        Me.Close()
    End Sub
    ''' <summary>
    ''' Lists every event the player has entered in the first grid. lcount tracks the index of the
    ''' last row added: it starts at -1, and each Rows.Add is followed by writing to Rows(lcount).
    ''' </summary>
    Private Sub ShowEventsEntered1(ByVal PlayerID As Integer)
        Dim lcount As Integer
        Dim cWSPlayer1 As New WS
        Dim cWDPlayer1 As New V_WD
        Dim cXDPlayer1 As New V_XD

        lcount = -1

        lst_EventsEntered1.Rows.Clear()

        ' A singles entry adds a single "WS" row with no partner, however many WS rows match.
        With cWSPlayer1
            .ConnectionString = dbConn
            .Where.PlayerID.Value = PlayerID
            .Where.PlayerID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                lcount = lcount + 1
                lst_EventsEntered1.Rows.Add()
                lst_EventsEntered1.Rows(lcount).Height = 21
                lst_EventsEntered1.Rows(lcount).Cells(0).Value = "WS"
                lst_EventsEntered1.Rows(lcount).Cells(1).Value = ""
            End If
        End With

        ' Matches pairs where the player is in either position, using OR between the two ID
        ' conditions. The partner column shows whichever side is not this player, for example
        ' "Name (CODE)".
        With cWDPlayer1
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    lcount = lcount + 1
                    lst_EventsEntered1.Rows.Add()
                    lst_EventsEntered1.Rows(lcount).Height = 21
                    lst_EventsEntered1.Rows(lcount).Cells(0).Value = "WD"
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered1.Rows(lcount).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    Else
                        lst_EventsEntered1.Rows(lcount).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    End If
                    .MoveNext()
                Loop
            End If
        End With

        ' Mixed-doubles entries are shown the same way, labelled "XD".
        With cXDPlayer1
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    lcount = lcount + 1
                    lst_EventsEntered1.Rows.Add()
                    lst_EventsEntered1.Rows(lcount).Height = 21
                    lst_EventsEntered1.Rows(lcount).Cells(0).Value = "XD"
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered1.Rows(lcount).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    Else
                        lst_EventsEntered1.Rows(lcount).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    End If
                    .MoveNext()
                Loop
            End If
        End With

        ' Leaves no row shown as selected. This is guarded by lcount because Rows(0) does not
        ' exist when nothing was added.
        If lcount > -1 Then lst_EventsEntered1.Rows(0).Selected = False

    End Sub

    ''' <summary>
    ''' Same as ShowEventsEntered1 but fills the second player's grid; the row-index and
    ''' partner-column rules are identical.
    ''' </summary>
    Private Sub ShowEventsEntered2(ByVal PlayerID As Integer)
        Dim lcount As Integer
        Dim cWSPlayer1 As New WS
        Dim cWDPlayer1 As New V_WD
        Dim cXDPlayer1 As New V_XD

        lcount = -1

        lst_EventsEntered2.Rows.Clear()

        With cWSPlayer1
            .ConnectionString = dbConn
            .Where.PlayerID.Value = PlayerID
            .Where.PlayerID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                lcount = lcount + 1
                lst_EventsEntered2.Rows.Add()
                lst_EventsEntered2.Rows(lcount).Height = 21
                lst_EventsEntered2.Rows(lcount).Cells(0).Value = "WS"
                lst_EventsEntered2.Rows(lcount).Cells(1).Value = ""
            End If
        End With

        With cWDPlayer1
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    lcount = lcount + 1
                    lst_EventsEntered2.Rows.Add()
                    lst_EventsEntered2.Rows(lcount).Height = 21
                    lst_EventsEntered2.Rows(lcount).Cells(0).Value = "WD"
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered2.Rows(lcount).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    Else
                        lst_EventsEntered2.Rows(lcount).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    End If
                    .MoveNext()
                Loop
            End If
        End With

        With cXDPlayer1
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Do While Not .EOF
                    lcount = lcount + 1
                    lst_EventsEntered2.Rows.Add()
                    lst_EventsEntered2.Rows(lcount).Height = 21
                    lst_EventsEntered2.Rows(lcount).Cells(0).Value = "XD"
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered2.Rows(lcount).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    Else
                        lst_EventsEntered2.Rows(lcount).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    End If
                    .MoveNext()
                Loop
            End If
        End With

        ' Guarded as on the first side, since the grid may be empty.
        If lcount > -1 Then lst_EventsEntered2.Rows(0).Selected = False
    End Sub

End Class
