''' <summary>
''' Lists the tournaments whose start date begins with a given year in the grid lst_Tournament,
''' using two grid rows per tournament. The upper row holds the date, year and name, the first
''' winner of each event with a flag, the host city and the status. The lower row holds the level or
''' name, the second doubles winner and the host country. Passdata runs the summary-view loader,
''' which reads each winner straight from one record. The other loader instead calls the
''' Add…WinDetails helpers, which run one query per event. All of them share one layout: row ct is
''' the upper row and ct + 1 the lower. Columns 2–3 are men's singles, 4–5 men's doubles, 6–7
''' women's singles, 8–9 women's doubles, 10–11 mixed doubles, 12 the host and 13 the status.
''' Double-clicking either row opens the tournament from the ID and name kept in the cell tags.
''' </summary>
Public Class frmTournamentSummary

    ''' <summary>
    ''' The year is passed through as text; the loader trims it and appends "%" for a LIKE match, so
    ''' "2011" selects every start date whose text begins with "2011".
    ''' </summary>
    Public Sub Passdata(ByVal Year As String)
        LoadTournamentSummaryVersion13(Year)
    End Sub
    ''' <summary>
    ''' Looks up the men's singles winner record by ID. If it is found, the helper fills the flag,
    ''' tooltip and name in the upper row and puts a blank flag on the lower row, since singles has
    ''' one player. If no record matches, nothing is written. The caller must already have added
    ''' both rows ct and ct + 1.
    ''' </summary>
    Private Sub AddMSWinDetails(ByVal ct As Integer, ByVal MSID As Integer)

        Dim v_MSD As New V_MS
        With v_MSD
            .ConnectionString = dbConn
            .Where.MSID.Value = MSID
            .Where.MSID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' The flag image comes from the country name, and the same name is shown as the
                ' tooltip so the country can be read on hover.
                lst_Tournament.Rows(ct).Cells(2).Value = GetSamllFlagIcon(.CountryName)
                lst_Tournament.Rows(ct).Cells(2).ToolTipText = v_MSD.CountryName
                lst_Tournament.Rows(ct).Cells(3).Value = .PlayerName
                lst_Tournament.Rows(ct + 1).Cells(2).Value = GetSamllFlagIcon("blank")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the men's singles lookup, writing into the women's singles columns 6 and 7.
    ''' </summary>
    Private Sub AddWSWinDetails(ByVal ct As Integer, ByVal WSID As Integer)

        Dim v_WSD As New V_WS
        With v_WSD
            .ConnectionString = dbConn
            .Where.WSID.Value = WSID
            .Where.WSID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                lst_Tournament.Rows(ct).Cells(6).Value = GetSamllFlagIcon(.CountryName)
                lst_Tournament.Rows(ct).Cells(6).ToolTipText = v_WSD.CountryName
                lst_Tournament.Rows(ct).Cells(7).Value = .PlayerName
                lst_Tournament.Rows(ct + 1).Cells(6).Value = GetSamllFlagIcon("blank")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills both rows for a men's doubles pair: the upper row from CountryName/PlayerName and the
    ''' lower row from CountryName_1/PlayerName_1. Nothing is written when no record has this ID.
    ''' </summary>
    Private Sub AddMDWinDetails(ByVal ct As Integer, ByVal MDID As Integer)

        Dim v_MDD As New V_MD
        With v_MDD
            .ConnectionString = dbConn
            .Where.MDID.Value = MDID
            .Where.MDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                lst_Tournament.Rows(ct).Cells(4).Value = GetSamllFlagIcon(.CountryName)
                lst_Tournament.Rows(ct).Cells(4).ToolTipText = v_MDD.CountryName
                lst_Tournament.Rows(ct).Cells(5).Value = .PlayerName
                lst_Tournament.Rows(ct + 1).Cells(4).Value = GetSamllFlagIcon(.CountryName_1)
                lst_Tournament.Rows(ct + 1).Cells(4).ToolTipText = v_MDD.CountryName_1
                lst_Tournament.Rows(ct + 1).Cells(5).Value = .PlayerName_1
            End If
        End With
    End Sub

    ''' <summary>
    ''' Women's doubles pair into columns 8 and 9. The first player comes from the fields ending in
    ''' 1 and goes on the upper row; the second comes from those ending in 2 and goes on the lower
    ''' row.
    ''' </summary>
    Private Sub AddWDWinDetails(ByVal ct As Integer, ByVal WDID As Integer)

        Dim v_WDD As New V_WD
        With v_WDD
            .ConnectionString = dbConn
            .Where.WDID.Value = WDID
            .Where.WDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                lst_Tournament.Rows(ct).Cells(8).Value = GetSamllFlagIcon(.CountryName1)
                lst_Tournament.Rows(ct).Cells(8).ToolTipText = v_WDD.CountryName1
                lst_Tournament.Rows(ct).Cells(9).Value = .PlayerName1
                lst_Tournament.Rows(ct + 1).Cells(8).Value = GetSamllFlagIcon(.CountryName2)
                lst_Tournament.Rows(ct + 1).Cells(8).ToolTipText = v_WDD.CountryName2
                lst_Tournament.Rows(ct + 1).Cells(9).Value = .PlayerName2
            End If
        End With
    End Sub

    ''' <summary>
    ''' Mixed doubles pair into columns 10 and 11, with the same 1 and 2 split across the two rows
    ''' as women's doubles.
    ''' </summary>
    Private Sub AddXDWinDetails(ByVal ct As Integer, ByVal XDID As Integer)

        Dim v_XDD As New V_XD
        With v_XDD
            .ConnectionString = dbConn
            .Where.XDID.Value = XDID
            .Where.XDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                lst_Tournament.Rows(ct).Cells(10).Value = GetSamllFlagIcon(.CountryName1)
                lst_Tournament.Rows(ct).Cells(10).ToolTipText = v_XDD.CountryName1
                lst_Tournament.Rows(ct).Cells(11).Value = .PlayerName1
                lst_Tournament.Rows(ct + 1).Cells(10).Value = GetSamllFlagIcon(.CountryName2)
                lst_Tournament.Rows(ct + 1).Cells(10).ToolTipText = v_XDD.CountryName2
                lst_Tournament.Rows(ct + 1).Cells(11).Value = .PlayerName2
            End If
        End With
    End Sub

    ''' <summary>
    ''' A row index of -1 is the column header. A double-click there only clears the selection of
    ''' the current row; any other row opens that tournament.
    ''' </summary>
    Private Sub lst_Tournament_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Tournament.CellDoubleClick
        If e.RowIndex > -1 Then
            ' Both rows of a tournament carry the same tags in columns 0 and 1, so double-clicking
            ' either row opens the same tournament. The Object tags are converted implicitly to
            ' Integer and String here.
            Dim TournamentID As Integer = lst_Tournament.Rows(e.RowIndex).Cells(0).Tag
            Dim TournamentName As String = lst_Tournament.Rows(e.RowIndex).Cells(1).Tag
            frmMain.LoadfrmTournament(TournamentID, TournamentName)
        Else
            If lst_Tournament.CurrentRow IsNot Nothing AndAlso lst_Tournament.CurrentRow.Index > -1 Then
                lst_Tournament.Rows(lst_Tournament.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the hand cursor only over column 1, the year-and-name column. Because it runs on every
    ''' mouse move, the cursor returns to the default as soon as the pointer leaves that column.
    ''' </summary>
    Private Sub lst_Tournament_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_Tournament.CellMouseMove
        If e.ColumnIndex = 1 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Queries the tournament view by year, ordered by start date, and builds the two rows per
    ''' tournament. Each winner is fetched through a separate helper query. The grid is only cleared
    ''' when at least one tournament is found, so with none the previous rows stay on screen.
    ''' </summary>
    Private Sub LoadTournamentSummaryVersion12(ByVal Year As String)
        Dim v_TournamentD As New V_Tournaments
        Dim ctr As Integer
        Dim RowColor As New Color

        With v_TournamentD
            .ConnectionString = dbConn
            ' For example, Year " 2011 " becomes "2011%", matching start dates whose text starts
            ' with 2011.
            .Where.StartDate.Value = Trim(Year) & "%"
            .Where.StartDate.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Like
            .Query.AddOrderBy("Startdate", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                ctr = 0
                ' The colour is flipped before it is first used, so the first tournament gets
                ' White, the second Linen, and so on alternately.
                RowColor = Color.Linen
                lst_Tournament.Rows.Clear()
                While Not .EOF
                    If RowColor = Color.White Then
                        RowColor = Color.Linen
                    Else
                        RowColor = Color.White
                    End If
                    ' Because the grid was just cleared and ctr grows by 2 per tournament, ctr
                    ' always indexes the upper of the two rows added here. For example, the third
                    ' tournament uses rows 4 and 5.
                    lst_Tournament.Rows.Add()
                    lst_Tournament.Rows.Add()
                    lst_Tournament.Rows(ctr).Height = 21
                    lst_Tournament.Rows(ctr + 1).Height = 21
                    lst_Tournament.Rows(ctr).Cells(0).Value = DisplayDate(v_TournamentD.StartDate)
                    ' The ID is tagged on both rows so the double-click handler finds it whichever
                    ' row is clicked.
                    lst_Tournament.Rows(ctr).Cells(0).Tag = v_TournamentD.TournamentID
                    lst_Tournament.Rows(ctr + 1).Cells(0).Tag = v_TournamentD.TournamentID

                    ' The first four characters of the start date are taken as the year, the same
                    ' prefix the LIKE filter matched. A start date shorter than four characters
                    ' would make Substring throw.
                    lst_Tournament.Rows(ctr).Cells(1).Value = v_TournamentD.StartDate.Substring(0, 4) & " " & v_TournamentD.TournamentName
                    lst_Tournament.Rows(ctr).Cells(1).Tag = v_TournamentD.StartDate.Substring(0, 4) & " " & v_TournamentD.TournamentName
                    lst_Tournament.Rows(ctr + 1).Cells(1).Tag = v_TournamentD.StartDate.Substring(0, 4) & " " & v_TournamentD.TournamentName
                    ' The lower row of column 1 shows the record's Name under the year-and-name
                    ' line.
                    lst_Tournament.Rows(ctr + 1).Cells(1).Value = v_TournamentD.Name

                    ' The text form of the winner ID is checked for empty first. AndAlso then lets
                    ' the numeric comparison with 0 run only on non-empty text. "0" gives blank
                    ' flags, while "15" calls AddMSWinDetails(ctr, 15).
                    If v_TournamentD.s_MSWin <> "" AndAlso v_TournamentD.s_MSWin <> 0 Then  'Load Men Single Winner
                        AddMSWinDetails(ctr, v_TournamentD.MSWin)
                    Else
                        lst_Tournament.Rows(ctr).Cells(2).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(2).Value = GetSamllFlagIcon("blank")
                    End If

                    ' Only emptiness is checked here, unlike the other events, so an ID of 0 still
                    ' runs the lookup. If no record matches, the cells stay unset.
                    If v_TournamentD.s_MDWin <> "" Then
                        'Load Men Double Winner
                        AddMDWinDetails(ctr, v_TournamentD.MDWin)
                    Else
                        lst_Tournament.Rows(ctr).Cells(4).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(4).Value = GetSamllFlagIcon("blank")
                    End If

                    If v_TournamentD.s_WSWin <> "" AndAlso v_TournamentD.s_WSWin <> 0 Then 'Load Women Single Winner
                        AddWSWinDetails(ctr, v_TournamentD.WSWin)
                    Else
                        lst_Tournament.Rows(ctr).Cells(6).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(6).Value = GetSamllFlagIcon("blank")
                    End If

                    If v_TournamentD.s_WDWin <> "" AndAlso v_TournamentD.s_WDWin <> 0 Then 'Load Women Double Winner
                        AddWDWinDetails(ctr, v_TournamentD.WDWin)
                    Else
                        lst_Tournament.Rows(ctr).Cells(8).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(8).Value = GetSamllFlagIcon("blank")
                    End If

                    If v_TournamentD.s_XDWin <> "" AndAlso v_TournamentD.s_XDWin <> 0 Then 'Load Mixed Double Winner
                        AddXDWinDetails(ctr, v_TournamentD.XDWin)
                    Else
                        lst_Tournament.Rows(ctr).Cells(10).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(10).Value = GetSamllFlagIcon("blank")
                    End If

                    ' The city with a trailing ", " on the upper row and the country on the lower
                    ' row read together as "City, Country".
                    lst_Tournament.Rows(ctr).Cells(12).Value = v_TournamentD.HostCity & ", "
                    lst_Tournament.Rows(ctr + 1).Cells(12).Value = v_TournamentD.HostCountry
                    lst_Tournament.Rows(ctr).Cells(13).Value = v_TournamentD.Status
                    ' Both rows get the same colour so each tournament shows as one band.
                    lst_Tournament.Rows(ctr).DefaultCellStyle.BackColor = RowColor
                    lst_Tournament.Rows(ctr + 1).DefaultCellStyle.BackColor = RowColor
                    ctr = ctr + 2
                    .MoveNext()
                End While
                ' This runs only when rows exist, since Rows(0) would throw on an empty grid. It
                ' removes the selection the grid places on the first row after loading.
                lst_Tournament.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the same two-row layout from a summary view whose record already carries every
    ''' winner's name and country. No per-event queries are needed, so the Add…WinDetails helpers
    ''' are not used.
    ''' </summary>
    Private Sub LoadTournamentSummaryVersion13(ByVal Year As String)
        Dim v_TournamentD As New V_TournamentSummary
        Dim ctr As Integer
        Dim RowColor As New Color

        With v_TournamentD
            .ConnectionString = dbConn
            .Where.StartDate.Value = Trim(Year) & "%"
            .Where.StartDate.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Like
            .Query.AddOrderBy("Startdate", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load("AND")
            ' The grid is cleared before the rows are checked, so a year with no tournaments
            ' shows an empty grid.
            lst_Tournament.Rows.Clear()
            If .RowCount > 0 Then
                ctr = 0
                ' As in the other loader, the colour is toggled before use, so the first
                ' tournament is White.
                RowColor = Color.Linen
                While Not .EOF
                    If RowColor = Color.White Then
                        RowColor = Color.Linen
                    Else
                        RowColor = Color.White
                    End If
                    lst_Tournament.Rows.Add()
                    lst_Tournament.Rows.Add()
                    lst_Tournament.Rows(ctr).Height = 21
                    lst_Tournament.Rows(ctr + 1).Height = 21
                    ' Column 0 shows the formatted date and tags the tournament ID on both rows
                    ' for the double-click handler.
                    lst_Tournament.Rows(ctr).Cells(0).Value = DisplayDate(v_TournamentD.StartDate)
                    lst_Tournament.Rows(ctr).Cells(0).Tag = v_TournamentD.TournamentID
                    lst_Tournament.Rows(ctr + 1).Cells(0).Tag = v_TournamentD.TournamentID

                    ' The year prefix is again the first four characters of the start date. The
                    ' combined text is also tagged on both rows as the name passed on
                    ' double-click.
                    lst_Tournament.Rows(ctr).Cells(1).Value = v_TournamentD.StartDate.Substring(0, 4) & " " & v_TournamentD.TournamentName
                    lst_Tournament.Rows(ctr).Cells(1).Tag = v_TournamentD.StartDate.Substring(0, 4) & " " & v_TournamentD.TournamentName
                    lst_Tournament.Rows(ctr + 1).Cells(1).Tag = v_TournamentD.StartDate.Substring(0, 4) & " " & v_TournamentD.TournamentName
                    ' Unlike the other loader, the lower row here shows the tournament level.
                    lst_Tournament.Rows(ctr + 1).Cells(1).Value = v_TournamentD.Level

                    ' The singles winner needs only a non-empty name. A winner goes on the upper
                    ' row with its flag and tooltip, and the lower row always gets a blank flag.
                    If v_TournamentD.s_MSWinner <> "" Then
                        lst_Tournament.Rows(ctr).Cells(2).Value = GetSamllFlagIcon(v_TournamentD.MSWinnerCountry)
                        lst_Tournament.Rows(ctr).Cells(2).ToolTipText = v_TournamentD.MSWinnerCountry
                        lst_Tournament.Rows(ctr).Cells(3).Value = v_TournamentD.MSWinner
                        lst_Tournament.Rows(ctr + 1).Cells(2).Value = GetSamllFlagIcon("blank")
                    Else
                        lst_Tournament.Rows(ctr).Cells(2).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(2).Value = GetSamllFlagIcon("blank")
                    End If

                    ' Only the first player's name is tested. When it is present, the second
                    ' player's country and name are written to the lower row without their own
                    ' check.
                    If v_TournamentD.s_MD1Winner <> "" Then
                        lst_Tournament.Rows(ctr).Cells(4).Value = GetSamllFlagIcon(v_TournamentD.MD1WinnerCountry)
                        lst_Tournament.Rows(ctr).Cells(4).ToolTipText = v_TournamentD.MD1WinnerCountry
                        lst_Tournament.Rows(ctr).Cells(5).Value = v_TournamentD.MD1Winner
                        lst_Tournament.Rows(ctr + 1).Cells(4).Value = GetSamllFlagIcon(v_TournamentD.MD2WinnerCountry)
                        lst_Tournament.Rows(ctr + 1).Cells(4).ToolTipText = v_TournamentD.MD2WinnerCountry
                        lst_Tournament.Rows(ctr + 1).Cells(5).Value = v_TournamentD.MD2Winner
                    Else
                        lst_Tournament.Rows(ctr).Cells(4).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(4).Value = GetSamllFlagIcon("blank")
                    End If

                    ' Women's singles follows the men's singles pattern in columns 6 and 7.
                    If v_TournamentD.s_WSWinner <> "" Then
                        lst_Tournament.Rows(ctr).Cells(6).Value = GetSamllFlagIcon(v_TournamentD.WSWinnerCountry)
                        lst_Tournament.Rows(ctr).Cells(6).ToolTipText = v_TournamentD.WSWinnerCountry
                        lst_Tournament.Rows(ctr).Cells(7).Value = v_TournamentD.WSWinner
                        lst_Tournament.Rows(ctr + 1).Cells(6).Value = GetSamllFlagIcon("blank")
                    Else
                        lst_Tournament.Rows(ctr).Cells(6).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(6).Value = GetSamllFlagIcon("blank")
                    End If

                    ' Women's doubles pair, decided by the first player only, written into columns
                    ' 8 and 9.
                    If v_TournamentD.s_WD1Winner <> "" Then
                        lst_Tournament.Rows(ctr).Cells(8).Value = GetSamllFlagIcon(v_TournamentD.WD1WinnerCountry)
                        lst_Tournament.Rows(ctr).Cells(8).ToolTipText = v_TournamentD.WD1WinnerCountry
                        lst_Tournament.Rows(ctr).Cells(9).Value = v_TournamentD.WD1Winner
                        lst_Tournament.Rows(ctr + 1).Cells(8).Value = GetSamllFlagIcon(v_TournamentD.WD2WinnerCountry)
                        lst_Tournament.Rows(ctr + 1).Cells(8).ToolTipText = v_TournamentD.WD2WinnerCountry
                        lst_Tournament.Rows(ctr + 1).Cells(9).Value = v_TournamentD.WD2Winner
                    Else
                        lst_Tournament.Rows(ctr).Cells(8).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(8).Value = GetSamllFlagIcon("blank")
                    End If

                    ' Mixed doubles pair, decided by the first player only, written into columns
                    ' 10 and 11.
                    If v_TournamentD.s_XD1Winner <> "" Then
                        lst_Tournament.Rows(ctr).Cells(10).Value = GetSamllFlagIcon(v_TournamentD.XD1WinnerCountry)
                        lst_Tournament.Rows(ctr).Cells(10).ToolTipText = v_TournamentD.XD1WinnerCountry
                        lst_Tournament.Rows(ctr).Cells(11).Value = v_TournamentD.XD1Winner
                        lst_Tournament.Rows(ctr + 1).Cells(10).Value = GetSamllFlagIcon(v_TournamentD.XD2WinnerCountry)
                        lst_Tournament.Rows(ctr + 1).Cells(10).ToolTipText = v_TournamentD.XD2WinnerCountry
                        lst_Tournament.Rows(ctr + 1).Cells(11).Value = v_TournamentD.XD2Winner
                    Else
                        lst_Tournament.Rows(ctr).Cells(10).Value = GetSamllFlagIcon("blank")
                        lst_Tournament.Rows(ctr + 1).Cells(10).Value = GetSamllFlagIcon("blank")
                    End If

                    ' The host city on the upper row and the country on the lower row form "City,
                    ' Country". The status is shown only on the upper row.
                    lst_Tournament.Rows(ctr).Cells(12).Value = v_TournamentD.HostCity & ", "
                    lst_Tournament.Rows(ctr + 1).Cells(12).Value = v_TournamentD.HostCountry
                    lst_Tournament.Rows(ctr).Cells(13).Value = v_TournamentD.Status
                    ' Both rows share the band colour chosen at the top of the loop.
                    lst_Tournament.Rows(ctr).DefaultCellStyle.BackColor = RowColor
                    lst_Tournament.Rows(ctr + 1).DefaultCellStyle.BackColor = RowColor
                    ' Advancing by 2 keeps ctr on the next upper row; MoveNext then steps to the
                    ' next tournament record until EOF.
                    ctr = ctr + 2
                    .MoveNext()
                End While
                ' This is reached only when records were found, so row 0 exists. It clears the
                ' first row's selection after the grid is filled.
                lst_Tournament.Rows(0).Selected = False
            End If
        End With
    End Sub
End Class
