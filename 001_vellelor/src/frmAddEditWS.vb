' Adds or edits a women's singles (WS) entry in two steps: pick a country and a female player,
' then set the skill bars and the control type. PassData must be called first, because it sets
' lmode and lWSID, which but_Save_Click reads later. In Edit mode it loads the entry from V_WS and
' goes straight to the skills panel. Otherwise it fills the country list, and the selection
' handlers load that country's players and the chosen player's events. Save checks the limit on
' user-controlled players and the skill total, then inserts or updates a WS row, calls
' LoadUserControl("WS") and closes.
Option Explicit On
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar

Public Class frmAddEditWS

    ''' <summary>
    ''' Mode string from PassData. Save tests it for "Edit" when counting user-controlled players
    ''' and for "Add" when choosing between insert and update, so any other value counts as an edit
    ''' when saving.
    ''' </summary>
    Dim lmode As String
    ''' <summary>
    ''' Key of the entry being edited, as given to PassData. After a save it holds the WSID of the
    ''' saved row.
    ''' </summary>
    Public lWSID As Integer

    Public Sub PassData(ByVal Mode As String, Optional ByVal TourNo As Integer = 0, Optional ByVal WSID As Integer = 0)

        Dim Ctrx As New Countries
        Dim WSctrx As V_WS
        Dim DBctrx As Countries

        ' Set mode for addedit
        lmode = Mode
        lWSID = WSID

        ' Only the exact string "Edit" takes this path; every other mode opens the player
        ' selection panel.
        If Mode = "Edit" Then
            pnl_SetSkills.BringToFront()
            ' Back is hidden because in Edit mode the player is fixed and the selection panel is
            ' never used.
            but_Back.Visible = False

            WSctrx = New V_WS

            With WSctrx
                .ConnectionString = dbConn
                .Where.WSID.Value = WSID
                .Where.WSID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
                .Query.Load()
            End With

            ' If no row matches WSID, the labels, bars and pictures keep whatever values they
            ' already had.
            If WSctrx.RowCount > 0 Then
                lbl_PlayerName.Text = WSctrx.PlayerName
                lbl_Country2.Text = WSctrx.CountryName
                bar_Speed.Value = WSctrx.Speed
                bar_Stamina.Value = WSctrx.Stamina
                bar_Type.Value = WSctrx.Defensive
                bar_Consistency.Value = WSctrx.Consistence
                bar_NetShot.Value = WSctrx.Netshot
                bar_Serve.Value = WSctrx.Serve
                bar_Warmup.Value = WSctrx.Warmup
                ' Any stored Control value other than "User" is shown as System.
                If WSctrx.Control = "User" Then
                    rbx_User.Checked = True
                Else
                    rbx_System.Checked = True
                End If

                Pic_Player2.Image = GetPlayerPhoto(WSctrx.PlayerName)
                Pic_Country.Image = GetBigFlagIcon(Trim(WSctrx.CountryName))
            End If

        Else
            Pnl_SelectPlayer.BringToFront()
            ' Next stays disabled until lst_Player_SelectedIndexChanged gets a real player, whose
            ' ID is not 0.
            but_next.Enabled = False
            but_Back.Visible = True

            ' DBctrx refers to the same Countries object as Ctrx.
            DBctrx = Ctrx
            With DBctrx
                .ConnectionString = dbConn
                .Query.AddOrderBy("CountryName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
                .Query.Load()

                ' fill Country List
                If .RowCount > 0 Then
                    Do While Not .EOF
                        ' Each item pairs the country name with its CountryID, which
                        ' LoadPlayerLists reads back through the item's ID.
                        cbo_Country.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                        .MoveNext()
                    Loop
                End If

            End With
        End If

    End Sub

    Private Sub cbo_Country_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Country.SelectedIndexChanged
        LoadPlayerLists()
    End Sub

    Private Sub LoadPlayerLists()
        Dim ctrx As V_Players
        Dim cbxitem As ComboBoxItems

        ctrx = New V_Players
        cbxitem = New ComboBoxItems

        ' Clears the previous country's player, pictures and labels and disables Next, so nothing
        ' stale stays selectable.
        lst_Player.Items.Clear()
        Pic_Player.Image = Nothing
        Pic_Player2.Image = Nothing
        Pic_Country.Image = Nothing
        lbl_PlayerName.Text = ""
        lbl_Country2.Text = ""
        but_next.Enabled = False

        With ctrx
            cbxitem = cbo_Country.Items(cbo_Country.SelectedIndex)

            .ConnectionString = dbConn
            ' The filter is Gender = "F" AND CountryID = the selected country's ID, ordered by
            ' player name.
            .Where.Gender.Value = "F"
            .Where.Gender.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.CountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.CountryID.Value = cbxitem.ID
            .Where.CountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.AddOrderBy("PlayerName", MyGeneration.dOOdads.WhereParameter.Dir.Asc)
            .Query.Load()

            If .RowCount > 0 Then
                ' Rewind puts the cursor on the first row before CountryName is read and the loop
                ' starts.
                .Rewind()
                lbl_Country2.Text = cbxitem.Name

                ' The flag is loaded only when the matching gif exists under FLAGBPATH; otherwise
                ' Pic_Country stays empty.
                If System.IO.File.Exists(FLAGBPATH & Trim(.CountryName) & ".gif") Then
                    Pic_Country.Image = GetBigFlagIcon(Trim(.CountryName))
                End If

                Do While .EOF = False
                    lst_Player.Items.Add(New ComboBoxItems(.PlayerName, .PlayerID))
                    .MoveNext()
                Loop
            Else
                ' This placeholder has ID 0, which the selection handler treats as "not a player",
                ' so Next cannot be enabled for it.
                lst_Player.Items.Add(New ComboBoxItems("No match Player.", 0))
            End If
        End With

    End Sub

    Private Sub lst_Player_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles lst_Player.SelectedIndexChanged
        Dim cbxitem As New ComboBoxItems

        ' SelectedIndex becomes -1 when the list is cleared or nothing is selected.
        If lst_Player.SelectedIndex = -1 Then
            Exit Sub
        End If

        Pic_Player.Image = Nothing
        Pic_Player2.Image = Nothing
        lbl_PlayerName.Text = ""

        cbxitem = CType(lst_Player.Items(lst_Player.SelectedIndex), ComboBoxItems)

        ' If it a spacer line
        If cbxitem.ID = 0 Then
            Exit Sub
        End If

        lbl_PlayerName.Text = cbxitem.Name
        but_next.Enabled = True

        Pic_Player.Image = GetPlayerPhoto(cbxitem.Name)
        ' The same photo is shown on both panels, so the skills panel shows the player too.
        Pic_Player2.Image = Pic_Player.Image

        ShowEventsEntered(cbxitem.ID)
    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub

    Private Sub but_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_next.Click
        Dim ctrx As WS

        ctrx = New WS
        With ctrx
            .ConnectionString = dbConn
            .Where.PlayerID.Value = lst_Player.Items(lst_Player.SelectedIndex).ID
            .Where.PlayerID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load()

            ' Any existing WS row for this player blocks the step, so a player can be added to WS
            ' only once.
            If .RowCount > 0 Then
                ' Player Entered, Exit it
                MsgBox("Player " & Trim(lbl_PlayerName.Text) & " already entered Women Single events.", MsgBoxStyle.Information, "Add / Edit Women Single")
                Exit Sub
            End If
        End With

        pnl_SetSkills.BringToFront()

    End Sub

    Private Sub but_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Back.Click
        Pnl_SelectPlayer.BringToFront()
    End Sub

    Private Sub but_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Save.Click
        Dim ctrx As WS

        ' Check control permission
        If rbx_User.Checked Then
            ctrx = New WS
            With ctrx
                .ConnectionString = dbConn
                .Where.Control.Value = "User"
                .Where.Control.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

                ' Check User Cannot control more than 2 players at a time
                If lmode = "Edit" Then
                    .Where.WSID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
                    .Where.WSID.Value = lWSID
                    .Where.WSID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.NotEqual
                End If

                .Query.Load()

                If .RowCount >= 2 Then
                    MsgBox("User allow to take control maximun 2 players.", MsgBoxStyle.Information, "Add/Edit Women Single")
                    Exit Sub
                End If
            End With
        End If

        ' Check Total setting
        If (bar_Speed.Value + bar_Stamina.Value + bar_Consistency.Value + bar_NetShot.Value + bar_Serve.Value) > 440 Then
            MsgBox("Invalid skill setting.", MsgBoxStyle.Information, "Add/Edit Women Single")
            Exit Sub
        End If

        ctrx = New WS
        With ctrx
            .ConnectionString = dbConn

            If lmode = "Add" Then
                .AddNew()
                ' New entries start with Performance 999999 and the PlayerID of the selected list
                ' item.
                .Performance = 999999
                .PlayerID = lst_Player.Items.Item(lst_Player.SelectedIndex).ID
            Else
                ' Any mode other than "Add" updates the existing row found by lWSID.
                .LoadByPrimaryKey(lWSID)
            End If

            ' Control is saved as the radio button's Text. The Edit check against "User" and the
            ' limit query therefore depend on rbx_User's text being "User".
            .Control = IIf(rbx_User.Checked, rbx_User.Text, rbx_System.Text)
            .Speed = bar_Speed.Value
            .Stamina = bar_Stamina.Value
            .Defensive = bar_Type.Value
            .Consistence = bar_Consistency.Value
            .Netshot = bar_NetShot.Value
            .Serve = bar_Serve.Value
            .Warmup = bar_Warmup.Value
            .Save()

            ' Keeps the WSID of the saved row, which for an insert is the new row's key.
            lWSID = ctrx.WSID
        End With

        ' Runs before the message and the close, so the refresh happens while this form is still
        ' open.
        LoadUserControl("WS")
        MsgBox("Women Single " & Trim(lbl_PlayerName.Text) & " save sucessful!", MsgBoxStyle.Information, "Add/Edit Women Single")
        Me.Close()

    End Sub

    ''' <summary>
    ''' Fills lst_EventsEntered with one row per event the player has entered: WS first, then each
    ''' WD pairing, then each XD pairing, with the partner's name and country code.
    ''' </summary>
    Private Sub ShowEventsEntered(ByVal PlayerID As Integer)
        Dim ctrx As WS
        Dim WDctrx As V_WD
        Dim XDctrx As V_XD
        Dim ctr As Integer

        ctrx = New WS
        WDctrx = New V_WD
        XDctrx = New V_XD
        ' ctr is the index of the last row added; -1 means no rows, which the check at the end
        ' relies on.
        ctr = -1
        lst_EventsEntered.Rows.Clear()


        With ctrx
            .ConnectionString = dbConn
            .Where.PlayerID.Value = PlayerID
            .Where.PlayerID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load()

            ' WS adds at most one row, whatever RowCount is, and the partner cell stays blank.
            If .RowCount > 0 Then
                ctr += 1
                lst_EventsEntered.Rows.Add()
                lst_EventsEntered.Rows(ctr).Height = 21

                lst_EventsEntered.Rows(ctr).Cells(0).Value = "WS"
                lst_EventsEntered.Rows(ctr).Cells(1).Value = ""
            End If
        End With

        ' Women Double
        With WDctrx
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            ' The filter is PlayerID1 = id OR PlayerID2 = id, so pairings with the player in
            ' either slot are found.
            .Where.PlayerID2.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.Or
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load()

            If .RowCount > 0 Then

                .Rewind()

                Do While Not .EOF

                    ctr += 1
                    lst_EventsEntered.Rows.Add()
                    lst_EventsEntered.Rows(ctr).Height = 21

                    lst_EventsEntered.Rows(ctr).Cells(0).Value = "WD"

                    ' The partner is whichever slot is not the player. If the player is PlayerID2,
                    ' slot 1 is shown, otherwise slot 2.
                    If .PlayerID2 = PlayerID Then
                        lst_EventsEntered.Rows(ctr).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    Else
                        lst_EventsEntered.Rows(ctr).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    End If

                    .MoveNext()

                Loop

            End If
        End With

        ' Mixed Double
        With XDctrx
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.PlayerID2.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.Or
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load()

            If .RowCount > 0 Then

                .Rewind()

                Do While Not .EOF

                    ctr += 1
                    lst_EventsEntered.Rows.Add()
                    lst_EventsEntered.Rows(ctr).Height = 21

                    lst_EventsEntered.Rows(ctr).Cells(0).Value = "XD"

                    ' Same partner rule as for WD, here applied to mixed doubles pairs.
                    If .PlayerID2 = PlayerID Then
                        lst_EventsEntered.Rows(ctr).Cells(1).Value = .PlayerName1 & " (" & .CountryCode1 & ")"
                    Else
                        lst_EventsEntered.Rows(ctr).Cells(1).Value = .PlayerName2 & " (" & .CountryCode2 & ")"
                    End If

                    .MoveNext()

                Loop

            End If
        End With

        ' The first row is deselected only when at least one row was added; with no rows, Rows(0)
        ' does not exist.
        If ctr > -1 Then
            lst_EventsEntered.Rows(0).Selected = False
        End If

    End Sub

End Class
