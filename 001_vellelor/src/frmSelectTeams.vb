' Lets the user pick which countries fill each zone's qualification slots for the current
' tournament, then orders the chosen teams into a seed list in the background. On load the form
' finds the host and the most recent defending champion and adjusts the per-zone slot limits. It
' then fills lst_Country with every other country and rebuilds lst_Selected from the fixed teams
' plus every checked row. Checkbox clicks compare a zone's running total with its limit through
' AddZone and SubtractZone before committing the edit and calling LoadSelectedTeams again. The
' Next button requires every zone total to reach its limit, copies lst_Selected into the shared
' SelectedTeam array and starts Worker, whose seeding method sorts SelectedTeam by a per-team
' score; the form closes with lCoutinueWizard True only when that work ends without an error.
Imports MyGeneration.dOOdads

Public Class frmSelectTeams
    Dim TeamCount As Integer
    ''' <summary>
    ''' Filled by GetHostCountry; keeps its default values when no country matches the tournament's
    ''' host name.
    ''' </summary>
    Dim HostTeam As TeamInfo
    ''' <summary>
    ''' Filled by GetDefendingChampion; CountryName stays unset when there is no earlier completed
    ''' tournament or no matching winner row, and LoadSelectedTeams relies on that to skip the
    ''' champion row.
    ''' </summary>
    Dim DefendingChampion As TeamInfo
    ''' <summary>
    ''' Reset to False on each load and set to True only in Worker_RunWorkerCompleted after seeding
    ''' succeeds, so closing the form any other way leaves it False.
    ''' </summary>
    Public lCoutinueWizard As Boolean
    ''' <summary>
    ''' Progress form opened by but_Next_Click and closed by Worker_RunWorkerCompleted.
    ''' </summary>
    Dim frm As frmInProgress
    ''' <summary>
    ''' Per-team seed score written by the LoadSeed methods, index-aligned with SelectedTeam;
    ''' Array.Sort reorders both arrays together so they stay in step.
    ''' </summary>
    Dim Points() As Integer

    ''' <summary>
    ''' Order matters here: the host and champion must be known before the user's team is counted
    ''' and before the country list excludes them, and GetDefendingChampion must adjust the slot
    ''' limits before ShowLabelQualifyNumber prints them. The slot fields use instance initialisers,
    ''' so they already hold their starting values (Asia 4, HostChampions 1, and so on) when this
    ''' handler runs.
    ''' </summary>
    Private Sub frmSelectTeams_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lCoutinueWizard = False

        AllowSelect = False
        TeamCount = 0

        'Get Host Country Info
        GetHostCountry()

        'Get Defending Champion Info
        GetDefendingChampion()

        ' VB compares a Nothing string as equal to "", so a user team whose name was never set
        ' counts as no selection.
        If UserControlTeam.CountryName <> "" Then
            ' A user team that is also host or defending champion takes the Host/Defending label,
            ' and AddZone matches no case for that string, so no zone slot is used. Otherwise the
            ' user's team uses one slot of its own zone; for example, a European user team leaves
            ' Europe with 2 of its 3 slots to fill.
            If HostTeam.CountryID = UserControlTeam.CountryID OrElse DefendingChampion.CountryID = UserControlTeam.CountryID Then
                UserControlTeam.Zone = "Host/Defending"
            End If
            AddZone(UserControlTeam.Zone)

        End If


        ' Level 91 picks the men's country view and any other level the women's; Worker_DoWork
        ' makes the same split for seeding.
        If CurrentTournament.Level = 91 Then
            Load_Country_Team_Men()
        Else
            Load_Country_Team_Women()
        End If

        ' Runs after the country grid is freshly filled with nothing checked, so at first only the
        ' host, champion and user rows appear.
        LoadSelectedTeams()

        'Show Label Text
        ShowLabelQualifyNumber()

    End Sub
    ''' <summary>
    ''' Looks the host up by country name rather than by ID and takes the first match; if no row
    ''' matches, HostTeam keeps its default values.
    ''' </summary>
    Private Sub GetHostCountry()
        Dim Country As New Countries

        With Country
            .ConnectionString = dbConn
            .Where.CountryName.Value = CurrentTournament.HostCountry
            .Where.CountryName.Operator = WhereParameter.Operand.Equal
            .Query.Top = 1
            .Query.Load("AND")

            If .RowCount > 0 Then
                ' "System" is the same Control value LoadSelectedTeams tags on every row except
                ' the user's own team.
                HostTeam.CountryID = .CountryID
                HostTeam.CountryName = .CountryName
                HostTeam.Zone = "Host/Defending"
                HostTeam.Control = "System"
            End If
        End With
    End Sub
    ''' <summary>
    ''' Takes the MSWin country of the latest completed tournament of the same organisation that
    ''' started before this one as defending champion, then shifts slot limits so the field size
    ''' holds. With no earlier tournament Asia becomes 5: zones hold 1+5+3+1+1 = 11 plus the host.
    ''' With a champion other than the host, HostChampions becomes 2: zones hold 10 plus host and
    ''' champion. With the host as champion, Asia becomes 5: 11 plus host. Each case gives 12 teams.
    ''' </summary>
    Private Sub GetDefendingChampion()
        Dim Tournament As New Tournaments
        Dim Country As Countries

        With Tournament
            .ConnectionString = dbConn
            .Where.StartDate.Value = CurrentTournament.StartDate
            .Where.StartDate.Operator = WhereParameter.Operand.LessThan
            .Where.OrgID.Conjuction = WhereParameter.Conj.And
            .Where.OrgID.Value = CurrentTournament.OrgID
            .Where.OrgID.Operator = WhereParameter.Operand.Equal
            .Where.Status.Conjuction = WhereParameter.Conj.And
            .Where.Status.Value = "Completed"
            .Where.Status.Operator = WhereParameter.Operand.Equal
            ' Descending StartDate with Top 1 keeps only the most recent qualifying tournament.
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.DESC)
            .Query.Top = 1
            .Query.Load("AND")

            If .RowCount > 0 Then
                Country = New Countries
                With Country
                    .ConnectionString = dbConn
                    .Where.CountryID.Value = Tournament.MSWin
                    .Where.CountryID.Operator = WhereParameter.Operand.Equal
                    .Query.Top = 1
                    .Query.Load("AND")

                    If .RowCount > 0 Then
                        DefendingChampion.CountryID = .CountryID
                        DefendingChampion.CountryName = .CountryName
                        DefendingChampion.Zone = "Host/Defending"
                        DefendingChampion.Control = "System"
                    End If
                End With
                ' A host that also won last time fills both reserved places with one team, so the
                ' spare place goes to Asia.
                If HostTeam.CountryID = Tournament.MSWin Then
                    Asia = Asia + 1
                Else
                    ' TotalHostChampions rises with its limit because the champion is placed
                    ' automatically rather than by checkbox, keeping that group counted as full.
                    HostChampions = HostChampions + 1
                    TotalHostChampions = TotalHostChampions + 1
                End If
            Else
                ' No earlier completed tournament means no champion, so the unused reserved place
                ' is added to Asia.
                Asia = Asia + 1
            End If
        End With
    End Sub
    ''' <summary>
    ''' Rebuilds lst_Selected from scratch on every call in a fixed order: host, defending champion,
    ''' the user's team, then each checked country in lst_Country order. Column 1 carries the
    ''' CountryID in its Tag and column 2 the zone, with a Tag of "System" or "User"; but_Next_Click
    ''' reads exactly these cells into SelectedTeam, so keep the two in step.
    ''' </summary>
    Private Sub LoadSelectedTeams()
        Dim ImgIcon As Image
        Dim TeamSelect As Integer
        Dim CountryColor As Color
        Dim DefaultColor As Color
        DefaultColor = New Color

        lst_Selected.Rows.Clear()

        Dim Cell As DataGridViewCell
        Dim X, Y As Integer

        ' Y is the index of the next row to add; it matches the index Rows.Add creates because the
        ' grid was cleared first.
        Y = 0

        ''Host Country
        If HostTeam.CountryID <> UserControlTeam.CountryID Then
            ' The host row is skipped when the user's team is the host, since the user row below
            ' shows that country.
            lst_Selected.Rows.Add()
            lst_Selected.Rows(Y).Height = 21
            lst_Selected.Rows(Y).Cells(0).Value = GetSamllFlagIcon(HostTeam.CountryName)
            lst_Selected.Rows(Y).Cells(1).Value = HostTeam.CountryName
            lst_Selected.Rows(Y).Cells(1).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Selected.Rows(Y).Cells(1).Tag = HostTeam.CountryID
            lst_Selected.Rows(Y).Cells(2).Value = HostTeam.Zone
            lst_Selected.Rows(Y).Cells(2).Tag = "System"
            lst_Selected.Rows(Y).Cells(2).Style.Font = New Font(Me.Font, FontStyle.Bold)
            Y = Y + 1
        End If

        'Defending Champion
        If DefendingChampion.CountryName <> "" AndAlso DefendingChampion.CountryID <> HostTeam.CountryID Then
            ' Together with the outer test, the champion is skipped when it is the host (already
            ' listed) or the user's team (listed next).
            If DefendingChampion.CountryID <> UserControlTeam.CountryID Then
                lst_Selected.Rows.Add()
                lst_Selected.Rows(Y).Height = 21
                lst_Selected.Rows(Y).Cells(0).Value = GetSamllFlagIcon(DefendingChampion.CountryName)
                lst_Selected.Rows(Y).Cells(1).Value = DefendingChampion.CountryName
                lst_Selected.Rows(Y).Cells(1).Tag = DefendingChampion.CountryID
                lst_Selected.Rows(Y).Cells(1).Style.Font = New Font(Me.Font, FontStyle.Bold)
                lst_Selected.Rows(Y).Cells(2).Value = DefendingChampion.Zone
                lst_Selected.Rows(Y).Cells(2).Tag = "System"
                lst_Selected.Rows(Y).Cells(2).Style.Font = New Font(Me.Font, FontStyle.Bold)
                lst_Selected.Rows(Y).DefaultCellStyle.ForeColor = ColourZone(DefendingChampion.Zone)
                Y = Y + 1
            End If
        End If

        '' User Selection In Step 2
        If UserControlTeam.CountryName <> "" Then
            lst_Selected.Rows.Add()
            lst_Selected.Rows(Y).Height = 21
            lst_Selected.Rows(Y).Cells(0).Value = GetSamllFlagIcon(UserControlTeam.CountryName)
            lst_Selected.Rows(Y).Cells(1).Value = UserControlTeam.CountryName
            lst_Selected.Rows(Y).Cells(1).Tag = UserControlTeam.CountryID
            lst_Selected.Rows(Y).Cells(1).Style.Font = New Font(Me.Font, FontStyle.Bold)
            ' Only the user's row gets the OldLace background, and its column 2 Tag is "User"
            ' instead of "System".
            lst_Selected.Rows(Y).DefaultCellStyle.BackColor = Color.OldLace
            lst_Selected.Rows(Y).Cells(2).Value = UserControlTeam.Zone
            lst_Selected.Rows(Y).Cells(2).Tag = "User"
            lst_Selected.Rows(Y).Cells(2).Style.Font = New Font(Me.Font, FontStyle.Bold)

            lst_Selected.Rows(Y).DefaultCellStyle.ForeColor = ColourZone(UserControlTeam.Zone)
            Y = Y + 1
        End If

        '' User Selection way Checklist In Step 5
        For X = 0 To lst_Country.Rows.Count - 1
            ' Column 3 is the checkbox; its committed Value converts to 0 when unchecked or never
            ' set and to -1 when checked, so any non-zero value means selected.
            Cell = lst_Country.Item(3, X)
            TeamSelect = Cell.Value
            If TeamSelect <> 0 Then
                lst_Selected.Rows.Add()

                lst_Selected.Rows(Y).Height = 21
                lst_Selected.Rows(Y).Cells(0).Value = GetSamllFlagIcon(lst_Country.Item(1, X).Value)
                lst_Selected.Rows(Y).Cells(1).Value = lst_Country.Item(1, X).Value
                lst_Selected.Rows(Y).Cells(1).Tag = lst_Country.Item(1, X).Tag
                lst_Selected.Rows(Y).Cells(1).Style.Font = New Font(Me.Font, FontStyle.Bold)
                lst_Selected.Rows(Y).Cells(2).Value = lst_Country.Item(2, X).Value
                lst_Selected.Rows(Y).Cells(2).Tag = "System"
                lst_Selected.Rows(Y).Cells(2).Style.Font = New Font(Me.Font, FontStyle.Bold)
                lst_Selected.Rows(Y).DefaultCellStyle.ForeColor = ColourZone(lst_Country.Item(2, X).Value)
                Y = Y + 1
            End If
        Next
        ' Clears the grid's default selection of the first row so no team appears highlighted.
        lst_Selected.Rows(0).Selected = False
    End Sub
    ''' <summary>
    ''' Lists every country from the men's team view, sorted by region then name, leaving out the
    ''' host, the user's team and the defending champion because LoadSelectedTeams adds those
    ''' itself. Column 2 holds the region, which the checkbox handlers use as the zone name, and
    ''' column 3 is not set here, so each row starts unchecked.
    ''' </summary>
    Private Sub Load_Country_Team_Men()
        Dim Country As New V_Country_TeamMen

        lst_Country.Rows.Clear()

        With Country
            .ConnectionString = dbConn
            .Query.AddOrderBy("Region", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("CountryName", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Dim I As Integer
                I = 0

                Do While Not .EOF

                    'Don't Show Host Country in This Datagrid

                    If .CountryID <> HostTeam.CountryID AndAlso .CountryID <> UserControlTeam.CountryID AndAlso .CountryID <> DefendingChampion.CountryID Then
                        lst_Country.Rows.Add()
                        lst_Country.Rows(I).Height = 21
                        lst_Country.Rows(I).Cells(0).Value = GetSamllFlagIcon(.CountryName)
                        lst_Country.Rows(I).Cells(1).Value = .CountryName
                        lst_Country.Rows(I).Cells(1).Tag = .CountryID
                        lst_Country.Rows(I).Cells(1).Style.Font = New Font(Me.Font, FontStyle.Bold)

                        lst_Country.Rows(I).Cells(2).Value = .Region
                        lst_Country.Rows(I).Cells(2).Style.Font = New Font(Me.Font, FontStyle.Bold)

                        lst_Country.Rows(I).DefaultCellStyle.ForeColor = ColourZone(.Region)
                        I = I + 1
                    End If
                    .MoveNext()
                Loop
            End If

        End With

        lst_Country.Rows(0).Selected = False
    End Sub
    ''' <summary>
    ''' Same as Load_Country_Team_Men but reads the women's team view; a change to one should be
    ''' mirrored in the other.
    ''' </summary>
    Private Sub Load_Country_Team_Women()
        Dim Country As New V_Country_TeamWomen

        lst_Country.Rows.Clear()

        With Country
            .ConnectionString = dbConn
            .Query.AddOrderBy("Region", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("CountryName", WhereParameter.Dir.ASC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Dim I As Integer
                I = 0

                Do While Not .EOF

                    'Don't Show Host Country in This Datagrid

                    If .CountryID <> HostTeam.CountryID AndAlso .CountryID <> UserControlTeam.CountryID AndAlso .CountryID <> DefendingChampion.CountryID Then
                        lst_Country.Rows.Add()
                        lst_Country.Rows(I).Height = 21
                        lst_Country.Rows(I).Cells(0).Value = GetSamllFlagIcon(.CountryName)
                        lst_Country.Rows(I).Cells(1).Value = .CountryName
                        lst_Country.Rows(I).Cells(1).Tag = .CountryID
                        lst_Country.Rows(I).Cells(1).Style.Font = New Font(Me.Font, FontStyle.Bold)

                        lst_Country.Rows(I).Cells(2).Value = .Region
                        lst_Country.Rows(I).Cells(2).Style.Font = New Font(Me.Font, FontStyle.Bold)

                        lst_Country.Rows(I).DefaultCellStyle.ForeColor = ColourZone(.Region)
                        I = I + 1
                    End If

                    .MoveNext()
                Loop
            End If

        End With

        lst_Country.Rows(0).Selected = False
    End Sub
    ''' <summary>
    ''' Closes without seeding, so lCoutinueWizard stays False.
    ''' </summary>
    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Result of the latest slot check in the checkbox handlers; set False on load.
    ''' </summary>
    Dim AllowSelect As Boolean

    ''' <summary>
    ''' Prints each zone's limit rather than how many are filled, including any extra slot
    ''' GetDefendingChampion added.
    ''' </summary>
    Private Sub ShowLabelQualifyNumber()
        lbl_Africa.Text = "Africa : " & Africa & " qualification slots"
        lbl_Asia.Text = "Asia : " & Asia & " qualification slots"
        lbl_Europe.Text = "Europe : " & Europe & " qualification slots"
        lbl_Oceania.Text = "Oceania : " & Oceania & " qualification slots"
        lbl_Americas.Text = "Americas : " & Americas & " qualification slots"
        lbl_HostChampions.Text = "Host/ Defending Champions : " & HostChampions & " qualification slots"
    End Sub
    ''' <summary>
    ''' Handles a click on the column 3 checkbox; row -1 is the header. EditedFormattedValue gives
    ''' the state the click has just produced while the edit is still uncommitted, so True means the
    ''' user is checking the box.
    ''' </summary>
    Private Sub lst_Country_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Country.CellContentClick
        If e.ColumnIndex = 3 AndAlso e.RowIndex <> -1 Then
            If Not IsNothing(lst_Country.Item(3, e.RowIndex).EditedFormattedValue) Then

                'check select
                If lst_Country.Item(3, e.RowIndex).EditedFormattedValue = True Then

                    ' Equality with the limit means the zone is already full, so one more check is
                    ' refused; for example, with Europe's limit of 3 and TotalEurope at 3, a
                    ' fourth European team is rejected.
                    Select Case lst_Country.Item(2, e.RowIndex).Value
                        Case "Asia"

                            If TotalAsia = Asia Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                        Case "Europe"

                            If TotalEurope = Europe Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                        Case "Africa"
                            If TotalAfrica = Africa Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                        Case "Oceania"
                            If TotalOceania = Oceania Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                        Case "Americas"

                            If TotalAmericas = Americas Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                    End Select

                    If AllowSelect = True Then
                        'Add Zone Number
                        AddZone(lst_Country.Item(2, e.RowIndex).Value.ToString)
                        ' The commit must come before the rebuild, because LoadSelectedTeams reads
                        ' the cell's Value, which keeps the old state until the edit is committed.
                        lst_Country.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        LoadSelectedTeams()
                    Else
                        lst_Country.CancelEdit() 'Don not check any checkbox
                        MsgBox("You have filled all qualification slots for zone " & lst_Country.Item(2, e.RowIndex).Value.ToString & " !", MsgBoxStyle.Critical, "Select Teams")
                    End If
                Else
                    ' Unchecking frees one slot in the row's zone before the list is rebuilt.
                    SubtractZone(lst_Country.Item(2, e.RowIndex).Value.ToString)
                    lst_Country.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    LoadSelectedTeams()
                End If

            End If
        End If

    End Sub


    ''' <summary>
    ''' Running count of teams placed in each zone; the checkbox handlers raise and lower these, and
    ''' but_Next_Click requires each of the five zones to reach its limit.
    ''' </summary>
    Private TotalAfrica As Integer = 0
    Private TotalAsia As Integer = 0
    Private TotalEurope As Integer = 0
    Private TotalOceania As Integer = 0
    Private TotalAmericas As Integer = 0
    ''' <summary>
    ''' Starts at 1 for the host; GetDefendingChampion raises it together with its limit when a
    ''' separate champion exists.
    ''' </summary>
    Private TotalHostChampions As Integer = 1

    ''' <summary>
    ''' Slot limit per zone, paired with the Total fields above; GetDefendingChampion may add 1 to
    ''' Asia or to HostChampions.
    ''' </summary>
    Private Africa As Integer = 1
    Private Asia As Integer = 4
    Private Europe As Integer = 3
    Private Oceania As Integer = 1
    Private Americas As Integer = 1
    Private HostChampions As Integer = 1


    ''' <summary>
    ''' Counts one more team for a zone name; a name matching no case, such as "Host/Defending",
    ''' leaves every count unchanged.
    ''' </summary>
    Private Sub AddZone(ByVal Zone As String)

        Select Case Zone

            Case "Asia"
                TotalAsia = TotalAsia + 1
            Case "Africa"
                TotalAfrica = TotalAfrica + 1
            Case "Europe"
                TotalEurope = TotalEurope + 1
            Case "Oceania"
                TotalOceania = TotalOceania + 1
            Case "Americas"
                TotalAmericas = TotalAmericas + 1
            Case "HostChampions"
                TotalHostChampions = HostChampions + 1
        End Select

    End Sub
    ''' <summary>
    ''' Undoes AddZone for a zone name when a checkbox is cleared; names matching no case change
    ''' nothing.
    ''' </summary>
    Private Sub SubtractZone(ByVal Zone As String)
        Select Case Zone
            Case "Asia"
                TotalAsia = TotalAsia - 1
            Case "Africa"
                TotalAfrica = TotalAfrica - 1
            Case "Europe"
                TotalEurope = TotalEurope - 1
            Case "Oceania"
                TotalOceania = TotalOceania - 1
            Case "Americas"
                TotalAmericas = TotalAmericas - 1
            Case "HostChampions"
                TotalHostChampions = HostChampions - 1
        End Select
    End Sub

    ''' <summary>
    ''' Maps a zone name to the row text colour used in both grids; any other name, including
    ''' "Host/Defending", gets black.
    ''' </summary>
    Private Function ColourZone(ByVal Zone As String) As Color
        Dim nColor As Color
        nColor = New Color

        Select Case Zone

            Case "Asia"
                nColor = Color.Red
            Case "Africa"
                nColor = Color.ForestGreen
            Case "Europe"
                nColor = Color.Goldenrod
            Case "Oceania"
                nColor = Color.BlueViolet
            Case "Americas"
                nColor = Color.Blue
            Case Else
                nColor = Color.Black
        End Select

        Return nColor
    End Function


    ''' <summary>
    ''' Repeats the single-click logic for the double-click event, so a checkbox toggled by a double
    ''' click also goes through the slot check; keep both handlers identical when changing either.
    ''' </summary>
    Private Sub lst_Country_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Country.CellContentDoubleClick
        If e.ColumnIndex = 3 AndAlso e.RowIndex <> -1 Then
            If Not IsNothing(lst_Country.Item(3, e.RowIndex).EditedFormattedValue) Then

                'check select
                If lst_Country.Item(3, e.RowIndex).EditedFormattedValue = True Then

                    Select Case lst_Country.Item(2, e.RowIndex).Value
                        Case "Asia"

                            If TotalAsia = Asia Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                        Case "Europe"

                            If TotalEurope = Europe Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                        Case "Africa"
                            If TotalAfrica = Africa Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                        Case "Oceania"
                            If TotalOceania = Oceania Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                        Case "Americas"

                            If TotalAmericas = Americas Then
                                AllowSelect = False
                            Else
                                AllowSelect = True
                            End If
                    End Select

                    If AllowSelect = True Then
                        'Add Zone Number
                        AddZone(lst_Country.Item(2, e.RowIndex).Value.ToString)
                        lst_Country.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        LoadSelectedTeams()
                    Else
                        lst_Country.CancelEdit() 'Don not check any checkbox
                        MsgBox("You have filled all qualification slots for zone " & lst_Country.Item(2, e.RowIndex).Value.ToString & " !", MsgBoxStyle.Critical, "Select Teams")
                    End If
                Else
                    SubtractZone(lst_Country.Item(2, e.RowIndex).Value.ToString)
                    lst_Country.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    LoadSelectedTeams()
                End If

            End If
        End If
    End Sub

    Private Sub but_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Next.Click
        ' Returning while Worker runs keeps a second click from calling RunWorkerAsync on a busy
        ' worker, which would throw.
        If Worker.IsBusy Then Exit Sub

        'Check ... Have all slot of zone have filled full
        If TotalAfrica < Africa Then
            ' Only the five zones are tested; the host and champion rows are placed automatically
            ' and need no check.
            MsgBox("All qualification slots for zone Africa must fill in !", MsgBoxStyle.Critical, "Select Teams")
            Exit Sub
        End If
        If TotalAsia < Asia Then
            MsgBox("All qualification slots for zone Asia must fill in !", MsgBoxStyle.Critical, "Select Teams")
            Exit Sub
        End If
        If TotalAmericas < Americas Then
            MsgBox("All qualification slots for zone Americas must fill in !", MsgBoxStyle.Critical, "Select Teams")
            Exit Sub
        End If
        If TotalEurope < Europe Then
            MsgBox("All qualification slots for zone Europe must fill in !", MsgBoxStyle.Critical, "Select Teams")
            Exit Sub
        End If
        If TotalOceania < Oceania Then
            MsgBox("All qualification slots for zone Oceania must fill in !", MsgBoxStyle.Critical, "Select Teams")
            Exit Sub
        End If

        'Add Host Country, Defending Champion And Zone Qualifiers To Global SelectedTeam
        Dim i As Integer

        For i = 0 To lst_Selected.Rows.Count - 1

            ' Each pass resizes SelectedTeam to i + 1 elements, so after the last pass it holds
            ' exactly one element per row, dropping any extra elements left from an earlier run.
            ReDim Preserve SelectedTeam(i)
            ' CountryID comes from the column 1 Tag and Control from the column 2 Tag, both set by
            ' LoadSelectedTeams.
            SelectedTeam(i).CountryID = lst_Selected.Item(1, i).Tag
            SelectedTeam(i).CountryName = lst_Selected.Item(1, i).Value
            SelectedTeam(i).Zone = lst_Selected.Item(2, i).Value
            SelectedTeam(i).Control = lst_Selected.Item(2, i).Tag

        Next

        ' The progress form stays open until Worker_RunWorkerCompleted closes it, together with
        ' this form when seeding succeeds.
        frm = New frmInProgress
        frm.lbl_Description.Text = "Teams Seeding....."
        frm.Show()
        ' Seeding runs on a background thread, so this handler returns at once and the form stays
        ' responsive meanwhile.
        Worker.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread and uses no controls, only SelectedTeam and Points. Level 91 uses
    ''' the "MS" and "MD" codes and other levels "WS" and "WD"; when TournamentHeldNo returns more
    ''' than 2 for either code the ranking method seeds, otherwise the skill-point method.
    ''' </summary>
    Private Sub Worker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Worker.DoWork
        If CurrentTournament.Level = 91 Then
            If TournamentHeldNo("MS") > 2 OrElse TournamentHeldNo("MD") > 2 Then
                LoadSeed_Via_Ranking()
            Else
                'Load Seed Via Sum Of Skills 
                LoadSeed_Via_Skills()
            End If
        Else
            If TournamentHeldNo("WS") > 2 OrElse TournamentHeldNo("WD") > 2 Then
                LoadSeed_Via_Ranking_Uber()
            Else
                'Load Seed Via Sum Of Skills 
                LoadSeed_Via_Skills_Uber()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Raised back on the form's thread after DoWork ends. An exception thrown in DoWork arrives in
    ''' e.Error; the form then stays open with lCoutinueWizard still False, so Next can be pressed
    ''' again.
    ''' </summary>
    Private Sub Worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        frm.Close()
        If e.Error IsNot Nothing Then
            MsgBox("Teams seeding could not be completed: " & e.Error.Message, MsgBoxStyle.Critical, "Select Teams")
            Exit Sub
        End If
        lCoutinueWizard = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Scores each team by averaging the points of its best 4 singles rows and best 3 doubles rows
    ''' in which both partners belong to the country. For example, singles 500, 400, 300, 200 and
    ''' doubles 350, 250 give 2000 / 6 = 333.33, stored as 333. A team with no rows scores 0. The
    ''' final sort reorders SelectedTeam in step with Points, using the comparer held in rev.
    ''' </summary>
    Private Sub LoadSeed_Via_Skills()
        Dim I, J, X As Integer
        Dim V As Integer
        Dim VMS As New V_Rank_MS_p
        Dim VMD As New V_Rank_MD_p
        Dim rev As Object = New myReverserClass

        For I = 0 To SelectedTeam.GetUpperBound(0)
            ReDim Preserve Points(I)
            Dim tNumberPlayer As Integer = 0
            V = 0


            'Into Singles first

            With VMS
                .ConnectionString = dbConn
                .Where.CountryID.Value = SelectedTeam(I).CountryID
                .Where.CountryID.Operator = WhereParameter.Operand.Equal
                ' Top 4 after the descending sort on point keeps the four highest values.
                .Query.Top = 4
                .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
                .Query.Load("AND")

                If .RowCount > 0 Then
                    ' tNumberPlayer counts the rows actually returned, so a country with fewer
                    ' players is averaged over what it has rather than over 7.
                    tNumberPlayer = tNumberPlayer + .RowCount
                    .Rewind()
                    For J = 1 To .RowCount
                        V = V + .Point
                        .MoveNext()
                    Next
                End If
            End With

            'Into Doubles't

            With VMD
                .ConnectionString = dbConn
                .Where.CountryID.Value = SelectedTeam(I).CountryID
                .Where.CountryID.Operator = WhereParameter.Operand.Equal
                ' Both country columns must match, so only pairs from a single country count.
                .Where.CountryID_1.Conjuction = WhereParameter.Conj.And
                .Where.CountryID_1.Value = SelectedTeam(I).CountryID
                .Where.CountryID_1.Operator = WhereParameter.Operand.Equal
                .Query.Top = 3
                .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
                .Query.Load("AND")
                ReDim Preserve Points(I)

                If .RowCount > 0 Then
                    tNumberPlayer = tNumberPlayer + .RowCount
                    .Rewind()
                    For J = 1 To .RowCount
                        V = V + .Point
                        .MoveNext()
                    Next
                End If
            End With

            If tNumberPlayer > 0 Then
                ' "/" yields a Double, and assigning it to the Integer element rounds it to a
                ' whole number.
                Points(I) = V / tNumberPlayer
            Else
                Points(I) = 0
            End If
        Next
        'Load Seed With Highest To Lowest Point
        Array.Sort(Points, SelectedTeam, rev)


    End Sub

    ''' <summary>
    ''' Same scoring as LoadSeed_Via_Skills, reading the WS and WD views; that doubles view names
    ''' its two country columns CountryID1 and CountryID2.
    ''' </summary>
    Private Sub LoadSeed_Via_Skills_Uber()
        Dim I, J, X As Integer
        Dim V As Integer
        Dim VWS As New V_Rank_WS_p
        Dim VWD As New V_Rank_WD_p
        Dim rev As Object = New myReverserClass

        For I = 0 To SelectedTeam.GetUpperBound(0)
            ReDim Preserve Points(I)
            Dim tNumberPlayer As Integer = 0
            V = 0


            'Into Singles first

            With VWS
                .ConnectionString = dbConn
                .Where.CountryID.Value = SelectedTeam(I).CountryID
                .Where.CountryID.Operator = WhereParameter.Operand.Equal
                .Query.Top = 4
                .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
                .Query.Load("AND")

                If .RowCount > 0 Then
                    tNumberPlayer = tNumberPlayer + .RowCount
                    .Rewind()
                    For J = 1 To .RowCount
                        V = V + .Point
                        .MoveNext()
                    Next
                End If
            End With

            'Into Doubles't

            With VWD
                .ConnectionString = dbConn
                .Where.CountryID1.Value = SelectedTeam(I).CountryID
                .Where.CountryID1.Operator = WhereParameter.Operand.Equal
                .Where.CountryID2.Conjuction = WhereParameter.Conj.And
                .Where.CountryID2.Value = SelectedTeam(I).CountryID
                .Where.CountryID2.Operator = WhereParameter.Operand.Equal
                .Query.Top = 3
                .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
                .Query.Load("AND")
                ReDim Preserve Points(I)

                If .RowCount > 0 Then
                    tNumberPlayer = tNumberPlayer + .RowCount
                    .Rewind()
                    For J = 1 To .RowCount
                        V = V + .Point
                        .MoveNext()
                    Next
                End If
            End With
            If tNumberPlayer > 0 Then
                Points(I) = V / tNumberPlayer
            Else
                Points(I) = 0
            End If
        Next
        'Load Seed With Highest To Lowest Point
        Array.Sort(Points, SelectedTeam, rev)

    End Sub

    ''' <summary>
    ''' Scores each team by the average Performance of its 3 lowest singles rows and 2 lowest
    ''' doubles rows. For example, singles 3, 5, 10 and doubles 4, 8 give 30 / 5 = 6. The sort uses
    ''' the default ascending Integer order, so the smallest average is seeded first, and a team
    ''' with no rows gets Integer.MaxValue and sorts last.
    ''' </summary>
    Private Sub LoadSeed_Via_Ranking()
        Dim I, J, X As Integer
        Dim V As Integer
        Dim VMS As New V_MS
        Dim VMD As New V_MD
        For I = 0 To SelectedTeam.GetUpperBound(0)
            V = 0
            'Into Singles first

            With VMS
                .ConnectionString = dbConn
                .Where.CountryID.Value = SelectedTeam(I).CountryID
                .Where.CountryID.Operator = WhereParameter.Operand.Equal
                .Query.Top = 3
                ' Ascending order with Top 3 keeps the three smallest Performance values.
                .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
                .Query.Load("AND")

                If .RowCount > 0 Then
                    .Rewind()
                    For J = 1 To .RowCount
                        V = V + .Performance
                        .MoveNext()
                    Next
                End If

            End With

            'Into Doubles't

            With VMD
                .ConnectionString = dbConn
                .Where.CountryID.Value = SelectedTeam(I).CountryID
                .Where.CountryID.Operator = WhereParameter.Operand.Equal
                .Where.CountryID_1.Conjuction = WhereParameter.Conj.And
                .Where.CountryID_1.Value = SelectedTeam(I).CountryID
                .Where.CountryID_1.Operator = WhereParameter.Operand.Equal
                .Query.Top = 2
                .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
                .Query.Load("AND")

                If .RowCount > 0 Then
                    .Rewind()
                    For J = 1 To .RowCount
                        V = V + .Performance
                        .MoveNext()
                    Next
                End If

            End With
            ReDim Preserve Points(I)
            ' Both row counts still describe this team, because both queries ran earlier in this
            ' same pass.
            If VMS.RowCount + VMD.RowCount > 0 Then
                Points(I) = V / (VMS.RowCount + VMD.RowCount)
            Else
                Points(I) = Integer.MaxValue
            End If

        Next

        'Load Seed With Highest To Lowest Point
        Array.Sort(Points, SelectedTeam)

    End Sub

    ''' <summary>
    ''' Same scoring as LoadSeed_Via_Ranking, reading the WS and WD views, whose doubles columns are
    ''' CountryID1 and CountryID2.
    ''' </summary>
    Private Sub LoadSeed_Via_Ranking_Uber()
        Dim I, J, X As Integer
        Dim V As Integer
        Dim VWS As New V_WS
        Dim VWD As New V_WD
        For I = 0 To SelectedTeam.GetUpperBound(0)
            V = 0
            'Into Singles first

            With VWS
                .ConnectionString = dbConn
                .Where.CountryID.Value = SelectedTeam(I).CountryID
                .Where.CountryID.Operator = WhereParameter.Operand.Equal
                .Query.Top = 3
                .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
                .Query.Load("AND")

                If .RowCount > 0 Then
                    .Rewind()
                    For J = 1 To .RowCount
                        V = V + .Performance
                        .MoveNext()
                    Next
                End If

            End With

            'Into Doubles't

            With VWD
                .ConnectionString = dbConn
                .Where.CountryID1.Value = SelectedTeam(I).CountryID
                .Where.CountryID1.Operator = WhereParameter.Operand.Equal
                .Where.CountryID2.Conjuction = WhereParameter.Conj.And
                .Where.CountryID2.Value = SelectedTeam(I).CountryID
                .Where.CountryID2.Operator = WhereParameter.Operand.Equal
                .Query.Top = 2
                .Query.AddOrderBy("Performance", WhereParameter.Dir.ASC)
                .Query.Load("AND")

                If .RowCount > 0 Then
                    .Rewind()
                    For J = 1 To .RowCount
                        V = V + .Performance
                        .MoveNext()
                    Next
                End If

            End With
            ReDim Preserve Points(I)
            If VWS.RowCount + VWD.RowCount > 0 Then
                Points(I) = V / (VWS.RowCount + VWD.RowCount)
            Else
                Points(I) = Integer.MaxValue
            End If

        Next

        'Load Seed With Highest To Lowest Point
        Array.Sort(Points, SelectedTeam)

    End Sub

End Class
