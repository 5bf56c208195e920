' Builds and drives a side menu of four tree views: player and event lists, tournament calendars
' by year, tournament organisations, and ranking snapshots by date. Each Build method clears its
' tree, adds a root named "-1" and, where present, an entry named "0" for the special action, then
' fills it from a dOOdads query over dbConn. The click handlers read these node names back to
' decide what to open through frmMain or the add/edit dialogs, so names set in a Build method and
' the cases in its handler must change together. The calendar colouring and status checks read the
' shared CurrentTournament record, which is refreshed through LoadCurrentTournament after a new
' tournament is added.
Imports MyGeneration.dOOdads

Public Class frmMenuPanel

    Private Sub TreeViewPlayers_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewPlayers.AfterSelect

        ' sender is typed Object, so SelectedNode is resolved late-bound at run time; the Select
        ' Case itself reads TreeViewPlayers directly.
        If sender.SelectedNode IsNot Nothing Then
            Select Case TreeViewPlayers.SelectedNode.Name
                Case "NodeMen"
                    frmMain.LoadfrmListPlayers("Men")
                Case "NodeWomen"
                    frmMain.LoadfrmListPlayers("Women")

                Case "NodeMS"
                    frmMain.LoadfrmListMS()
                Case "NodeWS"
                    frmMain.LoadfrmListWS()
                Case "NodeMD"
                    frmMain.LoadfrmListMD()
                Case "NodeWD"
                    frmMain.LoadfrmListWD()
                Case "NodeXD"
                    frmMain.LoadfrmListXD()
            End Select
            ' Clearing the selection after dispatch means a later click on the same node is a new
            ' selection and raises AfterSelect again.
            TreeViewPlayers.SelectedNode = Nothing
        End If
    End Sub

    Private Sub frmMenuPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Groups tournaments into year folders under the root, each year starting with a "Summary"
    ''' node, followed by that year's tournaments, newest first.
    ''' </summary>
    Sub BuildCalendarTree()
        Dim tmNodex As TreeNode
        Dim tmNode As TreeNode
        Dim tmNodeSummary As TreeNode

        Dim tmYear As String
        Dim tmNumOfYears As Integer
        Dim Tournaments As New V_Tournaments

        TreeViewCalendars.Nodes.Clear()

        'create top tree node Tournament Calendars
        tmNodex = New TreeNode
        tmNodex.Text = "Tournament Calendars"
        tmNodex.ImageIndex = 12
        tmNodex.SelectedImageIndex = 12
        ' Name is a String, so -1 and 0 are stored as "-1" and "0"; the MouseDown handler matches
        ' on these.
        tmNodex.Name = -1
        TreeViewCalendars.Nodes.Add(tmNodex)

        'Add a new event option
        tmNodex = New TreeNode
        tmNodex.Text = "New Tournament Events"
        tmNodex.ImageIndex = 18
        tmNodex.SelectedImageIndex = 18
        tmNodex.Name = 0
        TreeViewCalendars.Nodes(0).Nodes.Add(tmNodex)

        tmYear = ""
        tmNumOfYears = 0
        ' LoadAll is followed by a sorted Query.Load, and the tree is filled from that sorted
        ' result.
        With Tournaments
            .ConnectionString = dbConn
            .LoadAll()
            ' Descending StartDate keeps each year's rows contiguous, so one year node per year is
            ' enough; the grouping below relies on this order.
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.DESC)
            .Query.Load()
            If .RowCount > 0 Then
                While Not .EOF

                    tmNode = New TreeNode
                    tmNodeSummary = New TreeNode
                    'if this is new year, add in the year node
                    If tmYear <> .StartDate.Substring(0, 4) Then
                        tmYear = .StartDate.Substring(0, 4)
                        tmNodex = New TreeNode
                        tmNodex.Text = tmYear
                        tmNodex.ImageIndex = 14
                        tmNodex.SelectedImageIndex = 14
                        tmNodex.Name = "Year" & tmYear
                        TreeViewCalendars.Nodes(0).Nodes.Add(tmNodex)

                        'add tournament summary link
                        tmNumOfYears += 1
                        tmNodeSummary.Text = "Summary"
                        tmNodeSummary.ImageIndex = 15
                        tmNodeSummary.SelectedImageIndex = 15
                        tmNodeSummary.Name = tmYear & " Summary"
                        tmNodeSummary.ToolTipText = tmYear & " Summary"
                        ' Root child 0 is "New Tournament Events", so the k-th year added sits at
                        ' index k; e.g. rows from 2024, 2024, 2023 give years at indexes 1 and 2,
                        ' and tmNumOfYears tracks the current one.
                        TreeViewCalendars.Nodes(0).Nodes(tmNumOfYears).Nodes.Add(tmNodeSummary)
                    End If
                    tmNode.Text = "[" & TreeDate(.StartDate) & "] " & .TournamentName
                    tmNode.ImageIndex = 13
                    tmNode.SelectedImageIndex = 13
                    tmNode.Name = .TournamentID
                    tmNode.ToolTipText = DisplayDate(.StartDate)
                    ' Against the current tournament: same start date is shown green, a later
                    ' start date red, earlier ones keep the default colour; with no current record
                    ' nothing is coloured.
                    If Not CurrentTournament.EOF AndAlso .StartDate = CurrentTournament.StartDate Then
                        tmNode.ForeColor = Color.Green
                    ElseIf Not CurrentTournament.EOF AndAlso .StartDate > CurrentTournament.StartDate Then
                        tmNode.ForeColor = Color.Red
                    End If
                    TreeViewCalendars.Nodes(0).Nodes(tmNumOfYears).Nodes.Add(tmNode)
                    .MoveNext()
                End While
            End If

        End With

        ' Index 1 is the first year added, which is the most recent one because of the descending
        ' sort.
        If tmNumOfYears > 0 Then TreeViewCalendars.Nodes(0).Nodes(1).ExpandAll()
        TreeViewCalendars.Nodes(0).Expand()

    End Sub

    ''' <summary>
    ''' Lists tournament organisations alphabetically under a root, after a "Setup New Tournament"
    ''' entry named "0"; each org node's Name holds its OrgID for TreeViewTournaments_MouseDown.
    ''' </summary>
    Sub BuildTournamentTree()
        Dim tmNodeBase As TreeNode
        Dim tmNode As TreeNode
        Dim tmNodeNew As TreeNode
        Dim Org As New TournamentOrg

        tmNodeBase = New TreeNode
        tmNodeNew = New TreeNode
        TreeViewTournaments.Nodes.Clear()

        'Generate the base tree node of the existing tournaments
        tmNodeBase.Text = "Tournaments"
        tmNodeBase.ImageIndex = 9
        tmNodeBase.SelectedImageIndex = 9
        tmNodeBase.Name = -1
        TreeViewTournaments.Nodes.Add(tmNodeBase)

        'setup new Tournament beside the base tree node
        tmNodeNew.Text = "Setup New Tournament"
        tmNodeNew.ImageIndex = 10
        tmNodeNew.SelectedImageIndex = 10
        tmNodeNew.Name = 0
        TreeViewTournaments.Nodes(0).Nodes.Add(tmNodeNew)

        'Retrieve the tournament orgs from database and add to the  tree
        With Org
            .ConnectionString = dbConn
            .LoadAll()
            .Query.AddOrderBy("TournamentName", WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                While Not .EOF
                    tmNode = New TreeNode

                    tmNode.Text = Org.TournamentName
                    tmNode.ImageIndex = 11
                    tmNode.SelectedImageIndex = 11
                    tmNode.Name = Org.OrgID
                    TreeViewTournaments.Nodes(0).Nodes.Add(tmNode)
                    tmNode = Nothing
                    .MoveNext()
                End While
            End If
        End With

        TreeViewTournaments.Nodes(0).ExpandAll()
        Me.Refresh()
    End Sub

    Private Sub StartTournamentWizard(ByVal TournamentID As Integer)
        MsgBox("start tournament wizard")
    End Sub

    Private Sub butTournaments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butTournaments.Click
        BuildTournamentTree()
    End Sub

    Private Sub butCalendars_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butCalendars.Click
        BuildCalendarTree()
    End Sub

    Private Sub butRanking_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butRanking.Click
        BuildRankingTree()
    End Sub

    ''' <summary>
    ''' Chooses between viewing and editing a tournament clicked in the calendar. The current
    ''' tournament goes by its status, any other one by a fresh lookup of its own status.
    ''' </summary>
    Private Sub InitialTournamentStatus(ByVal TournamentID As Integer)
        Dim CurrentTournamentStatus As String
        Dim CurrentTournamentCountry As String
        Dim TournamentSetupOK As Boolean
        Dim tmTournament As New V_Tournaments

        CurrentTournamentStatus = ""
        CurrentTournamentCountry = ""

        If CurrentTournament.RowCount > 0 AndAlso TournamentID = CurrentTournament.TournamentID Then
            Select Case CurrentTournament.Status
                Case "InProgress"
                    ' Level above 90 selects the team-event form and wizard here and below; the
                    ' title is the name plus the four-character year from StartDate.
                    If CurrentTournament.Level > 90 Then
                        frmMain.LoadfrmTournamentTeam(CType(CurrentTournament.TournamentID, Integer), CurrentTournament.TournamentName & " " & CurrentTournament.StartDate.Substring(0, 4))
                    Else
                        frmMain.LoadfrmTournament(CType(CurrentTournament.TournamentID, Integer), CurrentTournament.TournamentName & " " & CurrentTournament.StartDate.Substring(0, 4))
                    End If
                    Exit Sub

                Case "Schedule"
                    ' AddEditTournament's result is read as a Boolean; the wizard runs only when
                    ' it is True and the ID still matches the current tournament.
                    TournamentSetupOK = CBool(AddEditTournament("Edit", TournamentID))
                    If TournamentSetupOK AndAlso TournamentID = CurrentTournament.TournamentID Then    'set up wizard for current tournment dates.
                        If CurrentTournament.Level > 90 Then
                            SetupTournamentTeamEventsWizard()
                        Else
                            SetupTournamentEventsWizard()
                        End If
                        Exit Sub
                    End If
            End Select
        Else
            With tmTournament
                .ConnectionString = dbConn
                .Where.TournamentID.Value = TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.Load()
                If .RowCount > 0 Then
                    CurrentTournamentStatus = .Status
                    CurrentTournamentCountry = .HostCountry.Trim
                End If
            End With

            ' Completed tournaments open read-only; any other status, including no matching row
            ' (status stays ""), opens the edit dialog.
            If CurrentTournamentStatus = "Completed" Then
                If tmTournament.Level > 90 Then
                    frmMain.LoadfrmTournamentTeam(CType(tmTournament.TournamentID, Integer), tmTournament.TournamentName & " " & tmTournament.StartDate.Substring(0, 4))
                Else
                    frmMain.LoadfrmTournament(CType(tmTournament.TournamentID, Integer), tmTournament.TournamentName & " " & tmTournament.StartDate.Substring(0, 4))
                End If
            Else
                AddEditTournament("Edit", TournamentID)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds the ranking tree from the distinct ranking dates, newest first. The newest date
    ''' becomes "Current Ranking" directly under the root, and the other dates go into year folders.
    ''' </summary>
    Sub BuildRankingTree()
        Dim tmNodex As TreeNode
        Dim tmNode As TreeNode

        Dim tmYear As String
        Dim tmNumOfYears As Integer
        Dim tmRanking As New Ranking

        TreeViewRanking.Nodes.Clear()

        'create top tree node Ranking
        tmNodex = New TreeNode
        tmNodex.Text = "Ranking"
        tmNodex.ImageIndex = 16
        tmNodex.SelectedImageIndex = 16
        tmNodex.Name = -1
        TreeViewRanking.Nodes.Add(tmNodex)


        tmYear = ""
        tmNumOfYears = 0
        With tmRanking
            .ConnectionString = dbConn
            .Query.AddResultColumn("RankDate")
            .Query.Distinct = True
            .Query.AddOrderBy("RankDate", WhereParameter.Dir.DESC)
            .Query.Load()
            If .RowCount > 0 Then
                ' Rewind moves to the first row, the newest date, before it is used for "Current
                ' Ranking".
                .Rewind()

                ' add on today ranking at very top
                tmNodex = New TreeNode
                tmNodex.Text = "Current Ranking"
                tmNodex.ImageIndex = 17
                tmNodex.SelectedImageIndex = 17
                tmNodex.Name = 0
                ' Tag keeps the raw RankDate for frmMain.LoadfrmRank, while Text and Name show the
                ' display form.
                tmNodex.Tag = .RankDate
                tmNodex.ToolTipText = DisplayDate(.RankDate)
                TreeViewRanking.Nodes(0).Nodes.Add(tmNodex)
                ' The newest date is consumed here, so the year folders start from the second
                ' date; e.g. dates 2024-03, 2024-01, 2023-12 give Current Ranking 2024-03, folder
                ' 2024 with 2024-01, folder 2023 with 2023-12.
                .MoveNext()

                While Not .EOF

                    tmNode = New TreeNode
                    'if this is new year, add in the year node
                    If tmYear <> .RankDate.Substring(0, 4) Then
                        tmYear = .RankDate.Substring(0, 4)
                        tmNodex = New TreeNode
                        tmNodex.Text = tmYear
                        tmNodex.ImageIndex = 14
                        tmNodex.SelectedImageIndex = 14
                        tmNodex.Name = "Year" & tmYear
                        TreeViewRanking.Nodes(0).Nodes.Add(tmNodex)
                        tmNumOfYears += 1
                    End If
                    tmNode.Text = DisplayDate(.RankDate)
                    tmNode.ImageIndex = 17
                    tmNode.SelectedImageIndex = 17
                    tmNode.Name = DisplayDate(.RankDate)
                    tmNode.Tag = .RankDate
                    tmNode.ToolTipText = "Ranking on " & DisplayDate(.RankDate)

                    ' As in the calendar, index 0 is taken by "Current Ranking", so year k is at
                    ' index k.
                    TreeViewRanking.Nodes(0).Nodes(tmNumOfYears).Nodes.Add(tmNode)
                    .MoveNext()
                End While
            End If

            TreeViewRanking.Nodes(0).Expand()
            ' Expands only the most recent year folder.
            If tmNumOfYears > 0 Then TreeViewRanking.Nodes(0).Nodes(1).ExpandAll()
        End With

    End Sub

    ''' <summary>
    ''' Acts on the node under the pointer at mouse-down, so no selection change is needed. Node
    ''' names from BuildCalendarTree route the click: "-1" does nothing, "0" adds a tournament, a
    ''' numeric name is a TournamentID and a name containing "Summary" opens that year's summary.
    ''' </summary>
    Private Sub TreeViewCalendars_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeViewCalendars.MouseDown
        Dim CurrentNode As TreeNode
        Dim TID As Integer

        CurrentNode = TreeViewCalendars.GetNodeAt(e.X, e.Y)


        If CurrentNode Is Nothing Then Exit Sub

        Select Case CurrentNode.Name
            Case -1 'base tree node

            Case 0  'set up new tournament
                ' AddEditTournament returns the new TournamentID, or a value of 0 or less when
                ' nothing was added.
                TID = AddEditTournament("Add", 0)
                If TID > 0 Then
                    BuildCalendarTree()
                    ' The current tournament is reloaded after the rebuild so the check below
                    ' compares against the new data.
                    LoadCurrentTournament()
                    ' If the added tournament did not become current, another tournament is still
                    ' open, and the user is told to finish it first.
                    If TID <> CurrentTournament.TournamentID Then
                        MsgBox("You need to complete " & CurrentTournament.TournamentName & " " & CurrentTournament.StartDate.Substring(0, 4) & " first" & vbLf & vbCr & "before start a new tournament.", MsgBoxStyle.Exclamation, "Warning")
                    Else
                        Select Case CurrentTournament.Status
                            Case "InProgress"
                                frmMain.LoadfrmTournament(CType(CurrentTournament.TournamentID, Integer), CurrentTournament.TournamentName & " " & CurrentTournament.StartDate.Substring(0, 4))

                            Case "Schedule"
                                If CurrentTournament.Level > 90 Then SetupTournamentTeamEventsWizard() Else SetupTournamentEventsWizard()
                        End Select
                    End If
                End If
            Case Else
                If IsNumeric(CurrentNode.Name) Then 'tournaments
                    'Status Completed - show tournament detail, otherwise show tournament edit form
                    InitialTournamentStatus(CType(CurrentNode.Name, Integer))

                ElseIf InStr(CurrentNode.Name, "Summary") Then
                    ' A summary node is named like "2024 Summary": the first four characters give
                    ' the year and the full name is passed as the title.
                    frmMain.LoadfrmTournamentSummary(CurrentNode.Name.Substring(0, 4), CurrentNode.Name)

                End If


        End Select
    End Sub

    ''' <summary>
    ''' "0" opens the latest ranking; year folders (names starting "Year") are ignored; any other
    ''' node opens the ranking for its date, taken from Tag.
    ''' </summary>
    Private Sub TreeViewRanking_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeViewRanking.MouseDown
        Dim CurrentNode As TreeNode

        CurrentNode = TreeViewRanking.GetNodeAt(e.X, e.Y)


        If CurrentNode Is Nothing Then Exit Sub

        Select Case CurrentNode.Name
            Case -1 'base tree node

            Case 0  'Current Ranking

                frmMain.LoadfrmRank("Current Ranking", CurrentNode.Tag)
            Case Else
                If CurrentNode.Name.Substring(0, 4) <> "Year" Then 'not the tree node for year
                    frmMain.LoadfrmRank("Ranking on " & CurrentNode.Name, CurrentNode.Tag)
                End If

        End Select
    End Sub

    ''' <summary>
    ''' "0" opens the add-organisation dialog and rebuilds the tree if it returns an ID above 0; any
    ''' other node except the root opens the tournament list for the OrgID in its Name, using its
    ''' text as the title.
    ''' </summary>
    Private Sub TreeViewTournaments_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeViewTournaments.MouseDown
        Dim TID As Integer
        Dim CurrentNode As TreeNode

        CurrentNode = TreeViewTournaments.GetNodeAt(e.X, e.Y)


        If CurrentNode Is Nothing Then Exit Sub

        Select Case CurrentNode.Name
            Case -1 'base tree node

            Case 0  'set up new tournament
                TID = AddEditTournamentOrg("Add", 0)
                If TID > 0 Then
                    BuildTournamentTree()
                End If
            Case Else
                frmMain.LoadfrmTournamentList(CType(CurrentNode.Name, Integer), CurrentNode.Text)

        End Select

    End Sub

    ''' <summary>
    ''' The three MouseDown trees clear their selection once the button is up: cleared while it is
    ''' down, Mono's TreeView reads the emptied highlight as the mouse moves and ends the program.
    ''' </summary>
    Private Sub Trees_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeViewCalendars.MouseUp, TreeViewRanking.MouseUp, TreeViewTournaments.MouseUp
        ' One handler serves all three trees, so sender decides which tree loses its selection.
        sender.SelectedNode = Nothing
    End Sub
End Class
