' Fills the tournament form's two grids and handles clicks on one of them. Load_WinnerTab goes
' through the MS, MD, WS, WD and XD events in that fixed order, skipping any whose Tournament flag
' is False. For each event it adds a bold header row, loads that tournament's matches from a view
' in MatchID order, and works out the placings from the first three rows. LoadDrawsTab adds one
' row per enabled event. lst_Draws_CellClick reads the event code back from the clicked row and
' passes it, with lTournamentID, to DrawSingle or DrawDouble. Both loaders address rows by a
' running index i, so each assumes its grid starts empty.
Imports MyGeneration.dOOdads

Partial Public Class frmTournament
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows are addressed as lst_Winner.Rows(i), so i must always be the index of the row just
    ''' added. Each section adds its header at i, raises i before each later Rows.Add, and then
    ''' steps i once more. For example, with MS and MD both enabled and loaded, MS uses rows 0 to 4,
    ''' MD's header lands on row 5, and its eight rows are 6 to 13.
    ''' </summary>
    Private Sub Load_WinnerTab()
        Dim oColor As New Color
        Dim i As Integer = 0

        lst_Winner.Visible = True

        ' This single loop counter is reused by every event's placing loop.
        Dim y As Integer
        ' If MS is disabled, control jumps to the MD section, so no MS header row is added.
        If Tournament.MSEvents = False Then GoTo WSTEvents
        Dim objMSEvents As New V_Winner_MS
        ' Index 0 is never used; indices 1 to 4 hold placings 1 to 4, which line up with the
        ' labels in aArr.
        Dim Name(4), Country(4) As String
        ' Both losers that are read from the first two match rows share the "3rd / 4th" label, so
        ' nothing is drawn between them.
        Dim aArr(4) As String
        aArr(1) = "Winner"
        aArr(2) = "Runner Up"
        aArr(3) = "3rd / 4th"
        aArr(4) = "3rd / 4th"


        ' The empty Catch swallows any failure in the query or the row filling. Whatever rows were
        ' already added stay in the grid, and the method goes on to the next event.
        Try
            ' The header row is added before the query runs. An event with no matches, or whose
            ' query fails, still shows its code with a blank flag and empty name.
            lst_Winner.Rows.Add()
            lst_Winner.Rows(i).Height = 21
            lst_Winner.Rows(i).Cells(0).Value = "MS"
            lst_Winner.Rows(i).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Winner.Rows(i).Cells(2).Value = ""
            With objMSEvents
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("MatchID", WhereParameter.Dir.ASC)
                ' Because rows come back in ascending MatchID order, the placing logic below
                ' depends on which match sits first, second and third.
                .Query.Load()

                ''************************************************************************************************
                ''*******   S I N G L E S        M E N  **********************************************************
                ''************************************************************************************************
                If .RowCount > 0 Then
                    ' The first row in MatchID order supplies placing 3 from its losing side. If
                    ' WinID equals ID1, player 2 lost, so player 2's name and country are taken;
                    ' otherwise player 1's are.
                    .Rewind()
                    If .WinID = .ID1 Then
                        Name(3) = .PlayerName2
                        Country(3) = .CountryName2
                    Else
                        Name(3) = .PlayerName1
                        Country(3) = .CountryName1
                    End If
                    ''
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Name(4) = .PlayerName2
                        Country(4) = .CountryName2
                    Else
                        Name(4) = .PlayerName1
                        Country(4) = .CountryName1
                    End If
                    ''
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Name(1) = .PlayerName1
                        Country(1) = .CountryName1
                        Name(2) = .PlayerName2
                        Country(2) = .CountryName2
                    Else
                        Name(1) = .PlayerName2
                        Country(1) = .CountryName2
                        Name(2) = .PlayerName1
                        Country(2) = .CountryName1
                    End If


                    ' The placings were filled in the order 3, 4, 1, 2, but they are written in
                    ' order 1 to 4. With the header at row 0, Winner lands on row 1 and the second
                    ' "3rd / 4th" on row 4.
                    For y = 1 To 4
                        i += 1 '' New Row
                        lst_Winner.Rows.Add()
                        lst_Winner.Rows(i).Height = 21
                        lst_Winner.Rows(i).Cells(0).Value = aArr(y)
                        ' The country name is passed straight to GetSamllFlagIcon, just as the
                        ' literal "Blank" is for header rows.
                        lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon(Country(y))
                        lst_Winner.Rows(i).Cells(2).Value = Name(y)
                    Next
                End If
            End With

        Catch ex As Exception
        End Try
        ' Moves i past the event's last row, so the next event's header gets a fresh index.
        i += 1
