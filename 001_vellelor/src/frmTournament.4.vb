' Builds the seed list grid for the current tournament. For each event type that the tournament
' has enabled (MS, MD, WS, WD, XD, in that order), it adds a bold header row and then the seeds
' loaded from that event's seed view, sorted by ascending SeedNo. The counter r is shared across
' all five blocks and always points at the row about to be written. Singles seeds take one row
' each. Doubles seeds take two rows, and only the first of them shows the seed number.
Imports System.io
Imports MyGeneration.dOOdads

Partial Public Class frmTournament
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends rows by index, starting r at 0. It therefore relies on lst_Seeds being empty on
    ''' entry, so that the row just added sits at index r. Example: two MS seeds and one MD seed
    ''' give MS header 0, seeds 1–2, MD header 3, pair 4–5.
    ''' </summary>
    Private Sub Load_SeedTab()
        Dim fc As Color
        fc = New Color
        ' r is the index of the next row to fill. Each block leaves it just past its last row, so
        ' the next enabled event starts directly below.
        Dim r As Integer = 0

        ' Load MS
        If Tournament.MSEvents <> 0 Then
            ' Each event block uses its own dOOdads view class. The singles views expose
            ' PlayerName/CountryName, while the doubles views expose separate fields for each
            ' partner.
            Dim _collection As New V_Seeds_MS
            lst_Seeds.Rows.Add()
            lst_Seeds.Rows(r).Height = 21
            lst_Seeds.Rows(r).Cells(0).Value = "MS"
            lst_Seeds.Rows(r).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            ' The header row shows the "Blank" flag so that column 1 holds an image on every row,
            ' including header rows.
            lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Seeds.Rows(r).Cells(2).Value = ""

            ' The only filter is TournamentID equal to the current tournament. The "AND" passed to
            ' Load joins the Where parameters, and here there is just this one.
            With _collection
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("SeedNo", WhereParameter.Dir.ASC)
                .Query.Load("AND")
                ' Moves r past the header row, also when the event has no seeds yet, so the next
                ' header gets a row of its own.
                r += 1
                If .RowCount > 0 Then
                    ' Rewind puts the cursor on the first loaded row before the EOF loop walks the
                    ' results in SeedNo order.
                    .Rewind()
                    While Not .EOF
                        lst_Seeds.Rows.Add()
                        lst_Seeds.Rows(r).Height = 21
                        ' The number comes in through CInt and is passed to SeedNo to produce the
                        ' value shown in column 0.
                        lst_Seeds.Rows(r).Cells(0).Value = SeedNo(CInt(.SeedNo))
                        lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                        lst_Seeds.Rows(r).Cells(2).Value = .PlayerName
                        ' The player's ID is kept in the name cell's Tag, so each row carries the
                        ' player's key next to the displayed name.
                        lst_Seeds.Rows(r).Cells(2).Tag = .PlayerID
                        .MoveNext()
                        r += 1
                    End While

                End If
            End With
        End If

        ' Load MD
        If Tournament.MDEvents <> 0 Then
            ' Doubles block: every seed record fills a pair of rows, one per partner, and both
            ' rows come from the same record.
            Dim _collection As New V_Seeds_MD
            lst_Seeds.Rows.Add()
            lst_Seeds.Rows(r).Height = 21
            lst_Seeds.Rows(r).Cells(0).Value = "MD"
            lst_Seeds.Rows(r).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Seeds.Rows(r).Cells(2).Value = ""

            With _collection
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("SeedNo", WhereParameter.Dir.ASC)
                .Query.Load("AND")
                ' Same header skip as in the MS block. An MD event with no seeds still leaves only
                ' its header row.
                r += 1
                If .RowCount > 0 Then
                    .Rewind()
                    While Not .EOF
                        lst_Seeds.Rows.Add()
                        lst_Seeds.Rows(r).Height = 21
                        lst_Seeds.Rows(r).Cells(0).Value = SeedNo(CInt(.SeedNo))
                        lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon(.CountryName1)
                        lst_Seeds.Rows(r).Cells(2).Value = .PlayerName1
                        ' The first partner's ID is read from PlayersID1, while the second
                        ' partner's comes from PlayerID2.
                        lst_Seeds.Rows(r).Cells(2).Tag = .PlayersID1

                        ' Advances to a second row for the partner. Column 0 is left empty, so the
                        ' seed number appears once per pair.
                        r += 1
                        lst_Seeds.Rows.Add()
                        lst_Seeds.Rows(r).Height = 21
                        lst_Seeds.Rows(r).Cells(0).Value = ""
                        lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon(.CountryName2)
                        lst_Seeds.Rows(r).Cells(2).Value = .PlayerName2
                        lst_Seeds.Rows(r).Cells(2).Tag = .PlayerID2

                        .MoveNext()
                        ' After the partner row, r moves past the pair. One seed therefore
                        ' consumes two rows, and n seeds produce 2n rows below the header.
                        r += 1
                    End While

                End If
            End With
        End If

        ' Load WS
        If Tournament.WSEvents <> 0 Then
            ' WS follows the same single-row-per-seed layout as MS, reading PlayerName,
            ' CountryName and PlayerID.
            Dim _collection As New V_Seeds_WS
            lst_Seeds.Rows.Add()
            lst_Seeds.Rows(r).Height = 21
            lst_Seeds.Rows(r).Cells(0).Value = "WS"
            lst_Seeds.Rows(r).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Seeds.Rows(r).Cells(2).Value = ""

            With _collection
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("SeedNo", WhereParameter.Dir.ASC)
                .Query.Load("AND")
                ' Steps past the WS header whether or not any seeds load, keeping r aligned with
                ' the grid's row count.
                r += 1
                If .RowCount > 0 Then
                    .Rewind()
                    While Not .EOF
                        lst_Seeds.Rows.Add()
                        lst_Seeds.Rows(r).Height = 21
                        lst_Seeds.Rows(r).Cells(0).Value = SeedNo(CInt(.SeedNo))
                        lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon(.CountryName)
                        lst_Seeds.Rows(r).Cells(2).Value = .PlayerName
                        lst_Seeds.Rows(r).Cells(2).Tag = .PlayerID
                        .MoveNext()
                        r += 1
                    End While

                End If
            End With
        End If

        ' Load WD
        If Tournament.WDEvents <> 0 Then
            ' WD uses the same two-rows-per-seed layout as MD, with fields for partners 1 and 2.
            Dim _collection As New V_Seeds_WD
            lst_Seeds.Rows.Add()
            lst_Seeds.Rows(r).Height = 21

            lst_Seeds.Rows(r).Cells(0).Value = "WD"
            lst_Seeds.Rows(r).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Seeds.Rows(r).Cells(2).Value = ""

            With _collection
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("SeedNo", WhereParameter.Dir.ASC)
                .Query.Load("AND")
                ' Header skip for WD. Without it, the first pair would overwrite the header row.
                r += 1
                If .RowCount > 0 Then
                    .Rewind()
                    While Not .EOF
                        lst_Seeds.Rows.Add()
                        lst_Seeds.Rows(r).Height = 21
                        lst_Seeds.Rows(r).Cells(0).Value = SeedNo(CInt(.SeedNo))
                        lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon(.CountryName1)
                        lst_Seeds.Rows(r).Cells(2).Value = .PlayerName1
                        lst_Seeds.Rows(r).Cells(2).Tag = .PlayersID1

                        r += 1
                        lst_Seeds.Rows.Add()
                        lst_Seeds.Rows(r).Height = 21
                        lst_Seeds.Rows(r).Cells(0).Value = ""
                        lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon(.CountryName2)
                        lst_Seeds.Rows(r).Cells(2).Value = .PlayerName2
                        lst_Seeds.Rows(r).Cells(2).Tag = .PlayerID2

                        .MoveNext()
                        r += 1
                    End While

                End If
            End With
        End If

        ' Load XD
        If Tournament.XDEvents <> 0 Then
            ' XD is the last block and uses the doubles pair layout as well.
            Dim _collection As New V_Seeds_XD
            lst_Seeds.Rows.Add()
            lst_Seeds.Rows(r).Height = 21
            lst_Seeds.Rows(r).Cells(0).Value = "XD"
            lst_Seeds.Rows(r).Cells(0).Style.Font = New Font(Me.Font, FontStyle.Bold)
            lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon("Blank")
            lst_Seeds.Rows(r).Cells(2).Value = ""

            With _collection
                .ConnectionString = dbConn
                .Where.TournamentID.Value = Tournament.TournamentID
                .Where.TournamentID.Operator = WhereParameter.Operand.Equal
                .Query.AddOrderBy("SeedNo", WhereParameter.Dir.ASC)
                .Query.Load("AND")
                ' Steps past the XD header before any pairs are written.
                r += 1
                If .RowCount > 0 Then
                    .Rewind()
                    While Not .EOF
                        lst_Seeds.Rows.Add()
                        lst_Seeds.Rows(r).Height = 21
                        lst_Seeds.Rows(r).Cells(0).Value = SeedNo(CInt(.SeedNo))
                        lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon(.CountryName1)
                        lst_Seeds.Rows(r).Cells(2).Value = .PlayerName1
                        lst_Seeds.Rows(r).Cells(2).Tag = .PlayersID1

                        ' Partner row for XD, with the seed-number cell left blank.
                        r += 1
                        lst_Seeds.Rows.Add()
                        lst_Seeds.Rows(r).Height = 21
                        lst_Seeds.Rows(r).Cells(0).Value = ""
                        lst_Seeds.Rows(r).Cells(1).Value = GetSamllFlagIcon(.CountryName2)
                        lst_Seeds.Rows(r).Cells(2).Value = .PlayerName2
                        lst_Seeds.Rows(r).Cells(2).Tag = .PlayerID2

                        .MoveNext()
                        ' Leaves r one past the final row. Since XD is the last block, r then
                        ' equals the number of rows added.
                        r += 1
                    End While

                End If
            End With
        End If
    End Sub

End Class
