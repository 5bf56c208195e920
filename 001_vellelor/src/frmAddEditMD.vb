' Runs the form for adding or editing a men's doubles pair. In add mode the user picks a country
' and a player on each side, Next checks the pair, and the skill panel is shown. In edit mode
' PassData loads the stored pair from V_MD and opens straight on the skill panel. Save checks the
' user-control limit and the skill total, then writes an MD record that is either new or loaded by
' primary key. lmode and lMDID carry the mode and record id from PassData to the save step, so
' PassData must run before the form is used.
Imports MyGeneration.dOOdads
Public Class frmAddEditMD
    ''' <summary>
    ''' Holds the mode string set by PassData. Any value other than "Edit" shows the add panels, and
    ''' in but_Save_Click any value other than "Add" loads the record by primary key.
    ''' </summary>
    Dim lmode As String
    ''' <summary>
    ''' Holds the MD record id being edited. In edit mode it is excluded from the user-control
    ''' count, and after a save it holds the saved record's MDID.
    ''' </summary>
    Public lMDID As Integer

    ''' <summary>
    ''' Sets up the form for the given mode. "Edit" reads one row of the V_MD view by MDID into
    ''' labels, skill bars and pictures. Any other mode loads every country in ascending name order
    ''' into both country combos, with CountryID as each item's ID.
    ''' </summary>
    Public Sub PassData(ByVal Mode As String, Optional ByVal TourNo As Integer = 0, Optional ByVal MDID As Integer = 0)
        Dim objcty As Countries
        Dim objMD As V_MD

        objcty = New Countries
        lmode = Mode
        lMDID = MDID
        ' Edit mode hides Back, so the pair cannot be changed; only the skills and the control
        ' choice are editable.
        If lmode = "Edit" Then
            pnl_SetSkills.BringToFront()
            but_Back.Visible = False
            objMD = New V_MD
            With objMD
                .ConnectionString = dbConn
                .Where.MDID.Value = MDID
                .Where.MDID.Operator = WhereParameter.Operand.Equal_
                .Query.Load()
            End With
            ' If no row matches MDID, every control keeps its designer value.
            If objMD.RowCount > 0 Then
                lbl_PlayerName1.Text = objMD.PlayerName
                lbl_Country1.Text = objMD.CountryName
                lbl_PlayerName2.Text = objMD.PlayerName_1
                lbl_Country2.Text = objMD.CountryName_1
                bar_Speed.Value = objMD.Speed
                bar_Stamina.Value = objMD.Stamina
                bar_Type.Value = objMD.Defensive
                bar_Consistency.Value = objMD.Consistence
                bar_NetShot.Value = objMD.Netshot
                bar_Serve.Value = objMD.Serve
                bar_Warmup.Value = objMD.Warmup
                ' EndParthner is read as a number, and any nonzero value checks the box; save
                ' writes the checkbox Boolean back.
                chk_end.Checked = (objMD.EndParthner <> 0)
                ' Only the exact text "User" selects the user radio button; any other stored value
                ' selects system control.
                If objMD.Control = "User" Then
                    rbx_User.Checked = True
                Else
                    rbx_System.Checked = True
                End If
                Pic_Player3.Image = GetPlayerPhoto(objMD.PlayerName)
                Pic_Player4.Image = GetPlayerPhoto(objMD.PlayerName_1)
                ' Country names are trimmed before the flag lookup, so padded names still find
                ' their icon.
                Pic_Country1.Image = GetBigFlagIcon(Trim(objMD.CountryName))
                Pic_Country2.Image = GetBigFlagIcon(Trim(objMD.CountryName_1))
            End If
        Else
            pnl_SelectPlayer.BringToFront()
            ' Next stays disabled until both player lists have a real player selected.
            but_next.Enabled = False
            but_Back.Visible = True
            With objcty
                .ConnectionString = dbConn
                .Query.AddOrderBy(Countries.ColumnNames.CountryName, WhereParameter.Dir.ASC)
                .Query.Load()
            End With
            If objcty.RowCount > 0 Then
                While Not objcty.EOF
                    cbo_Country1.Items.Add(New ComboBoxItems(objcty.CountryName, objcty.CountryID))
                    cbo_Country2.Items.Add(New ComboBoxItems(objcty.CountryName, objcty.CountryID))
                    objcty.MoveNext()
                End While
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the chosen pair before moving to the skills panel; nothing is saved here.
    ''' </summary>
    Private Sub but_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_next.Click
        Dim ObjMD As MD
        Dim objMD_Rev As MD
        ObjMD = New MD
        objMD_Rev = New MD

        ' This relies on both lists having a selection, which holds because Next is only enabled
        ' once both sides have a real player.
        If lst_Player1.Items(lst_Player1.SelectedIndex).ID = lst_Player2.Items(lst_Player2.SelectedIndex).ID Then
            MsgBox("Players cannot be the same person.", MsgBoxStyle.Information, "Add / Edit Men Double")
            Exit Sub
        End If

        'check data for save to database
        With ObjMD
            .ConnectionString = dbConn
            ' The pair is looked up in both slot orders because PlayerID1 and PlayerID2 are stored
            ' by position. For example, players 7 and 12 stored as (12, 7) pass this first query
            ' and are caught by the reversed query below.
            .Where.PlayerID1.Value = lst_Player1.Items(lst_Player1.SelectedIndex).ID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal_
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.AND_
            .Where.PlayerID2.Value = lst_Player2.Items(lst_Player2.SelectedIndex).ID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal_
            .Query.Load()
        End With
        If ObjMD.RowCount > 0 Then
            ' The labels hold the selected player names at this point, so the message shows the
            ' chosen pair.
            MsgBox("Pair " & Trim(lbl_PlayerName1.Text) & " and " & Trim(lbl_PlayerName2.Text) & vbLf & vbCr & " already entered Men Double events.", MsgBoxStyle.Information, "Add / Edit Men Double")
            Exit Sub
        End If

        With objMD_Rev
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = lst_Player2.Items(lst_Player2.SelectedIndex).ID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal_
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.AND_
            .Where.PlayerID2.Value = lst_Player1.Items(lst_Player1.SelectedIndex).ID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal_
            .Query.Load()
        End With
        If objMD_Rev.RowCount > 0 Then
            MsgBox("Pair " & Trim(lbl_PlayerName1.Text) & " and " & Trim(lbl_PlayerName2.Text) & vbLf & vbCr & " already entered Men Double events.", MsgBoxStyle.Information, "Add / Edit Men Double")
            Exit Sub
        End If

        ' The skills panel is reached only after the players differ and neither slot order exists.
        pnl_SetSkills.BringToFront()
    End Sub

    ''' <summary>
    ''' Returns to the selection panel; the lists and selections are left as they were.
    ''' </summary>
    Private Sub but_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Back.Click
        pnl_SelectPlayer.BringToFront()
    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each change of country reloads the side-1 player list.
    ''' </summary>
    Private Sub cbo_Country1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Country1.SelectedIndexChanged
        LoadPlayerLists1()
    End Sub

    ''' <summary>
    ''' Clears every side-1 display and disables Next before querying, so a player picked from the
    ''' previous country cannot carry over. It then loads male players of the selected country,
    ''' sorted by name.
    ''' </summary>
    Private Sub LoadPlayerLists1()
        Dim objPlayers As V_Players

        objPlayers = New V_Players
        lst_Player1.Items.Clear()
        Pic_Player1.Image = Nothing
        Pic_Player3.Image = Nothing
        Pic_Country1.Image = Nothing
        lbl_PlayerName1.Text = ""
        lbl_Country1.Text = ""
        but_next.Enabled = False
        With objPlayers
            .ConnectionString = dbConn
            .Where.Gender.Value = "M"
            .Where.Gender.Operator = WhereParameter.Operand.Equal_
            .Where.CountryID.Conjuction = WhereParameter.Conj.AND_
            .Where.CountryID.Value = cbo_Country1.Items(cbo_Country1.SelectedIndex).ID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal_
            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Query.Load()
        End With
        If objPlayers.RowCount > 0 Then
            ' Rewind puts the cursor on the first row, whose CountryName picks the flag file.
            objPlayers.Rewind()
            lbl_Country1.Text = cbo_Country1.Items(cbo_Country1.SelectedIndex).Name
            If System.IO.File.Exists(FLAGBPATH & Trim(objPlayers.CountryName) & ".gif") Then
                ' The file image is copied into a new Bitmap and the original is disposed by
                ' Using, so Image.FromFile does not keep the gif file locked.
                Using img As Image = Image.FromFile(FLAGBPATH & Trim(objPlayers.CountryName) & ".gif")
                    Pic_Country1.Image = New Bitmap(img)
                End Using
            End If
            While Not objPlayers.EOF
                lst_Player1.Items.Add(New ComboBoxItems(objPlayers.PlayerName, objPlayers.PlayerID))
                objPlayers.MoveNext()
            End While
        Else
            ' The placeholder has ID 0, which both selection handlers treat as "no player".
            lst_Player1.Items.Add(New ComboBoxItems("No match Player.", 0))
        End If
    End Sub

    Private Sub cbo_Country2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Country2.SelectedIndexChanged
        LoadPlayerLists2()
    End Sub

    ''' <summary>
    ''' Mirrors LoadPlayerLists1 for side 2, using its own list, pictures, labels and country combo.
    ''' </summary>
    Private Sub LoadPlayerLists2()
        Dim objPlayers As V_Players

        objPlayers = New V_Players
        lst_Player2.Items.Clear()
        Pic_Player2.Image = Nothing
        Pic_Player4.Image = Nothing
        Pic_Country2.Image = Nothing
        lbl_PlayerName2.Text = ""
        lbl_Country2.Text = ""
        but_next.Enabled = False
        With objPlayers
            .ConnectionString = dbConn
            .Where.Gender.Value = "M"
            .Where.Gender.Operator = WhereParameter.Operand.Equal_
            .Where.CountryID.Conjuction = WhereParameter.Conj.AND_
            .Where.CountryID.Value = cbo_Country2.Items(cbo_Country2.SelectedIndex).ID
            .Where.CountryID.Operator = WhereParameter.Operand.Equal_
            .Query.AddOrderBy(V_Players.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Query.Load()
        End With
        If objPlayers.RowCount > 0 Then
            objPlayers.Rewind()
            lbl_Country2.Text = cbo_Country2.Items(cbo_Country2.SelectedIndex).Name
            If System.IO.File.Exists(FLAGBPATH & Trim(objPlayers.CountryName) & ".gif") Then
                Using img As Image = Image.FromFile(FLAGBPATH & Trim(objPlayers.CountryName) & ".gif")
                    Pic_Country2.Image = New Bitmap(img)
                End Using
            End If
            While Not objPlayers.EOF
                lst_Player2.Items.Add(New ComboBoxItems(objPlayers.PlayerName, objPlayers.PlayerID))
                objPlayers.MoveNext()
            End While
        Else
            lst_Player2.Items.Add(New ComboBoxItems("No match Player.", 0))
        End If
    End Sub

    ''' <summary>
    ''' Shows the side-1 player and enables Next when side 2 also has a real player.
    ''' </summary>
    Private Sub lst_Player1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_Player1.SelectedIndexChanged
        Dim cbo As ComboBoxItems

        cbo = New ComboBoxItems
        ' SelectedIndex is -1 after the list is cleared during a reload, and that case is ignored.
        If lst_Player1.SelectedIndex = -1 Then Exit Sub

        Pic_Player1.Image = Nothing
        Pic_Player3.Image = Nothing
        lbl_PlayerName1.Text = ""

        cbo = CType(lst_Player1.Items(lst_Player1.SelectedIndex), ComboBoxItems)
        ' For the placeholder, the handler stops after clearing, leaving Next disabled as the list
        ' load set it.
        If cbo.ID = 0 Then Exit Sub
        lbl_PlayerName1.Text = cbo.Name
        ' Next is enabled only once the other list also has a real player selected.
        If lst_Player2.SelectedIndex >= 0 AndAlso CType(lst_Player2.Items(lst_Player2.SelectedIndex), ComboBoxItems).ID <> 0 Then
            but_next.Enabled = True
        End If
        Pic_Player1.Image = GetPlayerPhoto(cbo.Name)
        ' The same image goes to two boxes, one on the selection panel and one on the skills
        ' panel.
        Pic_Player3.Image = Pic_Player1.Image

        ' Fills the side-1 grid with the events this player has already entered.
        ShowEventsEntered1(cbo.ID)
    End Sub

    ''' <summary>
    ''' Mirrors the side-1 handler for side 2.
    ''' </summary>
    Private Sub lst_Player2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_Player2.SelectedIndexChanged
        Dim cbo As ComboBoxItems

        cbo = New ComboBoxItems
        If lst_Player2.SelectedIndex = -1 Then Exit Sub

        Pic_Player2.Image = Nothing
        Pic_Player4.Image = Nothing
        lbl_PlayerName2.Text = ""

        cbo = CType(lst_Player2.Items(lst_Player2.SelectedIndex), ComboBoxItems)
        If cbo.ID = 0 Then Exit Sub
        lbl_PlayerName2.Text = cbo.Name
        If lst_Player1.SelectedIndex >= 0 AndAlso CType(lst_Player1.Items(lst_Player1.SelectedIndex), ComboBoxItems).ID <> 0 Then
            but_next.Enabled = True
        End If
        Pic_Player2.Image = GetPlayerPhoto(cbo.Name)
        Pic_Player4.Image = Pic_Player2.Image

        ShowEventsEntered2(cbo.ID)
    End Sub

    ''' <summary>
    ''' Validates the settings, saves the MD record, calls LoadUserControl("MD"), reports success
    ''' and closes the form.
    ''' </summary>
    Private Sub but_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Save.Click
        Dim ObjMD As MD
        Dim lCheck As Boolean

        ' Counts MD rows whose Control is "User". In edit mode the record being edited is left
        ' out, so re-saving one of two user pairs counts 1 and passes, while adding a third counts
        ' 2 and is refused.
        If rbx_User.Checked Then
            'Check Control if User can control more than 2 player (for one tournament only).
            ObjMD = New MD
            ObjMD.ConnectionString = dbConn
            With ObjMD
                .ConnectionString = dbConn
                .Where.Control.Value = "User"
                .Where.Control.Operator = WhereParameter.Operand.Equal_
                If lmode = "Edit" Then
                    .Where.MDID.Conjuction = WhereParameter.Conj.AND_
                    .Where.MDID.Value = lMDID
                    .Where.MDID.Operator = WhereParameter.Operand.NotEqual_
                End If
                .Query.Load()
            End With
            If ObjMD.RowCount >= 2 Then
                MsgBox("User allow to take control maximun 2 pairs.", MsgBoxStyle.Information, "Add/Edit Men Double")
                Exit Sub
            End If
            ObjMD = Nothing
        End If

        ' Only five bars count toward the limit; bar_Type and bar_Warmup are left out. For
        ' example, 90+90+90+90+80 = 440 passes, but one point more is refused.
        If bar_Speed.Value + bar_Stamina.Value + bar_Consistency.Value + bar_NetShot.Value + bar_Serve.Value > 440 Then
            MsgBox("Invalid skill setting.", MsgBoxStyle.Information, "Add/Edit Men Double")
            Exit Sub
        End If

        ObjMD = New MD
        With ObjMD
            .ConnectionString = dbConn
            ' A new pair gets both player IDs, and MixCountry is True when the two country combos
            ' hold different IDs.
            If lmode = "Add" Then
                If cbo_Country1.Items(cbo_Country1.SelectedIndex).ID = cbo_Country2.Items(cbo_Country2.SelectedIndex).ID Then
                    lCheck = False
                Else
                    lCheck = True
                End If
                .AddNew()
                .Performance = 999999
                .PlayerID1 = lst_Player1.Items(lst_Player1.SelectedIndex).ID
                .PlayerID2 = lst_Player2.Items(lst_Player2.SelectedIndex).ID
                .MixCountry = lCheck
            Else
                ' An edit reloads the existing row, so its player IDs and MixCountry are kept and
                ' only the fields below change.
                .LoadByPrimaryKey(lMDID)
            End If
            ' Control stores the radio button's Text, so rbx_User's text must be exactly "User" to
            ' match the query above and the check in PassData.
            .Control = IIf(rbx_User.Checked, rbx_User.Text, rbx_System.Text)
            .Speed = bar_Speed.Value
            .Stamina = bar_Stamina.Value
            .Defensive = bar_Type.Value
            .Consistence = bar_Consistency.Value
            .Netshot = bar_NetShot.Value
            .Serve = bar_Serve.Value
            .Warmup = bar_Warmup.Value
            .EndParthner = chk_end.Checked
            .Save()
        End With
        ' lMDID is read back from the saved object, so it holds the saved record's key after an
        ' add as well as an edit.
        lMDID = ObjMD.MDID

        ' Runs after the save, so it is called once the new or changed row is in the database.
        LoadUserControl("MD")
        MsgBox("Men Double " & Trim(lbl_PlayerName1.Text) & " and " & Trim(lbl_PlayerName2.Text) & vbLf & vbCr & " save sucessful!", MsgBoxStyle.Information, "Add/Edit Men Double")

        Me.Close()

    End Sub

    ''' <summary>
    ''' Rebuilds the side-1 events grid. i is the last row index and starts at -1. One "MS" row is
    ''' added if any singles row exists. Then one row is added for each doubles pair and each mixed
    ''' pair the player is in, showing the partner's name and country code.
    ''' </summary>
    Private Sub ShowEventsEntered1(ByVal PlayerID As Integer)
        Dim objMS As MS
        Dim objMD As V_MD
        Dim objXD As V_XD
        Dim i As Integer

        objMS = New MS
        objMD = New V_MD
        objXD = New V_XD
        i = -1

        lst_EventsEntered1.Rows.Clear()
        With objMS
            .ConnectionString = dbConn
            .Where.PlayerID.Value = PlayerID
            .Where.PlayerID.Operator = WhereParameter.Operand.Equal_
            .Query.Load()
        End With
        If objMS.RowCount > 0 Then
            i = i + 1
            lst_EventsEntered1.Rows.Add()
            lst_EventsEntered1.Rows(i).Height = 21
            lst_EventsEntered1.Rows(i).Cells(0).Value = "MS"
            lst_EventsEntered1.Rows(i).Cells(1).Value = ""
        End If

        With objMD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal_
            ' The OR conjunction matches the player in either slot of the pair.
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR_
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal_
            .Query.Load()
        End With
        If objMD.RowCount > 0 Then
            objMD.Rewind()
            While Not objMD.EOF
                i = i + 1
                lst_EventsEntered1.Rows.Add()
                lst_EventsEntered1.Rows(i).Height = 21
                lst_EventsEntered1.Rows(i).Cells(0).Value = "MD"
                ' The partner is the player in the other slot. For example, player 5 in a row with
                ' PlayerID1=5 and PlayerID2=9 shows PlayerName_1, which is player 9.
                If objMD.PlayerID1 = PlayerID Then
                    lst_EventsEntered1.Rows(i).Cells(1).Value = objMD.PlayerName_1 & " (" & objMD.CountryCode_1 & ")"
                Else
                    lst_EventsEntered1.Rows(i).Cells(1).Value = objMD.PlayerName & " (" & objMD.CountryCode & ")"
                End If
                objMD.MoveNext()
            End While
        End If

        With objXD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal_
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR_
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal_
            .Query.Load()
        End With
        If objXD.RowCount > 0 Then
            objXD.Rewind()
            While Not objXD.EOF
                i = i + 1
                lst_EventsEntered1.Rows.Add()
                lst_EventsEntered1.Rows(i).Height = 21
                lst_EventsEntered1.Rows(i).Cells(0).Value = "XD"
                If objXD.PlayerID1 = PlayerID Then
                    lst_EventsEntered1.Rows(i).Cells(1).Value = objXD.PlayerName2 & " (" & objXD.CountryCode2 & ")"
                Else
                    lst_EventsEntered1.Rows(i).Cells(1).Value = objXD.PlayerName1 & " (" & objXD.CountryCode1 & ")"
                End If
                objXD.MoveNext()
            End While
        End If

        ' When at least one row was added, the grid's first row is deselected.
        If i > -1 Then lst_EventsEntered1.Rows(0).Selected = False
    End Sub

    ''' <summary>
    ''' Mirrors ShowEventsEntered1 for the side-2 grid.
    ''' </summary>
    Private Sub ShowEventsEntered2(ByVal PlayerID As Integer)
        Dim objMS As MS
        Dim objMD As V_MD
        Dim objXD As V_XD
        Dim i As Integer

        objMS = New MS
        objMD = New V_MD
        objXD = New V_XD
        i = -1

        lst_EventsEntered2.Rows.Clear()
        With objMS
            .ConnectionString = dbConn
            .Where.PlayerID.Value = PlayerID
            .Where.PlayerID.Operator = WhereParameter.Operand.Equal_
            .Query.Load()
        End With
        If objMS.RowCount > 0 Then
            i = i + 1
            lst_EventsEntered2.Rows.Add()
            lst_EventsEntered2.Rows(i).Height = 21
            lst_EventsEntered2.Rows(i).Cells(0).Value = "MS"
            lst_EventsEntered2.Rows(i).Cells(1).Value = ""
        End If

        With objMD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal_
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR_
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal_
            .Query.Load()
        End With
        If objMD.RowCount > 0 Then
            objMD.Rewind()
            While Not objMD.EOF
                i = i + 1
                lst_EventsEntered2.Rows.Add()
                lst_EventsEntered2.Rows(i).Height = 21
                lst_EventsEntered2.Rows(i).Cells(0).Value = "MD"
                If objMD.PlayerID1 = PlayerID Then
                    lst_EventsEntered2.Rows(i).Cells(1).Value = objMD.PlayerName_1 & " (" & objMD.CountryCode_1 & ")"
                Else
                    lst_EventsEntered2.Rows(i).Cells(1).Value = objMD.PlayerName & " (" & objMD.CountryCode & ")"
                End If
                objMD.MoveNext()
            End While
        End If

        With objXD
            .ConnectionString = dbConn
            .Where.PlayerID1.Value = PlayerID
            .Where.PlayerID1.Operator = WhereParameter.Operand.Equal_
            .Where.PlayerID2.Conjuction = WhereParameter.Conj.OR_
            .Where.PlayerID2.Value = PlayerID
            .Where.PlayerID2.Operator = WhereParameter.Operand.Equal_
            .Query.Load()
        End With
        If objXD.RowCount > 0 Then
            objXD.Rewind()
            While Not objXD.EOF
                i = i + 1
                lst_EventsEntered2.Rows.Add()
                lst_EventsEntered2.Rows(i).Height = 21
                lst_EventsEntered2.Rows(i).Cells(0).Value = "XD"
                If objXD.PlayerID1 = PlayerID Then
                    lst_EventsEntered2.Rows(i).Cells(1).Value = objXD.PlayerName2 & " (" & objXD.CountryCode2 & ")"
                Else
                    lst_EventsEntered2.Rows(i).Cells(1).Value = objXD.PlayerName1 & " (" & objXD.CountryCode1 & ")"
                End If
                objXD.MoveNext()
            End While
        End If

        ' When at least one row was added, the grid's first row is deselected.
        If i > -1 Then lst_EventsEntered2.Rows(0).Selected = False
    End Sub
End Class
