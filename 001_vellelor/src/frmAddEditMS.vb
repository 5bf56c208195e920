' Adds or edits a men's singles entry for a player. PassData must run first: it stores the mode
' and entry key in lmode and lMSID, which the buttons read later. In add mode the user picks a
' country, then a male player from that country, with the player's other event entries shown. Next
' rejects a player who already has an MS row, and Save checks the skill rules and then inserts the
' row. In edit mode the stored row is loaded straight into the skills panel, and Save updates that
' row in place.
Imports MyGeneration.dOOdads

Public Class frmAddEditMS
    ''' <summary>
    ''' Only the value "Edit" is ever tested, so any other mode string acts as add mode.
    ''' </summary>
    Private lmode As String
    ''' <summary>
    ''' Key of the MS row being edited. After a save it holds the saved row's MSID, and the field
    ''' stays public so it can be read from outside the form.
    ''' </summary>
    Public lMSID As Integer

    ''' <summary>
    ''' An omitted MSID defaults to 0, so in add mode lMSID starts at 0 until Save sets it.
    ''' </summary>
    Public Sub PassData(ByVal Mode As String, Optional ByVal TourNo As Integer = Nothing, Optional ByVal MSID As Integer = Nothing)
        Dim dbCountries As New Countries

        lmode = Mode
        lMSID = MSID

        ' Edit skips player selection entirely, and Back is hidden so the player of an existing
        ' entry cannot be switched.
        If Mode = "Edit" Then
            pnl_SetSkills.BringToFront()
            but_Back.Visible = False

            Dim dbMS As New V_MS()
            With dbMS
                .ConnectionString = dbConn
                .Where.MSID.Value = MSID
                .Where.MSID.Operator = WhereParameter.Operand.Equal
                .Query.Load()
            End With
            If dbMS.RowCount > 0 Then
                lbl_PlayerName.Text = dbMS.PlayerName
                lbl_Country2.Text = dbMS.CountryName

                bar_Speed.Value = dbMS.Speed
                bar_Stamina.Value = dbMS.Stamina
                bar_Type.Value = dbMS.Defensive
                bar_Consistency.Value = dbMS.Consistence
                bar_NetShot.Value = dbMS.Netshot
                bar_Serve.Value = dbMS.Serve
                bar_Warmup.Value = dbMS.Warmup

                ' Any Control value other than "User" selects the System option.
                If dbMS.Control = "User" Then
                    rbx_User.Checked = True
                Else
                    rbx_System.Checked = True
                End If

                Pic_Player2.Image = GetPlayerPhoto(dbMS.PlayerName)
                Pic_Country.Image = GetBigFlagIcon(Trim(dbMS.CountryName))
            End If
        Else
            ' Next stays disabled until lst_Player_SelectedIndexChanged sees a real player, that
            ' is, one with a nonzero ID.
            Pnl_SelectPlayer.BringToFront()
            but_next.Enabled = False
            but_Back.Visible = True

            With dbCountries
                .ConnectionString = dbConn

                .Query.AddOrderBy(Countries.ColumnNames.CountryName, WhereParameter.Dir.ASC)
                .Query.Load()
                If .RowCount > 0 Then
                    While Not .EOF
                        ' Each item pairs a display name with its key, and LoadPlayerLists reads
                        ' the key back as ComboItems.ID.
                        cbo_Country.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                        .MoveNext()
                    End While
                End If
            End With
        End If
    End Sub

    Private Sub cbo_Country_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Country.SelectedIndexChanged
        LoadPlayerLists()
    End Sub

    ''' <summary>
    ''' Clears the previous player, photos and labels, and disables Next, so a player from the
    ''' earlier country cannot be carried into Next. Rows are filtered to Gender = "M" AND CountryID
    ''' = the selected country, sorted by name.
    ''' </summary>
    Private Sub LoadPlayerLists()
        Dim dbPlayers As New V_Players
        Dim ComboItems As New ComboBoxItems

        lst_Player.Items.Clear()
        Pic_Player.Image = Nothing
        Pic_Player2.Image = Nothing
        Pic_Country.Image = Nothing
        lbl_PlayerName.Text = ""
        lbl_Country2.Text = ""
        but_next.Enabled = False

        ComboItems = cbo_Country.Items(cbo_Country.SelectedIndex)

        With dbPlayers
            .ConnectionString = dbConn
            .Where.Gender.Value = "M"
            .Where.Gender.Operator = WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = WhereParameter.Conj.AND_
            .Where.CountryID.Value = ComboItems.ID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Query.Load()

            If .RowCount > 0 Then
                .Rewind()

                lbl_Country2.Text = ComboItems.Name
                ' The flag is loaded only if FLAGBPATH holds a .gif named after the trimmed
                ' country name of the first row. For example, "Spain " looks for "Spain.gif".
                If IO.File.Exists(FLAGBPATH & Trim(.CountryName) & ".gif") Then
                    Pic_Country.Image = GetBigFlagIcon(Trim(.CountryName))
                End If

                While Not .EOF
                    lst_Player.Items.Add(New ComboBoxItems(.PlayerName, .PlayerID))
                    .MoveNext()
                End While
            Else
                ' The placeholder carries ID 0, which the selection handler treats as no player,
                ' so Next stays disabled.
                lst_Player.Items.Add(New ComboBoxItems("No match Player.", 0))
            End If
        End With
    End Sub

    Private Sub lst_Player_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_Player.SelectedIndexChanged
        Dim CombItem As New ComboBoxItems

        ' SelectedIndex is -1 after the list has been cleared or has no selection.
        If lst_Player.SelectedIndex = -1 Then
            Exit Sub
        End If

        Pic_Player.Image = Nothing
        Pic_Player2.Image = Nothing
        lbl_PlayerName.Text = ""

        CombItem = lst_Player.Items(lst_Player.SelectedIndex)
        ' Choosing the "No match Player." placeholder ends here, with labels and photos already
        ' cleared.
        If CombItem.ID = 0 Then
            Exit Sub
        End If

        lbl_PlayerName.Text = CombItem.Name
        but_next.Enabled = True

        Pic_Player.Image = GetPlayerPhoto(CombItem.Name)
        Pic_Player2.Image = Pic_Player.Image

        ShowEventsEntered(CombItem.ID)
    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Close()
    End Sub

    ''' <summary>
    ''' Looks up MS rows for the selected player. Any match blocks the add, so a player cannot get a
    ''' second men's singles entry through this path.
    ''' </summary>
    Private Sub but_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_next.Click
        Dim dbMS_2 As New MS

        With dbMS_2
            .ConnectionString = dbConn
            .Where.PlayerID.Value = lst_Player.Items(lst_Player.SelectedIndex).ID
            .Where.PlayerID.Operator = WhereParameter.Operand.Equal
            .Query.Load()

            If .RowCount > 0 Then
                MsgBox("Player " & Trim(lbl_PlayerName.Text) & " already entered Men Single events.", MsgBoxStyle.Information, "Add / Edit Men Single")
                Exit Sub
            End If
        End With

        pnl_SetSkills.BringToFront()
    End Sub

    Private Sub but_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Back.Click
        Pnl_SelectPlayer.BringToFront()
    End Sub

    Private Sub but_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Save.Click

        ' Counts MS rows already under "User" control. In edit mode the row being edited is
        ' excluded, so re-saving a user-controlled entry counts only the others. For example, with
        ' two other user rows the save is refused, but editing one of exactly two user rows counts
        ' 1 and is allowed.
        If rbx_User.Checked Then
            Dim dbMS As New MS

            With dbMS
                .ConnectionString = dbConn
                .Where.Control.Value = "User"
                .Where.Control.Operator = WhereParameter.Operand.Equal

                If lmode = "Edit" Then
                    .Where.MSID.Conjuction = WhereParameter.Conj.AND_
                    .Where.MSID.Value = lMSID
                    .Where.MSID.Operator = WhereParameter.Operand.NotEqual
                End If

                .Query.Load()

                If .RowCount >= 2 Then
                    MsgBox("User allow to take control maximun 2 players.", MsgBoxStyle.Information, "Add/Edit Men Single")
                    Exit Sub
                End If
            End With
        End If

        ' Only five skills count toward the cap; Type (Defensive) and Warmup are left out. For
        ' example, 90 on each of the five gives 450 and is rejected, while 88 on each gives 440
        ' and passes.
        If bar_Speed.Value + bar_Stamina.Value + bar_Consistency.Value + bar_NetShot.Value + bar_Serve.Value > 440 Then
            MsgBox("Invalid skill setting.", MsgBoxStyle.Information, "Add/Edit Men Single")
            Exit Sub
        End If

        Dim dbMS_2 As New MS

        With dbMS_2
            .ConnectionString = dbConn

            ' A new row gets Performance 999999 and the selected player's ID. An edit loads the
            ' existing row by key, so only Control and the skills change.
            If lmode <> "Edit" Then
                .AddNew()
                .Performance = 999999
                .PlayerID = lst_Player.Items(lst_Player.SelectedIndex).ID
            Else
                .LoadByPrimaryKey(lMSID)
            End If

            ' Stores the option's Text, while the limit check and edit load compare against
            ' "User". So rbx_User's Text must read exactly "User" for them to match.
            .Control = IIf(rbx_User.Checked, rbx_User.Text, rbx_System.Text)
            .Speed = bar_Speed.Value
            .Stamina = bar_Stamina.Value
            .Defensive = bar_Type.Value
            .Consistence = bar_Consistency.Value
            .Netshot = bar_NetShot.Value
            .Serve = bar_Serve.Value
            .Warmup = bar_Warmup.Value
            .Save()

            ' Reads the key back from the saved row so lMSID refers to it after the save.
            lMSID = dbMS_2.MSID
        End With

        ' Runs after the row is saved and before the confirmation and Close.
        LoadUserControl("MS")

        MsgBox("Men Single " & Trim(lbl_PlayerName.Text) & " save sucessful!", MsgBoxStyle.Information, "Add/Edit Men Single")
        Close()
    End Sub


    ''' <summary>
    ''' Fills the grid with one "MS" row if the player has any singles entry, plus one row per
    ''' doubles and per mixed doubles entry, each naming the partner. rowIndex tracks the last added
    ''' row, so it starts at -1 and is incremented before each Rows.Add.
    ''' </summary>
    Private Sub ShowEventsEntered(ByVal PlayerID As Integer)
        Dim dbMS As New MS
        Dim dbMD As New V_MD
        Dim dbXD As New V_XD
        Dim rowIndex As Integer = -1

        lst_EventsEntered.Rows.Clear()

        '----------------------------------------------------------------------- Singles
        With dbMS
            .ConnectionString = dbConn
            .Where.PlayerID.Value = PlayerID
            .Where.PlayerID.Operator = WhereParameter.Operand.Equal
            .Query.Load()

            If .RowCount > 0 Then
                rowIndex = rowIndex + 1
                Me.lst_EventsEntered.Rows.Add()
                lst_EventsEntered.Rows(rowIndex).Height = 21
                lst_EventsEntered.Rows(rowIndex).Cells(0).Value = "MS"
                lst_EventsEntered.Rows(rowIndex).Cells(1).Value = ""
            End If
        End With

        '----------------------------------------------------------------------- Doubles
        With dbMD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            ' The OR conjunction matches rows where the player sits in either slot: PlayerID1 = id
            ' OR PlayerID2 = id.
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR_
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load()

            If .RowCount > 0 Then
                .Rewind()
                While Not .EOF
                    rowIndex = rowIndex + 1
                    Me.lst_EventsEntered.Rows.Add()
                    lst_EventsEntered.Rows(rowIndex).Height = 21
                    lst_EventsEntered.Rows(rowIndex).Cells(0).Value = "MD"

                    ' Which name and code columns are shown depends on the slot the player matched
                    ' in.
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered.Rows(rowIndex).Cells(1).Value = .PlayerName_1 & " (" & .CountryCode_1 & ")"
                    Else
                        lst_EventsEntered.Rows(rowIndex).Cells(1).Value = .PlayerName & " (" & .CountryCode & ")"
                    End If
                    .MoveNext()
                End While
            End If
        End With

        '--------------------------------------------------------------------- X_Doubles
        With dbXD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR_
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal
            .Query.Load()

            If .RowCount > 0 Then
                .Rewind()
                While Not .EOF
                    rowIndex = rowIndex + 1
                    Me.lst_EventsEntered.Rows.Add()
                    lst_EventsEntered.Rows(rowIndex).Height = 21
                    lst_EventsEntered.Rows(rowIndex).Cells(0).Value = "XD"

                    ' When the player is in slot 1, the slot 2 name and code are shown, and the
                    ' reverse otherwise, so the cell shows the partner.
                    If .PlayerID1 = PlayerID Then
                        lst_EventsEntered.Rows(rowIndex).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    Else
                        lst_EventsEntered.Rows(rowIndex).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    End If
                    .MoveNext()
                End While
            End If
        End With

        ' rowIndex above -1 means at least one row was added. The grid's default selection of the
        ' first row is then cleared.
        If rowIndex > -1 Then
            lst_EventsEntered.Rows(0).Selected = False
        End If
    End Sub
End Class