WSTEvents:

        ' If MD is disabled, control jumps to the WS section, and i keeps the value left by the MS
        ' section.
        If Tournament.MDEvents = False Then GoTo WDTEvents
        Dim objMDEvents As New V_Winner_MD
        ' Pair events keep two parallel sets of arrays per placing. Name1 and Country1 hold the
        ' side's "a" player, and name2 and Country2 hold the "b" player.
        Dim Name1(4), name2(4), Country1(4), Country2(4) As String
        Dim aArr1(4) As String
        aArr1(1) = "Winner"
        aArr1(2) = "Runner Up"
        aArr1(3) = "3rd / 4th"
        aArr1(4) = "3rd / 4th"

        Try
            lst_Winner.Rows.Add()
            lst_Winner.Rows(i).Height = 21
            lst_Winner.Rows(i).Cells(0).Value = "MD"
            lst_Winner.Rows(i).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Winner.Rows(i).Cells(2).Value = ""
            With objMDEvents
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("MatchID", WhereParameter.Dir.ASC)
                .Query.Load()

                If .RowCount > 0 Then
                    .Rewind()
                    ' This is the same rule as for singles, applied to a whole side. When side 1
                    ' won the first match, both side-2 players ("2a" and "2b") become placing 3.
                    If .WinID = .ID1 Then
                        Name1(3) = .PlayerName2a
                        Country1(3) = .CountryName2a
                        name2(3) = .PlayerName2b
                        Country2(3) = .CountryName2b
                    Else
                        Name1(3) = .PlayerName1a
                        Country1(3) = .CountryName1a
                        name2(3) = .PlayerName1b
                        Country2(3) = .CountryName1b
                    End If
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Name1(4) = .PlayerName2a
                        Country1(4) = .CountryName2a
                        name2(4) = .PlayerName2b
                        Country2(4) = .CountryName2b
                    Else
                        Name1(4) = .PlayerName1a
                        Country1(4) = .CountryName1a
                        name2(4) = .PlayerName1b
                        Country2(4) = .CountryName1b
                    End If
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Name1(1) = .PlayerName1a
                        Country1(1) = .CountryName1a
                        name2(1) = .PlayerName1b
                        Country2(1) = .CountryName1b
                        Name1(2) = .PlayerName2a
                        Country1(2) = .CountryName2a
                        name2(2) = .PlayerName2b
                        Country2(2) = .CountryName2b
                    Else
                        Name1(1) = .PlayerName2a
                        Country1(1) = .CountryName2a
                        name2(1) = .PlayerName2b
                        Country2(1) = .CountryName2b
                        Name1(2) = .PlayerName1a
                        Country1(2) = .CountryName1a
                        name2(2) = .PlayerName1b
                        Country2(2) = .CountryName1b
                    End If
                    ' Each placing produces two rows: the first carries the placing label, and the
                    ' partner row has a blank label. An MD header at row 5 is followed by rows 6
                    ' to 13, leaving i at 13 before the step below.
                    For y = 1 To 4
                        ' i is raised before each of the two Rows.Add calls, so every add gets its
                        ' own index.
                        i += 1
                        lst_Winner.Rows.Add()
                        lst_Winner.Rows(i).Height = 21
                        lst_Winner.Rows(i).Cells(0).Value = aArr1(y)
                        lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon(Country1(y))
                        lst_Winner.Rows(i).Cells(2).Value = Name1(y)
                        ' The partner row's label is left empty, so the placing label shows only
                        ' once per pair.
                        i += 1
                        lst_Winner.Rows.Add()
                        lst_Winner.Rows(i).Height = 21
                        lst_Winner.Rows(i).Cells(0).Value = ""
                        lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon(Country2(y))
                        lst_Winner.Rows(i).Cells(2).Value = name2(y)
                    Next
                End If
            End With

        Catch ex As Exception
        End Try
        i += 1
