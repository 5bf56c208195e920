' Creates, edits and deletes one tournament record through dOOdads entity objects, using dbConn
' for each query. PassData must run first: it records the mode, loads an existing tournament's
' fields in Edit mode, and then fills the organiser and host-country combo boxes. That order lets
' lOrgID and lHostCountry preselect items. Saving runs a chain of checks, writes the row, and sets
' lContinue for the caller. The checks cover input, host-country players, dates within seven days
' of another tournament, the latest completed tournament, and a same-organiser same-year repeat.
' The organiser combo's change handler and the bidding dialog both feed the host country and city
' fields.
Imports MyGeneration.dOOdads
Public Class frmAddEditTournament
    ''' <summary>
    ''' Holds the edited tournament's key and is overwritten with the saved row's key after Save; in
    ''' Add mode it stays 0 until then, so the overlap query excludes ID 0.
    ''' </summary>
    Public lTournamentID As Integer
    ''' <summary>
    ''' Result for the caller. It is False after Close, Delete, or saving a tournament other than
    ''' the current one, and True when the saved tournament is the current one or no current
    ''' tournament exists.
    ''' </summary>
    Public lContinue As Boolean
    ''' <summary>
    ''' Compared literally with "Edit" and "Add"; Save treats anything other than "Add" as an update
    ''' of lTournamentID.
    ''' </summary>
    Private lmode As String
    ''' <summary>
    ''' Organiser of the loaded tournament, used to preselect cbo_TournamentOrg; stays 0 in Add mode
    ''' so nothing is preselected.
    ''' </summary>
    Private lOrgID As Integer
    ''' <summary>
    ''' Host country ID fixed by the organiser; 0 means the organiser has no fixed host, so the
    ''' country combo and bidding button are offered.
    ''' </summary>
    Private lhost As Integer
    ''' <summary>
    ''' Host country name stored on the tournament, matched against trimmed country names when the
    ''' country combo is filled.
    ''' </summary>
    Private lHostCountry As String

    Public Sub PassData(ByVal Mode As String, Optional ByVal TournamentID As Integer = 0)
        Dim tTournamentOrg As New TournamentOrg()
        Dim lTournament As New V_Tournaments
        Dim tCountries As New Countries()

        lmode = Mode
        If Mode = "Edit" Then
            lTournamentID = TournamentID

            With lTournament
                .ConnectionString = dbConn
                .Where.TournamentID.Value = TournamentID
                .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
                .Query.Load("AND")

                ' If no row matches the ID, every field stays blank and the form behaves like an
                ' empty edit.
                If .RowCount > 0 Then
                    lOrgID = CInt(.OrgID)
                    lHostCountry = .HostCountry
                    txt_HostCity.Text = .HostCity
                    ' Any nonzero value counts as selected; Save stores CInt(True), which is -1 in
                    ' VB, so a test against 1 would fail.
                    chk_MS.Checked = (.MSEvents <> 0)
                    chk_MD.Checked = (.MDEvents <> 0)
                    chk_WS.Checked = (.WSEvents <> 0)
                    chk_WD.Checked = (.WDEvents <> 0)
                    chk_XD.Checked = (.XDEvents <> 0)
                    txt_StartDate.Text = DisplayDate(.StartDate)
                    ' A tournament with no events selected shows Pic_BWFMember instead of the
                    ' checkboxes, the same visibility switch the organiser handler applies for
                    ' Level > 90.
                    If .MSEvents <> 0 OrElse .MDEvents <> 0 OrElse .WSEvents <> 0 OrElse .WDEvents <> 0 OrElse .XDEvents <> 0 Then
                        chk_MD.Visible = True
                        chk_MS.Visible = True
                        chk_WD.Visible = True
                        chk_WS.Visible = True
                        chk_XD.Visible = True
                        Pic_BWFMember.Visible = False
                    Else
                        chk_MD.Visible = False
                        chk_MS.Visible = False
                        chk_WD.Visible = False
                        chk_WS.Visible = False
                        chk_XD.Visible = False
                        Pic_BWFMember.Visible = True
                    End If
                End If
                ' Editing the current tournament relabels Save as "Continue"; saving it then sets
                ' lContinue to True.
                If CurrentTournament.RowCount > 0 AndAlso lTournamentID = CurrentTournament.TournamentID Then
                    but_Save.Text = "Continue"
                End If
            End With
            but_delete.Visible = True
        Else
            but_delete.Visible = False
        End If

        With tTournamentOrg
            .ConnectionString = dbConn

            .Query.AddOrderBy("TournamentName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                While Not .EOF
                    ' Setting SelectedIndex below fires cbo_TournamentOrg_SelectedIndexChanged
                    ' while the country combo is still empty. That handler can reset lhost and
                    ' re-set checkbox visibility from the organiser's Level.
                    cbo_TournamentOrg.Items.Add(New ComboBoxItems(.TournamentName, CInt(.OrgID)))
                    If lOrgID = .OrgID Then
                        cbo_TournamentOrg.SelectedIndex = cbo_TournamentOrg.Items.Count - 1
                        lhost = CInt(.HostCountry)
                    End If
                    .MoveNext()
                End While

                ' These lines run after the loop and so override whatever the change handler set
                ' for the bidding button and country combo.
                If Mode = "Add" Then
                    but_bidding.Visible = False
                    cbo_HostCountry.Enabled = False
                Else
                    If lhost = 0 Then
                        but_bidding.Visible = True
                        cbo_HostCountry.Enabled = True
                    Else
                        but_bidding.Visible = False
                        cbo_HostCountry.Enabled = False
                    End If
                End If
            End If
        End With

        With tCountries
            .ConnectionString = dbConn

            .Query.AddOrderBy("CountryName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                While Not .EOF
                    cbo_HostCountry.Items.Add(New ComboBoxItems(.CountryName, CInt(.CountryID)))
                    ' Names are trimmed before comparison, so trailing spaces in the stored
                    ' country name do not prevent the preselection.
                    If lHostCountry = Trim(.CountryName) Then
                        cbo_HostCountry.SelectedIndex = cbo_HostCountry.Items.Count - 1
                    End If
                    .MoveNext()
                End While
            End If
        End With
    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        lContinue = False
        Me.Close()
    End Sub

    Private Sub but_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Save.Click
        Dim lDate As String, index1 As Integer

        ' Checks run in order; the first failure shows a message, focuses the offending control
        ' and exits without saving.
        If cbo_TournamentOrg.SelectedIndex = -1 Then
            MsgBox("Please select Tournament Name.", MsgBoxStyle.Information, "Setup Tournament Events")
            cbo_TournamentOrg.Focus()
            Exit Sub
        ElseIf Trim(txt_StartDate.Text) = "" Then
            MsgBox("Please select Start Date.", MsgBoxStyle.Information, "Setup Tournament Events")
            Pic_CalendarIcon.Focus()
            Exit Sub
        ElseIf Pic_BWFMember.Visible = False AndAlso chk_MS.Checked = False AndAlso chk_MD.Checked = False AndAlso chk_WS.Checked = False AndAlso chk_WD.Checked = False AndAlso chk_XD.Checked = False Then
            MsgBox("Please select at lease 1 event.", MsgBoxStyle.Information, "Setup Tournament Events")
            chk_MS.Focus()
            Exit Sub
        ElseIf cbo_HostCountry.SelectedIndex = -1 Then
            MsgBox("Please select Host Country.", MsgBoxStyle.Information, "Setup Tournament Events")
            cbo_HostCountry.Focus()
            Exit Sub
        ElseIf Trim(txt_HostCity.Text) = "" Then
            MsgBox("Please enter Host City.", MsgBoxStyle.Information, "Setup Tournament Events")
            txt_HostCity.Focus()
            Exit Sub
        End If

        '-- Check host country has enough player
        If InStr(cbo_TournamentOrg.Items(cbo_TournamentOrg.SelectedIndex).Name, "Thomas") <> 0 Then
            Dim lPlayer As New V_Country_TeamMen

            With lPlayer
                .ConnectionString = dbConn
                .Query.AddOrderBy("CountryName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
                .Query.Load("AND")

                If .RowCount > 0 Then
                    .Rewind()
                    index1 = 0
                    While Not .EOF
                        If .CountryName = cbo_HostCountry.Items(cbo_HostCountry.SelectedIndex).Name Then
                            Exit While
                        End If
                        index1 += 1
                        .MoveNext()
                    End While
                End If

                ' Example: three rows with no matching name give index1 = 3 = RowCount, so the
                ' save is refused; a match on the second row gives 1 and passes.
                If index1 = .RowCount Then
                    MsgBox("Host Country Do Not has enough player," & vbLf & vbCr & "Please select other Country.", MsgBoxStyle.Information, "Setup Tournament Events")
                    txt_HostCity.Focus()
                    Exit Sub
                End If
            End With
        End If
        If InStr(cbo_TournamentOrg.Items(cbo_TournamentOrg.SelectedIndex).Name, "Uber") <> 0 Then
            Dim lPlayer As New V_Country_TeamWomen

            With lPlayer
                .ConnectionString = dbConn
                .Query.AddOrderBy("CountryName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
                .Query.Load("AND")

                If .RowCount > 0 Then
                    .Rewind()
                    index1 = 0
                    While Not .EOF
                        If .CountryName = cbo_HostCountry.Items(cbo_HostCountry.SelectedIndex).Name Then
                            Exit While
                        End If
                        index1 += 1
                        .MoveNext()
                    End While
                End If

                If index1 = .RowCount Then
                    MsgBox("Host Country Do Not has enough player," & vbLf & vbCr & "Please select other Country.", MsgBoxStyle.Information, "Setup Tournament Events")
                    txt_HostCity.Focus()
                    Exit Sub
                End If
            End With
        End If

        'Check Host Country time over lap
        Dim lTournament As New Tournaments

        ' Builds an exclusive window seven days either side of the start date, for example day 10
        ' gives bounds day 3 and day 17. Both bounds go through SQLiteDate so they compare in the
        ' stored string form.
        lDate = DateAdd(DateInterval.Day, -7, CDate(txt_StartDate.Text))
        lDate = Format(CDate(lDate), "dd-MMM-yyyy")
        lDate = SQLiteDate(lDate)
        Dim lDate1 As String = DateAdd(DateInterval.Day, 7, CDate(txt_StartDate.Text))
        lDate1 = Format(CDate(lDate1), "dd-MMM-yyyy")
        lDate1 = SQLiteDate(lDate1)

        With lTournament
            .ConnectionString = dbConn
            .Where.StartDate.Value = lDate
            .Where.StartDate.Operator = MyGeneration.dOOdads.WhereParameter.Operand.GreaterThan
            ' TearOff adds a second StartDate condition, so both the lower and the upper bound
            ' apply.
            With .Where.TearOff.StartDate
                .Value = lDate1
                .Operator = MyGeneration.dOOdads.WhereParameter.Operand.LessThan
            End With
            ' Excludes the tournament being edited, so it never clashes with its own stored date.
            .Where.TournamentID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.NotEqual
            .Query.Load("AND")

            If .RowCount > 0 AndAlso .TournamentID <> lTournamentID Then
                MsgBox("Tournament Event date crash with other tournament." & vbLf & vbCr & "Please select other date.", MsgBoxStyle.Information, "Setup Tournament Events")
                Pic_CalendarIcon.Focus()
                Exit Sub
            End If
        End With

        'Check completed tournament time
        lDate = DateAdd(DateInterval.Day, -7, CDate(txt_StartDate.Text))
        lDate = Format(CDate(lDate), "dd-MMM-yyyy")
        lDate = SQLiteDate(lDate)
        lTournament = New Tournaments
        With lTournament
            .ConnectionString = dbConn
            .Where.Status.Value = "Completed"
            .Where.Status.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.AddOrderBy("StartDate", MyGeneration.dOOdads.WhereParameter.Dir.DESC)
            .Query.Top = 1
            .Query.Load("AND")

            If .RowCount > 0 AndAlso .TournamentID <> lTournamentID Then
                If .StartDate > lDate Then
                    MsgBox("Tournament Event date crash with other tournament." & vbLf & vbCr & "Please select other date.", MsgBoxStyle.Information, "Setup Tournament Events")
                    Pic_CalendarIcon.Focus()
                    Exit Sub
                End If
            End If
        End With

        'Check same tournament crash at same year
        lTournament = New Tournaments
        With lTournament
            .ConnectionString = dbConn
            .Where.OrgID.Value = cbo_TournamentOrg.Items(cbo_TournamentOrg.SelectedIndex).ID
            .Where.OrgID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.AddOrderBy("StartDate", MyGeneration.dOOdads.WhereParameter.Dir.DESC)
            .Query.Top = 1
            .Query.Load("AND")

            If .RowCount > 0 AndAlso .TournamentID <> lTournamentID Then
                If .StartDate.Substring(0, 4) = txt_StartDate.Text.Substring(7, 4) Then
                    MsgBox("Tournament " & cbo_TournamentOrg.Items(cbo_TournamentOrg.SelectedIndex).Name & " " & txt_StartDate.Text.Substring(7, 4) & (vbLf & vbCr) & "already exist in the system!" & (vbLf & vbCr) & "Please select other year.", MsgBoxStyle.Information, "Setup Tournament Events")
                    Pic_CalendarIcon.Focus()
                    Exit Sub
                End If
            End If
        End With

        'Save tournament event
        lTournament = New Tournaments
        With lTournament
            .ConnectionString = dbConn
            ' Add creates a new row; any other mode reloads the existing row by key and overwrites
            ' it.
            If lmode = "Add" Then
                .AddNew()
            Else
                .LoadByPrimaryKey(lTournamentID)
            End If
            .OrgID = CLng(cbo_TournamentOrg.Items(cbo_TournamentOrg.SelectedIndex).ID)
            .StartDate = SQLiteDate(txt_StartDate.Text)
            .MSEvents = CInt(chk_MS.Checked)
            .MDEvents = CInt(chk_MD.Checked)
            .WSEvents = CInt(chk_WS.Checked)
            .WDEvents = CInt(chk_WD.Checked)
            .XDEvents = CInt(chk_XD.Checked)
            ' Every save, including an edit, resets Status to "Schedule".
            .Status = "Schedule"
            .HostCountry = CStr(cbo_HostCountry.Items(cbo_HostCountry.SelectedIndex).Name)
            .HostCity = txt_HostCity.Text.Trim()
            .Save()
            ' Reading the key back after Save gives Add mode the newly generated ID used by the
            ' lContinue test below.
            lTournamentID = CInt(.TournamentID)
        End With

        ' Saving a tournament that is not the current one only confirms the save; saving the
        ' current one, or saving when none is current, asks the caller to continue.
        If CurrentTournament.RowCount > 0 AndAlso lTournamentID <> CurrentTournament.TournamentID Then
            MsgBox("Tournament " & cbo_TournamentOrg.Items(cbo_TournamentOrg.SelectedIndex).Name & " " & txt_StartDate.Text.Substring(7, 4) & (vbLf & vbCr) & " save sucessful!", MsgBoxStyle.Information, "Setup Tournament Events")
            lContinue = False
        Else
            lContinue = True
        End If
        ' Current-tournament state and the main calendar are refreshed before closing so they
        ' reflect the saved row.
        LoadCurrentTournament()
        frmMain.RefreshMainPanel_Calendar()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Applies the chosen organiser's rules. A fixed HostCountry selects the matching country ID
    ''' and locks the combo. Zero clears the selection, resets lhost and offers bidding. Level above
    ''' 90 swaps the event checkboxes for Pic_BWFMember.
    ''' </summary>
    Private Sub cbo_TournamentOrg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TournamentOrg.SelectedIndexChanged
        Dim lEvents As New TournamentOrg()
        Dim index As Integer

        If cbo_TournamentOrg.SelectedIndex > -1 Then
            With lEvents
                .ConnectionString = dbConn
                .LoadByPrimaryKey(CLng(cbo_TournamentOrg.Items(cbo_TournamentOrg.SelectedIndex).ID))
                If .RowCount > 0 Then
                    If .HostCountry <> 0 Then
                        lhost = CInt(.HostCountry)
                        ' The loop does not stop at a match, so if IDs repeat the last matching
                        ' item is selected.
                        For index = 0 To cbo_HostCountry.Items.Count - 1
                            If cbo_HostCountry.Items(index).ID = lhost Then
                                cbo_HostCountry.SelectedIndex = index
                            End If
                        Next index
                        cbo_HostCountry.Enabled = False
                        but_bidding.Visible = False
                    Else
                        cbo_HostCountry.SelectedIndex = -1
                        cbo_HostCountry.Enabled = True
                        but_bidding.Visible = True
                        lhost = 0
                    End If
                    If .Level > 90 Then
                        chk_MD.Visible = False
                        chk_MS.Visible = False
                        chk_WD.Visible = False
                        chk_WS.Visible = False
                        chk_XD.Visible = False
                        Pic_BWFMember.Visible = True
                    Else
                        chk_MD.Visible = True
                        chk_MS.Visible = True
                        chk_WD.Visible = True
                        chk_WS.Visible = True
                        chk_XD.Visible = True
                        Pic_BWFMember.Visible = False
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub Pic_CalendarIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_CalendarIcon.Click
        Dim lRtnVal As String
        ' The picker is positioned from the icon offset by the form's screen location plus a small
        ' margin.
        Dim xPoint As Integer = Me.Pic_CalendarIcon.Location.X + Me.Location.X + 3
        Dim yPoint As Integer = Me.Pic_CalendarIcon.Location.Y + Me.Location.Y + 45

        ' Default date priority: the existing text in Edit mode, then the current tournament's
        ' start, then the newest tournament by StartDate, else empty.
        If lmode = "Edit" AndAlso txt_StartDate.Text.Trim <> "" Then
            lRtnVal = CalendarPicker(xPoint, yPoint, txt_StartDate.Text.Trim)
        Else
            If CurrentTournament.RowCount > 0 Then
                lRtnVal = CalendarPicker(xPoint, yPoint, DisplayDate(CurrentTournament.StartDate))
            Else
                Dim lTournament As New Tournaments

                With lTournament
                    .ConnectionString = dbConn
                    .Query.Top = 1
                    .Query.AddOrderBy("StartDate", MyGeneration.dOOdads.WhereParameter.Dir.DESC)
                    .Query.Load("AND")
                End With

                If lTournament.RowCount > 0 Then
                    lRtnVal = CalendarPicker(xPoint, yPoint, DisplayDate(lTournament.StartDate))
                Else
                    lRtnVal = CalendarPicker(xPoint, yPoint, "")
                End If
            End If
        End If
        ' "" from the picker clears the date, "Cancel" leaves it unchanged, and any other value
        ' becomes the new date.
        If lRtnVal = "" Then
            Me.txt_StartDate.Text = ""
        ElseIf lRtnVal <> "Cancel" Then
            Me.txt_StartDate.Text = lRtnVal
        End If
    End Sub

    ''' <summary>
    ''' Runs only after a Yes answer. If the key is not found nothing is deleted, but the refresh
    ''' and close still happen.
    ''' </summary>
    Private Sub but_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_delete.Click
        If MsgBox("Are you sure you want to delete this tournament ?", MsgBoxStyle.YesNo, "Delete Tournament") = MsgBoxResult.Yes Then
            Dim lTournament As New Tournaments

            With lTournament
                .ConnectionString = dbConn
                .LoadByPrimaryKey(lTournamentID)
                If .RowCount > 0 Then
                    .MarkAsDeleted()
                    .Save()
                End If
            End With

            LoadCurrentTournament()
            frmMain.RefreshMainPanel_Calendar()
            lContinue = False
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Fills the host-country combo like the block in PassData, but matches names exactly, without
    ''' trimming.
    ''' </summary>
    Private Sub LoadHostCountry()
        Dim tCountries As New Countries()

        With tCountries
            .ConnectionString = dbConn

            .Query.AddOrderBy("CountryName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                While Not .EOF
                    cbo_HostCountry.Items.Add(New ComboBoxItems(.CountryName, CInt(.CountryID)))
                    If lHostCountry = .CountryName Then
                        cbo_HostCountry.SelectedIndex = cbo_HostCountry.Items.Count - 1
                    End If
                    .MoveNext()
                End While
            End If
        End With
    End Sub

    ''' <summary>
    ''' Opens the bidding dialog modally after an organiser and start date are chosen. The dialog
    ''' reports back only through BidWinCountry and BidWinCity.
    ''' </summary>
    Private Sub but_bidding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_bidding.Click
        Dim lBidding As New frmHostBids
        Dim index As Integer
        Dim lname As String
        Dim lstartDate As String

        If cbo_TournamentOrg.SelectedIndex = -1 OrElse Trim(txt_StartDate.Text) = "" Then
            MsgBox("Please select start data first!", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If

        ' Cleared first so that non-empty values after ShowDialog can only come from this dialog
        ' run.
        BidWinCountry = ""
        BidWinCity = ""
        ' The title year and name come from the current tournament when one exists, otherwise from
        ' the entered date and selected organiser.
        If CurrentTournament.RowCount > 0 Then
            lname = CurrentTournament.StartDate.Substring(0, 4) & " " & CurrentTournament.TournamentName
        Else
            lstartDate = SQLiteDate(txt_StartDate.Text)
            lname = lstartDate.Substring(0, 4) & " " & cbo_TournamentOrg.Items(cbo_TournamentOrg.SelectedIndex).Name
        End If
        lBidding.Text = lname & " - Host Bidding"


        lBidding.ShowDialog()
        If BidWinCity <> "" Then
            txt_HostCity.Text = BidWinCity
        End If
        ' The winning country is matched by display name; the last matching item wins.
        If BidWinCountry <> "" Then
            For index = 0 To cbo_HostCountry.Items.Count - 1
                If cbo_HostCountry.Items(index).Name = BidWinCountry Then
                    cbo_HostCountry.SelectedIndex = index
                End If
            Next index
        End If
    End Sub

End Class
