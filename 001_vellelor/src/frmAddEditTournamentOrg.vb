''' <summary>
''' Dialog that adds a new tournament organisation record or edits an existing one through the
''' TournamentOrg data object. The caller first calls PassData with a mode of "Add" or "Edit", plus
''' the record id for Edit. PassData stores these in fields, fills the form from the stored record,
''' and fills the country and level lists. but_Save_Click reads the same fields to validate the
''' input, then either adds a new row or reloads the record by id, writes the level and description,
''' and saves. A host country of 0 stands for the bids option, and rdo_Bids_CheckedChanged keeps the
''' country box in step with that choice.
''' </summary>
Public Class frmAddEditTournamentOrg
    ''' <summary>
    ''' Set by PassData. Save compares it with "Add", so any other value, including Nothing, is
    ''' handled as an edit.
    ''' </summary>
    Private lmode As String
    ''' <summary>
    ''' Holds the id of the record being edited. After a save it holds the OrgID read back from the
    ''' saved row, which Save tests against 0 to decide success.
    ''' </summary>
    Public lOrgID As Integer

    ''' <summary>
    ''' Call this before the form is used, because it sets lmode and lOrgID, which Save depends on.
    ''' The record is loaded first so that lHostCountry and lLevel are known when the two lists are
    ''' filled and their matching items are selected.
    ''' </summary>
    Public Sub PassData(ByVal Mode As String, Optional ByVal OrgID As Integer = Nothing)

        Dim lcountryObj As New Countries
        Dim lHostCountry As Integer
        Dim llevelObj As New Levels
        Dim lLevel As Integer
        Dim lTournamentOrgObj As New TournamentOrg

        lmode = Mode
        ' The mode string is compared exactly, so only "Edit" loads a record, and any other value
        ' leaves every input enabled.
        If Mode = "Edit" Then 'Edit existing tournament
            lOrgID = OrgID
            With lTournamentOrgObj
                .ConnectionString = dbConn
                .LoadByPrimaryKey(lOrgID)
                ' If no row matches the id, the inputs stay empty and lHostCountry and lLevel stay
                ' 0.
                If .RowCount > 0 Then
                    lHostCountry = .HostCountry
                    lLevel = .Level
                    txt_TournamentName.Text = .TournamentName
                    txt_Description.Text = .Description
                    ' A stored host country of 0 means the bids option. Any other value is a
                    ' country id and selects the permanent option.
                    If .HostCountry = 0 Then
                        rdo_Bids.Checked = True
                    Else
                        rdo_Permenant.Checked = True
                    End If
                End If
            End With

            ' This runs after the radio buttons are set, because setting them fires
            ' rdo_Bids_CheckedChanged, which can re-enable the country box. Once a record exists,
            ' only its level and description can change.
            txt_TournamentName.Enabled = False
            rdo_Permenant.Enabled = False
            rdo_Bids.Enabled = False
            cbo_Country.Enabled = False
        Else
            txt_TournamentName.Enabled = True
            rdo_Permenant.Enabled = True
            rdo_Bids.Enabled = True
            cbo_Country.Enabled = True
        End If

        With lcountryObj
            .ConnectionString = dbConn
            .LoadAll()
            .Query.AddOrderBy(Countries.ColumnNames.CountryName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            If .RowCount > 0 Then
                While Not .EOF
                    cbo_Country.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                    ' Selects the item whose id matches the loaded host country. In Add mode
                    ' lHostCountry is 0, so a country is preselected only if one has id 0.
                    If lHostCountry = .CountryID Then
                        cbo_Country.SelectedIndex = cbo_Country.Items.Count - 1
                    End If
                    .MoveNext()
                End While
            End If
        End With

        With llevelObj
            .ConnectionString = dbConn
            .LoadAll()
            .Query.AddOrderBy(Levels.ColumnNames.Level, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            If .RowCount > 0 Then
                While Not .EOF
                    ' Levels of 90 and above are left out of the list.
                    If .Level < 90 Then
                        cbo_Level.Items.Add(New ComboBoxItems(.Name, .Level))
                    End If
                    If lLevel = .Level Then
                        cbo_Level.SelectedIndex = cbo_Level.Items.Count - 1
                    End If
                    .MoveNext()
                End While
            End If
        End With

    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub

    Private Sub but_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Save.Click

        Dim lHostCountry As String
        Dim lTournamentOrgObj As New TournamentOrg

        ' The checks run in order and stop at the first failure, focusing the control at fault.
        ' The duplicate-name check runs only in Add mode, since the name box is locked in Edit.
        If Trim(txt_TournamentName.Text) = "" Then
            MsgBox("Please enter Tournament Name.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Setup Tournament")
            txt_TournamentName.Focus()
            Exit Sub
        ElseIf rdo_Permenant.Checked = True AndAlso cbo_Country.SelectedIndex < 0 Then
            MsgBox("Please select host country.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Setup Tournament")
            cbo_Country.Focus()
            Exit Sub
        ElseIf cbo_Level.SelectedIndex < 0 Then
            MsgBox("Please select Tournament Level.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Setup Tournament")
            cbo_Level.Focus()
            Exit Sub
        ElseIf lmode = "Add" AndAlso ExistTournament(Trim(txt_TournamentName.Text)) = True Then
            MsgBox("Tournament Name already exist in the system.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Setup Tournament")
            txt_TournamentName.Focus()
            Exit Sub
        End If

        ' Bids is stored as host country 0. Otherwise the id of the selected country item is used.
        If rdo_Bids.Checked = True Then
            lHostCountry = 0
        Else
            lHostCountry = cbo_Country.Items(cbo_Country.SelectedIndex).ID
        End If

        With lTournamentOrgObj
            .ConnectionString = dbConn
            ' In Add mode only the new row gets a name and host country. In Edit mode both are
            ' left as loaded.
            If lmode = "Add" Then 'Add new tournament
                .AddNew()
                .TournamentName = Trim(txt_TournamentName.Text)
                .HostCountry = lHostCountry
            Else 'Edit existing tournament
                ' Edits to these two names return before anything is loaded or saved, with no
                ' message. The name box is locked in Edit mode, so this text is always the loaded
                ' name.
                If Trim(txt_TournamentName.Text) = "Thomas Cup" Or Trim(txt_TournamentName.Text) = "Uber Cup" Then
                    Exit Sub
                End If
                .LoadByPrimaryKey(lOrgID)
                ' Records at level 91 or 92 are left unchanged, and the dialog stays open with no
                ' message.
                If .Level = 91 Then
                    Exit Sub
                ElseIf .Level = 92 Then
                    Exit Sub
                End If
            End If

            ' Level and description are written in both modes. The level is the ID of the chosen
            ' list item, so an item built from a level of 3 stores 3.
            .Level = cbo_Level.Items(cbo_Level.SelectedIndex).ID
            .Description = Trim(txt_Description.Text)
            .Save()
            ' OrgID is read back after Save, and a value above 0 is taken as success below.
            lOrgID = .OrgID

        End With

        If lOrgID > 0 Then
            If lmode = "Add" Then
                MsgBox("New tournament " & Trim(txt_TournamentName.Text) & " created sucessful!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Setup Tournament")
                ' The main tournament panel is refreshed only when a new record is added.
                frmMain.RefreshMainPanel_Tournament()
            Else
                MsgBox("Tournament " & Trim(txt_TournamentName.Text) & " saved sucessful!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Setup Tournament")
            End If
            Me.Close()
        Else
            ' On failure the form stays open and focus returns to the name box, so the user can
            ' retry.
            MsgBox("Error occured while creating new tournament," & Chr(13) & Chr(10) & "Please try again!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Setup Tournament")
            txt_TournamentName.Focus()

        End If

    End Sub

    Private Sub rdo_Bids_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo_Bids.CheckedChanged
        If rdo_Bids.Checked = True Then
            ' Choosing bids clears and locks the country box; choosing a permanent host unlocks it
            ' again.
            cbo_Country.Text = ""
            ' Save tests for a SelectedIndex of -1 when permanent is checked, so switching back
            ' from bids forces a fresh country choice.
            cbo_Country.SelectedIndex = -1
            cbo_Country.Enabled = False
        Else
            cbo_Country.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True when a query for rows whose name equals the given text finds at least one row.
    ''' Save passes the trimmed name and calls this only in Add mode.
    ''' </summary>
    Private Function ExistTournament(ByVal TournamentName As String) As Boolean
        Dim lTournamentObj As New TournamentOrg

        With lTournamentObj
            .ConnectionString = dbConn
            .Where.TournamentName.Value = TournamentName
            .Where.TournamentName.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            ' The where parameters are joined with AND. With only the name set, the query filters
            ' on the name alone.
            .Query.Load("AND")
            If .RowCount > 0 Then
                Return True
            End If
        End With

        Return False

    End Function

End Class