WDTEvents:
        ' If WS is disabled, control jumps to the WD section.
        If Tournament.WSEvents = False Then GoTo XDTEvents
        Dim objWSEvents As New V_Winner_WS
        ' These are the singles arrays again, with the same placing layout as the MS section.
        Dim Namea(4), Countrya(4) As String
        Dim aArra(4) As String
        aArra(1) = "Winner"
        aArra(2) = "Runner Up"
        aArra(3) = "3rd / 4th"
        aArra(4) = "3rd / 4th"


        Try
            lst_Winner.Rows.Add()
            lst_Winner.Rows(i).Height = 21
            lst_Winner.Rows(i).Cells(0).Value = "WS"
            lst_Winner.Rows(i).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Winner.Rows(i).Cells(2).Value = ""
            With objWSEvents
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("MatchID", WhereParameter.Dir.ASC)
                .Query.Load()

                ' Placings come from the first three matches, exactly as for MS: the losers of the
                ' first two are third and fourth, and the third match gives the winner and
                ' runner-up.
                If .RowCount > 0 Then
                    .Rewind()
                    If .WinID = .ID1 Then
                        Namea(3) = .PlayerName2
                        Countrya(3) = .CountryName2
                    Else
                        Namea(3) = .PlayerName1
                        Countrya(3) = .CountryName1
                    End If
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Namea(4) = .PlayerName2
                        Countrya(4) = .CountryName2
                    Else
                        Namea(4) = .PlayerName1
                        Countrya(4) = .CountryName1
                    End If
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Namea(1) = .PlayerName1
                        Countrya(1) = .CountryName1
                        Namea(2) = .PlayerName2
                        Countrya(2) = .CountryName2
                    Else
                        Namea(1) = .PlayerName2
                        Countrya(1) = .CountryName2
                        Namea(2) = .PlayerName1
                        Countrya(2) = .CountryName1
                    End If


                    ' This writes four rows below the WS header, one per placing, in order 1 to 4.
                    For y = 1 To 4
                        i += 1 '' New Row
                        lst_Winner.Rows.Add()
                        lst_Winner.Rows(i).Height = 21
                        lst_Winner.Rows(i).Cells(0).Value = aArra(y)
                        lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon(Countrya(y))
                        lst_Winner.Rows(i).Cells(2).Value = Namea(y)
                    Next
                End If
            End With

        Catch ex As Exception
        End Try
        i += 1
XDTEvents:

        ' If WD is disabled, control jumps to the XD section.
        If Tournament.WDEvents = False Then GoTo WT_End
        Dim objWDEvents As New V_Winner_WD
        ' Name3 and Country3 hold each side's "a" player, and name4 and Country4 hold the "b"
        ' player, for placings 1 to 4.
        Dim Name3(4), name4(4), Country3(4), Country4(4) As String
        Dim aArr3(4) As String
        aArr3(1) = "Winner"
        aArr3(2) = "Runner Up"
        aArr3(3) = "3rd / 4th"
        aArr3(4) = "3rd / 4th"

        Try
            lst_Winner.Rows.Add()
            lst_Winner.Rows(i).Height = 21
            lst_Winner.Rows(i).Cells(0).Value = "WD"
            lst_Winner.Rows(i).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Winner.Rows(i).Cells(2).Value = ""
            With objWDEvents
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("MatchID", WhereParameter.Dir.ASC)
                .Query.Load()

                ' This uses the same three-match rule as the other pair events, with both players
                ' of the chosen side copied together.
                If .RowCount > 0 Then
                    .Rewind()
                    If .WinID = .ID1 Then
                        Name3(3) = .PlayerName2a
                        Country3(3) = .CountryName2a
                        name4(3) = .PlayerName2b
                        Country4(3) = .CountryName2b
                    Else
                        Name3(3) = .PlayerName1a
                        Country3(3) = .CountryName1a
                        name4(3) = .PlayerName1b
                        Country4(3) = .CountryName1b
                    End If
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Name3(4) = .PlayerName2a
                        Country3(4) = .CountryName2a
                        name4(4) = .PlayerName2b
                        Country4(4) = .CountryName2b
                    Else
                        Name3(4) = .PlayerName1a
                        Country3(4) = .CountryName1a
                        name4(4) = .PlayerName1b
                        Country4(4) = .CountryName1b
                    End If
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Name3(1) = .PlayerName1a
                        Country3(1) = .CountryName1a
                        name4(1) = .PlayerName1b
                        Country4(1) = .CountryName1b
                        Name3(2) = .PlayerName2a
                        Country3(2) = .CountryName2a
                        name4(2) = .PlayerName2b
                        Country4(2) = .CountryName2b
                    Else
                        Name3(1) = .PlayerName2a
                        Country3(1) = .CountryName2a
                        name4(1) = .PlayerName2b
                        Country4(1) = .CountryName2b
                        Name3(2) = .PlayerName1a
                        Country3(2) = .CountryName1a
                        name4(2) = .PlayerName1b
                        Country4(2) = .CountryName1b
                    End If
                    ' This adds two rows per placing, eight in all, for the WD event.
                    For y = 1 To 4
                        i += 1
                        lst_Winner.Rows.Add()
                        lst_Winner.Rows(i).Height = 21
                        lst_Winner.Rows(i).Cells(0).Value = aArr3(y)
                        lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon(Country3(y))
                        lst_Winner.Rows(i).Cells(2).Value = Name3(y)
                        i += 1
                        lst_Winner.Rows.Add()
                        lst_Winner.Rows(i).Height = 21
                        lst_Winner.Rows(i).Cells(0).Value = ""
                        lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon(Country4(y))
                        lst_Winner.Rows(i).Cells(2).Value = name4(y)
                    Next
                End If
            End With

        Catch ex As Exception
        End Try
        i += 1
