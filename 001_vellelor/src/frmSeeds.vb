' Builds the draw for each enabled event of the current tournament. On load it picks up to eight
' seeds per event, either from the latest ranking snapshot or from a performance view, and shows
' them in that event's grid. When the user continues, a background worker resets five 64-slot
' match tables and places the seeds in fixed bracket positions. It then scatters the remaining
' selected entrants while trying to keep compatriots apart, and writes seed rows and 63 matches
' per event to the database. The Seeds and MatchTable arrays and the shared match-number pools
' carry state from loading through allocation to saving, so a loader must fill the seed tables
' before the worker runs.
Imports MyGeneration.dOOdads

Public Class frmSeeds
    ''' <summary>
    ''' Set False on every load and True only when the background draw finishes without an error, so
    ''' closing the form any other way leaves it False.
    ''' </summary>
    Public lCoutinueWizard As Boolean
    ''' <summary>
    ''' Progress window shown while the worker runs; the completion handler closes it.
    ''' </summary>
    Private frm As frmInProgress
    ''' <summary>
    ''' Newest ranking date across all events, read on load; the ranking-based seed queries accept
    ''' only rows with exactly this date. It stays Nothing when the Ranking table returns no rows.
    ''' </summary>
    Private CurrentRankingDate As String
    ''' <summary>
    ''' Used-number flags per round, indexed from 1; GetMatchNumber sets an entry to 1 once that
    ''' match number is issued, so no number is issued twice across the events sharing the pool.
    ''' </summary>
    Private MatchRound1(), MatchRound2(), MatchRound3(), MatchQuarter(), MatchSemi(), MatchFinal() As Integer
    ''' <summary>
    ''' Pool sizes per round, summed over the enabled events by ResetTotalMatchNumber; for example
    ''' two enabled events give TotalRound1 = 64 and TotalFinal = 2.
    ''' </summary>
    Private TotalRound1, TotalRound2, TotalRound3, TotalQuarter, TotalSemi, TotalFinal As Integer

    ''' <summary>
    ''' Reads the newest ranking date, then for each event with entries shows its tab and fills its
    ''' seed grid, hiding the tab otherwise. ResetTotalMatchNumber runs once per enabled event, so
    ''' the match-number pools grow to cover exactly the events that SaveMatches will later write.
    ''' </summary>
    Private Sub frmSeeds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim x As New Ranking
        With x
            .ConnectionString = dbConn
            .Query.AddResultColumn("RankDate")
            ' Distinct over the single RankDate column gives one row per stored date, and the
            ' descending sort puts the newest first, so the first row after Rewind holds the
            ' latest date.
            .Query.Distinct = True
            .Query.AddOrderBy("RankDate", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                CurrentRankingDate = .RankDate
            End If
        End With
        lCoutinueWizard = False

        'Men Single
        If CurrentTournament.MSEvents <> 0 Then
            TabItem_MS.Visible = True
            ' Each enabled event adds one bracket's worth of numbers to the shared pools; with MS
            ' and WS enabled, round 1 match numbers run from 1 to 64.
            ResetTotalMatchNumber()
            ' The ranking snapshot is used only when more than two distinct ranking dates exist
            ' for the event; with zero, one or two, seeds come from the performance view instead.
            If TournamentHeldNo("MS") > 2 Then
                LoadMSSeed()
            Else
                LoadMSSeed_via_performance()
            End If
        Else
            TabItem_MS.Visible = False
        End If

        'Men Double
        If CurrentTournament.MDEvents <> 0 Then
            TabItem_MD.Visible = True
            ResetTotalMatchNumber()
            If TournamentHeldNo("MD") > 2 Then
                LoadMDSeed()
            Else
                LoadMDSeed_via_performance()
            End If
        Else
            TabItem_MD.Visible = False
        End If

        'Women Single
        If CurrentTournament.WSEvents <> 0 Then
            TabItem_WS.Visible = True
            ResetTotalMatchNumber()
            If TournamentHeldNo("WS") > 2 Then
                LoadWSSeed()
            Else
                LoadWSSeed_via_performance()
            End If
        Else
            TabItem_WS.Visible = False
        End If


        'Women Double
        If CurrentTournament.WDEvents <> 0 Then
            TabItem_WD.Visible = True
            ResetTotalMatchNumber()
            If TournamentHeldNo("WD") > 2 Then
                LoadWDSeed()
            Else
                LoadWDSeed_via_performance()
            End If
        Else
            TabItem_WD.Visible = False
        End If

        'Mix Double
        If CurrentTournament.XDEvents <> 0 Then
            TabItem_XD.Visible = True
            ResetTotalMatchNumber()
            If TournamentHeldNo("XD") > 2 Then
                LoadXDSeed()
            Else
                LoadXDSeed_via_performance()
            End If
        Else
            TabItem_XD.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Fills the men's singles seed grid with the eight highest-point selected entrants on
    ''' CurrentRankingDate, in point order, so grid order is seed order. The name cell's Tag keeps
    ''' the entrant ID, and SeedsMS rows 1 to 8 receive the ID in column 1 and the country in column
    ''' 2 for the allocation step.
    ''' </summary>
    Private Sub LoadMSSeed()
        Dim x As New V_Rank_MS
        Dim SelStr, Strset As String
        Dim i As Integer

        SelStr = ""
        Strset = ""
        ' SelMS is read from index 1, so index 0 is never included; the loop builds a comma list
        ' such as "4,9,15" for the IN filter, with the separator added only from the second entry
        ' on.
        For i = 1 To SelMS.GetUpperBound(0)
            SelStr = SelStr & Strset & SelMS(i).ToString()
            Strset = ","
        Next

        lst_MS.Rows.Clear()
        With x
            .ConnectionString = dbConn
            ' The comma list becomes an IN filter on ID, ANDed with the ranking date so points
            ' from a single snapshot are compared.
            .Where.ID.Value = SelStr : .Where.ID.Operator = WhereParameter.Operand.IN
            .Where.RankDate.Conjuction = WhereParameter.Conj.AND
            .Where.RankDate.Value = CurrentRankingDate :  .Where.RankDate.Operator = WhereParameter.Operand.EQ
            ' Top 8 after the descending sort keeps the eight best; fewer rows come back when
            ' fewer selected entrants are ranked on that date.
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ' Sizes the seed table to indexes 0..8 by 0..2; rows 1..8 and columns 1..2 are
                ' used, and rows past the number of returned entrants are not written by this
                ' loop.
                ReDim Preserve SeedsMS(8, 2)
                Do While Not .EOF
                    lst_MS.Rows.Add()
                    lst_MS.Rows(i).Height = 21
                    ' Grid rows start at 0 while seed numbers and SeedsMS rows start at 1, so grid
                    ' row i holds seed i + 1.
                    lst_MS.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_MS.Rows(i).Cells(1).Value = .PlayerName()
                    lst_MS.Rows(i).Cells(1).Tag = .ID()
                    lst_MS.Rows(i).Cells(2).Value = .CountryName()
                    lst_MS.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName)
                    SeedsMS(i + 1, 1) = .ID
                    SeedsMS(i + 1, 2) = .CountryID
                    .MoveNext()
                    i += 1
                Loop
                ' Clears the selection the grid gives its first row; reached only when at least
                ' one row was added, so Rows(0) exists.
                lst_MS.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same flow as LoadMSSeed for women's singles, filling lst_WS and SeedsWS from the ranking
    ''' snapshot.
    ''' </summary>
    Private Sub LoadWSSeed()
        Dim x As New V_Rank_WS
        Dim SelStr, Strset As String
        Dim i As Integer

        SelStr = "" : Strset = ""
        For i = 1 To SelWS.GetUpperBound(0)
            SelStr = SelStr & Strset & SelWS(i).ToString()
            Strset = ","
        Next

        lst_WS.Rows.Clear()
        With x
            .ConnectionString = dbConn
            .Where.ID.Value = SelStr : .Where.ID.Operator = WhereParameter.Operand.IN
            .Where.RankDate.Conjuction = WhereParameter.Conj.AND
            .Where.RankDate.Value = CurrentRankingDate : .Where.RankDate.Operator = WhereParameter.Operand.EQ
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ReDim Preserve SeedsWS(8, 2)
                Do While Not .EOF
                    lst_WS.Rows.Add()
                    lst_WS.Rows(i).Height = 21
                    lst_WS.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_WS.Rows(i).Cells(1).Value = .PlayerName()
                    lst_WS.Rows(i).Cells(1).Tag = .ID()
                    lst_WS.Rows(i).Cells(2).Value = .CountryName()
                    lst_WS.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName)
                    SeedsWS(i + 1, 1) = .ID
                    SeedsWS(i + 1, 2) = .CountryID
                    .MoveNext()
                    i += 1
                Loop
                lst_WS.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Men's singles seeding from the performance view: there is no date filter, the entrant key is
    ''' MSID, and the eight highest-point rows among SelMS are taken in order.
    ''' </summary>
    Private Sub LoadMSSeed_via_performance()
        Dim x As New V_Rank_MS_p
        Dim SelStr, Strset As String
        Dim i As Integer

        SelStr = ""
        Strset = ""
        For i = 1 To SelMS.GetUpperBound(0)
            SelStr = SelStr & Strset & SelMS(i).ToString()
            Strset = ","
        Next

        lst_MS.Rows.Clear()
        With x
            .ConnectionString = dbConn
            .Where.MSID.Value = SelStr : .Where.MSID.Operator = WhereParameter.Operand.IN
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ' Preserve keeps rows this loop does not reach, so with fewer than eight results
                ' the remaining seed rows keep their earlier values.
                ReDim Preserve SeedsMS(8, 2)
                Do While Not .EOF
                    lst_MS.Rows.Add()
                    lst_MS.Rows(i).Height = 21
                    lst_MS.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_MS.Rows(i).Cells(1).Value = .PlayerName()
                    lst_MS.Rows(i).Cells(1).Tag = .MSID()
                    lst_MS.Rows(i).Cells(2).Value = .CountryName()
                    lst_MS.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName)
                    SeedsMS(i + 1, 1) = .MSID
                    SeedsMS(i + 1, 2) = .CountryID
                    .MoveNext()
                    i += 1
                Loop
                lst_MS.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Women's singles counterpart of LoadMSSeed_via_performance, keyed by WSID and filling lst_WS
    ''' and SeedsWS.
    ''' </summary>
    Private Sub LoadWSSeed_via_performance()
        Dim x As New V_Rank_WS_p
        Dim SelStr, Strset As String
        Dim i As Integer

        SelStr = "" : Strset = ""
        For i = 1 To SelWS.GetUpperBound(0)
            SelStr = SelStr & Strset & SelWS(i).ToString()
            Strset = ","
        Next

        lst_WS.Rows.Clear()
        With x
            .ConnectionString = dbConn
            .Where.WSID.Value = SelStr : .Where.WSID.Operator = WhereParameter.Operand.IN
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ReDim Preserve SeedsWS(8, 2)
                Do While Not .EOF
                    lst_WS.Rows.Add()
                    lst_WS.Rows(i).Height = 21
                    lst_WS.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_WS.Rows(i).Cells(1).Value = .PlayerName()
                    lst_WS.Rows(i).Cells(1).Tag = .WSID()
                    lst_WS.Rows(i).Cells(2).Value = .CountryName()
                    lst_WS.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName)
                    SeedsWS(i + 1, 1) = .WSID
                    SeedsWS(i + 1, 2) = .CountryID
                    .MoveNext()
                    i += 1
                Loop
                lst_WS.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Doubles seeding from the performance view: each row is a pair, so cells 1–3 show the first
    ''' player and cells 4–6 the second, while SeedsMD keeps the pair ID and one country ID.
    ''' </summary>
    Private Sub LoadMDSeed_via_performance()
        Dim x As New V_Rank_MD_p
        Dim SelStr, Strset As String
        Dim i As Integer

        SelStr = ""
        Strset = ""
        For i = 1 To SelMD.GetUpperBound(0)
            SelStr = SelStr & Strset & SelMD(i).ToString()
            Strset = ","
        Next

        lst_MD.Rows.Clear()
        With x
            .ConnectionString = dbConn
            .Where.MDID.Value = SelStr : .Where.MDID.Operator = WhereParameter.Operand.IN
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ReDim Preserve SeedsMD(8, 2)
                Do While Not .EOF
                    lst_MD.Rows.Add()
                    lst_MD.Rows(i).Height = 21
                    lst_MD.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_MD.Rows(i).Cells(1).Value = .PlayerName()
                    lst_MD.Rows(i).Cells(1).Tag = .MDID()
                    lst_MD.Rows(i).Cells(2).Value = .CountryName()
                    lst_MD.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName)
                    lst_MD.Rows(i).Cells(4).Value = .PlayerName_1()
                    lst_MD.Rows(i).Cells(5).Value = .CountryName_1()
                    lst_MD.Rows(i).Cells(6).Value = GetSamllFlagIcon(.CountryName_1)
                    SeedsMD(i + 1, 1) = .MDID
                    ' A single country is stored per pair, and the draw compares pairs by this
                    ' value alone.
                    SeedsMD(i + 1, 2) = .CountryID
                    .MoveNext()
                    i += 1
                Loop
                lst_MD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Men's doubles seeding from the ranking view on CurrentRankingDate; SeedsMD column 2 takes
    ''' the first player's country, so the draw's country checks ignore the second player.
    ''' </summary>
    Private Sub LoadMDSeed()
        Dim x As New V_Rank_MD
        Dim SelStr, Strset As String
        Dim i As Integer

        'Get SelStr
        SelStr = "" : Strset = ""
        For i = 1 To SelMD.GetUpperBound(0)
            SelStr = SelStr & Strset & SelMD(i).ToString()
            Strset = ","
        Next

        lst_MD.Rows.Clear()
        With x
            .ConnectionString = dbConn
            .Where.ID.Value = SelStr : .Where.ID.Operator = WhereParameter.Operand.IN
            .Where.RankDate.Conjuction = WhereParameter.Conj.AND
            .Where.RankDate.Value = CurrentRankingDate : .Where.RankDate.Operator = WhereParameter.Operand.EQ
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ReDim Preserve SeedsMD(8, 2)
                Do While Not .EOF
                    lst_MD.Rows.Add()
                    lst_MD.Rows(i).Height = 21
                    lst_MD.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_MD.Rows(i).Cells(1).Value = .PlayerName1()
                    lst_MD.Rows(i).Cells(1).Tag = .ID
                    lst_MD.Rows(i).Cells(2).Value = .CountryName1()
                    lst_MD.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName1)
                    lst_MD.Rows(i).Cells(4).Value = .PlayerName2()
                    lst_MD.Rows(i).Cells(5).Value = .CountryName2()
                    lst_MD.Rows(i).Cells(6).Value = GetSamllFlagIcon(.CountryName2)
                    SeedsMD(i + 1, 1) = .ID
                    ' CountryID1 is the first listed player's country; the partner's country is
                    ' shown in the grid but not kept for the draw.
                    SeedsMD(i + 1, 2) = .CountryID1
                    .MoveNext()
                    i += 1
                Loop
                lst_MD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Women's doubles via the performance view, keyed by WDID; the first player's country is used
    ''' for conflict checks.
    ''' </summary>
    Private Sub LoadWDSeed_via_performance()
        Dim x As New V_Rank_WD_p
        Dim SelStr, Strset As String
        Dim i As Integer

        SelStr = "" : Strset = ""
        For i = 1 To SelWD.GetUpperBound(0)
            SelStr = SelStr & Strset & SelWD(i).ToString()
            Strset = ","
        Next

        lst_WD.Rows.Clear()
        With x
            .ConnectionString = dbConn
            .Where.WDID.Value = SelStr : .Where.WDID.Operator = WhereParameter.Operand.IN
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ReDim Preserve SeedsWD(8, 2)
                Do While Not .EOF
                    lst_WD.Rows.Add()
                    lst_WD.Rows(i).Height = 21
                    lst_WD.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_WD.Rows(i).Cells(1).Value = .PlayerName1()
                    lst_WD.Rows(i).Cells(1).Tag = .WDID()
                    lst_WD.Rows(i).Cells(2).Value = .CountryName1()
                    lst_WD.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName1)
                    lst_WD.Rows(i).Cells(4).Value = .PlayerName2()
                    lst_WD.Rows(i).Cells(5).Value = .CountryName2()
                    lst_WD.Rows(i).Cells(6).Value = GetSamllFlagIcon(.CountryName2)
                    SeedsWD(i + 1, 1) = .WDID
                    SeedsWD(i + 1, 2) = .CountryID1
                    .MoveNext()
                    i += 1
                Loop
                lst_WD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Women's doubles via the ranking snapshot, with the same grid layout and seed-table rules as
    ''' LoadMDSeed, filling lst_WD and SeedsWD.
    ''' </summary>
    Private Sub LoadWDSeed()
        Dim x As New V_Rank_WD
        Dim SelStr, Strset As String
        Dim i As Integer

        SelStr = "" : Strset = ""
        For i = 1 To SelWD.GetUpperBound(0)
            SelStr = SelStr & Strset & SelWD(i).ToString()
            Strset = ","
        Next

        lst_WD.Rows.Clear()
        With x
            .ConnectionString = dbConn
            .Where.ID.Value = SelStr
            .Where.ID.Operator = WhereParameter.Operand.IN
            .Where.RankDate.Conjuction = WhereParameter.Conj.AND
            .Where.RankDate.Value = CurrentRankingDate : .Where.RankDate.Operator = WhereParameter.Operand.EQ
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ReDim Preserve SeedsWD(8, 2)
                Do While Not .EOF
                    lst_WD.Rows.Add()
                    lst_WD.Rows(i).Height = 21
                    lst_WD.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_WD.Rows(i).Cells(1).Value = .PlayerName1()
                    lst_WD.Rows(i).Cells(1).Tag = .ID()
                    lst_WD.Rows(i).Cells(2).Value = .CountryName1()
                    lst_WD.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName1)
                    lst_WD.Rows(i).Cells(4).Value = .PlayerName2()
                    lst_WD.Rows(i).Cells(5).Value = .CountryName2()
                    lst_WD.Rows(i).Cells(6).Value = GetSamllFlagIcon(.CountryName2)
                    SeedsWD(i + 1, 1) = .ID
                    SeedsWD(i + 1, 2) = .CountryID1
                    .MoveNext()
                    i += 1
                Loop
                lst_WD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Mixed doubles via the performance view, keyed by XDID, filling lst_XD and SeedsXD with the
    ''' first player's country.
    ''' </summary>
    Private Sub LoadXDSeed_via_performance()
        Dim x As New V_Rank_XD_p
        Dim SelStr, Strset As String
        Dim i As Integer

        SelStr = "" : Strset = ""
        For i = 1 To SelXD.GetUpperBound(0)
            SelStr = SelStr & Strset & SelXD(i).ToString()
            Strset = ","
        Next

        lst_XD.Rows.Clear()
        With x
            .ConnectionString = dbConn
            .Where.XDID.Value = SelStr : .Where.XDID.Operator = WhereParameter.Operand.IN
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ReDim Preserve SeedsXD(8, 2)
                Do While Not .EOF
                    lst_XD.Rows.Add()
                    lst_XD.Rows(i).Height = 21
                    lst_XD.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_XD.Rows(i).Cells(1).Value = .PlayerName1()
                    lst_XD.Rows(i).Cells(1).Tag = .XDID()
                    lst_XD.Rows(i).Cells(2).Value = .CountryName1()
                    lst_XD.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName1)
                    lst_XD.Rows(i).Cells(4).Value = .PlayerName2()
                    lst_XD.Rows(i).Cells(5).Value = .CountryName2()
                    lst_XD.Rows(i).Cells(6).Value = GetSamllFlagIcon(.CountryName2)
                    SeedsXD(i + 1, 1) = .XDID
                    SeedsXD(i + 1, 2) = .CountryID1
                    .MoveNext()
                    i += 1
                Loop
                lst_XD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Mixed doubles via the ranking snapshot on CurrentRankingDate, with the same layout as the
    ''' other ranking-based doubles loaders.
    ''' </summary>
    Private Sub LoadXDSeed()
        Dim x As New V_Rank_XD
        Dim SelStr, Strset As String
        Dim i As Integer

        SelStr = "" : Strset = ""
        For i = 1 To SelXD.GetUpperBound(0)
            SelStr = SelStr & Strset & SelXD(i).ToString()
            Strset = ","
        Next

        lst_XD.Rows.Clear()
        With x
            .ConnectionString = dbConn
            .Where.ID.Value = SelStr
            .Where.ID.Operator = WhereParameter.Operand.IN
            .Where.RankDate.Conjuction = WhereParameter.Conj.AND
            .Where.RankDate.Value = CurrentRankingDate
            .Where.RankDate.Operator = WhereParameter.Operand.EQ
            .Query.Top = 8
            .Query.AddOrderBy("point", WhereParameter.Dir.DESC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                ReDim Preserve SeedsXD(8, 2)
                Do While Not .EOF
                    lst_XD.Rows.Add()
                    lst_XD.Rows(i).Height = 21
                    lst_XD.Rows(i).Cells(0).Value = SeedNo(i + 1)
                    lst_XD.Rows(i).Cells(1).Value = .PlayerName1()
                    lst_XD.Rows(i).Cells(1).Tag = .ID()
                    lst_XD.Rows(i).Cells(2).Value = .CountryName1()
                    lst_XD.Rows(i).Cells(3).Value = GetSamllFlagIcon(.CountryName1)
                    lst_XD.Rows(i).Cells(4).Value = .PlayerName2()
                    lst_XD.Rows(i).Cells(5).Value = .CountryName2()
                    lst_XD.Rows(i).Cells(6).Value = GetSamllFlagIcon(.CountryName2)
                    SeedsXD(i + 1, 1) = .ID
                    SeedsXD(i + 1, 2) = .CountryID1
                    .MoveNext()
                    i += 1
                Loop
                lst_XD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Starts the draw on a background thread; the IsBusy check stops a second click from starting
    ''' another run, which RunWorkerAsync would reject while the worker is busy.
    ''' </summary>
    Private Sub but_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Next.Click
        If Worker.IsBusy Then Return
        frm = New frmInProgress
        frm.lbl_Description.Text = "Matches Drawing....."
        frm.Show()
        Worker.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Recreates the five 64-slot tables, with rows 1..64 holding the entrant ID in column 1 and
    ''' the country ID in column 2, then marks eight bye slots with ID -1.
    ''' </summary>
    Private Sub InitialMatchSlot()
        Dim i As Integer
        ReDim MatchTableMS(64, 2)
        ReDim MatchTableMD(64, 2)
        ReDim MatchTableWS(64, 2)
        ReDim MatchTableWD(64, 2)
        ReDim MatchTableXD(64, 2)
        ' Zero in column 1 marks a free slot; AllocateSeedPlayers, AllocateByLevel and
        ' AllocateAnyAvailableSlot all test for it.
        For i = 1 To 64
            MatchTableMS(i, 1) = 0 : MatchTableMS(i, 2) = 0
            MatchTableMD(i, 1) = 0 : MatchTableMD(i, 2) = 0
            MatchTableWS(i, 1) = 0 : MatchTableWS(i, 2) = 0
            MatchTableWD(i, 1) = 0 : MatchTableWD(i, 2) = 0
            MatchTableXD(i, 1) = 0 : MatchTableXD(i, 2) = 0
        Next
        'MS/MD/WS/WD/XD
        MatchTableMS(2, 1) = -1 'Bye
        ' Each bye sits in the first-round partner slot of a seed position: round 1 pairs (1,2),
        ' (9,10), (17,18), (25,26), (39,40), (47,48), (55,56) and (63,64), and seeds are placed
        ' among 1, 9, 17, 25, 40, 48, 56 and 64. Byes keep country 0.
        MatchTableMS(63, 1) = -1 'Bye
        MatchTableMS(18, 1) = -1 'Bye
        MatchTableMS(47, 1) = -1 'Bye 
        MatchTableMS(10, 1) = -1 'Bye 
        MatchTableMS(26, 1) = -1 'Bye 
        MatchTableMS(39, 1) = -1 'Bye 
        MatchTableMS(55, 1) = -1 'Bye 

        ' The same eight bye positions are set in the table of every event.
        MatchTableWS(2, 1) = -1 'Bye
        MatchTableWS(63, 1) = -1 'Bye
        MatchTableWS(18, 1) = -1 'Bye
        MatchTableWS(47, 1) = -1 'Bye 
        MatchTableWS(10, 1) = -1 'Bye 
        MatchTableWS(26, 1) = -1 'Bye 
        MatchTableWS(39, 1) = -1 'Bye 
        MatchTableWS(55, 1) = -1 'Bye 

        MatchTableMD(2, 1) = -1 'Bye
        MatchTableMD(63, 1) = -1 'Bye
        MatchTableMD(18, 1) = -1 'Bye
        MatchTableMD(47, 1) = -1 'Bye 
        MatchTableMD(10, 1) = -1 'Bye 
        MatchTableMD(26, 1) = -1 'Bye 
        MatchTableMD(39, 1) = -1 'Bye 
        MatchTableMD(55, 1) = -1 'Bye 

        MatchTableWD(2, 1) = -1 'Bye
        MatchTableWD(63, 1) = -1 'Bye
        MatchTableWD(18, 1) = -1 'Bye
        MatchTableWD(47, 1) = -1 'Bye 
        MatchTableWD(10, 1) = -1 'Bye 
        MatchTableWD(26, 1) = -1 'Bye 
        MatchTableWD(39, 1) = -1 'Bye 
        MatchTableWD(55, 1) = -1 'Bye 

        MatchTableXD(2, 1) = -1 'Bye
        MatchTableXD(63, 1) = -1 'Bye
        MatchTableXD(18, 1) = -1 'Bye
        MatchTableXD(47, 1) = -1 'Bye 
        MatchTableXD(10, 1) = -1 'Bye 
        MatchTableXD(26, 1) = -1 'Bye 
        MatchTableXD(39, 1) = -1 'Bye 
        MatchTableXD(55, 1) = -1 'Bye 
    End Sub

    ''' <summary>
    ''' Uses the same placement rules as AllocateSeedPlayers, but works directly on SeedsMS and
    ''' MatchTableMS instead of taking the tables as arguments.
    ''' </summary>
    Private Sub AllocateSeedPlayers2()
        Dim i As Integer
        Dim j, k As Integer
        ' After a loader has run, the upper bound is 8, so i takes seeds 1 to 8.
        For i = 1 To SeedsMS.GetUpperBound(0)
            Select Case i
                Case 1
                    MatchTableMS(1, 1) = SeedsMS(i, 1) : MatchTableMS(1, 2) = SeedsMS(i, 2)
                Case 2
                    MatchTableMS(64, 1) = SeedsMS(i, 1) : MatchTableMS(64, 2) = SeedsMS(i, 2)
                Case 3
                    If MatchTableMS(1, 2) = SeedsMS(i, 2) Then
                        MatchTableMS(48, 1) = SeedsMS(i, 1) : MatchTableMS(48, 2) = SeedsMS(i, 2)
                    Else
                        MatchTableMS(17, 1) = SeedsMS(i, 1) : MatchTableMS(17, 2) = SeedsMS(i, 2)
                    End If
                Case 4
                    If MatchTableMS(17, 1) = 0 Then
                        MatchTableMS(17, 1) = SeedsMS(i, 1) : MatchTableMS(17, 2) = SeedsMS(i, 2)
                    Else
                        MatchTableMS(48, 1) = SeedsMS(i, 1) : MatchTableMS(48, 2) = SeedsMS(i, 2)
                    End If
                Case 5, 6, 7, 8
                    j = 0
                    'Find again, is there are blank slot belong to the group which has no country conflict
                    If Not MatchTableMS(1, 2) = SeedsMS(i, 2) AndAlso Not MatchTableMS(17, 2) = SeedsMS(i, 2) AndAlso MatchTableMS(9, 1) = 0 Then
                        'Top one and below one can contact with this group
                        j = 9
                    ElseIf Not MatchTableMS(64, 2) = SeedsMS(i, 2) AndAlso Not MatchTableMS(48, 2) = SeedsMS(i, 2) AndAlso MatchTableMS(56, 1) = 0 Then
                        'Bottom one and above one can contact with this group
                        j = 56
                    ElseIf Not MatchTableMS(1, 2) = SeedsMS(i, 2) AndAlso Not MatchTableMS(17, 2) = SeedsMS(i, 2) AndAlso MatchTableMS(25, 1) = 0 Then
                        'Top one and above one can contact with this group
                        j = 25
                    ElseIf Not MatchTableMS(64, 2) = SeedsMS(i, 2) AndAlso Not MatchTableMS(48, 2) = SeedsMS(i, 2) AndAlso MatchTableMS(40, 1) = 0 Then
                        'Bottom one and below one can contact with this group
                        j = 40
                    ElseIf Not MatchTableMS(1, 2) = SeedsMS(i, 2) AndAlso MatchTableMS(9, 1) = 0 Then
                        'Seed #1, below one can contact with this group
                        j = 9
                    ElseIf Not MatchTableMS(48, 2) = SeedsMS(i, 2) AndAlso MatchTableMS(40, 1) = 0 Then
                        'Seed #2, above one can contact with this group
                        j = 40
                    ElseIf Not MatchTableMS(17, 2) = SeedsMS(i, 2) AndAlso MatchTableMS(25, 1) = 0 Then
                        'Seed #3, below one can contact with this group
                        j = 25
                    ElseIf Not MatchTableMS(64, 2) = SeedsMS(i, 2) AndAlso MatchTableMS(56, 1) = 0 Then
                        'Seed #4, above one can contact with this group
                        j = 56
                    Else
                        For k = 1 To 25 Step 8
                            If MatchTableMS(k, 1) = 0 Then
                                j = k
                                Exit For
                            End If
                        Next
                        For k = 40 To 64 Step 8
                            If MatchTableMS(k, 1) = 0 Then
                                j = k
                                Exit For
                            End If
                        Next
                    End If
                    MatchTableMS(j, 1) = SeedsMS(i, 1) : MatchTableMS(j, 2) = SeedsMS(i, 2)
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Places seeds 1–8 in fixed slots. Seeds 1 and 2 take the two ends, 1 and 64. Seed 3 goes to
    ''' 48 in the bottom half when it shares seed 1's country, otherwise to 17, and seed 4 takes
    ''' whichever of 17 and 48 is still free. Seeds 5–8 prefer slots 9, 56, 25 and 40, avoiding a
    ''' half that already holds a seed of the same country. Arrays are reference types, so writes
    ''' through the ByVal MatchTable change the caller's table.
    ''' </summary>
    Private Sub AllocateSeedPlayers(ByVal Seed(,) As Integer, ByVal MatchTable(,) As Integer)
        Dim i As Integer
        Dim j, k As Integer
        For i = 1 To Seed.GetUpperBound(0)
            Select Case i
                Case 1
                    MatchTable(1, 1) = Seed(i, 1) : MatchTable(1, 2) = Seed(i, 2)
                Case 2
                    MatchTable(64, 1) = Seed(i, 1) : MatchTable(64, 2) = Seed(i, 2)
                Case 3
                    ' Example: if seeds 1 and 3 both have country 7, seed 3 goes to 48, and seed 4
                    ' then finds 17 empty and takes it.
                    If MatchTable(1, 2) = Seed(i, 2) Then
                        MatchTable(48, 1) = Seed(i, 1) : MatchTable(48, 2) = Seed(i, 2)
                    Else
                        MatchTable(17, 1) = Seed(i, 1) : MatchTable(17, 2) = Seed(i, 2)
                    End If
                Case 4
                    ' Depends on InitialMatchSlot having zeroed slot 17; a nonzero value means
                    ' seed 3 already took it.
                    If MatchTable(17, 1) = 0 Then
                        MatchTable(17, 1) = Seed(i, 1) : MatchTable(17, 2) = Seed(i, 2)
                    Else
                        MatchTable(48, 1) = Seed(i, 1) : MatchTable(48, 2) = Seed(i, 2)
                    End If
                Case 5, 6, 7, 8
                    ' The checks first require both seeds of a half to differ in country from the
                    ' entrant, then only the single nearest seed (slot 1 for 9, 48 for 40, 17 for
                    ' 25, 64 for 56), and finally accept any free seed slot.
                    j = 0
                    'Find again, is there are blank slot belong to the group which has no country conflict
                    If Not MatchTable(1, 2) = Seed(i, 2) AndAlso Not MatchTable(17, 2) = Seed(i, 2) AndAlso MatchTable(9, 1) = 0 Then
                        'Top one and below one can contact with this group
                        j = 9
                    ElseIf Not MatchTable(64, 2) = Seed(i, 2) AndAlso Not MatchTable(48, 2) = Seed(i, 2) AndAlso MatchTable(56, 1) = 0 Then
                        'Bottom one and above one can contact with this group
                        j = 56
                    ElseIf Not MatchTable(1, 2) = Seed(i, 2) AndAlso Not MatchTable(17, 2) = Seed(i, 2) AndAlso MatchTable(25, 1) = 0 Then
                        'Top one and above one can contact with this group
                        j = 25
                    ElseIf Not MatchTable(64, 2) = Seed(i, 2) AndAlso Not MatchTable(48, 2) = Seed(i, 2) AndAlso MatchTable(40, 1) = 0 Then
                        'Bottom one and below one can contact with this group
                        j = 40
                    ElseIf Not MatchTable(1, 2) = Seed(i, 2) AndAlso MatchTable(9, 1) = 0 Then
                        'Seed #1, below one can contact with this group
                        j = 9
                    ElseIf Not MatchTable(48, 2) = Seed(i, 2) AndAlso MatchTable(40, 1) = 0 Then
                        'Seed #2, above one can contact with this group
                        j = 40
                    ElseIf Not MatchTable(17, 2) = Seed(i, 2) AndAlso MatchTable(25, 1) = 0 Then
                        'Seed #3, below one can contact with this group
                        j = 25
                    ElseIf Not MatchTable(64, 2) = Seed(i, 2) AndAlso MatchTable(56, 1) = 0 Then
                        'Seed #4, above one can contact with this group
                        j = 56
                    Else
                        ' The top scan picks the first free slot among 1, 9, 17 and 25, but the
                        ' bottom scan over 40, 48, 56 and 64 runs as well and replaces that choice
                        ' when it finds a free slot.
                        For k = 1 To 25 Step 8
                            If MatchTable(k, 1) = 0 Then
                                j = k
                                Exit For
                            End If
                        Next
                        For k = 40 To 64 Step 8
                            If MatchTable(k, 1) = 0 Then
                                j = k
                                Exit For
                            End If
                        Next
                    End If
                    MatchTable(j, 1) = Seed(i, 1) : MatchTable(j, 2) = Seed(i, 2)
            End Select
        Next
    End Sub

    ''' <summary>
    ''' For each selected entrant that is not a seed, tries placement levels 1 to 14 in order and
    ''' falls back to a random free slot when no level accepts it. Sel and SelCountry are parallel
    ''' arrays read from index 1.
    ''' </summary>
    Private Sub AllocateAllOtherPlayers(ByVal Sel() As Integer, ByVal SelCountry() As Integer, ByVal MatchTable(,) As Integer, ByVal Seed(,) As Integer)
        Dim i, j As Integer
        For i = 1 To Sel.GetUpperBound(0)
            If Not IsSeed(Sel(i), Seed) Then
                ' Levels go from halves to quarters to eighths, so an entrant settles in the
                ' broadest block that has room and no compatriot.
                For j = 1 To 14
                    If AllocateByLevel(j, Sel(i), SelCountry(i), MatchTable) Then Exit For
                Next
                ' The loop leaves j at 15 only when every level returned False, because Exit For
                ' stops it at 14 or less.
                If j > 14 Then
                    AllocateAnyAvailableSlot(Sel(i), SelCountry(i), MatchTable)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Tries to put one entrant somewhere in the block of slots chosen by Level. The whole block is
    ''' refused if it already holds this ID or anyone of the same country, which spreads compatriots
    ''' into separate blocks while space allows. Otherwise a random empty slot in the block is
    ''' filled and True returned.
    ''' </summary>
    Private Function AllocateByLevel(ByVal Level As Integer, ByVal ID As Integer, ByVal CountryID As Integer, ByVal MatchTable(,) As Integer) As Boolean
        Dim i, j As Integer
        Dim StartSlot, EndSlot As Integer
        Dim rn As New Random

        ' Levels 1–2 are the halves; levels 3–6 are quarters in the order top, bottom, then the
        ' two middle ones; levels 7–14 are eighths from the outer ends inward: 1–8, 57–64, 17–24,
        ' 41–48, 9–16, 49–56, 25–32, 33–40.
        Select Case Level
            Case 1
                StartSlot = 1 : EndSlot = 32
            Case 2
                StartSlot = 33 : EndSlot = 64
            Case 3
                StartSlot = 1 : EndSlot = 16
            Case 4
                StartSlot = 49 : EndSlot = 64
            Case 5
                StartSlot = 17 : EndSlot = 32
            Case 6
                StartSlot = 33 : EndSlot = 48
            Case 7
                StartSlot = 1 : EndSlot = 8
            Case 8
                StartSlot = 57 : EndSlot = 64
            Case 9
                StartSlot = 17 : EndSlot = 24
            Case 10
                StartSlot = 41 : EndSlot = 48
            Case 11
                StartSlot = 9 : EndSlot = 16
            Case 12
                StartSlot = 49 : EndSlot = 56
            Case 13
                StartSlot = 25 : EndSlot = 32
            Case 14
                StartSlot = 33 : EndSlot = 40
        End Select
        ' A single compatriot anywhere in the block rejects it. i keeps the last empty slot seen,
        ' so nonzero i after the scan proves at least one free slot. Example: with seed 1 of
        ' country 3 in slot 1, a country-3 entrant fails level 1 (slots 1–32) and is tried in
        ' 33–64 at level 2.
        i = 0
        'Find if there is any empty slot can take the country player
        For j = StartSlot To EndSlot
            If MatchTable(j, 1) = ID Then Return False
            ' Empty slots and byes carry country 0, so they do not trigger this rejection for a
            ' nonzero country ID.
            If MatchTable(j, 2) = CountryID Then Return False
            If MatchTable(j, 1) = 0 Then
                i = j
            End If
        Next
        ' No empty slot in the block: the caller moves on to the next level.
        If i = 0 Then Return False

        i = 0
        Do Until i <> 0
            ' Random.Next excludes its upper bound, so EndSlot + 1 makes EndSlot itself reachable;
            ' the loop ends because the scan proved an empty slot exists in the range.
            j = rn.Next(StartSlot, EndSlot + 1)
            If MatchTable(j, 1) = 0 Then i = j
        Loop
        MatchTable(i, 1) = ID
        MatchTable(i, 2) = CountryID
        Return True
    End Function

    ''' <summary>
    ''' Last-resort placement: draws random slots until it finds an empty one whose first-round
    ''' partner has a different country. After more than 100 empty slots have been refused, the
    ''' country check is dropped so the loop can finish. It still needs at least one empty slot
    ''' between 2 and 63 to end.
    ''' </summary>
    Private Sub AllocateAnyAvailableSlot(ByVal ID As Integer, ByVal CountryID As Integer, ByVal MatchTable(,) As Integer)
        Dim i, j As Integer
        Dim rn As New Random
        i = 0
        j = 0
        Do Until i <> 0
            'find but not in slot 1
            Dim k As Integer = rn.Next(2, 64)
            If MatchTable(k, 1) = 0 Then   '3,5,7......
                ' Round 1 pairs an even slot with the slot before it and an odd slot with the one
                ' after it; for example slot 12 faces 11 and slot 13 faces 14.
                If k Mod 2 = 0 Then
                    If MatchTable(k - 1, 2) <> CountryID OrElse j > 100 Then i = k
                Else
                    If MatchTable(k + 1, 2) <> CountryID OrElse j > 100 Then i = k
                End If
                ' Only empty slots that were tested count, so drawing filled slots does not move
                ' toward the 100 limit.
                j += 1
            End If
        Loop
        MatchTable(i, 1) = ID
        MatchTable(i, 2) = CountryID
    End Sub

    ''' <summary>
    ''' Linear check of seed rows 1 to 8; the seed table must already be sized to at least 8 rows,
    ''' which the loaders' ReDim ensures.
    ''' </summary>
    Private Function IsSeed(ByVal ID As Integer, ByVal Seed(,) As Integer) As Boolean
        Dim i As Integer
        For i = 1 To 8
            If ID = Seed(i, 1) Then Return True
        Next i
        Return False
    End Function

    ''' <summary>
    ''' Each call adds one full bracket (32 + 16 + 8 + 4 + 2 + 1 = 63 matches) to the totals and
    ''' reallocates the flag arrays. ReDim without Preserve clears every mark, so this must run
    ''' before any number is drawn. Index 0 is unused because GetMatchNumber draws from 1. Example:
    ''' three enabled events give TotalRound1 = 96.
    ''' </summary>
    Private Sub ResetTotalMatchNumber()
        TotalRound1 += 32 : TotalRound2 += 16 : TotalRound3 += 8
        TotalQuarter += 4 : TotalSemi += 2 : TotalFinal += 1
        ReDim MatchRound1(TotalRound1), MatchRound2(TotalRound2), MatchRound3(TotalRound3)
        ReDim MatchQuarter(TotalQuarter), MatchSemi(TotalSemi), MatchFinal(TotalFinal)
    End Sub

    ''' <summary>
    ''' Saves the enabled events in a fixed order; all events draw match numbers from the same
    ''' pools, so their numbers interleave.
    ''' </summary>
    Private Sub SaveMatches()
        If CurrentTournament.MSEvents <> 0 Then
            SaveByEvents(SeedsMS, MatchTableMS, "MS")
        End If
        If CurrentTournament.MDEvents <> 0 Then
            SaveByEvents(SeedsMD, MatchTableMD, "MD")
        End If
        If CurrentTournament.WSEvents <> 0 Then
            SaveByEvents(SeedsWS, MatchTableWS, "WS")
        End If
        If CurrentTournament.WDEvents <> 0 Then
            SaveByEvents(SeedsWD, MatchTableWD, "WD")
        End If
        If CurrentTournament.XDEvents <> 0 Then
            SaveByEvents(SeedsXD, MatchTableXD, "XD")
        End If
    End Sub

    ''' <summary>
    ''' Writes the seed list, then the 63 matches of one event: 32 first-round games from slot
    ''' pairs, 16 second-round games with bye winners filled in, then empty round-3, quarter-final,
    ''' semi-final and final games. GameNo counts from 1 to 63 within the event, while MatchNo is a
    ''' random unused number from the round pool shared by all events.
    ''' </summary>
    Private Sub SaveByEvents(ByVal Seeded(,) As Integer, ByVal MatchTable(,) As Integer, ByVal EventName As String)
        Dim n, i, j As Integer
        Dim m As Matches
        Dim WinSlot() As Integer
        ReDim WinSlot(8)

        Dim s As New Seeds
        s.ConnectionString = dbConn
        ' SeedNo follows the row order of the seed table, which is the point order the loader
        ' produced.
        For i = 1 To Seeded.GetUpperBound(0)
            With s
                .AddNew()
                .ID = Seeded(i, 1)
                .Events = EventName
                .SeedNo = i
                .TournamentID = CurrentTournament.TournamentID
            End With
        Next
        ' A single Save writes all seed rows for the event as one batch.
        s.Save() : s = Nothing

        m = New Matches
        m.ConnectionString = dbConn
        'Round 1
        n = 1
        j = 1
        ' Pairs slots (1,2), (3,4) up to (63,64) into games 1 to 32.
        For i = 1 To 63 Step 2
            With m
                .AddNew()
                .TournamentID = CurrentTournament.TournamentID
                .Events = EventName
                .ID1 = MatchTable(i, 1) : .ID2 = MatchTable(i + 1, 1)
                ' n runs on across the rounds: games 1–32 here, then 33–48, 49–56, 57–60, 61–62
                ' and 63.
                .GameNo = n : .MatchNo = GetMatchNumber(MatchRound1, TotalRound1) : .Round = "1"
                'Load Auto/Live
                If IsUserCountrol(EventName, .ID1) OrElse IsUserCountrol(EventName, .ID2) Then
                    .PlayType = "Live" 'This match will played manually when integrate with panel
                Else
                    .PlayType = "Auto"
                End If

                ' A bye side has ID -1, so the other side is recorded as winner at once, and
                ' WinSlot collects these winners in game order. With the standard byes they come
                ' from games 1, 5, 9 and 13 (bye as ID2) and 20, 24, 28 and 32 (bye as ID1).
                If .ID1 = -1 Then 'Win by bye
                    .WinID = .ID2
                    WinSlot(j) = .ID2
                    j += 1
                End If
                If .ID2 = -1 Then 'Win by bye
                    .WinID = .ID1
                    WinSlot(j) = .ID1
                    j += 1
                End If
            End With
            n += 1
        Next
        ' Each round is saved before the next is added through the same Matches object.
        m.Save()

        'Round 2
        For i = 1 To 16
            With m
                .AddNew()
                .TournamentID = CurrentTournament.TournamentID
                .Events = EventName
                .GameNo = n : .MatchNo = GetMatchNumber(MatchRound2, TotalRound2) : .Round = "2"
                ' Round 2 takes the bye winners in WinSlot order: games 33, 35, 37 and 39 get the
                ' winners of games 1, 5, 9 and 13 as ID1, and games 42, 44, 46 and 48 get the
                ' winners of games 20, 24, 28 and 32 as ID2.
                Select Case n
                    Case 33
                        .ID1 = WinSlot(1)
                    Case 35
                        .ID1 = WinSlot(2)
                    Case 37
                        .ID1 = WinSlot(3)
                    Case 39
                        .ID1 = WinSlot(4)
                    Case 42
                        .ID2 = WinSlot(5)
                    Case 44
                        .ID2 = WinSlot(6)
                    Case 46
                        .ID2 = WinSlot(7)
                    Case 48
                        .ID2 = WinSlot(8)
                End Select
                'Load Auto/Live
                Select Case n
                    ' Only games that already hold a bye winner can be judged Live or Auto now;
                    ' the other round-2 games have no entrants yet and start as Auto.
                    Case 33, 35, 37, 39
                        If IsUserCountrol(EventName, .ID1) Then
                            .PlayType = "Live"
                        Else
                            .PlayType = "Auto"
                        End If
                    Case 42, 44, 46, 48
                        If IsUserCountrol(EventName, .ID2) Then
                            .PlayType = "Live"
                        Else
                            .PlayType = "Auto"
                        End If
                    Case Else
                        .PlayType = "Auto"
                End Select
            End With
            n += 1
        Next
        m.Save()

        'Round 3
        For i = 1 To 8
            ' Later rounds are created with no entrants and marked Auto.
            With m
                .AddNew()
                .TournamentID = CurrentTournament.TournamentID
                .Events = EventName
                .GameNo = n : .MatchNo = GetMatchNumber(MatchRound3, TotalRound3) : .Round = "3"
                .PlayType = "Auto"
            End With
            n += 1
        Next
        m.Save()

        '1/4 Final
        For i = 1 To 4
            With m
                .AddNew()
                .TournamentID = CurrentTournament.TournamentID
                .Events = EventName
                .GameNo = n : .MatchNo = GetMatchNumber(MatchQuarter, TotalQuarter) : .Round = "Quarter"
                .PlayType = "Auto"
            End With
            n += 1
        Next
        m.Save()
        '1/2 Final
        For i = 1 To 2
            With m
                .AddNew()
                .TournamentID = CurrentTournament.TournamentID
                .Events = EventName
                .GameNo = n : .MatchNo = GetMatchNumber(MatchSemi, TotalSemi) : .Round = "Semi"
                .PlayType = "Auto"
            End With
            n += 1
        Next
        m.Save()
        'Final
        With m
            .AddNew()
            .TournamentID = CurrentTournament.TournamentID
            .Events = EventName
            .GameNo = n : .MatchNo = GetMatchNumber(MatchFinal, TotalFinal) : .Round = "Final"
            .PlayType = "Auto"
            ' The final is a single row and is saved directly, without a separate batch step.
            .Save()
        End With
    End Sub

    ''' <summary>
    ''' Draws random numbers in 1..TotalRound until an unused one turns up, then marks it and
    ''' returns it. ResetTotalMatchNumber sized each pool to exactly the number of games SaveMatches
    ''' creates, so a free number remains while games are being numbered. Example: with TotalRound =
    ''' 32 and 31 numbers used, draws repeat until the single free number comes up.
    ''' </summary>
    Private Function GetMatchNumber(ByVal MatchRound() As Integer, ByVal TotalRound As Integer) As Integer
        Dim rn As New Random
        Dim i, j As Integer
        i = 0
        Do While i = 0
            j = rn.Next(1, TotalRound + 1)
            If MatchRound(j) = 0 Then
                i = j
                MatchRound(j) = 1
            End If
        Loop
        Return i
    End Function

    ''' <summary>
    ''' Runs on the worker thread. InitialMatchSlot comes first so the byes are in place before
    ''' seeding. Seeds are placed before the other entrants because AllocateAllOtherPlayers skips
    ''' them and fills the slots around them. Any exception here reaches the completion handler
    ''' through e.Error.
    ''' </summary>
    Private Sub Worker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Worker.DoWork
        InitialMatchSlot()
        If CurrentTournament.MSEvents <> 0 Then
            AllocateSeedPlayers(SeedsMS, MatchTableMS)
            AllocateAllOtherPlayers(SelMS, SelMSC, MatchTableMS, SeedsMS)
        End If
        If CurrentTournament.WSEvents <> 0 Then
            AllocateSeedPlayers(SeedsWS, MatchTableWS)
            AllocateAllOtherPlayers(SelWS, SelWSC, MatchTableWS, SeedsWS)
        End If
        If CurrentTournament.MDEvents <> 0 Then
            AllocateSeedPlayers(SeedsMD, MatchTableMD)
            AllocateAllOtherPlayers(SelMD, SelMDC, MatchTableMD, SeedsMD)
        End If

        If CurrentTournament.WDEvents <> 0 Then
            AllocateSeedPlayers(SeedsWD, MatchTableWD)
            AllocateAllOtherPlayers(SelWD, SelWDC, MatchTableWD, SeedsWD)
        End If
        If CurrentTournament.XDEvents <> 0 Then
            AllocateSeedPlayers(SeedsXD, MatchTableXD)
            AllocateAllOtherPlayers(SelXD, SelXDC, MatchTableXD, SeedsXD)

        End If
        SaveMatches()

        ' Runs only after every enabled event has been saved; an exception earlier in DoWork skips
        ' it.
        UpdateTournamentStatus(CurrentTournament.TournamentID, "InProgress")
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork: closes the progress window, reports any error, records
    ''' the outcome in lCoutinueWizard, then closes this form on both success and failure.
    ''' </summary>
    Private Sub Worker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        frm.Close()
        If e.Error IsNot Nothing Then MsgBox(e.Error.Message, MsgBoxStyle.Critical)
        lCoutinueWizard = (e.Error Is Nothing)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Counts the distinct (RankDate, Events) rows for one event, which is the number of ranking
    ''' dates stored for it; returns 0 when there are none.
    ''' </summary>
    Private Function TournamentHeldNo(ByVal events As String) As Integer
        Dim x As New Ranking
        Dim no As Integer = 0
        With x
            .ConnectionString = dbConn
            .Query.AddResultColumn("RankDate")
            .Query.AddResultColumn("Events")
            .Query.Distinct = True
            .Where.Events.Value = events : .Where.Events.Operator = WhereParameter.Operand.EQ
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' The filter limits rows to one event, so Distinct leaves one row per date and
                ' RowCount is the date count.
                Return .RowCount
            End If
        End With
        Return no
    End Function
End Class
