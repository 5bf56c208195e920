' Shows, for one tournament organisation, its name, level and host in labels and a year-by-year
' grid of winners, filled from records read through the dOOdads entity classes. Passdata and
' Passdata2 are the two public entry points and each must be called once on a fresh form before it
' is used. Both load the organisation, fill the labels, then fill the grid from a per-tournament
' query ordered by StartDate. Passdata reads winner names and countries from one summary view.
' Passdata2 reads winner IDs and fetches each one through the Add...WinDetails helpers. Both store
' lOrgID and lLevel, which the Delete and Edit handlers read later.
Imports MyGeneration.dOOdads

Public Class frmTournamentList
    ''' <summary>
    ''' Organisation key passed to the last Passdata or Passdata2 call; the Delete and Edit handlers
    ''' act on this record.
    ''' </summary>
    Private lOrgID As Integer
    ''' <summary>
    ''' Level of the loaded organisation; the Delete and Edit handlers refuse to act when it is
    ''' above 90.
    ''' </summary>
    Private lLevel As Integer

    ''' <summary>
    ''' Fills the labels and grid from the V_TournamentSummary view, which already holds winner
    ''' names and countries. The grid layout is chosen from the first record's LevelNo, so one
    ''' layout is used for every row.
    ''' </summary>
    Public Sub Passdata(ByVal OrgID As Integer)
        Dim v_Tournament As New V_TournamentSummary
        Dim dm_Org As New TournamentOrg
        Dim dm_Level As New Levels
        Dim sLevel As String = ""
        Dim lCountry As Integer

        ' Stored before the lookup, so lOrgID is set even when the organisation is not found.
        ' lLevel is then left at its previous value.
        lOrgID = OrgID

        ' Check level for record
        With dm_Org
            .ConnectionString = dbConn
            .LoadByPrimaryKey(OrgID)

            ' With no organisation row the method stops here, the grid stays empty, and the
            ' buttons keep the visibility they had.
            If .RowCount > 0 Then
                lCountry = .HostCountry
                lLevel = .Level

                lbl_TournamentName.Text = .TournamentName
            Else
                lbl_TournamentName.Text = "Tournament Not Found"
                Exit Sub
            End If
        End With
        ' get level name
        With dm_Level
            .ConnectionString = dbConn

            .Where.Level.Value = lLevel
            .Where.Level.Operator = WhereParameter.Operand.Equal

            .Query.Load()
            If .RowCount > 0 Then
                ' If no Levels row matches, sLevel stays empty and the label shows only the host
                ' part, or nothing at all.
                sLevel = "Level: " + .Name
            End If
        End With

        ' A HostCountry of 0 or less adds no host text, so the label reads like "Level: X" rather
        ' than "Level: X   Host: Y".
        If lCountry > 0 Then
            sLevel += "   Host: " & GetCountryName(lCountry)
        End If

        lbl_Grade.Text = sLevel

        With v_Tournament
            .ConnectionString = dbConn

            .Where.OrgID.Value = OrgID
            .Where.OrgID.Operator = WhereParameter.Operand.Equal

            ' Ascending StartDate puts the oldest tournament at the top of the grid.
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)

            .Query.Load()
            If .RowCount > 0 Then
                ' Check if tournament is individual or team based from the level number
                If .LevelNo < 90 Then
                    LoadIndividual(v_Tournament)
                Else
                    LoadTeam(v_Tournament)
                End If
                ' Delete and Edit are offered only when the organisation has no tournaments yet.
                ' Once any tournament exists, both buttons are hidden.
                but_Delete.Visible = False
                but_Edit.Visible = False
            Else
                but_Delete.Visible = True
                but_Edit.Visible = True
            End If
        End With


    End Sub

    ''' <summary>
    ''' Writes each tournament as a pair of grid rows, i and i + 1. Singles winners go on the top
    ''' row, doubles partners on both rows, and the host city and country are split across the two
    ''' rows. Rows are addressed from index 0, so the grid is expected to be empty on entry.
    ''' </summary>
    Private Sub LoadIndividual(ByVal Tournament As V_TournamentSummary)
        With Tournament
            Dim i As Integer = 0
            Dim cRowColor As Color = Nothing

            ' The colour flips before each tournament is drawn, so starting at Linen makes the
            ' first pair White, the second Linen, and so on.
            cRowColor = Color.Linen

            Do Until .EOF

                If cRowColor = Color.White Then
                    cRowColor = Color.Linen
                Else
                    cRowColor = Color.White
                End If

                ' Both rows of the pair are added before either is indexed, so rows i and i + 1
                ' exist for every cell write below.
                grd_Tournament.Rows.Add()
                grd_Tournament.Rows.Add()
                grd_Tournament.Rows(i).Height = 21
                grd_Tournament.Rows(i + 1).Height = 21

                ' Takes the first four characters of StartDate; for a value such as "2009-05-01"
                ' this gives "2009". Substring throws if the string is shorter than four
                ' characters.
                grd_Tournament.Rows(i).Cells(0).Value = Tournament.StartDate.Substring(0, 4)

                ' An empty string form of the winner column means nothing is recorded. In that
                ' case both flag cells get the "blank" icon and the name cell is left untouched.
                If .s_MSWinner <> "" Then
                    ' The flag icon is looked up from the country text, and the same text becomes
                    ' the tooltip, so hovering the flag shows the country.
                    grd_Tournament.Rows(i).Cells(1).Value = GetSamllFlagIcon(.MSWinnerCountry)
                    grd_Tournament.Rows(i).Cells(1).ToolTipText = .MSWinnerCountry
                    grd_Tournament.Rows(i).Cells(2).Value = .MSWinner

                    ' A singles result uses only the top row, so the lower flag cell gets the
                    ' blank icon.
                    grd_Tournament.Rows(i + 1).Cells(1).Value = GetSamllFlagIcon("blank")
                Else
                    grd_Tournament.Rows(i).Cells(1).Value = GetSamllFlagIcon("blank")
                    grd_Tournament.Rows(i + 1).Cells(1).Value = GetSamllFlagIcon("blank")
                End If


                ' The doubles columns show partner 1 on the top row and partner 2 on the bottom
                ' row. Only partner 1's column decides whether the pair is shown.
                If .s_MD1Winner <> "" Then
                    grd_Tournament.Rows(i).Cells(3).Value = GetSamllFlagIcon(.MD1WinnerCountry)
                    grd_Tournament.Rows(i).Cells(3).ToolTipText = .MD1WinnerCountry
                    grd_Tournament.Rows(i).Cells(4).Value = .MD1Winner

                    grd_Tournament.Rows(i + 1).Cells(3).Value = GetSamllFlagIcon(.MD2WinnerCountry)
                    grd_Tournament.Rows(i + 1).Cells(3).ToolTipText = .MD2WinnerCountry
                    grd_Tournament.Rows(i + 1).Cells(4).Value = .MD2Winner

                Else
                    grd_Tournament.Rows(i).Cells(3).Value = GetSamllFlagIcon("blank")
                    grd_Tournament.Rows(i + 1).Cells(3).Value = GetSamllFlagIcon("blank")
                End If

                If .s_WSWinner <> "" Then
                    grd_Tournament.Rows(i).Cells(5).Value = GetSamllFlagIcon(.WSWinnerCountry)
                    grd_Tournament.Rows(i).Cells(5).ToolTipText = .WSWinnerCountry
                    grd_Tournament.Rows(i).Cells(6).Value = .WSWinner

                    grd_Tournament.Rows(i + 1).Cells(5).Value = GetSamllFlagIcon("blank")
                Else
                    grd_Tournament.Rows(i).Cells(5).Value = GetSamllFlagIcon("blank")
                    grd_Tournament.Rows(i + 1).Cells(5).Value = GetSamllFlagIcon("blank")
                End If

                If .s_WD1Winner <> "" Then
                    grd_Tournament.Rows(i).Cells(7).Value = GetSamllFlagIcon(.WD1WinnerCountry)
                    grd_Tournament.Rows(i).Cells(7).ToolTipText = .WD1WinnerCountry
                    grd_Tournament.Rows(i).Cells(8).Value = .WD1Winner

                    grd_Tournament.Rows(i + 1).Cells(7).Value = GetSamllFlagIcon(.WD2WinnerCountry)
                    grd_Tournament.Rows(i + 1).Cells(7).ToolTipText = .WD2WinnerCountry
                    grd_Tournament.Rows(i + 1).Cells(8).Value = .WD2Winner

                Else
                    grd_Tournament.Rows(i).Cells(7).Value = GetSamllFlagIcon("blank")
                    grd_Tournament.Rows(i + 1).Cells(7).Value = GetSamllFlagIcon("blank")
                End If

                If .s_XD1Winner <> "" Then
                    grd_Tournament.Rows(i).Cells(9).Value = GetSamllFlagIcon(.XD1WinnerCountry)
                    grd_Tournament.Rows(i).Cells(9).ToolTipText = .XD1WinnerCountry
                    grd_Tournament.Rows(i).Cells(10).Value = .XD1Winner

                    grd_Tournament.Rows(i + 1).Cells(9).Value = GetSamllFlagIcon(.XD2WinnerCountry)
                    grd_Tournament.Rows(i + 1).Cells(9).ToolTipText = .XD2WinnerCountry
                    grd_Tournament.Rows(i + 1).Cells(10).Value = .XD2Winner

                Else
                    grd_Tournament.Rows(i).Cells(9).Value = GetSamllFlagIcon("blank")
                    grd_Tournament.Rows(i + 1).Cells(9).Value = GetSamllFlagIcon("blank")
                End If


                ' The trailing ", " on the top row plus the country on the row below make the two
                ' cells read as one "City, Country" entry.
                grd_Tournament.Rows(i).Cells(11).Value = Tournament.HostCity + ", "
                grd_Tournament.Rows(i + 1).Cells(11).Value = Tournament.HostCountry
                grd_Tournament.Rows(i).Cells(12).Value = Tournament.Status

                ' Both rows of a pair share one background colour, so each tournament reads as a
                ' single banded block.
                grd_Tournament.Rows(i).DefaultCellStyle.BackColor = cRowColor
                grd_Tournament.Rows(i + 1).DefaultCellStyle.BackColor = cRowColor

                ' The row index moves past the pair: the third tournament lands on rows 4 and 5.
                i = i + 2
                .MoveNext()
            Loop

            ' Clears the grid's default selection of the first row. The grid has at least one row
            ' here because the caller only runs this when records exist.
            grd_Tournament.Rows(0).Selected = False
            grd_Tournament.RowHeadersVisible = False
        End With
    End Sub

    ''' <summary>
    ''' Writes one grid row per tournament for team events. It reuses the individual-event columns
    ''' under new headers and puts country text in the name cells.
    ''' </summary>
    Private Sub LoadTeam(ByVal Tournament As V_TournamentSummary)
        With Tournament
            Dim i As Integer = 0
            Dim cRowColor As Color = Nothing

            cRowColor = Color.Linen

            Do Until .EOF

                If cRowColor = Color.White Then
                    cRowColor = Color.Linen
                Else
                    cRowColor = Color.White
                End If

                ' One row per tournament, so i advances by 1 rather than 2 and row i is the newest
                ' added row.
                grd_Tournament.Rows.Add()
                grd_Tournament.Rows(i).Height = 21
                grd_Tournament.Rows(i).Cells(0).Value = Tournament.StartDate.Substring(0, 4)


                If .s_MSWinner <> "" Then
                    ' The header is reset on every record that has a value. Re-running it is
                    ' harmless because the text is the same each time.
                    grd_Tournament.Columns(2).HeaderText = "Winner"
                    grd_Tournament.Rows(i).Cells(1).Value = GetSamllFlagIcon(.MSWinnerCountry)
                    grd_Tournament.Rows(i).Cells(1).ToolTipText = .MSWinnerCountry
                    grd_Tournament.Rows(i).Cells(2).Value = .MSWinnerCountry

                Else
                    grd_Tournament.Rows(i).Cells(1).Value = GetSamllFlagIcon("blank")
                End If

                If .s_MD1Winner <> "" Then
                    grd_Tournament.Columns(4).HeaderText = "Runner Up"
                    grd_Tournament.Rows(i).Cells(3).Value = GetSamllFlagIcon(.MD1WinnerCountry)
                    grd_Tournament.Rows(i).Cells(3).ToolTipText = .MD1WinnerCountry
                    grd_Tournament.Rows(i).Cells(4).Value = .MD1WinnerCountry

                Else
                    grd_Tournament.Rows(i).Cells(3).Value = GetSamllFlagIcon("blank")
                End If


                If .s_WSWinner <> "" Then
                    grd_Tournament.Columns(6).HeaderText = "Semi-Finalists"
                    grd_Tournament.Rows(i).Cells(5).Value = GetSamllFlagIcon(.WSWinnerCountry)
                    grd_Tournament.Rows(i).Cells(5).ToolTipText = .WSWinnerCountry
                    grd_Tournament.Rows(i).Cells(6).Value = .WSWinnerCountry

                Else
                    grd_Tournament.Rows(i).Cells(5).Value = GetSamllFlagIcon("blank")
                End If

                If .s_WD1Winner <> "" Then
                    grd_Tournament.Columns(8).HeaderText = "Semi-Finalists"
                    grd_Tournament.Rows(i).Cells(7).Value = GetSamllFlagIcon(.WD1WinnerCountry)
                    grd_Tournament.Rows(i).Cells(7).ToolTipText = .WD1WinnerCountry
                    grd_Tournament.Rows(i).Cells(8).Value = .WD1WinnerCountry

                Else
                    grd_Tournament.Rows(i).Cells(7).Value = GetSamllFlagIcon("blank")

                End If

                ' Column 10 gets no header and zero width, and flag cell 9 gets a blank icon,
                ' since the team layout fills nothing in that pair of columns.
                grd_Tournament.Columns(10).HeaderText = ""
                grd_Tournament.Columns(10).Width = 0
                grd_Tournament.Rows(i).Cells(9).Value = GetSamllFlagIcon("blank")

                ' Column 11 is widened to 150 because city and country share a single cell in this
                ' layout.
                grd_Tournament.Columns(11).Width = 150

                ' Unlike the two-row layouts, city and country are joined in one cell, for example
                ' "City, Country".
                grd_Tournament.Rows(i).Cells(11).Value = Tournament.HostCity & ", " & Tournament.HostCountry
                grd_Tournament.Rows(i).Cells(12).Value = Tournament.Status

                grd_Tournament.Rows(i).DefaultCellStyle.BackColor = cRowColor

                i = i + 1
                .MoveNext()
            Loop

            grd_Tournament.Rows(0).Selected = False
            grd_Tournament.RowHeadersVisible = False
        End With
    End Sub

    ''' <summary>
    ''' Fills the grid from the Tournaments table, which stores winner IDs rather than names. Each
    ''' ID is resolved by its own helper, which adds one query per filled category per tournament.
    ''' The grid always uses the two-row layout, whatever the level. The organisation and label
    ''' steps match Passdata.
    ''' </summary>
    Public Sub Passdata2(ByVal OrgID As Integer)
        Dim tct As New Countries
        Dim dm_Org As New TournamentOrg
        Dim dm_Tournament As New Tournaments
        Dim cRowColor As Color = Nothing
        Dim lCountryID As Integer
        ' Passdata2 sets the class field lLevel that but_Delete_Click and but_Edit_Click check.
        Dim dm_Level As New Levels
        Dim sLevel As String = ""

        lOrgID = OrgID
        ' Check level for record
        With dm_Org
            .ConnectionString = dbConn
            .LoadByPrimaryKey(OrgID)

            If .RowCount > 0 Then
                ' Same rule as Passdata: a missing organisation leaves the grid empty, and only
                ' lOrgID is updated.
                lCountryID = .HostCountry
                lLevel = .Level

                lbl_TournamentName.Text = .TournamentName
            Else
                lbl_TournamentName.Text = "Tournament Not Found"
                Exit Sub
            End If
        End With
        ' get level name
        With dm_Level
            .ConnectionString = dbConn

            .Where.Level.Value = lLevel
            .Where.Level.Operator = WhereParameter.Operand.Equal

            .Query.Load()
            If .RowCount > 0 Then
                sLevel = "Level: " + .Name
            End If
        End With

        If lCountryID > 0 Then
            sLevel += "   Host: " & GetCountryName(lCountryID)
        End If

        lbl_Grade.Text = sLevel

        With dm_Tournament
            .ConnectionString = dbConn

            ' Check if tournament is already existed in the system
            .Where.OrgID.Value = OrgID
            .Where.OrgID.Operator = WhereParameter.Operand.Equal

            ' Ascending StartDate again puts the oldest tournament first. This order is what lines
            ' rows up with years.
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)
            .Query.Load()

        End With

        ' The Delete and Edit buttons are shown only when this organisation has no tournament
        ' rows, as in Passdata.
        If dm_Tournament.RowCount > 0 Then
            lbl_Grade.Text = sLevel
            ' Load it to the grid
            With dm_Tournament
                Dim i As Integer = 0
                cRowColor = Color.Linen


                Do Until dm_Tournament.EOF

                    If cRowColor = Color.White Then
                        cRowColor = Color.Linen
                    Else
                        cRowColor = Color.White
                    End If

                    ' Two rows are added before the helpers run, because each Add...WinDetails
                    ' writes to rows i and i + 1.
                    grd_Tournament.Rows.Add()
                    grd_Tournament.Rows.Add()
                    grd_Tournament.Rows(i).Height = 21
                    grd_Tournament.Rows(i + 1).Height = 21

                    ' Uses the same four-character slice of StartDate as the other loaders, with
                    ' the same length precondition.
                    grd_Tournament.Rows(i).Cells(0).Value = dm_Tournament.StartDate.Substring(0, 4)

                    ' An ID that is empty or 0 means no winner is recorded. If a lookup finds no row,
                    ' the Add...WinDetails method writes nothing, and those flag cells get no image.
                    If .s_MSWin <> "" AndAlso .s_MSWin <> 0 Then
                        ' The helper receives the top row index i; it writes row i and row i + 1
                        ' itself.
                        AddMSWinDetails(i, .MSWin)
                    Else
                        grd_Tournament.Rows(i).Cells(1).Value = GetSamllFlagIcon("blank")
                        grd_Tournament.Rows(i + 1).Cells(1).Value = GetSamllFlagIcon("blank")
                    End If

                    If .s_MDWin <> "" AndAlso .s_MDWin <> 0 Then
                        AddMDWinDetails(i, .MDWin)
                    Else
                        grd_Tournament.Rows(i).Cells(3).Value = GetSamllFlagIcon("blank")
                        grd_Tournament.Rows(i + 1).Cells(3).Value = GetSamllFlagIcon("blank")
                    End If

                    If .s_WSWin <> "" AndAlso .s_WSWin <> 0 Then
                        AddWSWinDetails(i, .WSWin)
                    Else
                        grd_Tournament.Rows(i).Cells(5).Value = GetSamllFlagIcon("blank")
                        grd_Tournament.Rows(i + 1).Cells(5).Value = GetSamllFlagIcon("blank")
                    End If

                    If .s_WDWin <> "" AndAlso .s_WDWin <> 0 Then
                        AddWDWinDetails(i, .WDWin)
                    Else
                        grd_Tournament.Rows(i).Cells(7).Value = GetSamllFlagIcon("blank")
                        grd_Tournament.Rows(i + 1).Cells(7).Value = GetSamllFlagIcon("blank")
                    End If

                    If .s_XDWin <> "" AndAlso .s_XDWin <> 0 Then
                        AddXDWinDetails(i, .XDWin)
                    Else
                        grd_Tournament.Rows(i).Cells(9).Value = GetSamllFlagIcon("blank")
                        grd_Tournament.Rows(i + 1).Cells(9).Value = GetSamllFlagIcon("blank")
                    End If


                    ' The city and country are split over the pair, as in LoadIndividual, and the
                    ' status appears only on the top row.
                    grd_Tournament.Rows(i).Cells(11).Value = dm_Tournament.HostCity & ", "
                    grd_Tournament.Rows(i + 1).Cells(11).Value = dm_Tournament.HostCountry
                    grd_Tournament.Rows(i).Cells(12).Value = dm_Tournament.Status

                    grd_Tournament.Rows(i).DefaultCellStyle.BackColor = cRowColor
                    grd_Tournament.Rows(i + 1).DefaultCellStyle.BackColor = cRowColor

                    ' The index steps by two per tournament, keeping i on the top row of the next
                    ' pair.
                    i = i + 2
                    .MoveNext()
                Loop

                ' Drops the automatic first-row selection. At least one row exists because this
                ' branch needs RowCount > 0.
                grd_Tournament.Rows(0).Selected = False

                '
                ' disable delete / edit options
                '
                but_Delete.Visible = False
                but_Edit.Visible = False
            End With
        Else
            but_Delete.Visible = True
            but_Edit.Visible = True
        End If

    End Sub


    Private Sub grd_Tournament_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)

    End Sub


    ''' <summary>
    ''' Deletes the organisation record in lOrgID after confirmation, refreshes the main panel, and
    ''' closes the form. The button is only visible when the organisation has no tournaments.
    ''' </summary>
    Private Sub but_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Delete.Click
        ' With lLevel above 90 nothing is deleted. A level of exactly 90 passes this check.
        If lLevel > 90 Then
            MsgBox("Authorization required.", MsgBoxStyle.OkOnly, "Delete Tournament")
            Exit Sub
        End If

        If MsgBox("Are you sure you want to delete this tournament ?", MsgBoxStyle.YesNo, "Delete Tournament") = MsgBoxResult.Yes Then
            Dim dm_Org As New TournamentOrg

            ' Check level for record
            With dm_Org
                .ConnectionString = dbConn
                .LoadByPrimaryKey(lOrgID)

                ' If the record is already gone, nothing is saved, but the main panel is still
                ' refreshed and the form still closes.
                If .RowCount > 0 Then
                    ' dOOdads needs MarkAsDeleted followed by Save; marking alone does not remove
                    ' the row from the database.
                    .MarkAsDeleted()
                    .Save()
                End If
            End With
            frmMain.RefreshMainPanel_Tournament()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Opens the add/edit routine in "Edit" mode for lOrgID, behind the same level check as Delete.
    ''' </summary>
    Private Sub but_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Edit.Click
        If lLevel > 90 Then
            MsgBox("Authorization required.", MsgBoxStyle.OkOnly, "Delete Tournament")
            Exit Sub
        End If

        AddEditTournamentOrg("Edit", lOrgID)
    End Sub

    ''' <summary>
    ''' Looks up one MS result by ID in V_MS and writes country flag, tooltip and player name to the
    ''' top row. It puts a blank flag on the row below. If no row matches, nothing is written, and
    ''' these cells stay empty.
    ''' </summary>
    Private Sub AddMSWinDetails(ByVal ct As Integer, ByVal MSID As Integer)
        Dim v_MS As New V_MS
        With v_MS
            .ConnectionString = dbConn

            .Where.MSID.Value = MSID
            .Where.MSID.Operator = WhereParameter.Operand.Equal

            .Query.Load()

            ' Only the current, first loaded row is read. If several rows share the ID, the rest
            ' are ignored.
            If .RowCount > 0 Then
                grd_Tournament.Rows(ct).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                grd_Tournament.Rows(ct).Cells(1).ToolTipText = .CountryName
                grd_Tournament.Rows(ct).Cells(2).Value = .PlayerName

                grd_Tournament.Rows(ct + 1).Cells(1).Value = GetSamllFlagIcon("blank")
            End If
        End With
    End Sub
    ''' <summary>
    ''' Same pattern as AddMSWinDetails for WS, using flag and name columns 5 and 6 on the top row
    ''' and a blank flag below.
    ''' </summary>
    Private Sub AddWSWinDetails(ByVal ct As Integer, ByVal WSID As Integer)
        Dim v_WS As New V_WS
        With v_WS
            .ConnectionString = dbConn

            .Where.WSID.Value = WSID
            .Where.WSID.Operator = WhereParameter.Operand.Equal

            .Query.Load()

            If .RowCount > 0 Then
                grd_Tournament.Rows(ct).Cells(5).Value = GetSamllFlagIcon(.CountryName)
                grd_Tournament.Rows(ct).Cells(5).ToolTipText = .CountryName
                grd_Tournament.Rows(ct).Cells(6).Value = .PlayerName

                grd_Tournament.Rows(ct + 1).Cells(5).Value = GetSamllFlagIcon("blank")
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills columns 3 and 4 for an MD result across both rows of the pair. CountryName and
    ''' PlayerName go on the top row, and the _1 fields go on the row below.
    ''' </summary>
    Private Sub AddMDWinDetails(ByVal ct As Integer, ByVal MDID As Integer)
        Dim v_MD As New V_MD
        With v_MD
            .ConnectionString = dbConn

            .Where.MDID.Value = MDID
            .Where.MDID.Operator = WhereParameter.Operand.Equal

            .Query.Load()
            If .RowCount > 0 Then
                grd_Tournament.Rows(ct).Cells(3).Value = GetSamllFlagIcon(.CountryName)
                grd_Tournament.Rows(ct).Cells(3).ToolTipText = .CountryName
                grd_Tournament.Rows(ct).Cells(4).Value = .PlayerName

                ' The second player's country and name come from the _1 suffixed fields of the
                ' same view row.
                grd_Tournament.Rows(ct + 1).Cells(3).Value = GetSamllFlagIcon(.CountryName_1)
                grd_Tournament.Rows(ct + 1).Cells(3).ToolTipText = .CountryName_1
                grd_Tournament.Rows(ct + 1).Cells(4).Value = .PlayerName_1
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills columns 7 and 8 for a WD result. The fields suffixed 1 go to row ct and those suffixed
    ''' 2 to row ct + 1. If no match is found, nothing is written.
    ''' </summary>
    Private Sub AddWDWinDetails(ByVal ct As Integer, ByVal WDID As Integer)
        Dim v_WD As New V_WD
        With v_WD
            .ConnectionString = dbConn

            .Where.WDID.Value = WDID
            .Where.WDID.Operator = WhereParameter.Operand.Equal

            .Query.Load()

            If .RowCount > 0 Then
                grd_Tournament.Rows(ct).Cells(7).Value = GetSamllFlagIcon(.CountryName1)
                grd_Tournament.Rows(ct).Cells(7).ToolTipText = .CountryName1
                grd_Tournament.Rows(ct).Cells(8).Value = .PlayerName1

                grd_Tournament.Rows(ct + 1).Cells(7).Value = GetSamllFlagIcon(.CountryName2)
                grd_Tournament.Rows(ct + 1).Cells(7).ToolTipText = .CountryName2
                grd_Tournament.Rows(ct + 1).Cells(8).Value = .PlayerName2
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills columns 9 and 10 for an XD result in the same two-row form as AddWDWinDetails. Only
    ''' the first matching view row is used.
    ''' </summary>
    Private Sub AddXDWinDetails(ByVal ct As Integer, ByVal XDID As Integer)
        Dim v_XD As New V_XD
        With v_XD
            .ConnectionString = dbConn

            .Where.XDID.Value = XDID
            .Where.XDID.Operator = WhereParameter.Operand.Equal

            .Query.Load()

            If .RowCount > 0 Then
                grd_Tournament.Rows(ct).Cells(9).Value = GetSamllFlagIcon(.CountryName1)
                grd_Tournament.Rows(ct).Cells(9).ToolTipText = .CountryName1
                grd_Tournament.Rows(ct).Cells(10).Value = .PlayerName1

                grd_Tournament.Rows(ct + 1).Cells(9).Value = GetSamllFlagIcon(.CountryName2)
                grd_Tournament.Rows(ct + 1).Cells(9).ToolTipText = .CountryName2
                grd_Tournament.Rows(ct + 1).Cells(10).Value = .PlayerName2
            End If
        End With
    End Sub

End Class