WT_End:
        ' If XD is disabled, control goes straight to the end of the method.
        If Tournament.XDEvents = False Then GoTo WXT_End
        Dim objXDEvents As New V_Winner_XD
        ' Name5 and Country5 hold each side's "a" player, and name6 and Country6 hold the "b"
        ' player.
        Dim Name5(4), name6(4), Country5(4), Country6(4) As String
        Dim aArr5(4) As String
        aArr5(1) = "Winner"
        aArr5(2) = "Runner Up"
        aArr5(3) = "3rd / 4th"
        aArr5(4) = "3rd / 4th"

        Try
            lst_Winner.Rows.Add()
            lst_Winner.Rows(i).Height = 21
            lst_Winner.Rows(i).Cells(0).Value = "XD"
            lst_Winner.Rows(i).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Winner.Rows(i).Cells(2).Value = ""
            With objXDEvents
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("MatchID", WhereParameter.Dir.ASC)
                .Query.Load()

                ' XD takes its placings by the same three-match rule and two-row layout as MD and
                ' WD.
                If .RowCount > 0 Then
                    .Rewind()
                    If .WinID = .ID1 Then
                        Name5(3) = .PlayerName2a
                        Country5(3) = .CountryName2a
                        name6(3) = .PlayerName2b
                        Country6(3) = .CountryName2b
                    Else
                        Name5(3) = .PlayerName1a
                        Country5(3) = .CountryName1a
                        name6(3) = .PlayerName1b
                        Country6(3) = .CountryName1b
                    End If
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Name5(4) = .PlayerName2a
                        Country5(4) = .CountryName2a
                        name6(4) = .PlayerName2b
                        Country6(4) = .CountryName2b
                    Else
                        Name5(4) = .PlayerName1a
                        Country5(4) = .CountryName1a
                        name6(4) = .PlayerName1b
                        Country6(4) = .CountryName1b
                    End If
                    .MoveNext()
                    If .WinID = .ID1 Then
                        Name5(1) = .PlayerName1a
                        Country5(1) = .CountryName1a
                        name6(1) = .PlayerName1b
                        Country6(1) = .CountryName1b
                        Name5(2) = .PlayerName2a
                        Country5(2) = .CountryName2a
                        name6(2) = .PlayerName2b
                        Country6(2) = .CountryName2b
                    Else
                        Name5(1) = .PlayerName2a
                        Country5(1) = .CountryName2a
                        name6(1) = .PlayerName2b
                        Country6(1) = .CountryName2b
                        Name5(2) = .PlayerName1a
                        Country5(2) = .CountryName1a
                        name6(2) = .PlayerName1b
                        Country6(2) = .CountryName1b
                    End If
                    ' Each placing writes its labelled row first and then the partner row with a
                    ' blank label.
                    For y = 1 To 4
                        i += 1
                        lst_Winner.Rows.Add()
                        lst_Winner.Rows(i).Height = 21
                        lst_Winner.Rows(i).Cells(0).Value = aArr5(y)
                        lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon(Country5(y))
                        lst_Winner.Rows(i).Cells(2).Value = Name5(y)
                        i += 1
                        lst_Winner.Rows.Add()
                        lst_Winner.Rows(i).Height = 21
                        lst_Winner.Rows(i).Cells(0).Value = ""
                        lst_Winner.Rows(i).Cells(1).Value = GetSamllFlagIcon(Country6(y))
                        lst_Winner.Rows(i).Cells(2).Value = name6(y)
                    Next
                End If
            End With

        Catch ex As Exception
        End Try
        i += 1
WXT_End:


    End Sub

    ''' <summary>
    ''' Every enabled event gets one row, with the fixed values "64" and "Elimination" rather than
    ''' values from any query. i is raised only when a row is added, so disabled events leave no
    ''' gaps. For example, with only MS and XD enabled, the rows are 0 and 1.
    ''' </summary>
    Private Sub LoadDrawsTab()
        Dim i As Integer = 0
        If Tournament.MSEvents <> False Then
            lst_Draws.Rows.Add()

            lst_Draws.Rows(i).Height = 17
            lst_Draws.Rows(i).Cells(0).Value = "MS"
            lst_Draws.Rows(i).Cells(1).Value = "64"
            lst_Draws.Rows(i).Cells(2).Value = "Elimination"
            i += 1
        End If

        If Tournament.MDEvents <> False Then
            lst_Draws.Rows.Add()

            lst_Draws.Rows(i).Height = 17
            lst_Draws.Rows(i).Cells(0).Value = "MD"
            lst_Draws.Rows(i).Cells(1).Value = "64"
            lst_Draws.Rows(i).Cells(2).Value = "Elimination"
            i += 1
        End If

        If Tournament.WSEvents <> False Then
            lst_Draws.Rows.Add()

            lst_Draws.Rows(i).Height = 17
            lst_Draws.Rows(i).Cells(0).Value = "WS"
            lst_Draws.Rows(i).Cells(1).Value = "64"
            lst_Draws.Rows(i).Cells(2).Value = "Elimination"
            i += 1
        End If

        If Tournament.WDEvents <> False Then
            lst_Draws.Rows.Add()

            lst_Draws.Rows(i).Height = 17
            lst_Draws.Rows(i).Cells(0).Value = "WD"
            lst_Draws.Rows(i).Cells(1).Value = "64"
            lst_Draws.Rows(i).Cells(2).Value = "Elimination"
            i += 1
        End If

        If Tournament.XDEvents <> False Then
            lst_Draws.Rows.Add()

            lst_Draws.Rows(i).Height = 17
            lst_Draws.Rows(i).Cells(0).Value = "XD"
            lst_Draws.Rows(i).Cells(1).Value = "64"
            lst_Draws.Rows(i).Cells(2).Value = "Elimination"
            i += 1
        End If
        ' Row 0 is addressed directly, which assumes at least one event was enabled and added a
        ' row.
        lst_Draws.Rows(0).Selected = False
    End Sub

    ''' <summary>
    ''' The event code written into column 0 by LoadDrawsTab is the only link between a grid row and
    ''' the draw that opens.
    ''' </summary>
    Private Sub lst_Draws_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_Draws.CellClick
        ' A RowIndex of -1 means the column header was clicked, and that is ignored.
        If e.RowIndex > -1 Then
            Dim Event_Code As String
            Event_Code = lst_Draws.Rows(e.RowIndex).Cells(0).Value

            ' Only MS and WS go to DrawSingle. Every other code, including MD, WD and XD, goes to
            ' DrawDouble.
            If Event_Code = "MS" OrElse Event_Code = "WS" Then
                ' The wait cursor is shown only while the draw call runs and is set back to the
                ' default right after it returns.
                Cursor.Current = Cursors.WaitCursor

                DrawSingle(Event_Code, lTournamentID)
                Cursor.Current = Cursors.Default
            Else
                Cursor.Current = Cursors.WaitCursor

                DrawDouble(Event_Code, lTournamentID)
                Cursor.Current = Cursors.Default
            End If

        End If
    End Sub


End Class
